' Designer-side half of a Windows Forms form: the constructor calls InitializeComponent, Dispose
' releases the component container, and the fields hold the form's controls. The text boxes form
' parallel groups with txtRe/txtLe and txtPRe/txtPLe prefixes, alongside a record ID box, a
' remarks box, a save button and an ErrorProvider. Each form instance also gets its own SQL Server
' Compact connection, built from MCP.cn.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOptomiest_03
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first, so any code added to this constructor should come after it.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, managed objects are left alone. The container may also be
            ' Nothing, so it is checked before it is disposed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' This container can be Nothing, which is why Dispose tests it before disposing it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events. Reassigning a field moves
    ''' the handlers to the new control.
    ''' </summary>
    Friend WithEvents txtLePrism As System.Windows.Forms.TextBox
    Friend WithEvents txtLeVn As System.Windows.Forms.TextBox
    Friend WithEvents txtRePd As System.Windows.Forms.TextBox
    Friend WithEvents txtReNv As System.Windows.Forms.TextBox
    Friend WithEvents txtReAdd As System.Windows.Forms.TextBox
    Friend WithEvents txtRePrism As System.Windows.Forms.TextBox
    Friend WithEvents txtReVn As System.Windows.Forms.TextBox
    Friend WithEvents txtLeAxis As System.Windows.Forms.TextBox
    Friend WithEvents txtReAxis As System.Windows.Forms.TextBox
    Friend WithEvents txtLeDcyl As System.Windows.Forms.TextBox
    Friend WithEvents txtReDcyl As System.Windows.Forms.TextBox
    Friend WithEvents txtLeDsph As System.Windows.Forms.TextBox
    Friend WithEvents txtReDsph As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents txtPLePd As System.Windows.Forms.TextBox
    Friend WithEvents txtPLeNv As System.Windows.Forms.TextBox
    Friend WithEvents txtPLeAdd As System.Windows.Forms.TextBox
    Friend WithEvents txtPLePrism As System.Windows.Forms.TextBox
    Friend WithEvents txtPLeVn As System.Windows.Forms.TextBox
    Friend WithEvents txtPRePd As System.Windows.Forms.TextBox
    Friend WithEvents txtPReNv As System.Windows.Forms.TextBox
    Friend WithEvents txtPReAdd As System.Windows.Forms.TextBox
    Friend WithEvents txtPRePrism As System.Windows.Forms.TextBox
    Friend WithEvents txtPReVn As System.Windows.Forms.TextBox
    Friend WithEvents txtPLeAxis As System.Windows.Forms.TextBox
    Friend WithEvents txtPReAxis As System.Windows.Forms.TextBox
    Friend WithEvents txtPLeDcyl As System.Windows.Forms.TextBox
    Friend WithEvents txtPReDcyl As System.Windows.Forms.TextBox
    Friend WithEvents txtPLeDsph As System.Windows.Forms.TextBox
    Friend WithEvents txtPReDsph As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtRecordID As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This ErrorProvider shows error indicators next to the controls it is given.
    ''' </summary>
    Friend WithEvents err1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This field initializer runs before the constructor body, so the connection object exists
    ''' before InitializeComponent is called.
    ''' </summary>
    Dim Connnayan_hospital As New SqlServerCe.SqlCeConnection(MCP.cn)

End Class

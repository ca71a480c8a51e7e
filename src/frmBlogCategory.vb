Imports System.Data.SqlServerCe
Public Class frmBlogCategory
    ''' <summary>
    ''' Shared by every handler and by the helpers in Refresh_LV; each command opens it only when it
    ''' is closed.
    ''' </summary>
    Private Connnayan_hospital As SqlCeConnection = New SqlCeConnection(MCP.cn())

    Private Sub frmBlogCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every call in this form passes an empty condition.
        Refresh_LV("")
    End Sub
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Me.Validate_Entry = True Then
                Dim m_cmd As New SqlCeCommand
                ' id is not in the column list, so txtRecordID only shows a proposal and is not
                ' saved.
                m_cmd.CommandText = "Insert into b_blog_category(cat_id, category_name) Values (@cat_id, @category_name)"
                m_cmd.Connection = Me.Connnayan_hospital
                With m_cmd.Parameters
                    .AddWithValue("@cat_id", Me.txtCatID.Text)
                    .AddWithValue("@category_name", Me.txtCategoryName.Text)
                End With
                ' Open is skipped on an already-open connection, because a second Open throws; one
                ' can remain open after a command threw before Close.
                If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                    Me.Connnayan_hospital.Open()
                End If
                m_cmd.ExecuteNonQuery()
                Me.Connnayan_hospital.Close()
                MsgBox("Record Save")
                Call MCP.ClearAll(Me)
                Call Refresh_LV("")
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If Me.lbl_Mode.Text = "Edit / Delete" Then
                If Me.Validate_Entry = True Then
                    Dim m_cmd As New SqlCeCommand
                    ' Matched on id; both the category code and the name are replaced.
                    m_cmd.CommandText = "UPDATE b_blog_category  SET  cat_id= @cat_id, category_name= @category_name where  id = @id"
                    m_cmd.Connection = Me.Connnayan_hospital
                    With m_cmd.Parameters
                        .AddWithValue("@cat_id", Me.txtCatID.Text)
                        .AddWithValue("@category_name", Me.txtCategoryName.Text)
                        ' CInt is used without Val here, so "007" gives 7, but an empty or
                        ' non-numeric box throws InvalidCastException, which the Catch below
                        ' shows. Delete uses Val first and gets 0 instead.
                        .AddWithValue("@id", CInt(Me.txtRecordID.Text))
                    End With
                    If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                        Me.Connnayan_hospital.Open()
                    End If
                    m_cmd.ExecuteNonQuery()
                    Me.Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    Call MCP.ClearAll(Me)
                    Call Refresh_LV("")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If Me.lbl_Mode.Text = "Edit / Delete" Then
            ' Delete needs both fields filled as well as a picked row, and it runs without a
            ' prompt or a Try.
            If Me.Validate_Entry = True Then
                Dim cmd As New SqlCeCommand("delete from b_blog_category where id = @id", Me.Connnayan_hospital)
                cmd.Parameters.AddWithValue("@id", CInt(Val(Me.txtRecordID.Text)))
                If Me.Connnayan_hospital.State = ConnectionState.Closed Then Me.Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Me.Connnayan_hospital.Close()
                Call MCP.ClearAll(Me)
                Call Refresh_LV("")
            End If
        End If
    End Sub
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        Call MCP.ClearAll(Me)
        Call Refresh_LV("")
    End Sub
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Call MCP.ClearAll(Me)
        Call Refresh_LV("")
    End Sub
    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows the next record id, and offers "CAT" with that id as the new category's code.
    ''' </summary>
    Public Sub Refresh_LV(ByVal Condition As String)
        ' Condition is handed straight to STRSQL.b_blog_category. Each caller in this form passes
        ' "", and ClearAll runs before every call except Load.
        Me.lbl_Mode.Text = "Add"
        Me.txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "b_blog_category", Me.Connnayan_hospital, Nothing), "000")
        ' A returned 12 is formatted as "012", so the proposed code is "CAT012".
        Me.txtCatID.Text = "CAT" & Me.txtRecordID.Text
        ' The widths below assume at least three columns, matching subitems 0 to 2 read on
        ' selection.
        MCP_CE.Fill_ListView(STRSQL.b_blog_category(Condition), "Record ID", lv_b_blog_category, Me.Connnayan_hospital)
        With Me.lv_b_blog_category
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 200
        End With
    End Sub
    Private Sub lv_b_blog_category_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_b_blog_category.SelectedIndexChanged
        ' ListView raises this event on deselection too, for example while switching rows, so an
        ' empty selection exits early.
        If Me.lv_b_blog_category.SelectedItems.Count = 0 Then Exit Sub
        With Me.lv_b_blog_category.SelectedItems(0)
            Me.lbl_Mode.Text = "Edit / Delete"
            Me.txtRecordID.Text = .SubItems(0).Text
            Me.txtCatID.Text = .SubItems(1).Text
            Me.txtCategoryName.Text = .SubItems(2).Text
        End With
    End Sub
    Public Function Check_Required(ByVal ctl As Control) As Boolean
        ' Works on any control through its Text. Text of only spaces passes, and String.Empty
        ' clears the mark.
        If ctl.Text.Length > 0 Then
            Me.err1.SetError(ctl, String.Empty)
            Return True
        Else
            Me.err1.SetError(ctl, "This field is required.")
            Return False
        End If
    End Function
    Public Function Validate_Entry() As Boolean
        ' Checks run code first, then name, and stop at the first empty one, so the name's mark is
        ' left as it was when the code fails.
        If Check_Required(Me.txtCatID) = False Then Return False
        If Check_Required(Me.txtCategoryName) = False Then Return False
        Return True
    End Function
End Class

Imports System.Data.SqlServerCe
''' <summary>
''' Maintains the m_lens_diopter rows through one text box. The text of lbl_Mode acts as the form's
''' mode flag: it is "Add" after every reload and "Edit / Delete" once a list row is picked, and
''' only the edit and delete buttons read it.
''' </summary>
Public Class frmLenseDioptor
    ''' <summary>
    ''' The dioptors offered by the lens stock, price and purchase screens (m_lens_diopter).
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmLenseDioptor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading the list on open also sets the mode to "Add" and fills in a proposed record id
        ' before the user can click anything.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Nothing is written unless the dioptor box has text. An empty box gets the error icon
            ' instead, and the form stays as it was.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' Only the dioptor is sent, so the id in txtRecordID is just a proposal; the
                ' stored row gets whatever id the table gives it.
                cmd.CommandText = "Insert into m_lens_diopter(dioptor) Values (@dioptor)"
                cmd.Connection = Connnayan_hospital
                cmd.Parameters.AddWithValue("@dioptor", txtDioptor.Text)
                ' The shared connection is opened only when it is closed, so a connection that an
                ' earlier failed command left open is reused rather than opened a second time.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' A failed insert shows its message and the full exception text, and skips the clear
            ' and reload below, so the typed value stays in the box.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Without a picked row this button does nothing, so the proposed id shown in Add mode
            ' is never used as the key of an update.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE m_lens_diopter  SET  dioptor= @dioptor where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@dioptor", txtDioptor.Text)
                        ' Val reads the leading digits of the shown id, so "007" becomes 7. Text
                        ' without leading digits gives 0.
                        .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' The row is deleted at once, with no confirmation. This handler has no Try, so a database
        ' error is not caught here.
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim cmd As New SqlCeCommand("delete from m_lens_diopter where id = @id", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' Formatting with "000" pads the number to at least three digits, so 12 shows as 012 while
        ' 1234 stays 1234.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "m_lens_diopter", Connnayan_hospital, Nothing), "000")
        MCP_CE.Fill_ListView(STRSQL.m_lens_diopter(Nothing), "Record ID", lv_m_lens_diopter, Connnayan_hospital)
        With lv_m_lens_diopter
            ' Column 0 holds the record id and column 1 the dioptor, the same order in which the
            ' selection handler reads them.
            .Columns(0).Width = 60
            .Columns(1).Width = 150
        End With
    End Sub

    Private Sub lv_m_lens_diopter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_lens_diopter.SelectedIndexChanged
        ' The event also fires when the selection is cleared, so the count check keeps
        ' SelectedItems(0) from failing on an empty selection.
        If lv_m_lens_diopter.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_lens_diopter.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtDioptor.Text = Item.SubItems(1).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        ' Cancel and refresh do the same thing. Clearing first and reloading second leaves the
        ' mode "Add" with a freshly proposed id that nothing overwrites.
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Function Check_txtDioptor() As Boolean
        If txtDioptor.Text.Length > 0 Then
            err1.SetError(txtDioptor, String.Empty)
            Return True
        Else
            err1.SetError(txtDioptor, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' The single check sets or clears the error icon on the dioptor box each time validation
        ' runs.
        Return Check_txtDioptor()
    End Function
End Class

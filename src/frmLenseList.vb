Imports System.Data.SqlServerCe
''' <summary>
''' Maintains lens codes and names in m_lens. lbl_Mode switches between "Add", set on every reload,
''' and "Edit / Delete", set when a row is picked, and the edit and delete buttons act only in the
''' latter.
''' </summary>
Public Class frmLenseList
    ''' <summary>
    ''' The lens names that frmLensStock searches (m_lens): code and name.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmLenseList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first reload on open proposes both a record id and a lens code, so a new lens can be
        ' saved straight after typing its name.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Both code and name must have text. AndAlso stops at the first empty box, so only
            ' that box is marked, and the other keeps whatever icon it had before.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' The id is left to the table. The code saved is whatever the box holds: the
                ' proposed "L" code or anything the user typed over it.
                cmd.CommandText = "Insert into m_lens(lens_code, lens_name) Values (@lens_code, @lens_name)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@lens_code", txtLensCode.Text)
                    .AddWithValue("@lens_name", txtLensName.Text)
                End With
                ' The connection is opened only if closed, which also covers a connection that a
                ' failed command left open.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' Any failure shows the message and full exception text, and the boxes keep their
            ' values because the clear and reload are skipped.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Edit acts only after a row was picked. In "Add" mode a click neither saves nor shows
            ' anything.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    ' Both columns are rewritten from the boxes, so an unchanged code is simply
                    ' written back as it was.
                    cmd.CommandText = "UPDATE m_lens  SET  lens_code= @lens_code, lens_name= @lens_name where  id = @id"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@lens_code", txtLensCode.Text)
                        .AddWithValue("@lens_name", txtLensName.Text)
                        ' The key comes from the record id text through Val, so "15" gives 15 and
                        ' an empty box gives 0.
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
        ' The row is deleted at once, with no confirmation and no Try around the database call.
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim cmd As New SqlCeCommand("delete from m_lens where id = @id", Connnayan_hospital)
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
        ' If the proposed id comes out as 12, it shows as 012, and the line after turns it into
        ' the lens code L012.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "m_lens", Connnayan_hospital, Nothing), "000")
        ' The next code is proposed as "L" and the next id, as frames are F001 and packages P001.
        txtLensCode.Text = "L" & txtRecordID.Text
        ' The columns are id, code and name in that order, which is the order both the widths
        ' below and the selection handler rely on.
        MCP_CE.Fill_ListView(STRSQL.m_lens(Nothing), "Record ID", lv_m_lens, Connnayan_hospital)
        With lv_m_lens
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 250
        End With
    End Sub

    Private Sub lv_m_lens_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_lens.SelectedIndexChanged
        ' The event also fires when the selection is cleared, so the count check keeps
        ' SelectedItems(0) from failing.
        If lv_m_lens.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_lens.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            txtLensCode.Text = Item.SubItems(1).Text
            ' The row's own code and name replace the proposed "L" code, so saving an edit keeps
            ' the stored code unless the user changes it.
            txtLensName.Text = Item.SubItems(2).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        ' Clearing before the reload lets Refresh_LV write the last values: the proposed id and
        ' its "L" code.
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        ' Cancel drops a picked row and returns to "Add" mode in the same way as refresh.
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub txtLensCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensCode.KeyPress
        ' Enter moves the caret to the name box. Handled is not set, so the key still reaches the
        ' code box.
        If e.KeyChar = ChrW(Keys.Enter) Then txtLensName.Focus()
    End Sub

    Function Check_txtLensCode() As Boolean
        ' Any character counts, so a code of only spaces passes this check.
        If txtLensCode.Text.Length > 0 Then
            err1.SetError(txtLensCode, String.Empty)
            Return True
        Else
            err1.SetError(txtLensCode, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtLensName() As Boolean
        If txtLensName.Text.Length > 0 Then
            err1.SetError(txtLensName, String.Empty)
            Return True
        Else
            err1.SetError(txtLensName, "This field is required.")
            Return False
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' The code is checked before the name. While the code is empty, the name box is neither
        ' checked nor has its icon updated.
        Return Check_txtLensCode() AndAlso Check_txtLensName()
    End Function
End Class

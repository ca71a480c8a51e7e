Imports System.Data.SqlServerCe
Public Class BlogContent
    ''' <summary>
    ''' The form's single connection. Each command opens it only if it is closed and closes it after
    ''' running, so the connection is closed between clicks.
    ''' </summary>
    Private Connnayan_hospital As SqlCeConnection = New SqlCeConnection(MCP.cn())

    Private Sub BlogContent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every call in this form passes an empty condition to Refresh_LV, which hands it on to
        ' STRSQL.b_blog_content.
        Refresh_LV("")
    End Sub
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Me.Validate_Entry = True Then
                Dim m_cmd As New SqlCeCommand
                m_cmd.CommandText = "Insert into b_blog_content(cat_id, cat_name, title, content, written_by, post_date, publish) Values (@cat_id, @cat_name, @title, @content, @written_by, @post_date, @publish)"
                m_cmd.Connection = Me.Connnayan_hospital
                With m_cmd.Parameters
                    ' The category list holds cat_id as Key and the category name as Value.
                    .AddWithValue("@cat_id", DirectCast(Me.cmbCategory.SelectedItem, KeyValuePair(Of String, String)).Key)
                    ' cat_name takes the combo's shown text, while cat_id comes from the selected
                    ' item. The two agree only when that text is the selected item's own name.
                    .AddWithValue("@cat_name", Me.cmbCategory.Text)
                    .AddWithValue("@title", Me.txtTitle.Text)
                    .AddWithValue("@content", Me.txtContent.Text)
                    .AddWithValue("@written_by", Me.txtWrittenBy.Text)
                    ' DateTimePicker.Value carries a time of day as well as the date, so post_date
                    ' stores both.
                    .AddWithValue("@post_date", Me.dtpPostDate.Value)
                    .AddWithValue("@publish", Me.cmbPublish.Text)
                End With
                If Me.Connnayan_hospital.State = ConnectionState.Closed Then
                    Me.Connnayan_hospital.Open()
                End If
                m_cmd.ExecuteNonQuery()
                ' If ExecuteNonQuery throws, this Close is skipped and the connection stays open.
                ' The State check before the next Open keeps it from being opened twice, which
                ' would throw.
                Me.Connnayan_hospital.Close()
                MsgBox("Record Save")
                ' ClearAll empties the boxes and unselects the category, but it leaves dtpPostDate
                ' showing its last date. Refresh_LV must come after it, so that the new ID it
                ' writes is not blanked again.
                Call MCP.ClearAll(Me)
                Call Refresh_LV("")
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Only a row picked from the list sets this exact label text. In "Add" mode an Edit
            ' click does nothing and shows nothing.
            If Me.lbl_Mode.Text = "Edit / Delete" Then
                If Me.Validate_Entry = True Then
                    Dim m_cmd As New SqlCeCommand
                    m_cmd.CommandText = "UPDATE b_blog_content  SET  cat_id= @cat_id, cat_name= @cat_name, title= @title, content= @content, written_by= @written_by, post_date= @post_date, publish= @publish where  id = @id"
                    m_cmd.Connection = Me.Connnayan_hospital
                    With m_cmd.Parameters
                        ' The key is read from SelectedItem. Picking a row sets cmbCategory.Text,
                        ' and setting a ComboBox's Text selects the item whose text matches, so a
                        ' category name missing from the list leaves nothing selected.
                        .AddWithValue("@cat_id", DirectCast(Me.cmbCategory.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@cat_name", Me.cmbCategory.Text)
                        .AddWithValue("@title", Me.txtTitle.Text)
                        .AddWithValue("@content", Me.txtContent.Text)
                        .AddWithValue("@written_by", Me.txtWrittenBy.Text)
                        .AddWithValue("@post_date", Me.dtpPostDate.Value)
                        .AddWithValue("@publish", Me.cmbPublish.Text)
                        ' CInt needs a whole-number text, so "007" gives 7. An empty or
                        ' non-numeric box throws, and the Catch below shows that error.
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
            ' Delete runs the same checks as saving, so a row is not deleted while the form shows
            ' an empty category, title or content.
            If Me.Validate_Entry = True Then
                ' No Try wraps this command, so a failed delete's exception leaves the handler.
                Dim cmd As New SqlCeCommand("delete from b_blog_content where id = @id", Me.Connnayan_hospital)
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
    Public Sub Refresh_LV(ByVal Condition As String)
        Me.lbl_Mode.Text = "Add"
        ' For a numeric ID, Format gives at least three digits, so 12 shows as "012".
        Me.txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "b_blog_content", Me.Connnayan_hospital, Nothing), "000")
        ' Condition goes to STRSQL.b_blog_content to build the query, and the resulting rows fill
        ' lv_b_blog_content with "Record ID" as its first heading.
        MCP_CE.Fill_ListView(STRSQL.b_blog_content(Condition), "Record ID", lv_b_blog_content, Me.Connnayan_hospital)
        ' Columns follow the b_blog_content query: 0 id, 1 cat id, 2 category, 3 user id, 4 title,
        ' 5 content, 6 written by, 7 post date, 8 entry time, 9 publish.
        With Me.lv_b_blog_content
            .Columns(0).Width = 60
            ' A width of 0 hides a column but keeps its sub-items. This is why the selection
            ' handler can still read the full content from index 5 while that column is hidden.
            .Columns(1).Width = 0
            .Columns(2).Width = 100
            .Columns(3).Width = 0
            .Columns(4).Width = 150
            .Columns(5).Width = 0
            .Columns(6).Width = 100
            .Columns(7).Width = 90
            .Columns(8).Width = 0
            .Columns(9).Width = 60
        End With
        ' The categories are reloaded from b_blog_category on every refresh, after ClearAll has
        ' cleared the combo's selection.
        Call MCP_CE.Fill_Combo(Me.cmbCategory, "cat_id", "category_name", "b_blog_category", "", Me.Connnayan_hospital)
    End Sub
    Private Sub lv_b_blog_content_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_b_blog_content.SelectedIndexChanged
        ' SelectedIndexChanged also fires when a row is deselected, as when another row is
        ' clicked, so an empty selection is skipped.
        If Me.lv_b_blog_content.SelectedItems.Count = 0 Then Exit Sub
        With Me.lv_b_blog_content.SelectedItems(0)
            Me.lbl_Mode.Text = "Edit / Delete"
            Me.txtRecordID.Text = .SubItems(0).Text
            Me.cmbCategory.Text = .SubItems(2).Text
            Me.txtTitle.Text = .SubItems(4).Text
            Me.txtContent.Text = .SubItems(5).Text
            Me.txtWrittenBy.Text = .SubItems(6).Text
            ' Convert.ToDateTime throws on text it cannot read as a date. Nothing in this handler
            ' catches that error, so it leaves the handler.
            Me.dtpPostDate.Value = Convert.ToDateTime(.SubItems(7).Text)
            Me.cmbPublish.Text = .SubItems(9).Text
        End With
    End Sub
    Public Function Check_Required(ByVal ctl As Control) As Boolean
        ' A text of only spaces has a length above 0, so it counts as filled.
        If ctl.Text.Length > 0 Then
            Me.err1.SetError(ctl, String.Empty)
            Return True
        Else
            Me.err1.SetError(ctl, "This field is required.")
            Return False
        End If
    End Function
    Public Function Validate_Entry() As Boolean
        ' The checks stop at the first empty field. Fields after it are not checked, so they keep
        ' whatever error mark an earlier run left on them.
        If Check_Required(Me.cmbCategory) = False Then Return False
        If Check_Required(Me.txtTitle) = False Then Return False
        If Check_Required(Me.txtContent) = False Then Return False
        Return True
    End Function
End Class

' Maintains two SQL Server Compact tables from one form: packages (code and name) in
' m_package_list, and prices in m_package_price, each tied to a package chosen in a combo. Inserts
' and updates build a parameterised command on the shared connection field, open it only if it is
' closed, run it and close it; deletes go through MCP_CE.ExcuteQuery instead. Refresh_LV is the
' common reset after changes: it returns the package panel to Add mode, proposes the next code,
' and reloads the package list and combo. It then reloads the price list through
' Refresh_LV_Package_Price. Selecting a row in either list view switches that panel to Edit /
' Delete, which its edit and delete buttons require.
Imports System.Data.SqlServerCe
Public Class frmPackageList
    ''' <summary>
    ''' One connection is shared by every handler. If a command throws, the Close after it is
    ''' skipped and the connection stays open; the State check before each Open lets the next write
    ''' reuse it rather than fail on a second Open.
    ''' </summary>
    Private Connnayan_hospital As New SqlCeConnection(MCP.cn())
    
    Private Sub txtPackageCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtPackageName.Focus()
        End If
    End Sub
    Private Sub txtPackageName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    ''' <summary>
    ''' Returns True and clears the err1 icon when the code box has any text, even only spaces;
    ''' otherwise it flags the box and returns False.
    ''' </summary>
    Function Check_txtPackageCode() As Boolean
        Dim len As Integer

        len = txtPackageCode.Text.Length

        If len > 0 Then
            err1.SetError(txtPackageCode, String.Empty)
            Return True
        Else
            err1.SetError(txtPackageCode, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Same rule as the code check, applied to the name box.
    ''' </summary>
    Function Check_txtPackageName() As Boolean
        Dim len As Integer

        len = txtPackageName.Text.Length

        If len > 0 Then
            err1.SetError(txtPackageName, String.Empty)
            Return True
        Else
            err1.SetError(txtPackageName, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' The name is checked only if the code passes, so with both boxes empty only the code box
    ''' shows an error. When the code check fails, execution reaches End Function without a Return
    ''' and yields the Boolean default, False.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtPackageCode() = True Then
            If Check_txtPackageName() = True Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Inserts a package from the two text boxes; nothing is written when validation fails. On
    ''' success the form is cleared and Refresh_LV proposes the next code.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                Dim sSQL As New SqlCeCommand
                With sSQL
                    .CommandText = "Insert into m_package_list(package_code, package_name) Values (@package_code, @package_name)"
                    .Connection = Connnayan_hospital
                    With .Parameters
                        .AddWithValue("@package_code", txtPackageCode.Text)
                        .AddWithValue("@package_name", txtPackageName.Text)
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then
                        Connnayan_hospital.Open()
                    End If
                    .ExecuteNonQuery()
                    Connnayan_hospital.Close()
                End With
                MCP.ClearAll(Me)
                MsgBox("Record Save")
                Refresh_LV()
            End If
        Catch ex As Exception
            ' On any failure both the message and the full exception text are shown, and the form
            ' is neither cleared nor refreshed.
            MsgBox(ex.Message & ex.ToString)
        End Try
        
    End Sub
    ''' <summary>
    ''' Adds a price row for the package selected in the combo, storing its code, its name and the
    ''' raw text of txtPrice.
    ''' </summary>
    Private Sub btnAdd_Package_Price_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd_Package_Price.Click
        Try
            Dim sSQL As New SqlCeCommand
            With sSQL
                .CommandText = "Insert into m_package_price(package_code, package_name, price) Values (@package_code, @package_name, @price)"
                .Connection = Connnayan_hospital
                With .Parameters
                    ' Combo items are cast to KeyValuePair(Of String, String), with the package
                    ' code as Key and the name as Value, matching the columns given to Fill_Combo
                    ' in Refresh_LV.
                    .AddWithValue("@package_code", (DirectCast(cmbPackageNames.SelectedItem, KeyValuePair(Of String, String))).Key)
                    .AddWithValue("@package_name", (DirectCast(cmbPackageNames.SelectedItem, KeyValuePair(Of String, String))).Value)
                    .AddWithValue("@price", txtPrice.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                .ExecuteNonQuery()
                Connnayan_hospital.Close()
                txtPrice.Text = ""
                MsgBox("Record Save")
                ' Only the price list is reloaded, so the combo keeps its selection and the list
                ' stays filtered to that package.
                Refresh_LV_Package_Price()
            End With
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The mode guard means a row must first be picked in lvPackageLists, since that selection
    ''' fills txtRecordNo with the slno used in the WHERE clause.
    ''' </summary>
    Private Sub btn_Edit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Edit.Click
        If lbl_Mode.Text <> "Edit / Delete" Then Exit Sub
        Try
            Dim sSQL As New SqlCeCommand
            With sSQL
                .CommandText = "UPDATE m_package_list  SET  package_code=  @package_code,package_name=  @package_name where slno = @slno"
                .Connection = Connnayan_hospital
                With .Parameters
                    .AddWithValue("@package_code", txtPackageCode.Text)
                    .AddWithValue("@package_name", txtPackageName.Text)
                    .AddWithValue("@slno", txtRecordNo.Text)
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then
                    Connnayan_hospital.Open()
                End If
                .ExecuteNonQuery()
                Connnayan_hospital.Close()
            End With
            MsgBox("Record updated successfully.")
            MCP.ClearAll(Me)
            Refresh_LV()
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by slno with no confirmation prompt. Val reads only the leading numeric part of the
    ''' box, so an empty box becomes 0.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            MCP_CE.ExcuteQuery("delete from m_package_list where slno = " & Val(txtRecordNo.Text) & "", Connnayan_hospital)
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' Proposes the next code from the slno counter, padded to at least three digits. If
        ' GetMaxIDPlus1 returns 7 the box shows P007, and 1234 gives P1234.
        txtPackageCode.Text = "P" & Format(MCP_CE.GetMaxIDPlus1("slno", "m_package_list", Connnayan_hospital, Nothing), "000")
        ' The widths below cover columns 0 to 2: record ID, code and name, in the order
        ' lvPackageLists_SelectedIndexChanged reads them.
        MCP_CE.Fill_ListView(STRSQL.m_package_list(Nothing), "Record ID", lvPackageLists, Connnayan_hospital)
        With lvPackageLists
            .Columns(0).Width = 60
            .Columns(1).Width = 80
            .Columns(2).Width = 250
        End With
        ' Reloading the combo here makes added, renamed or deleted packages show up in the price
        ' panel's choices.
        MCP_CE.Fill_Combo(cmbPackageNames, "package_code", "package_name", "m_package_list", "", Connnayan_hospital)
        Refresh_LV_Package_Price()
    End Sub
    Sub Refresh_LV_Package_Price()
        lbl_Mode_2.Text = "Add"
        ' Shows the next price record number padded to three digits (12 becomes 012) until a
        ' selected row in lvPackagePrice replaces it.
        txtRecordID2.Text = Format(MCP_CE.GetMaxIDPlus1("id", "m_package_price", Connnayan_hospital, Nothing), "000")
        If cmbPackageNames.Text.Length > 0 Then
            ' When a package is chosen, the list is filtered to its code. Single quotes are
            ' doubled, so a code A'B becomes the literal 'A''B'. With no selection the unfiltered
            ' list is shown.
            MCP_CE.Fill_ListView(STRSQL.m_package_price(" where a.package_code = '" & DirectCast(cmbPackageNames.SelectedItem, KeyValuePair(Of String, String)).Key.Replace("'", "''") & "'"), "Record ID", lvPackagePrice, Connnayan_hospital)
        Else
            MCP_CE.Fill_ListView(STRSQL.m_package_price(Nothing), "Record ID", lvPackagePrice, Connnayan_hospital)
        End If
        ' Column 2 holds the package name and column 3 the price, the cells
        ' lvPackagePrice_SelectedIndexChanged reads.
        With lvPackagePrice
            .Columns(0).Width = 60
            .Columns(1).Width = 90
            .Columns(2).Width = 250
            .Columns(3).Width = 80
        End With
    End Sub
    ''' <summary>
    ''' Refresh and Cancel do the same thing: they clear the form and rebuild both panels, leaving
    ''' Edit / Delete mode.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub frmPackageList_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    ''' <summary>
    ''' Copies the record number, code and name into the edit boxes and enables edit and delete.
    ''' When the selection is cleared, the boxes and mode stay as they were.
    ''' </summary>
    Private Sub lvPackageLists_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvPackageLists.SelectedIndexChanged
        If lvPackageLists.SelectedItems.Count <> 0 Then
            Dim lvItem As ListViewItem = lvPackageLists.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordNo.Text = lvItem.SubItems(0).Text
            txtPackageCode.Text = lvItem.SubItems(1).Text
            txtPackageName.Text = lvItem.SubItems(2).Text
        End If
    End Sub
    ''' <summary>
    ''' Refilters the price list to the chosen package. Unlike Refresh_LV_Package_Price, it leaves
    ''' the mode and txtRecordID2 unchanged.
    ''' </summary>
    Private Sub cmbPackageNames_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPackageNames.SelectedIndexChanged
        If cmbPackageNames.Text.Length > 0 Then
            MCP_CE.Fill_ListView(STRSQL.m_package_price(" where a.package_code = '" & DirectCast(cmbPackageNames.SelectedItem, KeyValuePair(Of String, String)).Key.Replace("'", "''") & "'"), "Record ID", lvPackagePrice, Connnayan_hospital)
        End If
    End Sub
    ''' <summary>
    ''' Updates the price row whose id is in txtRecordID2 with the code and name of the package
    ''' selected in the combo at click time. Changing the combo before clicking moves the price to
    ''' that package.
    ''' </summary>
    Private Sub btn_Edit_Package_Price_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Edit_Package_Price.Click
        Try
            If lbl_Mode_2.Text = "Edit / Delete" Then
                Dim sSQL As New SqlCeCommand
                With sSQL
                    .CommandText = "UPDATE m_package_price  SET  package_code=  @package_code,package_name=  @package_name,price=  @price where id = @id"
                    .Connection = Connnayan_hospital
                    With .Parameters
                        .AddWithValue("@package_code", (DirectCast(cmbPackageNames.SelectedItem, KeyValuePair(Of String, String))).Key)
                        .AddWithValue("@package_name", (DirectCast(cmbPackageNames.SelectedItem, KeyValuePair(Of String, String))).Value)
                        .AddWithValue("@price", txtPrice.Text)
                        .AddWithValue("@id", txtRecordID2.Text)
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then
                        Connnayan_hospital.Open()
                    End If
                    .ExecuteNonQuery()
                    Connnayan_hospital.Close()
                End With
                MsgBox("Record updated successfully.")
                MCP.ClearAll(Me)
                ' Unlike the price insert, this runs the full Refresh_LV, so the combo and both
                ' lists are rebuilt.
                Refresh_LV()
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub

    Private Sub btn_Delete_Package_Price_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Delete_Package_Price.Click
        If lbl_Mode_2.Text = "Edit / Delete" Then
            ' Same Val conversion as the package delete: a blank id becomes 0.
            MCP_CE.ExcuteQuery("delete from m_package_price where id = " & Val(txtRecordID2.Text) & "", Connnayan_hospital)
            MCP.ClearAll(Me)
            Refresh_LV()
        End If
    End Sub
    Private Sub btnRef_Pack_Price_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRef_Pack_Price.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_Can_Pak_Price_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Can_Pak_Price.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub
    Private Sub btn_Close_Pak_Price_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Close_Pak_Price.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts the id in txtRecordID2, the name from column 2 into the combo text and the price into
    ''' txtPrice. The edit handler reads the code and name from the combo's SelectedItem, not from
    ''' this row.
    ''' </summary>
    Private Sub lvPackagePrice_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvPackagePrice.SelectedIndexChanged
        If lvPackagePrice.SelectedItems.Count <> 0 Then
            Dim lvItem As ListViewItem = lvPackagePrice.SelectedItems(0)
            lbl_Mode_2.Text = "Edit / Delete"
            txtRecordID2.Text = lvItem.SubItems(0).Text
            cmbPackageNames.Text = lvItem.SubItems(2).Text
            txtPrice.Text = lvItem.SubItems(3).Text
        End If
    End Sub
End Class

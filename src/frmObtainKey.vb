Imports System.Data.SqlServerCe
Public Class frmObtainKey
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmObtainKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPCRefNo.Text = PC_Ref_No
    End Sub

    Private Sub btnObtainKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObtainKey.Click
        ' The newest local key first: Insert_into_License_key compares the server's newest key with Rows(0).
        Mod_u.Insert_into_License_key(GetDataTable("select * from t_license_key order by id desc", Connnayan_hospital))
    End Sub
End Class

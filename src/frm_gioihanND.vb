' Loads four limits from the shared TS object into text boxes for editing, then on confirm stores
' them in TS and in table ThamSo through the shared connection Cn. Both buttons set KhoiTao to
' True before closing.
Imports System.Data.OleDb
Public Class frm_gioihanND
    Dim cmd As OleDbCommand
    Dim SQLstr As String
    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        KhoiTao = True
        Me.Close()
    End Sub

    Private Sub frm_gioihanND_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TB_nhuacao.Text = TS.NhuaCao
        Me.TB_nhuathap.Text = TS.NhuaThap
        Me.TB_tangcao.Text = TS.CotLieuCao
        Me.TB_tangthap.Text = TS.CotLieuThap
    End Sub

    Private Sub BT_chon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        ' Val takes only the leading number, so "12abc" becomes 12 and non-numeric text becomes 0.
        TS.NhuaCao = Val(TB_nhuacao.Text)
        TS.NhuaThap = Val(TB_nhuathap.Text)
        TS.CotLieuCao = Val(TB_tangcao.Text)
        TS.CotLieuThap = Val(TB_tangthap.Text)
        ' With no WHERE clause, every ThamSo row gets these values.
        SQLstr = "Update ThamSo Set NhuaCao=?,NhuaThap=?,CotLieuCao=?,CotLieuThap=?"
        cmd = New OleDbCommand(SQLstr, Cn)
        ' OleDb binds ? placeholders by position and ignores these names, so the order must match
        ' the SQL.
        cmd.Parameters.AddWithValue("@NhuaCao", CStr(TS.NhuaCao))
        cmd.Parameters.AddWithValue("@NhuaThap", CStr(TS.NhuaThap))
        cmd.Parameters.AddWithValue("@CotLieuCao", CStr(TS.CotLieuCao))
        cmd.Parameters.AddWithValue("@CotLieuThap", CStr(TS.CotLieuThap))
        ' Cn must already be open here.
        cmd.ExecuteNonQuery()
        KhoiTao = True
        Me.Close()
    End Sub
End Class

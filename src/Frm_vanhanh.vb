' Lets the user view and edit the operator name and the company and station contact details kept
' in the shared TS object. On load, the text boxes are filled from TS. Choosing writes the trimmed
' text back into TS and the ThamSo table through the shared connection Cn. Skipping changes
' neither. Both buttons set KhoiTao to True before closing.
Imports System.Data.OleDb
Public Class frm_vanhanh

    Private SQLStr As String
    Private cmd As OleDbCommand

    Private Sub BT_boqua_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        KhoiTao = True
        Me.Close()
    End Sub

    Private Sub BT_chon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        TS.NguoiVanHanh = Trim(Me.TB_ten.Text)
        TS.TenCty = Trim(Me.txt_ten_cty.Text)
        TS.DiaChiCty = Trim(Me.txt_dc_cty.Text)
        TS.SoDienThoaiCty = Trim(Me.txt_dt_cty.Text)
        TS.TenTram = Trim(Me.txt_ten_tram.Text)
        TS.DiaChiTram = Trim(Me.txt_dc_tram.Text)
        TS.SoDienThoaiTram = Trim(Me.txt_dt_tram.Text)
        ' With no WHERE clause, every ThamSo row receives these values.
        SQLStr = "Update ThamSo Set NguoiVanHanh=?,TenCty=?,DiaChiCty=?,SoDienThoaiCty=?,TenTram=?,DiaChiTram=?,SoDienThoaiTram=?"
        cmd = New OleDbCommand(SQLStr, Cn)
        ' OleDb binds ? placeholders by position, not by name, so these parameters must be added
        ' in the same order as the columns in SQLStr.
        cmd.Parameters.AddWithValue("@NguoiVanHanh", TS.NguoiVanHanh)
        cmd.Parameters.AddWithValue("@TenCty", TS.TenCty)
        cmd.Parameters.AddWithValue("@DiaChiCty", TS.DiaChiCty)
        cmd.Parameters.AddWithValue("@SoDienThoaiCty", TS.SoDienThoaiCty)
        cmd.Parameters.AddWithValue("@TenTram", TS.TenTram)
        cmd.Parameters.AddWithValue("@DiaChiTram", TS.DiaChiTram)
        cmd.Parameters.AddWithValue("@SoDienThoaiTram", TS.SoDienThoaiTram)
        cmd.ExecuteNonQuery()
        KhoiTao = True
        Me.Close()

    End Sub

    Private Sub frm_vanhanh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txt_ten_cty.Text = Trim(TS.TenCty)
        Me.txt_dc_cty.Text = Trim(TS.DiaChiCty)
        Me.txt_dt_cty.Text = Trim(TS.SoDienThoaiCty)
        Me.txt_ten_tram.Text = Trim(TS.TenTram)
        Me.txt_dc_tram.Text = Trim(TS.DiaChiTram)
        Me.txt_dt_tram.Text = Trim(TS.SoDienThoaiTram)
        ' Unlike the other fields, the operator name is shown without trimming.
        Me.TB_ten.Text = TS.NguoiVanHanh
    End Sub
End Class

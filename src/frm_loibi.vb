''' <summary>
''' Shows actual and current values from Bi for four materials, beside lamps set from its error
''' flags; exiting sets the shared KhoiTao flag, then closes the form.
''' </summary>
Public Class frm_loibi

    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        KhoiTao = True
        Me.Close()
    End Sub

    Private Sub frm_loibi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values are read only once, at load, so later changes in Bi don't refresh these labels or
        ' lamps.
        LB_CL_thuc.Text = Bi.CotLieuThuc
        LB_NC_thuc.Text = Bi.NhuaThuc
        LB_XM_thuc.Text = Bi.FuGiaThuc
        LB_SBS_thuc.Text = Bi.SBSThuc

        LB_CL_hientai.Text = Bi.CotLieuHienTai
        LB_NC_hientai.Text = Bi.NhuaHienTai
        LB_XM_hientai.Text = Bi.FuGiaHienTai
        LB_SBS_hientai.Text = Bi.SBSHienTai

        D_CL.TrangThaiDen = Bi.LoiCL
        D_NC.TrangThaiDen = Bi.LoiNH
        D_XM.TrangThaiDen = Bi.LoiFG
        D_SBS.TrangThaiDen = Bi.LoiSBS
    End Sub
End Class

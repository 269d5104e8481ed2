Public Class frm_ChuanCan
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Fc_CL, Fc_N, Fc_PG, Fm_CL, Fm_N, Fm_PG As Double 'Ha so co, ha so moi can Cukl,Cuc mm, nhua de chuan cua tu dong
    Private C_cl, C_Nhua, C_PG As Double 'sk can Cuc , Cukl nhua de chuan cua tu dong
    Private KL_ZeroCL, KL_ZeroNhua, KL_ZeroPG As Double 'Khoi luong can Zero(Cuc,Cua,Nhua)
    Private nhan As String 'thay doi tu 0-->"",09/02/2013

    Private Sub frm_ChuanCan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-----------------------------------------------------------------------------------
        '- Phu thuoc vao chuc nang cua Form ta khoi tao gia tri mac dinh cua chung
        '-----------------------------------------------------------------------------------

        '---Khoi tao trang thai form---
        GB_CL.Enabled = False
        GB_Nhua.Enabled = False
        GB_PG.Enabled = False

        '---Khoi tao trang thai cac RadioBox---
        RB_CL.Checked = False
        RB_Nhua.Checked = False
        RB_PG.Checked = False

        '----Khoi tao cac bien can can Zero-----
        KL_ZeroCL = 0 : KL_ZeroNhua = 0 : KL_ZeroPG = 0

    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nhan = ReadPLC("RH", "0001", "0005")
        ' Fields are four characters wide, eight apart. Aggregate is in whole units; bitumen and
        ' additive are divided by 10, so "0123" reads 12.3.
        C_cl = Val(Mid(nhan, 1, 4))
        C_Nhua = Val(Mid(nhan, 9, 4)) / 10
        C_PG = Val(Mid(nhan, 17, 4)) / 10
        If RB_CL.Checked Then LB_CanCL.Text = C_cl - KL_ZeroCL
        If RB_Nhua.Checked Then LB_CanNhua.Text = C_Nhua - KL_ZeroNhua
        If RB_PG.Checked Then LB_CanPG.Text = C_PG - KL_ZeroPG
    End Sub

    Private Sub BT_Thoat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Thoat.Click
        Me.Close()
    End Sub

    Private Sub RB_CL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_CL.CheckedChanged
        If RB_CL.Checked Then
            GB_CL.Enabled = True
            GB_Nhua.Enabled = False
            GB_PG.Enabled = False
            ' Selecting a scale clears its tare, so an earlier zero does not carry over.
            KL_ZeroCL = 0
        Else
            GB_CL.Enabled = False
        End If
    End Sub
    Private Sub RB_Nhua_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Nhua.CheckedChanged
        If RB_Nhua.Checked Then
            GB_CL.Enabled = False
            GB_Nhua.Enabled = True
            GB_PG.Enabled = False
            KL_ZeroNhua = 0
        Else
            GB_Nhua.Enabled = False
        End If
    End Sub
    Private Sub RB_PG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_PG.CheckedChanged
        If RB_PG.Checked Then
            GB_CL.Enabled = False
            GB_Nhua.Enabled = False
            GB_PG.Enabled = True
            KL_ZeroPG = 0
        Else
            GB_PG.Enabled = False
        End If
    End Sub
    '----------------------------------------------------------
    '-  Chuân cân cốt liêu
    '----------------------------------------------------------
    Private Sub BT_ZeroCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ZeroCL.Click
        ' Adds the net weight shown to the tare, so the next tick shows zero. Pressing again at
        ' zero changes nothing.
        KL_ZeroCL = KL_ZeroCL + Val(LB_CanCL.Text)
    End Sub
    Private Sub BT_ZeroNhua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ZeroNhua.Click
        KL_ZeroNhua = KL_ZeroNhua + Val(LB_CanNhua.Text)
    End Sub
    Private Sub BT_ZeroPG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ZeroPG.Click
        KL_ZeroPG = KL_ZeroPG + Val(LB_CanPG.Text)
    End Sub

    Private Sub BT_DC_CL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DC_CL.Click
        Dim ketqua As Boolean
        Dim t As String

        ' The reading divides below: an empty or zero reading would send no number to the PLC.
        If Val(TB_SoBaoCL.Text) = 0 Then
            MsgBox("Nhập sai số báo", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If
        ' Lay gia tri ha so Co
        nhan = ReadPLC("RD", "0131", "0001")
        Fc_CL = Val(Mid(nhan, 1, 4))

        ' Tinh thu gia tri ha so Cm
        Fm_CL = Val(TB_KLChuanCL.Text) / Val(TB_SoBaoCL.Text) * Fc_CL
        ' Rounds to a whole number and pads to four digits, so 2105.26 is sent as "2105". Values
        ' above 9999 give more than four characters.
        t = Format(Fm_CL, "0000")
        ' Set PLC ve che do lap trinh
        SetPLCMode("02")
        ' Ghi gia tri ha so moi xong vao PLC
        ketqua = WritePLC("WD", "0131", t)
        ' The PLC is set back to mode 03 before the result is checked, so this happens whether or
        ' not the write succeeded.
        SetPLCMode("03")
        If Not ketqua Then
            MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Thông báo")
        Else
        End If

    End Sub
End Class

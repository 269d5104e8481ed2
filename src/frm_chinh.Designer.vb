Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_chinh))
        Me.MMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.MI_hethong = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MI_vanhanh = New System.Windows.Forms.MenuItem
        Me.MI_DMData = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MI_HSnhua = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.Menu_thoat = New System.Windows.Forms.MenuItem
        Me.MI_dieukhien = New System.Windows.Forms.MenuItem
        Me.MI_thamso = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MI_intungme = New System.Windows.Forms.MenuItem
        Me.MI_incaxe = New System.Windows.Forms.MenuItem
        Me.MI_chedo = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MI_start = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MI_chonmac = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MI_docsolieu = New System.Windows.Forms.MenuItem
        Me.MI_baocao = New System.Windows.Forms.MenuItem
        Me.MI_BCngay = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MI_Tngay = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MI_thang = New System.Windows.Forms.MenuItem
        Me.MI_trogiup = New System.Windows.Forms.MenuItem
        Me.mi_gioithieu = New System.Windows.Forms.MenuItem
        Me.MI_huongdan = New System.Windows.Forms.MenuItem
        Me.MI_LamViec = New System.Windows.Forms.MenuItem
        Me.MI_ThamSoNext = New System.Windows.Forms.MenuItem
        Me.MI_Clear_XeNext = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MI_Stop = New System.Windows.Forms.MenuItem
        Me.MI_Emergency = New System.Windows.Forms.MenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CT_chedo = New ToolOPC.Den
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.D_chedo = New ToolOPC.Den
        Me.D_lamviec = New ToolOPC.Den
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.CT_lamviec = New ToolOPC.Den
        Me.Ti_ketnoi = New System.Windows.Forms.Timer(Me.components)
        Me.van_can_cl1 = New System.Windows.Forms.Label
        Me.van_can_cl2 = New System.Windows.Forms.Label
        Me.van_can_cl3 = New System.Windows.Forms.Label
        Me.van_can_cl4 = New System.Windows.Forms.Label
        Me.LB_cotlieu = New System.Windows.Forms.Label
        Me.VanCanNhua = New System.Windows.Forms.Label
        Me.VanXaNhua = New System.Windows.Forms.Label
        Me.VanCanFugia = New System.Windows.Forms.Label
        Me.VanXaFugia = New System.Windows.Forms.Label
        Me.VanXaCotLieu = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LB_TGtron = New System.Windows.Forms.Label
        Me.LB_TGxa = New System.Windows.Forms.Label
        Me.LB_some = New System.Windows.Forms.Label
        Me.LB_somethuc = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.LB_soxe = New System.Windows.Forms.Label
        Me.LB_NhietDoTang = New System.Windows.Forms.Label
        Me.LB_NhietdoNhua = New System.Windows.Forms.Label
        Me.LB_NDcotlieu = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.CT_chedoChuong = New ToolOPC.Den
        Me.CT_chedoxacan = New ToolOPC.Den
        Me.CT_chedoxatron = New ToolOPC.Den
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.LB_KLme = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LB_soxuat = New System.Windows.Forms.Label
        Me.LB_sodat = New System.Windows.Forms.Label
        Me.LB_phieu = New System.Windows.Forms.Label
        Me.LB_congtrinh = New System.Windows.Forms.Label
        Me.LB_khachhang = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.VanHoiFugia = New System.Windows.Forms.Label
        Me.LB_KLmeThuc = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LB_loi1 = New System.Windows.Forms.Label
        Me.LB_loi2 = New System.Windows.Forms.Label
        Me.LB_loi3 = New System.Windows.Forms.Label
        Me.LB_loi5 = New System.Windows.Forms.Label
        Me.LB_loi6 = New System.Windows.Forms.Label
        Me.LB_loi7 = New System.Windows.Forms.Label
        Me.LB_loi8 = New System.Windows.Forms.Label
        Me.LB_loi9 = New System.Windows.Forms.Label
        Me.LB_loi10 = New System.Windows.Forms.Label
        Me.LB_Dung = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TB_tgtDat = New System.Windows.Forms.TextBox
        Me.BT_OKtgt = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TB_HSnhua = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.LB_loi11 = New System.Windows.Forms.Label
        Me.LB_loi12 = New System.Windows.Forms.Label
        Me.Den_AM_FG = New System.Windows.Forms.Label
        Me.bt_AM_FG = New System.Windows.Forms.Button
        Me.bt_AM_Nhua = New System.Windows.Forms.Button
        Me.Den_AM_Nhua = New System.Windows.Forms.Label
        Me.bt_AM_CL = New System.Windows.Forms.Button
        Me.Den_AM_CL = New System.Windows.Forms.Label
        Me.bt_XA_CL = New System.Windows.Forms.Button
        Me.Den_XA_CL = New System.Windows.Forms.Label
        Me.bt_XA_NH = New System.Windows.Forms.Button
        Me.Den_XA_NH = New System.Windows.Forms.Label
        Me.bt_XA_FG = New System.Windows.Forms.Button
        Me.Den_XA_FG = New System.Windows.Forms.Label
        Me.bt_Can_FG = New System.Windows.Forms.Button
        Me.bt_Can_Nh = New System.Windows.Forms.Button
        Me.Den_CAN_FG = New System.Windows.Forms.Label
        Me.Den_CAN_NH = New System.Windows.Forms.Label
        Me.bt_Can_CL1 = New System.Windows.Forms.Button
        Me.Den_CAN_CL1 = New System.Windows.Forms.Label
        Me.bt_Can_CL2 = New System.Windows.Forms.Button
        Me.Den_CAN_CL2 = New System.Windows.Forms.Label
        Me.bt_Can_CL3 = New System.Windows.Forms.Button
        Me.bt_Can_CL4 = New System.Windows.Forms.Button
        Me.Den_CAN_CL3 = New System.Windows.Forms.Label
        Me.Den_CAN_CL4 = New System.Windows.Forms.Label
        Me.C_fugia = New ToolOPC.Can
        Me.C_nhua = New ToolOPC.Can
        Me.C_cl4 = New ToolOPC.Can
        Me.C_cl3 = New ToolOPC.Can
        Me.C_cl2 = New ToolOPC.Can
        Me.C_cl1 = New ToolOPC.Can
        Me.Label31 = New System.Windows.Forms.Label
        Me.LB_NhietDoLocBui = New System.Windows.Forms.Label
        Me.Anh4 = New ToolOPC.Anh
        Me.Anh3 = New ToolOPC.Anh
        Me.DC_VitCanFuGia = New ToolOPC.CanhTron
        Me.BaoDay_FG = New ToolOPC.Anh
        Me.Baoday_cl4 = New ToolOPC.Anh
        Me.BaoDay_cl3 = New ToolOPC.Anh
        Me.Baoday_cl2 = New ToolOPC.Anh
        Me.Baoday_cl1 = New ToolOPC.Anh
        Me.khoi_quat = New ToolOPC.CanhTron
        Me.DC_BTngang = New ToolOPC.CanhTron
        Me.DC_BTxien = New ToolOPC.CanhTron
        Me.Anh8 = New ToolOPC.Anh
        Me.CTHT_xadong = New ToolOPC.Den
        Me.CTHT_xamo = New ToolOPC.Den
        Me.XaTron = New ToolOPC.CanhTron
        Me.DC_tron2 = New ToolOPC.CanhTron
        Me.DC_tron1 = New ToolOPC.CanhTron
        Me.Anh7 = New ToolOPC.Anh
        Me.DC_PhunNhua = New ToolOPC.CanhTron
        Me.Anh6 = New ToolOPC.Anh
        Me.Anh5 = New ToolOPC.Anh
        Me.DC_VitFugia = New ToolOPC.CanhTron
        Me.DC_cl1 = New ToolOPC.CanhTron
        Me.DC_cl2 = New ToolOPC.CanhTron
        Me.DC_cl3 = New ToolOPC.CanhTron
        Me.DC_cl4 = New ToolOPC.CanhTron
        Me.DC_sangrung = New ToolOPC.CanhTron
        Me.DC_BanggauCL = New ToolOPC.CanhTron
        Me.DC_BangGauFG = New ToolOPC.CanhTron
        Me.DC_BomNhua = New ToolOPC.CanhTron
        Me.DC_tang = New ToolOPC.CanhTron
        Me.DC_Quat = New ToolOPC.CanhTron
        Me.DC_DaudotNhua = New ToolOPC.CanhTron
        Me.DC_DaudotTang = New ToolOPC.CanhTron
        Me.Anh10 = New ToolOPC.Anh
        Me.Anh2 = New ToolOPC.Anh
        Me.Anh1 = New ToolOPC.Anh
        Me.BT_thongke = New System.Windows.Forms.Button
        Me.BT_thamso = New System.Windows.Forms.Button
        Me.BT_chonmac = New System.Windows.Forms.Button
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.Anh32 = New ToolOPC.Anh
        Me.Anh31 = New ToolOPC.Anh
        Me.Anh29 = New ToolOPC.Anh
        Me.Anh28 = New ToolOPC.Anh
        Me.Anh27 = New ToolOPC.Anh
        Me.Anh17 = New ToolOPC.Anh
        Me.Anh16 = New ToolOPC.Anh
        Me.STBar = New System.Windows.Forms.StatusBar
        Me.SBP1 = New System.Windows.Forms.StatusBarPanel
        Me.SBP4 = New System.Windows.Forms.StatusBarPanel
        Me.SBP5 = New System.Windows.Forms.StatusBarPanel
        Me.SBP2 = New System.Windows.Forms.StatusBarPanel
        Me.SBP3 = New System.Windows.Forms.StatusBarPanel
        Me.LB_loi4 = New System.Windows.Forms.Label
        Me.C_cl5 = New ToolOPC.Can
        Me.van_can_cl5 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.bt_Can_CL5 = New System.Windows.Forms.Button
        Me.Den_CAN_CL5 = New System.Windows.Forms.Label
        Me.DC_cl5 = New ToolOPC.CanhTron
        Me.Anh9 = New ToolOPC.Anh
        Me.Anh11 = New ToolOPC.Anh
        Me.Anh12 = New ToolOPC.Anh
        Me.C_SBS = New ToolOPC.Can
        Me.Anh13 = New ToolOPC.Anh
        Me.Anh14 = New ToolOPC.Anh
        Me.Label23 = New System.Windows.Forms.Label
        Me.VanXaSBS = New System.Windows.Forms.Label
        Me.VanCanSBS = New System.Windows.Forms.Label
        Me.Anh15 = New ToolOPC.Anh
        Me.bt_AM_SBS = New System.Windows.Forms.Button
        Me.bt_Can_SBS = New System.Windows.Forms.Button
        Me.Den_AM_SBS = New System.Windows.Forms.Label
        Me.Den_CAN_SBS = New System.Windows.Forms.Label
        Me.bt_XA_SBS = New System.Windows.Forms.Button
        Me.Den_XA_SBS = New System.Windows.Forms.Label
        Me.LB_loi13 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SBP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SBP3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MMenu
        '
        Me.MMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_hethong, Me.MI_dieukhien, Me.MI_baocao, Me.MI_trogiup, Me.MI_LamViec})
        '
        'MI_hethong
        '
        Me.MI_hethong.Index = 0
        Me.MI_hethong.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7, Me.MenuItem8, Me.MI_vanhanh, Me.MI_DMData, Me.MenuItem16, Me.MenuItem12, Me.MenuItem13, Me.MI_HSnhua, Me.MenuItem5, Me.Menu_thoat})
        Me.MI_hethong.Text = "Hệ thống"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "-"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Cập nhập khách hàng..."
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Text = "-"
        '
        'MI_vanhanh
        '
        Me.MI_vanhanh.Index = 3
        Me.MI_vanhanh.Text = "Thông tin người dùng..."
        '
        'MI_DMData
        '
        Me.MI_DMData.Index = 4
        Me.MI_DMData.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftF11
        Me.MI_DMData.Text = "DM Data"
        Me.MI_DMData.Visible = False
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 5
        Me.MenuItem16.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftF12
        Me.MenuItem16.Text = "Chỉnh PassWord"
        Me.MenuItem16.Visible = False
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 6
        Me.MenuItem12.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftF10
        Me.MenuItem12.Text = "Chỉnh tham số"
        Me.MenuItem12.Visible = False
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 7
        Me.MenuItem13.Shortcut = System.Windows.Forms.Shortcut.ShiftF7
        Me.MenuItem13.Text = "Chỉnh nhiệt độ..."
        Me.MenuItem13.Visible = False
        '
        'MI_HSnhua
        '
        Me.MI_HSnhua.Enabled = False
        Me.MI_HSnhua.Index = 8
        Me.MI_HSnhua.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftY
        Me.MI_HSnhua.Text = "Chỉnh hệ số Nhựa"
        Me.MI_HSnhua.Visible = False
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 9
        Me.MenuItem5.Text = "-"
        '
        'Menu_thoat
        '
        Me.Menu_thoat.Index = 10
        Me.Menu_thoat.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.Menu_thoat.Text = "Thoát"
        '
        'MI_dieukhien
        '
        Me.MI_dieukhien.Index = 1
        Me.MI_dieukhien.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_thamso, Me.MenuItem3, Me.MenuItem15, Me.MI_chedo, Me.MenuItem4, Me.MI_start, Me.MenuItem11, Me.MI_chonmac, Me.MenuItem2, Me.MenuItem9, Me.MenuItem10, Me.MI_docsolieu})
        Me.MI_dieukhien.Text = "Điều khiển"
        '
        'MI_thamso
        '
        Me.MI_thamso.Index = 0
        Me.MI_thamso.Text = "Tham số điều khiển..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "-"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 2
        Me.MenuItem15.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_intungme, Me.MI_incaxe})
        Me.MenuItem15.Text = "Chế độ in"
        '
        'MI_intungme
        '
        Me.MI_intungme.Index = 0
        Me.MI_intungme.Text = "In từng mẻ"
        '
        'MI_incaxe
        '
        Me.MI_incaxe.Index = 1
        Me.MI_incaxe.Text = "In cả xe"
        '
        'MI_chedo
        '
        Me.MI_chedo.Index = 3
        Me.MI_chedo.Text = "Chế độ kiểm tra"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 4
        Me.MenuItem4.Text = "-"
        '
        'MI_start
        '
        Me.MI_start.Index = 5
        Me.MI_start.Text = "Khởi động hệ thống"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 6
        Me.MenuItem11.Text = "-"
        '
        'MI_chonmac
        '
        Me.MI_chonmac.Index = 7
        Me.MI_chonmac.Text = "Mác bê tông..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 8
        Me.MenuItem2.Text = "-"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 9
        Me.MenuItem9.Text = "Giới hạn nhiệt độ..."
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 10
        Me.MenuItem10.Text = "-"
        '
        'MI_docsolieu
        '
        Me.MI_docsolieu.Index = 11
        Me.MI_docsolieu.Text = "Đọc số liệu từ PLC"
        Me.MI_docsolieu.Visible = False
        '
        'MI_baocao
        '
        Me.MI_baocao.Index = 2
        Me.MI_baocao.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_BCngay, Me.MenuItem1, Me.MI_Tngay, Me.MenuItem14, Me.MI_thang})
        Me.MI_baocao.Text = "Báo cáo"
        '
        'MI_BCngay
        '
        Me.MI_BCngay.Index = 0
        Me.MI_BCngay.Text = "Thống kê chi tiết trong ngày..."
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        '
        'MI_Tngay
        '
        Me.MI_Tngay.Index = 2
        Me.MI_Tngay.Text = "Thống kê tổng trong ngày..."
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 3
        Me.MenuItem14.Text = "-"
        '
        'MI_thang
        '
        Me.MI_thang.Index = 4
        Me.MI_thang.Text = "Thống kê tổng theo kỳ..."
        '
        'MI_trogiup
        '
        Me.MI_trogiup.Index = 3
        Me.MI_trogiup.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mi_gioithieu, Me.MI_huongdan})
        Me.MI_trogiup.Text = "Trợ giúp"
        '
        'mi_gioithieu
        '
        Me.mi_gioithieu.Index = 0
        Me.mi_gioithieu.Text = "Giới thiệu"
        '
        'MI_huongdan
        '
        Me.MI_huongdan.Enabled = False
        Me.MI_huongdan.Index = 1
        Me.MI_huongdan.Text = "Hướng dẫn sử dụng"
        '
        'MI_LamViec
        '
        Me.MI_LamViec.Enabled = False
        Me.MI_LamViec.Index = 4
        Me.MI_LamViec.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MI_ThamSoNext, Me.MI_Clear_XeNext, Me.MenuItem18, Me.MI_Stop, Me.MI_Emergency})
        Me.MI_LamViec.Text = "Làm Việc"
        '
        'MI_ThamSoNext
        '
        Me.MI_ThamSoNext.Index = 0
        Me.MI_ThamSoNext.Text = "Nhập tham số xe tiếp theo"
        '
        'MI_Clear_XeNext
        '
        Me.MI_Clear_XeNext.Index = 1
        Me.MI_Clear_XeNext.Text = "Hủy làm việc xe tiếp theo"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 2
        Me.MenuItem18.Text = "-"
        '
        'MI_Stop
        '
        Me.MI_Stop.Index = 3
        Me.MI_Stop.Shortcut = System.Windows.Forms.Shortcut.ShiftF8
        Me.MI_Stop.Text = "Dừng làm việc - Shift+F8"
        '
        'MI_Emergency
        '
        Me.MI_Emergency.Index = 4
        Me.MI_Emergency.Shortcut = System.Windows.Forms.Shortcut.ShiftF4
        Me.MI_Emergency.Text = "Dừng khẩn - Shift+F4"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CT_chedo)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.D_chedo)
        Me.Panel1.Controls.Add(Me.D_lamviec)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.CT_lamviec)
        Me.Panel1.Location = New System.Drawing.Point(4, 155)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(184, 180)
        Me.Panel1.TabIndex = 65
        '
        'CT_chedo
        '
        Me.CT_chedo.AnhBat = CType(resources.GetObject("CT_chedo.AnhBat"), System.Drawing.Image)
        Me.CT_chedo.AnhTat = CType(resources.GetObject("CT_chedo.AnhTat"), System.Drawing.Image)
        Me.CT_chedo.BackColor = System.Drawing.Color.Transparent
        Me.CT_chedo.DungChuot = True
        Me.CT_chedo.Location = New System.Drawing.Point(23, 84)
        Me.CT_chedo.Name = "CT_chedo"
        Me.CT_chedo.Size = New System.Drawing.Size(32, 64)
        Me.CT_chedo.TabIndex = 9
        Me.CT_chedo.ToolTipText = Nothing
        Me.CT_chedo.TrangThaiDen = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Location = New System.Drawing.Point(0, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(182, 2)
        Me.Label26.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(97, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Làm việc"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(9, 40)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 32)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Chế độ kiểm tra"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D_chedo
        '
        Me.D_chedo.AnhBat = CType(resources.GetObject("D_chedo.AnhBat"), System.Drawing.Image)
        Me.D_chedo.AnhTat = CType(resources.GetObject("D_chedo.AnhTat"), System.Drawing.Image)
        Me.D_chedo.BackColor = System.Drawing.Color.Transparent
        Me.D_chedo.DungChuot = False
        Me.D_chedo.Location = New System.Drawing.Point(23, 8)
        Me.D_chedo.Name = "D_chedo"
        Me.D_chedo.Size = New System.Drawing.Size(32, 28)
        Me.D_chedo.TabIndex = 5
        Me.D_chedo.ToolTipText = Nothing
        Me.D_chedo.TrangThaiDen = False
        '
        'D_lamviec
        '
        Me.D_lamviec.AnhBat = CType(resources.GetObject("D_lamviec.AnhBat"), System.Drawing.Image)
        Me.D_lamviec.AnhTat = CType(resources.GetObject("D_lamviec.AnhTat"), System.Drawing.Image)
        Me.D_lamviec.BackColor = System.Drawing.Color.Transparent
        Me.D_lamviec.DungChuot = False
        Me.D_lamviec.Location = New System.Drawing.Point(112, 8)
        Me.D_lamviec.Name = "D_lamviec"
        Me.D_lamviec.Size = New System.Drawing.Size(32, 28)
        Me.D_lamviec.TabIndex = 4
        Me.D_lamviec.ToolTipText = Nothing
        Me.D_lamviec.TrangThaiDen = False
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(93, 156)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 16)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Khởi động"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(13, 156)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 16)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Chế độ"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CT_lamviec
        '
        Me.CT_lamviec.AnhBat = CType(resources.GetObject("CT_lamviec.AnhBat"), System.Drawing.Image)
        Me.CT_lamviec.AnhTat = CType(resources.GetObject("CT_lamviec.AnhTat"), System.Drawing.Image)
        Me.CT_lamviec.BackColor = System.Drawing.Color.Transparent
        Me.CT_lamviec.DungChuot = True
        Me.CT_lamviec.Location = New System.Drawing.Point(94, 84)
        Me.CT_lamviec.Name = "CT_lamviec"
        Me.CT_lamviec.Size = New System.Drawing.Size(64, 64)
        Me.CT_lamviec.TabIndex = 1
        Me.CT_lamviec.ToolTipText = Nothing
        Me.CT_lamviec.TrangThaiDen = False
        '
        'Ti_ketnoi
        '
        Me.Ti_ketnoi.Interval = 500
        '
        'van_can_cl1
        '
        Me.van_can_cl1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.van_can_cl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.van_can_cl1.Location = New System.Drawing.Point(705, 233)
        Me.van_can_cl1.Name = "van_can_cl1"
        Me.van_can_cl1.Size = New System.Drawing.Size(57, 8)
        Me.van_can_cl1.TabIndex = 109
        '
        'van_can_cl2
        '
        Me.van_can_cl2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.van_can_cl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.van_can_cl2.Location = New System.Drawing.Point(763, 233)
        Me.van_can_cl2.Name = "van_can_cl2"
        Me.van_can_cl2.Size = New System.Drawing.Size(57, 8)
        Me.van_can_cl2.TabIndex = 110
        '
        'van_can_cl3
        '
        Me.van_can_cl3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.van_can_cl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.van_can_cl3.Location = New System.Drawing.Point(820, 233)
        Me.van_can_cl3.Name = "van_can_cl3"
        Me.van_can_cl3.Size = New System.Drawing.Size(57, 8)
        Me.van_can_cl3.TabIndex = 111
        '
        'van_can_cl4
        '
        Me.van_can_cl4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.van_can_cl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.van_can_cl4.Location = New System.Drawing.Point(878, 233)
        Me.van_can_cl4.Name = "van_can_cl4"
        Me.van_can_cl4.Size = New System.Drawing.Size(57, 8)
        Me.van_can_cl4.TabIndex = 112
        '
        'LB_cotlieu
        '
        Me.LB_cotlieu.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_cotlieu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_cotlieu.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_cotlieu.ForeColor = System.Drawing.Color.Lime
        Me.LB_cotlieu.Location = New System.Drawing.Point(815, 409)
        Me.LB_cotlieu.Name = "LB_cotlieu"
        Me.LB_cotlieu.Size = New System.Drawing.Size(68, 24)
        Me.LB_cotlieu.TabIndex = 159
        Me.LB_cotlieu.Text = "0"
        Me.LB_cotlieu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VanCanNhua
        '
        Me.VanCanNhua.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanCanNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanCanNhua.Location = New System.Drawing.Point(642, 233)
        Me.VanCanNhua.Name = "VanCanNhua"
        Me.VanCanNhua.Size = New System.Drawing.Size(60, 8)
        Me.VanCanNhua.TabIndex = 162
        '
        'VanXaNhua
        '
        Me.VanXaNhua.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanXaNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanXaNhua.Location = New System.Drawing.Point(642, 409)
        Me.VanXaNhua.Name = "VanXaNhua"
        Me.VanXaNhua.Size = New System.Drawing.Size(60, 8)
        Me.VanXaNhua.TabIndex = 163
        '
        'VanCanFugia
        '
        Me.VanCanFugia.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanCanFugia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanCanFugia.Location = New System.Drawing.Point(1061, 233)
        Me.VanCanFugia.Name = "VanCanFugia"
        Me.VanCanFugia.Size = New System.Drawing.Size(60, 8)
        Me.VanCanFugia.TabIndex = 164
        '
        'VanXaFugia
        '
        Me.VanXaFugia.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanXaFugia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanXaFugia.Location = New System.Drawing.Point(1061, 407)
        Me.VanXaFugia.Name = "VanXaFugia"
        Me.VanXaFugia.Size = New System.Drawing.Size(57, 8)
        Me.VanXaFugia.TabIndex = 165
        '
        'VanXaCotLieu
        '
        Me.VanXaCotLieu.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanXaCotLieu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanXaCotLieu.Location = New System.Drawing.Point(815, 468)
        Me.VanXaCotLieu.Name = "VanXaCotLieu"
        Me.VanXaCotLieu.Size = New System.Drawing.Size(66, 12)
        Me.VanXaCotLieu.TabIndex = 166
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Bisque
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(724, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 20)
        Me.Label7.TabIndex = 167
        Me.Label7.Text = "CL1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Bisque
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(776, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.TabIndex = 168
        Me.Label8.Text = "CL2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Bisque
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(829, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 20)
        Me.Label12.TabIndex = 169
        Me.Label12.Text = "CL3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Bisque
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(882, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 20)
        Me.Label13.TabIndex = 170
        Me.Label13.Text = "CL4"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Bisque
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Location = New System.Drawing.Point(1061, 155)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 20)
        Me.Label18.TabIndex = 171
        Me.Label18.Text = "Phụ gia"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Bisque
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Location = New System.Drawing.Point(642, 155)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 20)
        Me.Label17.TabIndex = 172
        Me.Label17.Text = "Nhựa"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_TGtron
        '
        Me.LB_TGtron.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_TGtron.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_TGtron.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_TGtron.ForeColor = System.Drawing.Color.Lime
        Me.LB_TGtron.Location = New System.Drawing.Point(826, 519)
        Me.LB_TGtron.Name = "LB_TGtron"
        Me.LB_TGtron.Size = New System.Drawing.Size(44, 20)
        Me.LB_TGtron.TabIndex = 211
        Me.LB_TGtron.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_TGxa
        '
        Me.LB_TGxa.BackColor = System.Drawing.Color.Lavender
        Me.LB_TGxa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_TGxa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_TGxa.Location = New System.Drawing.Point(650, 583)
        Me.LB_TGxa.Name = "LB_TGxa"
        Me.LB_TGxa.Size = New System.Drawing.Size(48, 20)
        Me.LB_TGxa.TabIndex = 212
        Me.LB_TGxa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_some
        '
        Me.LB_some.BackColor = System.Drawing.Color.Lavender
        Me.LB_some.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_some.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_some.Location = New System.Drawing.Point(650, 631)
        Me.LB_some.Name = "LB_some"
        Me.LB_some.Size = New System.Drawing.Size(48, 20)
        Me.LB_some.TabIndex = 213
        Me.LB_some.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_somethuc
        '
        Me.LB_somethuc.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_somethuc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_somethuc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_somethuc.ForeColor = System.Drawing.Color.Lime
        Me.LB_somethuc.Location = New System.Drawing.Point(650, 651)
        Me.LB_somethuc.Name = "LB_somethuc"
        Me.LB_somethuc.Size = New System.Drawing.Size(48, 20)
        Me.LB_somethuc.TabIndex = 214
        Me.LB_somethuc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(645, 614)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 16)
        Me.Label28.TabIndex = 215
        Me.Label28.Text = "Số mẻ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(641, 546)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 36)
        Me.Label30.TabIndex = 217
        Me.Label30.Text = "Thời gian xả (s)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_soxe
        '
        Me.LB_soxe.BackColor = System.Drawing.Color.LightCyan
        Me.LB_soxe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_soxe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_soxe.ForeColor = System.Drawing.Color.DarkBlue
        Me.LB_soxe.Location = New System.Drawing.Point(805, 662)
        Me.LB_soxe.Name = "LB_soxe"
        Me.LB_soxe.Size = New System.Drawing.Size(86, 20)
        Me.LB_soxe.TabIndex = 219
        Me.LB_soxe.Text = "29B-999.45"
        Me.LB_soxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_NhietDoTang
        '
        Me.LB_NhietDoTang.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_NhietDoTang.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_NhietDoTang.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_NhietDoTang.ForeColor = System.Drawing.Color.Lime
        Me.LB_NhietDoTang.Location = New System.Drawing.Point(438, 536)
        Me.LB_NhietDoTang.Name = "LB_NhietDoTang"
        Me.LB_NhietDoTang.Size = New System.Drawing.Size(52, 20)
        Me.LB_NhietDoTang.TabIndex = 220
        Me.LB_NhietDoTang.Text = "0"
        Me.LB_NhietDoTang.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LB_NhietDoTang.Visible = False
        '
        'LB_NhietdoNhua
        '
        Me.LB_NhietdoNhua.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_NhietdoNhua.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_NhietdoNhua.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_NhietdoNhua.ForeColor = System.Drawing.Color.Lime
        Me.LB_NhietdoNhua.Location = New System.Drawing.Point(448, 292)
        Me.LB_NhietdoNhua.Name = "LB_NhietdoNhua"
        Me.LB_NhietdoNhua.Size = New System.Drawing.Size(59, 20)
        Me.LB_NhietdoNhua.TabIndex = 221
        Me.LB_NhietdoNhua.Text = "0"
        Me.LB_NhietdoNhua.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_NDcotlieu
        '
        Me.LB_NDcotlieu.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_NDcotlieu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_NDcotlieu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_NDcotlieu.ForeColor = System.Drawing.Color.Lime
        Me.LB_NDcotlieu.Location = New System.Drawing.Point(814, 68)
        Me.LB_NDcotlieu.Name = "LB_NDcotlieu"
        Me.LB_NDcotlieu.Size = New System.Drawing.Size(58, 20)
        Me.LB_NDcotlieu.TabIndex = 222
        Me.LB_NDcotlieu.Text = "0"
        Me.LB_NDcotlieu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.NavajoWhite
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.CT_chedoChuong)
        Me.Panel4.Controls.Add(Me.CT_chedoxacan)
        Me.Panel4.Controls.Add(Me.CT_chedoxatron)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.Label38)
        Me.Panel4.Location = New System.Drawing.Point(4, 344)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 120)
        Me.Panel4.TabIndex = 228
        '
        'CT_chedoChuong
        '
        Me.CT_chedoChuong.AnhBat = CType(resources.GetObject("CT_chedoChuong.AnhBat"), System.Drawing.Image)
        Me.CT_chedoChuong.AnhTat = CType(resources.GetObject("CT_chedoChuong.AnhTat"), System.Drawing.Image)
        Me.CT_chedoChuong.BackColor = System.Drawing.Color.Transparent
        Me.CT_chedoChuong.DungChuot = False
        Me.CT_chedoChuong.Location = New System.Drawing.Point(133, 53)
        Me.CT_chedoChuong.Name = "CT_chedoChuong"
        Me.CT_chedoChuong.Size = New System.Drawing.Size(47, 52)
        Me.CT_chedoChuong.TabIndex = 232
        Me.CT_chedoChuong.ToolTipText = Nothing
        Me.CT_chedoChuong.TrangThaiDen = False
        '
        'CT_chedoxacan
        '
        Me.CT_chedoxacan.AnhBat = CType(resources.GetObject("CT_chedoxacan.AnhBat"), System.Drawing.Image)
        Me.CT_chedoxacan.AnhTat = CType(resources.GetObject("CT_chedoxacan.AnhTat"), System.Drawing.Image)
        Me.CT_chedoxacan.BackColor = System.Drawing.Color.Transparent
        Me.CT_chedoxacan.DungChuot = False
        Me.CT_chedoxacan.Location = New System.Drawing.Point(28, 53)
        Me.CT_chedoxacan.Name = "CT_chedoxacan"
        Me.CT_chedoxacan.Size = New System.Drawing.Size(47, 52)
        Me.CT_chedoxacan.TabIndex = 228
        Me.CT_chedoxacan.ToolTipText = Nothing
        Me.CT_chedoxacan.TrangThaiDen = False
        '
        'CT_chedoxatron
        '
        Me.CT_chedoxatron.AnhBat = CType(resources.GetObject("CT_chedoxatron.AnhBat"), System.Drawing.Image)
        Me.CT_chedoxatron.AnhTat = CType(resources.GetObject("CT_chedoxatron.AnhTat"), System.Drawing.Image)
        Me.CT_chedoxatron.BackColor = System.Drawing.Color.Transparent
        Me.CT_chedoxatron.DungChuot = False
        Me.CT_chedoxatron.Location = New System.Drawing.Point(80, 53)
        Me.CT_chedoxatron.Name = "CT_chedoxatron"
        Me.CT_chedoxatron.Size = New System.Drawing.Size(47, 52)
        Me.CT_chedoxatron.TabIndex = 228
        Me.CT_chedoxatron.ToolTipText = Nothing
        Me.CT_chedoxatron.TrangThaiDen = False
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(126, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 16)
        Me.Label29.TabIndex = 231
        Me.Label29.Text = "Chuông"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(79, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 16)
        Me.Label27.TabIndex = 231
        Me.Label27.Text = "Xả trộn"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(28, 31)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 16)
        Me.Label24.TabIndex = 231
        Me.Label24.Text = "Xả cân"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(26, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 16)
        Me.Label16.TabIndex = 231
        Me.Label16.Text = "Chế độ điều khiển"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(-1, 86)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 16)
        Me.Label39.TabIndex = 230
        Me.Label39.Text = "BT"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(-3, 54)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 16)
        Me.Label38.TabIndex = 229
        Me.Label38.Text = "TĐ"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_KLme
        '
        Me.LB_KLme.BackColor = System.Drawing.Color.Lavender
        Me.LB_KLme.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_KLme.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_KLme.Location = New System.Drawing.Point(1148, 363)
        Me.LB_KLme.Name = "LB_KLme"
        Me.LB_KLme.Size = New System.Drawing.Size(64, 20)
        Me.LB_KLme.TabIndex = 233
        Me.LB_KLme.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(1146, 327)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 35)
        Me.Label10.TabIndex = 234
        Me.Label10.Text = "Khối lượng mẻ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.LB_soxuat)
        Me.Panel2.Controls.Add(Me.LB_sodat)
        Me.Panel2.Controls.Add(Me.LB_phieu)
        Me.Panel2.Controls.Add(Me.LB_congtrinh)
        Me.Panel2.Controls.Add(Me.LB_khachhang)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(222, 140)
        Me.Panel2.TabIndex = 235
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Đã xuất:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Đặt hàng:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Số phiếu:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_soxuat
        '
        Me.LB_soxuat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_soxuat.Location = New System.Drawing.Point(68, 120)
        Me.LB_soxuat.Name = "LB_soxuat"
        Me.LB_soxuat.Size = New System.Drawing.Size(100, 16)
        Me.LB_soxuat.TabIndex = 8
        Me.LB_soxuat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_sodat
        '
        Me.LB_sodat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_sodat.Location = New System.Drawing.Point(68, 100)
        Me.LB_sodat.Name = "LB_sodat"
        Me.LB_sodat.Size = New System.Drawing.Size(100, 16)
        Me.LB_sodat.TabIndex = 7
        Me.LB_sodat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_phieu
        '
        Me.LB_phieu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_phieu.Location = New System.Drawing.Point(68, 80)
        Me.LB_phieu.Name = "LB_phieu"
        Me.LB_phieu.Size = New System.Drawing.Size(100, 16)
        Me.LB_phieu.TabIndex = 6
        Me.LB_phieu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_congtrinh
        '
        Me.LB_congtrinh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_congtrinh.Location = New System.Drawing.Point(68, 40)
        Me.LB_congtrinh.Name = "LB_congtrinh"
        Me.LB_congtrinh.Size = New System.Drawing.Size(148, 32)
        Me.LB_congtrinh.TabIndex = 5
        '
        'LB_khachhang
        '
        Me.LB_khachhang.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_khachhang.Location = New System.Drawing.Point(68, 4)
        Me.LB_khachhang.Name = "LB_khachhang"
        Me.LB_khachhang.Size = New System.Drawing.Size(148, 32)
        Me.LB_khachhang.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Khách hàng:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Công trình:"
        '
        'VanHoiFugia
        '
        Me.VanHoiFugia.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanHoiFugia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanHoiFugia.Location = New System.Drawing.Point(1157, 462)
        Me.VanHoiFugia.Name = "VanHoiFugia"
        Me.VanHoiFugia.Size = New System.Drawing.Size(44, 8)
        Me.VanHoiFugia.TabIndex = 237
        '
        'LB_KLmeThuc
        '
        Me.LB_KLmeThuc.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_KLmeThuc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_KLmeThuc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_KLmeThuc.ForeColor = System.Drawing.Color.Lime
        Me.LB_KLmeThuc.Location = New System.Drawing.Point(1147, 383)
        Me.LB_KLmeThuc.Name = "LB_KLmeThuc"
        Me.LB_KLmeThuc.Size = New System.Drawing.Size(66, 20)
        Me.LB_KLmeThuc.TabIndex = 242
        Me.LB_KLmeThuc.Text = "0"
        Me.LB_KLmeThuc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(1149, 251)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 24)
        Me.Label4.TabIndex = 243
        Me.Label4.Text = "(Kg/1000)"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(1149, 279)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 244
        Me.Label5.Text = "(Kg/mẻ)"
        '
        'LB_loi1
        '
        Me.LB_loi1.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi1.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi1.Location = New System.Drawing.Point(311, 55)
        Me.LB_loi1.Name = "LB_loi1"
        Me.LB_loi1.Size = New System.Drawing.Size(215, 18)
        Me.LB_loi1.TabIndex = 245
        Me.LB_loi1.Text = "Làm bằng tay cho đến hết mẻ"
        '
        'LB_loi2
        '
        Me.LB_loi2.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi2.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi2.Location = New System.Drawing.Point(311, 11)
        Me.LB_loi2.Name = "LB_loi2"
        Me.LB_loi2.Size = New System.Drawing.Size(236, 18)
        Me.LB_loi2.TabIndex = 246
        Me.LB_loi2.Text = "Thùng cân kẹt, phải xả bằng tay"
        '
        'LB_loi3
        '
        Me.LB_loi3.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi3.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi3.Location = New System.Drawing.Point(311, 33)
        Me.LB_loi3.Name = "LB_loi3"
        Me.LB_loi3.Size = New System.Drawing.Size(204, 18)
        Me.LB_loi3.TabIndex = 247
        Me.LB_loi3.Text = "Cửa xả thảm chưa đóng hẳn"
        '
        'LB_loi5
        '
        Me.LB_loi5.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi5.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi5.Location = New System.Drawing.Point(311, 187)
        Me.LB_loi5.Name = "LB_loi5"
        Me.LB_loi5.Size = New System.Drawing.Size(163, 18)
        Me.LB_loi5.TabIndex = 249
        Me.LB_loi5.Text = "CTHT đóng luôn báo"
        '
        'LB_loi6
        '
        Me.LB_loi6.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi6.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi6.Location = New System.Drawing.Point(311, 229)
        Me.LB_loi6.Name = "LB_loi6"
        Me.LB_loi6.Size = New System.Drawing.Size(174, 18)
        Me.LB_loi6.TabIndex = 250
        Me.LB_loi6.Text = "Nhiệt độ nhựa quá thấp"
        '
        'LB_loi7
        '
        Me.LB_loi7.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi7.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi7.Location = New System.Drawing.Point(709, 6)
        Me.LB_loi7.Name = "LB_loi7"
        Me.LB_loi7.Size = New System.Drawing.Size(174, 18)
        Me.LB_loi7.TabIndex = 251
        Me.LB_loi7.Text = "Nhiệt độ thảm quá thấp"
        '
        'LB_loi8
        '
        Me.LB_loi8.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi8.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi8.Location = New System.Drawing.Point(311, 99)
        Me.LB_loi8.Name = "LB_loi8"
        Me.LB_loi8.Size = New System.Drawing.Size(174, 18)
        Me.LB_loi8.TabIndex = 252
        Me.LB_loi8.Text = "Cốt liệu chưa cân xong"
        '
        'LB_loi9
        '
        Me.LB_loi9.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi9.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi9.Location = New System.Drawing.Point(311, 121)
        Me.LB_loi9.Name = "LB_loi9"
        Me.LB_loi9.Size = New System.Drawing.Size(163, 18)
        Me.LB_loi9.TabIndex = 253
        Me.LB_loi9.Text = "Nhựa chưa cân xong"
        '
        'LB_loi10
        '
        Me.LB_loi10.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi10.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi10.Location = New System.Drawing.Point(311, 143)
        Me.LB_loi10.Name = "LB_loi10"
        Me.LB_loi10.Size = New System.Drawing.Size(174, 18)
        Me.LB_loi10.TabIndex = 254
        Me.LB_loi10.Text = "Phụ gia chưa cân xong"
        '
        'LB_Dung
        '
        Me.LB_Dung.BackColor = System.Drawing.Color.Yellow
        Me.LB_Dung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Dung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_Dung.ForeColor = System.Drawing.Color.Red
        Me.LB_Dung.Location = New System.Drawing.Point(893, 2)
        Me.LB_Dung.Name = "LB_Dung"
        Me.LB_Dung.Size = New System.Drawing.Size(320, 38)
        Me.LB_Dung.TabIndex = 264
        Me.LB_Dung.Text = "Bạn vừa thực hiện chức năng dừng làm việc. Hệ thống sẽ dừng làm việc ngay khi kết" & _
            " thúc mẻ này"
        Me.LB_Dung.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LB_Dung.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.TB_tgtDat)
        Me.GroupBox1.Controls.Add(Me.BT_OKtgt)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(1038, 632)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(168, 56)
        Me.GroupBox1.TabIndex = 267
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Thời gian trộn (s)"
        '
        'TB_tgtDat
        '
        Me.TB_tgtDat.BackColor = System.Drawing.SystemColors.MenuText
        Me.TB_tgtDat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_tgtDat.ForeColor = System.Drawing.Color.Lime
        Me.TB_tgtDat.Location = New System.Drawing.Point(20, 20)
        Me.TB_tgtDat.Name = "TB_tgtDat"
        Me.TB_tgtDat.Size = New System.Drawing.Size(64, 27)
        Me.TB_tgtDat.TabIndex = 217
        Me.TB_tgtDat.Text = "36"
        Me.TB_tgtDat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BT_OKtgt
        '
        Me.BT_OKtgt.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.BT_OKtgt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_OKtgt.Location = New System.Drawing.Point(100, 20)
        Me.BT_OKtgt.Name = "BT_OKtgt"
        Me.BT_OKtgt.Size = New System.Drawing.Size(52, 27)
        Me.BT_OKtgt.TabIndex = 215
        Me.BT_OKtgt.Text = "OK"
        Me.BT_OKtgt.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(758, 584)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 16)
        Me.Label6.TabIndex = 215
        Me.Label6.Text = "M"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!)
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(926, 584)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 16)
        Me.Label9.TabIndex = 215
        Me.Label9.Text = "Đ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_HSnhua
        '
        Me.TB_HSnhua.BackColor = System.Drawing.Color.Bisque
        Me.TB_HSnhua.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_HSnhua.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TB_HSnhua.Location = New System.Drawing.Point(1167, 582)
        Me.TB_HSnhua.MaxLength = 1
        Me.TB_HSnhua.Name = "TB_HSnhua"
        Me.TB_HSnhua.Size = New System.Drawing.Size(23, 22)
        Me.TB_HSnhua.TabIndex = 217
        Me.TB_HSnhua.Text = "3"
        Me.TB_HSnhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_HSnhua.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.SlateGray
        Me.Label14.Location = New System.Drawing.Point(1217, -10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(4, 710)
        Me.Label14.TabIndex = 268
        '
        'LB_loi11
        '
        Me.LB_loi11.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi11.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi11.Location = New System.Drawing.Point(311, 209)
        Me.LB_loi11.Name = "LB_loi11"
        Me.LB_loi11.Size = New System.Drawing.Size(153, 18)
        Me.LB_loi11.TabIndex = 249
        Me.LB_loi11.Text = "CTHT mở luôn báo"
        '
        'LB_loi12
        '
        Me.LB_loi12.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi12.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi12.Location = New System.Drawing.Point(311, 165)
        Me.LB_loi12.Name = "LB_loi12"
        Me.LB_loi12.Size = New System.Drawing.Size(174, 18)
        Me.LB_loi12.TabIndex = 254
        Me.LB_loi12.Text = "Mẻ trước chưa xả xong"
        '
        'Den_AM_FG
        '
        Me.Den_AM_FG.BackColor = System.Drawing.Color.Lime
        Me.Den_AM_FG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_AM_FG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_AM_FG.ForeColor = System.Drawing.Color.Blue
        Me.Den_AM_FG.Location = New System.Drawing.Point(1063, 178)
        Me.Den_AM_FG.Name = "Den_AM_FG"
        Me.Den_AM_FG.Size = New System.Drawing.Size(18, 10)
        Me.Den_AM_FG.TabIndex = 273
        Me.Den_AM_FG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_AM_FG
        '
        Me.bt_AM_FG.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_AM_FG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_AM_FG.Location = New System.Drawing.Point(1060, 175)
        Me.bt_AM_FG.Name = "bt_AM_FG"
        Me.bt_AM_FG.Size = New System.Drawing.Size(60, 28)
        Me.bt_AM_FG.TabIndex = 272
        Me.bt_AM_FG.Text = "A/M"
        Me.bt_AM_FG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_AM_FG.UseVisualStyleBackColor = True
        '
        'bt_AM_Nhua
        '
        Me.bt_AM_Nhua.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bt_AM_Nhua.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_AM_Nhua.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_AM_Nhua.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_AM_Nhua.Location = New System.Drawing.Point(640, 175)
        Me.bt_AM_Nhua.Name = "bt_AM_Nhua"
        Me.bt_AM_Nhua.Size = New System.Drawing.Size(60, 28)
        Me.bt_AM_Nhua.TabIndex = 272
        Me.bt_AM_Nhua.Text = "A/M"
        Me.bt_AM_Nhua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_AM_Nhua.UseVisualStyleBackColor = True
        '
        'Den_AM_Nhua
        '
        Me.Den_AM_Nhua.BackColor = System.Drawing.Color.Gray
        Me.Den_AM_Nhua.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_AM_Nhua.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_AM_Nhua.ForeColor = System.Drawing.Color.Blue
        Me.Den_AM_Nhua.Location = New System.Drawing.Point(643, 178)
        Me.Den_AM_Nhua.Name = "Den_AM_Nhua"
        Me.Den_AM_Nhua.Size = New System.Drawing.Size(18, 10)
        Me.Den_AM_Nhua.TabIndex = 273
        Me.Den_AM_Nhua.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_AM_CL
        '
        Me.bt_AM_CL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_AM_CL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_AM_CL.Location = New System.Drawing.Point(714, 175)
        Me.bt_AM_CL.Name = "bt_AM_CL"
        Me.bt_AM_CL.Size = New System.Drawing.Size(270, 28)
        Me.bt_AM_CL.TabIndex = 272
        Me.bt_AM_CL.Text = "A/M                                   "
        Me.bt_AM_CL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_AM_CL.UseVisualStyleBackColor = True
        '
        'Den_AM_CL
        '
        Me.Den_AM_CL.BackColor = System.Drawing.Color.Lime
        Me.Den_AM_CL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_AM_CL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_AM_CL.ForeColor = System.Drawing.Color.Blue
        Me.Den_AM_CL.Location = New System.Drawing.Point(717, 178)
        Me.Den_AM_CL.Name = "Den_AM_CL"
        Me.Den_AM_CL.Size = New System.Drawing.Size(46, 10)
        Me.Den_AM_CL.TabIndex = 273
        Me.Den_AM_CL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_XA_CL
        '
        Me.bt_XA_CL.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_XA_CL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_XA_CL.Location = New System.Drawing.Point(815, 480)
        Me.bt_XA_CL.Name = "bt_XA_CL"
        Me.bt_XA_CL.Size = New System.Drawing.Size(66, 26)
        Me.bt_XA_CL.TabIndex = 272
        Me.bt_XA_CL.Text = "Xả  "
        Me.bt_XA_CL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_XA_CL.UseVisualStyleBackColor = True
        '
        'Den_XA_CL
        '
        Me.Den_XA_CL.BackColor = System.Drawing.Color.Lime
        Me.Den_XA_CL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_XA_CL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_XA_CL.ForeColor = System.Drawing.Color.Blue
        Me.Den_XA_CL.Location = New System.Drawing.Point(818, 483)
        Me.Den_XA_CL.Name = "Den_XA_CL"
        Me.Den_XA_CL.Size = New System.Drawing.Size(20, 10)
        Me.Den_XA_CL.TabIndex = 273
        Me.Den_XA_CL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_XA_NH
        '
        Me.bt_XA_NH.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_XA_NH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_XA_NH.Location = New System.Drawing.Point(642, 419)
        Me.bt_XA_NH.Name = "bt_XA_NH"
        Me.bt_XA_NH.Size = New System.Drawing.Size(60, 24)
        Me.bt_XA_NH.TabIndex = 272
        Me.bt_XA_NH.Text = "Xả "
        Me.bt_XA_NH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_XA_NH.UseVisualStyleBackColor = True
        '
        'Den_XA_NH
        '
        Me.Den_XA_NH.BackColor = System.Drawing.Color.Lime
        Me.Den_XA_NH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_XA_NH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_XA_NH.ForeColor = System.Drawing.Color.Blue
        Me.Den_XA_NH.Location = New System.Drawing.Point(645, 422)
        Me.Den_XA_NH.Name = "Den_XA_NH"
        Me.Den_XA_NH.Size = New System.Drawing.Size(18, 10)
        Me.Den_XA_NH.TabIndex = 273
        Me.Den_XA_NH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_XA_FG
        '
        Me.bt_XA_FG.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_XA_FG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_XA_FG.Location = New System.Drawing.Point(1060, 416)
        Me.bt_XA_FG.Name = "bt_XA_FG"
        Me.bt_XA_FG.Size = New System.Drawing.Size(60, 24)
        Me.bt_XA_FG.TabIndex = 272
        Me.bt_XA_FG.Text = "Xả "
        Me.bt_XA_FG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_XA_FG.UseVisualStyleBackColor = True
        '
        'Den_XA_FG
        '
        Me.Den_XA_FG.BackColor = System.Drawing.Color.Lime
        Me.Den_XA_FG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_XA_FG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_XA_FG.ForeColor = System.Drawing.Color.Blue
        Me.Den_XA_FG.Location = New System.Drawing.Point(1063, 419)
        Me.Den_XA_FG.Name = "Den_XA_FG"
        Me.Den_XA_FG.Size = New System.Drawing.Size(18, 10)
        Me.Den_XA_FG.TabIndex = 273
        Me.Den_XA_FG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_Can_FG
        '
        Me.bt_Can_FG.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_FG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_FG.Location = New System.Drawing.Point(1060, 203)
        Me.bt_Can_FG.Name = "bt_Can_FG"
        Me.bt_Can_FG.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_FG.TabIndex = 272
        Me.bt_Can_FG.Text = "Cân"
        Me.bt_Can_FG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_FG.UseVisualStyleBackColor = True
        '
        'bt_Can_Nh
        '
        Me.bt_Can_Nh.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_Nh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_Nh.Location = New System.Drawing.Point(640, 203)
        Me.bt_Can_Nh.Name = "bt_Can_Nh"
        Me.bt_Can_Nh.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_Nh.TabIndex = 272
        Me.bt_Can_Nh.Text = "Cân"
        Me.bt_Can_Nh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_Nh.UseVisualStyleBackColor = True
        '
        'Den_CAN_FG
        '
        Me.Den_CAN_FG.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_FG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_FG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_FG.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_FG.Location = New System.Drawing.Point(1063, 206)
        Me.Den_CAN_FG.Name = "Den_CAN_FG"
        Me.Den_CAN_FG.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_FG.TabIndex = 273
        Me.Den_CAN_FG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Den_CAN_NH
        '
        Me.Den_CAN_NH.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_NH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_NH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_NH.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_NH.Location = New System.Drawing.Point(643, 206)
        Me.Den_CAN_NH.Name = "Den_CAN_NH"
        Me.Den_CAN_NH.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_NH.TabIndex = 273
        Me.Den_CAN_NH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_Can_CL1
        '
        Me.bt_Can_CL1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_CL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_CL1.Location = New System.Drawing.Point(704, 203)
        Me.bt_Can_CL1.Name = "bt_Can_CL1"
        Me.bt_Can_CL1.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_CL1.TabIndex = 272
        Me.bt_Can_CL1.Text = "Cân"
        Me.bt_Can_CL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_CL1.UseVisualStyleBackColor = True
        '
        'Den_CAN_CL1
        '
        Me.Den_CAN_CL1.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_CL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_CL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_CL1.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_CL1.Location = New System.Drawing.Point(707, 206)
        Me.Den_CAN_CL1.Name = "Den_CAN_CL1"
        Me.Den_CAN_CL1.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_CL1.TabIndex = 273
        Me.Den_CAN_CL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_Can_CL2
        '
        Me.bt_Can_CL2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_CL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_CL2.Location = New System.Drawing.Point(761, 203)
        Me.bt_Can_CL2.Name = "bt_Can_CL2"
        Me.bt_Can_CL2.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_CL2.TabIndex = 272
        Me.bt_Can_CL2.Text = "Cân"
        Me.bt_Can_CL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_CL2.UseVisualStyleBackColor = True
        '
        'Den_CAN_CL2
        '
        Me.Den_CAN_CL2.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_CL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_CL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_CL2.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_CL2.Location = New System.Drawing.Point(764, 206)
        Me.Den_CAN_CL2.Name = "Den_CAN_CL2"
        Me.Den_CAN_CL2.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_CL2.TabIndex = 273
        Me.Den_CAN_CL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_Can_CL3
        '
        Me.bt_Can_CL3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_CL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_CL3.Location = New System.Drawing.Point(818, 203)
        Me.bt_Can_CL3.Name = "bt_Can_CL3"
        Me.bt_Can_CL3.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_CL3.TabIndex = 272
        Me.bt_Can_CL3.Text = "Cân"
        Me.bt_Can_CL3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_CL3.UseVisualStyleBackColor = True
        '
        'bt_Can_CL4
        '
        Me.bt_Can_CL4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_CL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_CL4.Location = New System.Drawing.Point(876, 203)
        Me.bt_Can_CL4.Name = "bt_Can_CL4"
        Me.bt_Can_CL4.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_CL4.TabIndex = 272
        Me.bt_Can_CL4.Text = "Cân"
        Me.bt_Can_CL4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_CL4.UseVisualStyleBackColor = True
        '
        'Den_CAN_CL3
        '
        Me.Den_CAN_CL3.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_CL3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_CL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_CL3.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_CL3.Location = New System.Drawing.Point(821, 206)
        Me.Den_CAN_CL3.Name = "Den_CAN_CL3"
        Me.Den_CAN_CL3.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_CL3.TabIndex = 273
        Me.Den_CAN_CL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Den_CAN_CL4
        '
        Me.Den_CAN_CL4.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_CL4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_CL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_CL4.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_CL4.Location = New System.Drawing.Point(879, 206)
        Me.Den_CAN_CL4.Name = "Den_CAN_CL4"
        Me.Den_CAN_CL4.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_CL4.TabIndex = 273
        Me.Den_CAN_CL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C_fugia
        '
        Me.C_fugia.BackColor = System.Drawing.Color.SlateGray
        Me.C_fugia.GiaTriDinhMuc = 0
        Me.C_fugia.GiaTriLonNhat = CType(0, Long)
        Me.C_fugia.GiaTriThuc = 0
        Me.C_fugia.Location = New System.Drawing.Point(1061, 245)
        Me.C_fugia.Name = "C_fugia"
        Me.C_fugia.Size = New System.Drawing.Size(61, 160)
        Me.C_fugia.TabIndex = 156
        Me.C_fugia.Tyle = 0
        '
        'C_nhua
        '
        Me.C_nhua.BackColor = System.Drawing.Color.SlateGray
        Me.C_nhua.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_nhua.GiaTriDinhMuc = 0
        Me.C_nhua.GiaTriLonNhat = CType(0, Long)
        Me.C_nhua.GiaTriThuc = 123.5
        Me.C_nhua.Location = New System.Drawing.Point(642, 245)
        Me.C_nhua.Name = "C_nhua"
        Me.C_nhua.Size = New System.Drawing.Size(61, 160)
        Me.C_nhua.TabIndex = 155
        Me.C_nhua.Tyle = 0
        '
        'C_cl4
        '
        Me.C_cl4.BackColor = System.Drawing.Color.SteelBlue
        Me.C_cl4.GiaTriDinhMuc = 0
        Me.C_cl4.GiaTriLonNhat = CType(800, Long)
        Me.C_cl4.GiaTriThuc = 0
        Me.C_cl4.Location = New System.Drawing.Point(876, 245)
        Me.C_cl4.Name = "C_cl4"
        Me.C_cl4.Size = New System.Drawing.Size(61, 160)
        Me.C_cl4.TabIndex = 108
        Me.C_cl4.Tyle = 0
        '
        'C_cl3
        '
        Me.C_cl3.BackColor = System.Drawing.Color.SteelBlue
        Me.C_cl3.GiaTriDinhMuc = 0
        Me.C_cl3.GiaTriLonNhat = CType(0, Long)
        Me.C_cl3.GiaTriThuc = 0
        Me.C_cl3.Location = New System.Drawing.Point(819, 245)
        Me.C_cl3.Name = "C_cl3"
        Me.C_cl3.Size = New System.Drawing.Size(61, 160)
        Me.C_cl3.TabIndex = 107
        Me.C_cl3.Tyle = 0
        '
        'C_cl2
        '
        Me.C_cl2.BackColor = System.Drawing.Color.SteelBlue
        Me.C_cl2.GiaTriDinhMuc = 0
        Me.C_cl2.GiaTriLonNhat = CType(0, Long)
        Me.C_cl2.GiaTriThuc = 0
        Me.C_cl2.Location = New System.Drawing.Point(762, 245)
        Me.C_cl2.Name = "C_cl2"
        Me.C_cl2.Size = New System.Drawing.Size(61, 160)
        Me.C_cl2.TabIndex = 106
        Me.C_cl2.Tyle = 0
        '
        'C_cl1
        '
        Me.C_cl1.BackColor = System.Drawing.Color.SteelBlue
        Me.C_cl1.GiaTriDinhMuc = 0
        Me.C_cl1.GiaTriLonNhat = CType(0, Long)
        Me.C_cl1.GiaTriThuc = 0
        Me.C_cl1.Location = New System.Drawing.Point(704, 245)
        Me.C_cl1.Name = "C_cl1"
        Me.C_cl1.Size = New System.Drawing.Size(61, 160)
        Me.C_cl1.TabIndex = 105
        Me.C_cl1.Tyle = 0
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(1037, 5)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(175, 36)
        Me.Label31.TabIndex = 221
        Me.Label31.Text = "DỪNG LÀM VIỆC: SHIFT+F8  DỪNG KHẨN: SHIFT+F4"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_NhietDoLocBui
        '
        Me.LB_NhietDoLocBui.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_NhietDoLocBui.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_NhietDoLocBui.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_NhietDoLocBui.ForeColor = System.Drawing.Color.Lime
        Me.LB_NhietDoLocBui.Location = New System.Drawing.Point(256, 405)
        Me.LB_NhietDoLocBui.Name = "LB_NhietDoLocBui"
        Me.LB_NhietDoLocBui.Size = New System.Drawing.Size(46, 20)
        Me.LB_NhietDoLocBui.TabIndex = 220
        Me.LB_NhietDoLocBui.Text = "0"
        Me.LB_NhietDoLocBui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LB_NhietDoLocBui.Visible = False
        '
        'Anh4
        '
        Me.Anh4.Anh = CType(resources.GetObject("Anh4.Anh"), System.Drawing.Bitmap)
        Me.Anh4.BackColor = System.Drawing.Color.Transparent
        Me.Anh4.Location = New System.Drawing.Point(949, 538)
        Me.Anh4.Name = "Anh4"
        Me.Anh4.Size = New System.Drawing.Size(112, 14)
        Me.Anh4.TabIndex = 262
        Me.Anh4.ToolTipText = Nothing
        '
        'Anh3
        '
        Me.Anh3.Anh = CType(resources.GetObject("Anh3.Anh"), System.Drawing.Bitmap)
        Me.Anh3.BackColor = System.Drawing.Color.Transparent
        Me.Anh3.Location = New System.Drawing.Point(699, 524)
        Me.Anh3.Name = "Anh3"
        Me.Anh3.Size = New System.Drawing.Size(47, 14)
        Me.Anh3.TabIndex = 261
        Me.Anh3.ToolTipText = Nothing
        '
        'DC_VitCanFuGia
        '
        Me.DC_VitCanFuGia.Anh = CType(resources.GetObject("DC_VitCanFuGia.Anh"), System.Drawing.Bitmap)
        Me.DC_VitCanFuGia.BackColor = System.Drawing.Color.Transparent
        Me.DC_VitCanFuGia.Chay = False
        Me.DC_VitCanFuGia.Chieu = False
        Me.DC_VitCanFuGia.Cot = 4
        Me.DC_VitCanFuGia.Hang = 1
        Me.DC_VitCanFuGia.Location = New System.Drawing.Point(1066, 115)
        Me.DC_VitCanFuGia.Name = "DC_VitCanFuGia"
        Me.DC_VitCanFuGia.Size = New System.Drawing.Size(22, 22)
        Me.DC_VitCanFuGia.TabIndex = 260
        Me.DC_VitCanFuGia.ToolTipText = Nothing
        '
        'BaoDay_FG
        '
        Me.BaoDay_FG.Anh = CType(resources.GetObject("BaoDay_FG.Anh"), System.Drawing.Bitmap)
        Me.BaoDay_FG.BackColor = System.Drawing.Color.Transparent
        Me.BaoDay_FG.Location = New System.Drawing.Point(1065, 139)
        Me.BaoDay_FG.Name = "BaoDay_FG"
        Me.BaoDay_FG.Size = New System.Drawing.Size(46, 16)
        Me.BaoDay_FG.TabIndex = 259
        Me.BaoDay_FG.ToolTipText = Nothing
        Me.BaoDay_FG.Visible = False
        '
        'Baoday_cl4
        '
        Me.Baoday_cl4.Anh = CType(resources.GetObject("Baoday_cl4.Anh"), System.Drawing.Bitmap)
        Me.Baoday_cl4.BackColor = System.Drawing.Color.Transparent
        Me.Baoday_cl4.Location = New System.Drawing.Point(880, 99)
        Me.Baoday_cl4.Name = "Baoday_cl4"
        Me.Baoday_cl4.Size = New System.Drawing.Size(46, 16)
        Me.Baoday_cl4.TabIndex = 241
        Me.Baoday_cl4.ToolTipText = Nothing
        Me.Baoday_cl4.Visible = False
        '
        'BaoDay_cl3
        '
        Me.BaoDay_cl3.Anh = CType(resources.GetObject("BaoDay_cl3.Anh"), System.Drawing.Bitmap)
        Me.BaoDay_cl3.BackColor = System.Drawing.Color.Transparent
        Me.BaoDay_cl3.Location = New System.Drawing.Point(823, 99)
        Me.BaoDay_cl3.Name = "BaoDay_cl3"
        Me.BaoDay_cl3.Size = New System.Drawing.Size(46, 16)
        Me.BaoDay_cl3.TabIndex = 240
        Me.BaoDay_cl3.ToolTipText = Nothing
        Me.BaoDay_cl3.Visible = False
        '
        'Baoday_cl2
        '
        Me.Baoday_cl2.Anh = CType(resources.GetObject("Baoday_cl2.Anh"), System.Drawing.Bitmap)
        Me.Baoday_cl2.BackColor = System.Drawing.Color.Transparent
        Me.Baoday_cl2.Location = New System.Drawing.Point(768, 99)
        Me.Baoday_cl2.Name = "Baoday_cl2"
        Me.Baoday_cl2.Size = New System.Drawing.Size(46, 16)
        Me.Baoday_cl2.TabIndex = 239
        Me.Baoday_cl2.ToolTipText = Nothing
        Me.Baoday_cl2.Visible = False
        '
        'Baoday_cl1
        '
        Me.Baoday_cl1.Anh = CType(resources.GetObject("Baoday_cl1.Anh"), System.Drawing.Bitmap)
        Me.Baoday_cl1.BackColor = System.Drawing.Color.Transparent
        Me.Baoday_cl1.Location = New System.Drawing.Point(714, 99)
        Me.Baoday_cl1.Name = "Baoday_cl1"
        Me.Baoday_cl1.Size = New System.Drawing.Size(46, 16)
        Me.Baoday_cl1.TabIndex = 238
        Me.Baoday_cl1.ToolTipText = Nothing
        Me.Baoday_cl1.Visible = False
        '
        'khoi_quat
        '
        Me.khoi_quat.Anh = CType(resources.GetObject("khoi_quat.Anh"), System.Drawing.Bitmap)
        Me.khoi_quat.BackColor = System.Drawing.Color.Transparent
        Me.khoi_quat.Chay = True
        Me.khoi_quat.Chieu = True
        Me.khoi_quat.Cot = 4
        Me.khoi_quat.Hang = 1
        Me.khoi_quat.Location = New System.Drawing.Point(266, 237)
        Me.khoi_quat.Name = "khoi_quat"
        Me.khoi_quat.Size = New System.Drawing.Size(29, 66)
        Me.khoi_quat.TabIndex = 236
        Me.khoi_quat.ToolTipText = Nothing
        '
        'DC_BTngang
        '
        Me.DC_BTngang.Anh = CType(resources.GetObject("DC_BTngang.Anh"), System.Drawing.Bitmap)
        Me.DC_BTngang.BackColor = System.Drawing.Color.Silver
        Me.DC_BTngang.Chay = False
        Me.DC_BTngang.Chieu = True
        Me.DC_BTngang.Cot = 4
        Me.DC_BTngang.Hang = 1
        Me.DC_BTngang.Location = New System.Drawing.Point(403, 596)
        Me.DC_BTngang.Name = "DC_BTngang"
        Me.DC_BTngang.Size = New System.Drawing.Size(22, 22)
        Me.DC_BTngang.TabIndex = 232
        Me.DC_BTngang.ToolTipText = Nothing
        '
        'DC_BTxien
        '
        Me.DC_BTxien.Anh = CType(resources.GetObject("DC_BTxien.Anh"), System.Drawing.Bitmap)
        Me.DC_BTxien.BackColor = System.Drawing.Color.Silver
        Me.DC_BTxien.Chay = False
        Me.DC_BTxien.Chieu = False
        Me.DC_BTxien.Cot = 4
        Me.DC_BTxien.Hang = 1
        Me.DC_BTxien.Location = New System.Drawing.Point(403, 493)
        Me.DC_BTxien.Name = "DC_BTxien"
        Me.DC_BTxien.Size = New System.Drawing.Size(22, 22)
        Me.DC_BTxien.TabIndex = 231
        Me.DC_BTxien.ToolTipText = Nothing
        '
        'Anh8
        '
        Me.Anh8.Anh = CType(resources.GetObject("Anh8.Anh"), System.Drawing.Bitmap)
        Me.Anh8.BackColor = System.Drawing.Color.Transparent
        Me.Anh8.Location = New System.Drawing.Point(590, 115)
        Me.Anh8.Name = "Anh8"
        Me.Anh8.Size = New System.Drawing.Size(14, 150)
        Me.Anh8.TabIndex = 230
        Me.Anh8.ToolTipText = Nothing
        '
        'CTHT_xadong
        '
        Me.CTHT_xadong.AnhBat = CType(resources.GetObject("CTHT_xadong.AnhBat"), System.Drawing.Image)
        Me.CTHT_xadong.AnhTat = CType(resources.GetObject("CTHT_xadong.AnhTat"), System.Drawing.Image)
        Me.CTHT_xadong.DungChuot = False
        Me.CTHT_xadong.Location = New System.Drawing.Point(894, 579)
        Me.CTHT_xadong.Name = "CTHT_xadong"
        Me.CTHT_xadong.Size = New System.Drawing.Size(28, 28)
        Me.CTHT_xadong.TabIndex = 210
        Me.CTHT_xadong.ToolTipText = Nothing
        Me.CTHT_xadong.TrangThaiDen = True
        '
        'CTHT_xamo
        '
        Me.CTHT_xamo.AnhBat = CType(resources.GetObject("CTHT_xamo.AnhBat"), System.Drawing.Image)
        Me.CTHT_xamo.AnhTat = CType(resources.GetObject("CTHT_xamo.AnhTat"), System.Drawing.Image)
        Me.CTHT_xamo.DungChuot = False
        Me.CTHT_xamo.Location = New System.Drawing.Point(774, 579)
        Me.CTHT_xamo.Name = "CTHT_xamo"
        Me.CTHT_xamo.Size = New System.Drawing.Size(28, 28)
        Me.CTHT_xamo.TabIndex = 209
        Me.CTHT_xamo.ToolTipText = Nothing
        Me.CTHT_xamo.TrangThaiDen = False
        '
        'XaTron
        '
        Me.XaTron.Anh = CType(resources.GetObject("XaTron.Anh"), System.Drawing.Bitmap)
        Me.XaTron.BackColor = System.Drawing.Color.Transparent
        Me.XaTron.Chay = False
        Me.XaTron.Chieu = True
        Me.XaTron.Cot = 4
        Me.XaTron.Hang = 1
        Me.XaTron.Location = New System.Drawing.Point(806, 579)
        Me.XaTron.Name = "XaTron"
        Me.XaTron.Size = New System.Drawing.Size(86, 35)
        Me.XaTron.TabIndex = 208
        Me.XaTron.ToolTipText = Nothing
        Me.XaTron.Visible = False
        '
        'DC_tron2
        '
        Me.DC_tron2.Anh = CType(resources.GetObject("DC_tron2.Anh"), System.Drawing.Bitmap)
        Me.DC_tron2.BackColor = System.Drawing.Color.Black
        Me.DC_tron2.Chay = False
        Me.DC_tron2.Chieu = True
        Me.DC_tron2.Cot = 1
        Me.DC_tron2.Hang = 14
        Me.DC_tron2.Location = New System.Drawing.Point(882, 523)
        Me.DC_tron2.Name = "DC_tron2"
        Me.DC_tron2.Size = New System.Drawing.Size(44, 14)
        Me.DC_tron2.TabIndex = 207
        Me.DC_tron2.ToolTipText = Nothing
        '
        'DC_tron1
        '
        Me.DC_tron1.Anh = CType(resources.GetObject("DC_tron1.Anh"), System.Drawing.Bitmap)
        Me.DC_tron1.BackColor = System.Drawing.Color.Black
        Me.DC_tron1.Chay = False
        Me.DC_tron1.Chieu = False
        Me.DC_tron1.Cot = 1
        Me.DC_tron1.Hang = 14
        Me.DC_tron1.Location = New System.Drawing.Point(770, 523)
        Me.DC_tron1.Name = "DC_tron1"
        Me.DC_tron1.Size = New System.Drawing.Size(44, 14)
        Me.DC_tron1.TabIndex = 206
        Me.DC_tron1.ToolTipText = Nothing
        '
        'Anh7
        '
        Me.Anh7.Anh = CType(resources.GetObject("Anh7.Anh"), System.Drawing.Bitmap)
        Me.Anh7.BackColor = System.Drawing.Color.Transparent
        Me.Anh7.Location = New System.Drawing.Point(746, 507)
        Me.Anh7.Name = "Anh7"
        Me.Anh7.Size = New System.Drawing.Size(205, 96)
        Me.Anh7.TabIndex = 205
        Me.Anh7.ToolTipText = Nothing
        '
        'DC_PhunNhua
        '
        Me.DC_PhunNhua.Anh = CType(resources.GetObject("DC_PhunNhua.Anh"), System.Drawing.Bitmap)
        Me.DC_PhunNhua.BackColor = System.Drawing.Color.DarkGray
        Me.DC_PhunNhua.Chay = False
        Me.DC_PhunNhua.Chieu = True
        Me.DC_PhunNhua.Cot = 4
        Me.DC_PhunNhua.Hang = 1
        Me.DC_PhunNhua.Location = New System.Drawing.Point(671, 483)
        Me.DC_PhunNhua.Name = "DC_PhunNhua"
        Me.DC_PhunNhua.Size = New System.Drawing.Size(22, 22)
        Me.DC_PhunNhua.TabIndex = 204
        Me.DC_PhunNhua.ToolTipText = Nothing
        '
        'Anh6
        '
        Me.Anh6.Anh = CType(resources.GetObject("Anh6.Anh"), System.Drawing.Bitmap)
        Me.Anh6.BackColor = System.Drawing.Color.Transparent
        Me.Anh6.Location = New System.Drawing.Point(1061, 459)
        Me.Anh6.Name = "Anh6"
        Me.Anh6.Size = New System.Drawing.Size(52, 96)
        Me.Anh6.TabIndex = 203
        Me.Anh6.ToolTipText = Nothing
        '
        'Anh5
        '
        Me.Anh5.Anh = CType(resources.GetObject("Anh5.Anh"), System.Drawing.Bitmap)
        Me.Anh5.BackColor = System.Drawing.Color.Transparent
        Me.Anh5.Location = New System.Drawing.Point(650, 445)
        Me.Anh5.Name = "Anh5"
        Me.Anh5.Size = New System.Drawing.Size(52, 108)
        Me.Anh5.TabIndex = 202
        Me.Anh5.ToolTipText = Nothing
        '
        'DC_VitFugia
        '
        Me.DC_VitFugia.Anh = CType(resources.GetObject("DC_VitFugia.Anh"), System.Drawing.Bitmap)
        Me.DC_VitFugia.BackColor = System.Drawing.Color.Black
        Me.DC_VitFugia.Chay = False
        Me.DC_VitFugia.Chieu = True
        Me.DC_VitFugia.Cot = 4
        Me.DC_VitFugia.Hang = 1
        Me.DC_VitFugia.Location = New System.Drawing.Point(1187, 552)
        Me.DC_VitFugia.Name = "DC_VitFugia"
        Me.DC_VitFugia.Size = New System.Drawing.Size(22, 22)
        Me.DC_VitFugia.TabIndex = 201
        Me.DC_VitFugia.ToolTipText = Nothing
        '
        'DC_cl1
        '
        Me.DC_cl1.Anh = CType(resources.GetObject("DC_cl1.Anh"), System.Drawing.Bitmap)
        Me.DC_cl1.BackColor = System.Drawing.Color.Transparent
        Me.DC_cl1.Chay = False
        Me.DC_cl1.Chieu = False
        Me.DC_cl1.Cot = 4
        Me.DC_cl1.Hang = 1
        Me.DC_cl1.Location = New System.Drawing.Point(70, 572)
        Me.DC_cl1.Name = "DC_cl1"
        Me.DC_cl1.Size = New System.Drawing.Size(22, 22)
        Me.DC_cl1.TabIndex = 198
        Me.DC_cl1.ToolTipText = Nothing
        '
        'DC_cl2
        '
        Me.DC_cl2.Anh = CType(resources.GetObject("DC_cl2.Anh"), System.Drawing.Bitmap)
        Me.DC_cl2.BackColor = System.Drawing.Color.Transparent
        Me.DC_cl2.Chay = False
        Me.DC_cl2.Chieu = False
        Me.DC_cl2.Cot = 4
        Me.DC_cl2.Hang = 1
        Me.DC_cl2.Location = New System.Drawing.Point(141, 571)
        Me.DC_cl2.Name = "DC_cl2"
        Me.DC_cl2.Size = New System.Drawing.Size(22, 22)
        Me.DC_cl2.TabIndex = 197
        Me.DC_cl2.ToolTipText = Nothing
        '
        'DC_cl3
        '
        Me.DC_cl3.Anh = CType(resources.GetObject("DC_cl3.Anh"), System.Drawing.Bitmap)
        Me.DC_cl3.BackColor = System.Drawing.Color.Transparent
        Me.DC_cl3.Chay = False
        Me.DC_cl3.Chieu = False
        Me.DC_cl3.Cot = 4
        Me.DC_cl3.Hang = 1
        Me.DC_cl3.Location = New System.Drawing.Point(211, 572)
        Me.DC_cl3.Name = "DC_cl3"
        Me.DC_cl3.Size = New System.Drawing.Size(22, 22)
        Me.DC_cl3.TabIndex = 196
        Me.DC_cl3.ToolTipText = Nothing
        '
        'DC_cl4
        '
        Me.DC_cl4.Anh = CType(resources.GetObject("DC_cl4.Anh"), System.Drawing.Bitmap)
        Me.DC_cl4.BackColor = System.Drawing.Color.Transparent
        Me.DC_cl4.Chay = False
        Me.DC_cl4.Chieu = False
        Me.DC_cl4.Cot = 4
        Me.DC_cl4.Hang = 1
        Me.DC_cl4.Location = New System.Drawing.Point(281, 572)
        Me.DC_cl4.Name = "DC_cl4"
        Me.DC_cl4.Size = New System.Drawing.Size(22, 22)
        Me.DC_cl4.TabIndex = 195
        Me.DC_cl4.ToolTipText = Nothing
        '
        'DC_sangrung
        '
        Me.DC_sangrung.Anh = CType(resources.GetObject("DC_sangrung.Anh"), System.Drawing.Bitmap)
        Me.DC_sangrung.BackColor = System.Drawing.Color.Silver
        Me.DC_sangrung.Chay = False
        Me.DC_sangrung.Chieu = False
        Me.DC_sangrung.Cot = 4
        Me.DC_sangrung.Hang = 1
        Me.DC_sangrung.Location = New System.Drawing.Point(644, 55)
        Me.DC_sangrung.Name = "DC_sangrung"
        Me.DC_sangrung.Size = New System.Drawing.Size(22, 22)
        Me.DC_sangrung.TabIndex = 194
        Me.DC_sangrung.ToolTipText = Nothing
        '
        'DC_BanggauCL
        '
        Me.DC_BanggauCL.Anh = CType(resources.GetObject("DC_BanggauCL.Anh"), System.Drawing.Bitmap)
        Me.DC_BanggauCL.BackColor = System.Drawing.Color.Transparent
        Me.DC_BanggauCL.Chay = False
        Me.DC_BanggauCL.Chieu = False
        Me.DC_BanggauCL.Cot = 4
        Me.DC_BanggauCL.Hang = 1
        Me.DC_BanggauCL.Location = New System.Drawing.Point(614, 0)
        Me.DC_BanggauCL.Name = "DC_BanggauCL"
        Me.DC_BanggauCL.Size = New System.Drawing.Size(22, 29)
        Me.DC_BanggauCL.TabIndex = 193
        Me.DC_BanggauCL.ToolTipText = Nothing
        '
        'DC_BangGauFG
        '
        Me.DC_BangGauFG.Anh = CType(resources.GetObject("DC_BangGauFG.Anh"), System.Drawing.Bitmap)
        Me.DC_BangGauFG.BackColor = System.Drawing.Color.Transparent
        Me.DC_BangGauFG.Chay = False
        Me.DC_BangGauFG.Chieu = True
        Me.DC_BangGauFG.Cot = 4
        Me.DC_BangGauFG.Hang = 1
        Me.DC_BangGauFG.Location = New System.Drawing.Point(1125, 83)
        Me.DC_BangGauFG.Name = "DC_BangGauFG"
        Me.DC_BangGauFG.Size = New System.Drawing.Size(22, 29)
        Me.DC_BangGauFG.TabIndex = 192
        Me.DC_BangGauFG.ToolTipText = Nothing
        '
        'DC_BomNhua
        '
        Me.DC_BomNhua.Anh = CType(resources.GetObject("DC_BomNhua.Anh"), System.Drawing.Bitmap)
        Me.DC_BomNhua.BackColor = System.Drawing.Color.DarkGray
        Me.DC_BomNhua.Chay = False
        Me.DC_BomNhua.Chieu = False
        Me.DC_BomNhua.Cot = 4
        Me.DC_BomNhua.Hang = 1
        Me.DC_BomNhua.Location = New System.Drawing.Point(571, 289)
        Me.DC_BomNhua.Name = "DC_BomNhua"
        Me.DC_BomNhua.Size = New System.Drawing.Size(22, 22)
        Me.DC_BomNhua.TabIndex = 190
        Me.DC_BomNhua.ToolTipText = Nothing
        '
        'DC_tang
        '
        Me.DC_tang.Anh = CType(resources.GetObject("DC_tang.Anh"), System.Drawing.Bitmap)
        Me.DC_tang.BackColor = System.Drawing.Color.Transparent
        Me.DC_tang.Chay = False
        Me.DC_tang.Chieu = True
        Me.DC_tang.Cot = 4
        Me.DC_tang.Hang = 1
        Me.DC_tang.Location = New System.Drawing.Point(502, 508)
        Me.DC_tang.Name = "DC_tang"
        Me.DC_tang.Size = New System.Drawing.Size(22, 29)
        Me.DC_tang.TabIndex = 189
        Me.DC_tang.ToolTipText = Nothing
        '
        'DC_Quat
        '
        Me.DC_Quat.Anh = CType(resources.GetObject("DC_Quat.Anh"), System.Drawing.Bitmap)
        Me.DC_Quat.BackColor = System.Drawing.Color.Gray
        Me.DC_Quat.Chay = False
        Me.DC_Quat.Chieu = True
        Me.DC_Quat.Cot = 4
        Me.DC_Quat.Hang = 1
        Me.DC_Quat.Location = New System.Drawing.Point(345, 484)
        Me.DC_Quat.Name = "DC_Quat"
        Me.DC_Quat.Size = New System.Drawing.Size(22, 22)
        Me.DC_Quat.TabIndex = 188
        Me.DC_Quat.ToolTipText = Nothing
        '
        'DC_DaudotNhua
        '
        Me.DC_DaudotNhua.Anh = CType(resources.GetObject("DC_DaudotNhua.Anh"), System.Drawing.Bitmap)
        Me.DC_DaudotNhua.BackColor = System.Drawing.Color.DarkGray
        Me.DC_DaudotNhua.Chay = False
        Me.DC_DaudotNhua.Chieu = False
        Me.DC_DaudotNhua.Cot = 4
        Me.DC_DaudotNhua.Hang = 1
        Me.DC_DaudotNhua.Location = New System.Drawing.Point(353, 300)
        Me.DC_DaudotNhua.Name = "DC_DaudotNhua"
        Me.DC_DaudotNhua.Size = New System.Drawing.Size(22, 22)
        Me.DC_DaudotNhua.TabIndex = 187
        Me.DC_DaudotNhua.ToolTipText = Nothing
        '
        'DC_DaudotTang
        '
        Me.DC_DaudotTang.Anh = CType(resources.GetObject("DC_DaudotTang.Anh"), System.Drawing.Bitmap)
        Me.DC_DaudotTang.BackColor = System.Drawing.Color.DarkGray
        Me.DC_DaudotTang.Chay = False
        Me.DC_DaudotTang.Chieu = True
        Me.DC_DaudotTang.Cot = 4
        Me.DC_DaudotTang.Hang = 1
        Me.DC_DaudotTang.Location = New System.Drawing.Point(576, 587)
        Me.DC_DaudotTang.Name = "DC_DaudotTang"
        Me.DC_DaudotTang.Size = New System.Drawing.Size(22, 22)
        Me.DC_DaudotTang.TabIndex = 186
        Me.DC_DaudotTang.ToolTipText = Nothing
        '
        'Anh10
        '
        Me.Anh10.Anh = CType(resources.GetObject("Anh10.Anh"), System.Drawing.Bitmap)
        Me.Anh10.BackColor = System.Drawing.Color.Transparent
        Me.Anh10.Location = New System.Drawing.Point(771, 618)
        Me.Anh10.Name = "Anh10"
        Me.Anh10.Size = New System.Drawing.Size(156, 77)
        Me.Anh10.TabIndex = 161
        Me.Anh10.ToolTipText = Nothing
        '
        'Anh2
        '
        Me.Anh2.Anh = CType(resources.GetObject("Anh2.Anh"), System.Drawing.Bitmap)
        Me.Anh2.BackColor = System.Drawing.Color.Transparent
        Me.Anh2.Location = New System.Drawing.Point(735, 407)
        Me.Anh2.Name = "Anh2"
        Me.Anh2.Size = New System.Drawing.Size(228, 60)
        Me.Anh2.TabIndex = 158
        Me.Anh2.ToolTipText = Nothing
        '
        'Anh1
        '
        Me.Anh1.Anh = CType(resources.GetObject("Anh1.Anh"), System.Drawing.Bitmap)
        Me.Anh1.BackColor = System.Drawing.Color.Transparent
        Me.Anh1.Location = New System.Drawing.Point(706, 114)
        Me.Anh1.Name = "Anh1"
        Me.Anh1.Size = New System.Drawing.Size(284, 65)
        Me.Anh1.TabIndex = 157
        Me.Anh1.ToolTipText = Nothing
        '
        'BT_thongke
        '
        Me.BT_thongke.BackColor = System.Drawing.Color.LightBlue
        Me.BT_thongke.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BT_thongke.Image = CType(resources.GetObject("BT_thongke.Image"), System.Drawing.Image)
        Me.BT_thongke.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_thongke.Location = New System.Drawing.Point(520, 636)
        Me.BT_thongke.Name = "BT_thongke"
        Me.BT_thongke.Size = New System.Drawing.Size(78, 52)
        Me.BT_thongke.TabIndex = 78
        Me.BT_thongke.Text = "Thống kê"
        Me.BT_thongke.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_thongke.UseVisualStyleBackColor = False
        '
        'BT_thamso
        '
        Me.BT_thamso.BackColor = System.Drawing.Color.LightBlue
        Me.BT_thamso.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BT_thamso.Image = CType(resources.GetObject("BT_thamso.Image"), System.Drawing.Image)
        Me.BT_thamso.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_thamso.Location = New System.Drawing.Point(358, 636)
        Me.BT_thamso.Name = "BT_thamso"
        Me.BT_thamso.Size = New System.Drawing.Size(76, 52)
        Me.BT_thamso.TabIndex = 77
        Me.BT_thamso.Text = "Tham số"
        Me.BT_thamso.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_thamso.UseVisualStyleBackColor = False
        '
        'BT_chonmac
        '
        Me.BT_chonmac.BackColor = System.Drawing.Color.LightBlue
        Me.BT_chonmac.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BT_chonmac.Image = CType(resources.GetObject("BT_chonmac.Image"), System.Drawing.Image)
        Me.BT_chonmac.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_chonmac.Location = New System.Drawing.Point(442, 636)
        Me.BT_chonmac.Name = "BT_chonmac"
        Me.BT_chonmac.Size = New System.Drawing.Size(71, 52)
        Me.BT_chonmac.TabIndex = 76
        Me.BT_chonmac.Text = "Mác"
        Me.BT_chonmac.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_chonmac.UseVisualStyleBackColor = False
        '
        'BT_thoat
        '
        Me.BT_thoat.BackColor = System.Drawing.Color.LightBlue
        Me.BT_thoat.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BT_thoat.Image = CType(resources.GetObject("BT_thoat.Image"), System.Drawing.Image)
        Me.BT_thoat.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_thoat.Location = New System.Drawing.Point(7, 636)
        Me.BT_thoat.Name = "BT_thoat"
        Me.BT_thoat.Size = New System.Drawing.Size(70, 52)
        Me.BT_thoat.TabIndex = 69
        Me.BT_thoat.Text = "Thoát"
        Me.BT_thoat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_thoat.UseVisualStyleBackColor = False
        '
        'Anh32
        '
        Me.Anh32.Anh = CType(resources.GetObject("Anh32.Anh"), System.Drawing.Bitmap)
        Me.Anh32.BackColor = System.Drawing.Color.Transparent
        Me.Anh32.Location = New System.Drawing.Point(658, 115)
        Me.Anh32.Name = "Anh32"
        Me.Anh32.Size = New System.Drawing.Size(20, 40)
        Me.Anh32.TabIndex = 56
        Me.Anh32.ToolTipText = Nothing
        '
        'Anh31
        '
        Me.Anh31.Anh = CType(resources.GetObject("Anh31.Anh"), System.Drawing.Bitmap)
        Me.Anh31.BackColor = System.Drawing.Color.Transparent
        Me.Anh31.Location = New System.Drawing.Point(650, 88)
        Me.Anh31.Name = "Anh31"
        Me.Anh31.Size = New System.Drawing.Size(32, 28)
        Me.Anh31.TabIndex = 55
        Me.Anh31.ToolTipText = Nothing
        '
        'Anh29
        '
        Me.Anh29.Anh = CType(resources.GetObject("Anh29.Anh"), System.Drawing.Bitmap)
        Me.Anh29.BackColor = System.Drawing.Color.Transparent
        Me.Anh29.Location = New System.Drawing.Point(586, 88)
        Me.Anh29.Name = "Anh29"
        Me.Anh29.Size = New System.Drawing.Size(27, 28)
        Me.Anh29.TabIndex = 53
        Me.Anh29.ToolTipText = Nothing
        '
        'Anh28
        '
        Me.Anh28.Anh = CType(resources.GetObject("Anh28.Anh"), System.Drawing.Bitmap)
        Me.Anh28.BackColor = System.Drawing.Color.Transparent
        Me.Anh28.Location = New System.Drawing.Point(614, 92)
        Me.Anh28.Name = "Anh28"
        Me.Anh28.Size = New System.Drawing.Size(36, 14)
        Me.Anh28.TabIndex = 52
        Me.Anh28.ToolTipText = Nothing
        '
        'Anh27
        '
        Me.Anh27.Anh = CType(resources.GetObject("Anh27.Anh"), System.Drawing.Bitmap)
        Me.Anh27.BackColor = System.Drawing.Color.Transparent
        Me.Anh27.Location = New System.Drawing.Point(1085, 111)
        Me.Anh27.Name = "Anh27"
        Me.Anh27.Size = New System.Drawing.Size(124, 492)
        Me.Anh27.TabIndex = 50
        Me.Anh27.ToolTipText = Nothing
        '
        'Anh17
        '
        Me.Anh17.Anh = CType(resources.GetObject("Anh17.Anh"), System.Drawing.Bitmap)
        Me.Anh17.BackColor = System.Drawing.Color.Transparent
        Me.Anh17.Location = New System.Drawing.Point(79, 239)
        Me.Anh17.Name = "Anh17"
        Me.Anh17.Size = New System.Drawing.Size(535, 396)
        Me.Anh17.TabIndex = 49
        Me.Anh17.ToolTipText = Nothing
        '
        'Anh16
        '
        Me.Anh16.Anh = CType(resources.GetObject("Anh16.Anh"), System.Drawing.Bitmap)
        Me.Anh16.BackColor = System.Drawing.Color.Transparent
        Me.Anh16.Location = New System.Drawing.Point(614, 28)
        Me.Anh16.Name = "Anh16"
        Me.Anh16.Size = New System.Drawing.Size(152, 605)
        Me.Anh16.TabIndex = 47
        Me.Anh16.ToolTipText = Nothing
        '
        'STBar
        '
        Me.STBar.Location = New System.Drawing.Point(0, 692)
        Me.STBar.Name = "STBar"
        Me.STBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.SBP1, Me.SBP4, Me.SBP5, Me.SBP2, Me.SBP3})
        Me.STBar.ShowPanels = True
        Me.STBar.Size = New System.Drawing.Size(1218, 24)
        Me.STBar.TabIndex = 386
        '
        'SBP1
        '
        Me.SBP1.Name = "SBP1"
        Me.SBP1.Width = 290
        '
        'SBP4
        '
        Me.SBP4.Name = "SBP4"
        Me.SBP4.Width = 270
        '
        'SBP5
        '
        Me.SBP5.Name = "SBP5"
        Me.SBP5.Width = 260
        '
        'SBP2
        '
        Me.SBP2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.SBP2.Name = "SBP2"
        '
        'SBP3
        '
        Me.SBP3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.SBP3.Name = "SBP3"
        '
        'LB_loi4
        '
        Me.LB_loi4.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi4.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi4.Location = New System.Drawing.Point(311, 250)
        Me.LB_loi4.Name = "LB_loi4"
        Me.LB_loi4.Size = New System.Drawing.Size(252, 18)
        Me.LB_loi4.TabIndex = 245
        Me.LB_loi4.Text = "Cân nhựa không đủ, kiểm tra van cân/xả"
        '
        'C_cl5
        '
        Me.C_cl5.BackColor = System.Drawing.Color.SteelBlue
        Me.C_cl5.GiaTriDinhMuc = 555.6
        Me.C_cl5.GiaTriLonNhat = CType(800, Long)
        Me.C_cl5.GiaTriThuc = 136.5
        Me.C_cl5.Location = New System.Drawing.Point(934, 245)
        Me.C_cl5.Name = "C_cl5"
        Me.C_cl5.Size = New System.Drawing.Size(61, 160)
        Me.C_cl5.TabIndex = 108
        Me.C_cl5.Tyle = 265.3
        '
        'van_can_cl5
        '
        Me.van_can_cl5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.van_can_cl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.van_can_cl5.Location = New System.Drawing.Point(936, 233)
        Me.van_can_cl5.Name = "van_can_cl5"
        Me.van_can_cl5.Size = New System.Drawing.Size(57, 8)
        Me.van_can_cl5.TabIndex = 112
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Bisque
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(932, 125)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 20)
        Me.Label25.TabIndex = 170
        Me.Label25.Text = "CL5"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_Can_CL5
        '
        Me.bt_Can_CL5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_CL5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_CL5.Location = New System.Drawing.Point(934, 203)
        Me.bt_Can_CL5.Name = "bt_Can_CL5"
        Me.bt_Can_CL5.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_CL5.TabIndex = 272
        Me.bt_Can_CL5.Text = "Cân"
        Me.bt_Can_CL5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_CL5.UseVisualStyleBackColor = True
        '
        'Den_CAN_CL5
        '
        Me.Den_CAN_CL5.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_CL5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_CL5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_CL5.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_CL5.Location = New System.Drawing.Point(937, 206)
        Me.Den_CAN_CL5.Name = "Den_CAN_CL5"
        Me.Den_CAN_CL5.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_CL5.TabIndex = 273
        Me.Den_CAN_CL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DC_cl5
        '
        Me.DC_cl5.Anh = CType(resources.GetObject("DC_cl5.Anh"), System.Drawing.Bitmap)
        Me.DC_cl5.BackColor = System.Drawing.Color.Transparent
        Me.DC_cl5.Chay = False
        Me.DC_cl5.Chieu = False
        Me.DC_cl5.Cot = 4
        Me.DC_cl5.Hang = 1
        Me.DC_cl5.Location = New System.Drawing.Point(350, 572)
        Me.DC_cl5.Name = "DC_cl5"
        Me.DC_cl5.Size = New System.Drawing.Size(22, 22)
        Me.DC_cl5.TabIndex = 195
        Me.DC_cl5.ToolTipText = Nothing
        '
        'Anh9
        '
        Me.Anh9.Anh = CType(resources.GetObject("Anh9.Anh"), System.Drawing.Bitmap)
        Me.Anh9.BackColor = System.Drawing.Color.Transparent
        Me.Anh9.Location = New System.Drawing.Point(706, 27)
        Me.Anh9.Name = "Anh9"
        Me.Anh9.Size = New System.Drawing.Size(282, 68)
        Me.Anh9.TabIndex = 205
        Me.Anh9.ToolTipText = Nothing
        '
        'Anh11
        '
        Me.Anh11.Anh = CType(resources.GetObject("Anh11.Anh"), System.Drawing.Bitmap)
        Me.Anh11.BackColor = System.Drawing.Color.Transparent
        Me.Anh11.Location = New System.Drawing.Point(936, 99)
        Me.Anh11.Name = "Anh11"
        Me.Anh11.Size = New System.Drawing.Size(46, 16)
        Me.Anh11.TabIndex = 241
        Me.Anh11.ToolTipText = Nothing
        Me.Anh11.Visible = False
        '
        'Anh12
        '
        Me.Anh12.Anh = CType(resources.GetObject("Anh12.Anh"), System.Drawing.Bitmap)
        Me.Anh12.BackColor = System.Drawing.Color.Transparent
        Me.Anh12.Location = New System.Drawing.Point(8, 549)
        Me.Anh12.Name = "Anh12"
        Me.Anh12.Size = New System.Drawing.Size(96, 86)
        Me.Anh12.TabIndex = 205
        Me.Anh12.ToolTipText = Nothing
        '
        'C_SBS
        '
        Me.C_SBS.BackColor = System.Drawing.Color.SlateGray
        Me.C_SBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_SBS.GiaTriDinhMuc = 0
        Me.C_SBS.GiaTriLonNhat = CType(0, Long)
        Me.C_SBS.GiaTriThuc = 123.5
        Me.C_SBS.Location = New System.Drawing.Point(997, 245)
        Me.C_SBS.Name = "C_SBS"
        Me.C_SBS.Size = New System.Drawing.Size(61, 160)
        Me.C_SBS.TabIndex = 394
        Me.C_SBS.Tyle = 0
        '
        'Anh13
        '
        Me.Anh13.Anh = CType(resources.GetObject("Anh13.Anh"), System.Drawing.Bitmap)
        Me.Anh13.BackColor = System.Drawing.Color.Transparent
        Me.Anh13.Location = New System.Drawing.Point(949, 520)
        Me.Anh13.Name = "Anh13"
        Me.Anh13.Size = New System.Drawing.Size(51, 14)
        Me.Anh13.TabIndex = 393
        Me.Anh13.ToolTipText = Nothing
        '
        'Anh14
        '
        Me.Anh14.Anh = CType(resources.GetObject("Anh14.Anh"), System.Drawing.Bitmap)
        Me.Anh14.BackColor = System.Drawing.Color.Transparent
        Me.Anh14.Location = New System.Drawing.Point(1000, 441)
        Me.Anh14.Name = "Anh14"
        Me.Anh14.Size = New System.Drawing.Size(56, 96)
        Me.Anh14.TabIndex = 392
        Me.Anh14.ToolTipText = Nothing
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Bisque
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(1000, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 36)
        Me.Label23.TabIndex = 391
        Me.Label23.Text = "SBS"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VanXaSBS
        '
        Me.VanXaSBS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanXaSBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanXaSBS.Location = New System.Drawing.Point(999, 407)
        Me.VanXaSBS.Name = "VanXaSBS"
        Me.VanXaSBS.Size = New System.Drawing.Size(57, 8)
        Me.VanXaSBS.TabIndex = 390
        '
        'VanCanSBS
        '
        Me.VanCanSBS.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.VanCanSBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VanCanSBS.Location = New System.Drawing.Point(997, 233)
        Me.VanCanSBS.Name = "VanCanSBS"
        Me.VanCanSBS.Size = New System.Drawing.Size(60, 8)
        Me.VanCanSBS.TabIndex = 389
        '
        'Anh15
        '
        Me.Anh15.Anh = CType(resources.GetObject("Anh15.Anh"), System.Drawing.Bitmap)
        Me.Anh15.BackColor = System.Drawing.Color.Transparent
        Me.Anh15.Location = New System.Drawing.Point(991, 42)
        Me.Anh15.Name = "Anh15"
        Me.Anh15.Size = New System.Drawing.Size(72, 132)
        Me.Anh15.TabIndex = 395
        Me.Anh15.ToolTipText = Nothing
        '
        'bt_AM_SBS
        '
        Me.bt_AM_SBS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_AM_SBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_AM_SBS.Location = New System.Drawing.Point(997, 175)
        Me.bt_AM_SBS.Name = "bt_AM_SBS"
        Me.bt_AM_SBS.Size = New System.Drawing.Size(60, 28)
        Me.bt_AM_SBS.TabIndex = 272
        Me.bt_AM_SBS.Text = "A/M"
        Me.bt_AM_SBS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_AM_SBS.UseVisualStyleBackColor = True
        '
        'bt_Can_SBS
        '
        Me.bt_Can_SBS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_Can_SBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_Can_SBS.Location = New System.Drawing.Point(997, 203)
        Me.bt_Can_SBS.Name = "bt_Can_SBS"
        Me.bt_Can_SBS.Size = New System.Drawing.Size(60, 28)
        Me.bt_Can_SBS.TabIndex = 272
        Me.bt_Can_SBS.Text = "Cân"
        Me.bt_Can_SBS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_Can_SBS.UseVisualStyleBackColor = True
        '
        'Den_AM_SBS
        '
        Me.Den_AM_SBS.BackColor = System.Drawing.Color.Lime
        Me.Den_AM_SBS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_AM_SBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_AM_SBS.ForeColor = System.Drawing.Color.Blue
        Me.Den_AM_SBS.Location = New System.Drawing.Point(1000, 178)
        Me.Den_AM_SBS.Name = "Den_AM_SBS"
        Me.Den_AM_SBS.Size = New System.Drawing.Size(18, 10)
        Me.Den_AM_SBS.TabIndex = 273
        Me.Den_AM_SBS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Den_CAN_SBS
        '
        Me.Den_CAN_SBS.BackColor = System.Drawing.Color.Lime
        Me.Den_CAN_SBS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_CAN_SBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_CAN_SBS.ForeColor = System.Drawing.Color.Blue
        Me.Den_CAN_SBS.Location = New System.Drawing.Point(1000, 206)
        Me.Den_CAN_SBS.Name = "Den_CAN_SBS"
        Me.Den_CAN_SBS.Size = New System.Drawing.Size(18, 10)
        Me.Den_CAN_SBS.TabIndex = 273
        Me.Den_CAN_SBS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bt_XA_SBS
        '
        Me.bt_XA_SBS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.bt_XA_SBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.bt_XA_SBS.Location = New System.Drawing.Point(997, 416)
        Me.bt_XA_SBS.Name = "bt_XA_SBS"
        Me.bt_XA_SBS.Size = New System.Drawing.Size(60, 24)
        Me.bt_XA_SBS.TabIndex = 272
        Me.bt_XA_SBS.Text = "Xả "
        Me.bt_XA_SBS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_XA_SBS.UseVisualStyleBackColor = True
        '
        'Den_XA_SBS
        '
        Me.Den_XA_SBS.BackColor = System.Drawing.Color.Lime
        Me.Den_XA_SBS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Den_XA_SBS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Den_XA_SBS.ForeColor = System.Drawing.Color.Blue
        Me.Den_XA_SBS.Location = New System.Drawing.Point(1000, 419)
        Me.Den_XA_SBS.Name = "Den_XA_SBS"
        Me.Den_XA_SBS.Size = New System.Drawing.Size(18, 10)
        Me.Den_XA_SBS.TabIndex = 273
        Me.Den_XA_SBS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_loi13
        '
        Me.LB_loi13.BackColor = System.Drawing.Color.Transparent
        Me.LB_loi13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_loi13.ForeColor = System.Drawing.Color.Blue
        Me.LB_loi13.Location = New System.Drawing.Point(311, 77)
        Me.LB_loi13.Name = "LB_loi13"
        Me.LB_loi13.Size = New System.Drawing.Size(174, 18)
        Me.LB_loi13.TabIndex = 252
        Me.LB_loi13.Text = "SBS chưa cân xong"
        '
        'frm_chinh
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.Color.BurlyWood
        Me.ClientSize = New System.Drawing.Size(1218, 716)
        Me.Controls.Add(Me.C_SBS)
        Me.Controls.Add(Me.Anh14)
        Me.Controls.Add(Me.VanXaSBS)
        Me.Controls.Add(Me.VanCanSBS)
        Me.Controls.Add(Me.STBar)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LB_Dung)
        Me.Controls.Add(Me.LB_loi11)
        Me.Controls.Add(Me.LB_loi3)
        Me.Controls.Add(Me.LB_loi5)
        Me.Controls.Add(Me.LB_loi2)
        Me.Controls.Add(Me.LB_loi12)
        Me.Controls.Add(Me.LB_loi13)
        Me.Controls.Add(Me.LB_loi8)
        Me.Controls.Add(Me.LB_loi10)
        Me.Controls.Add(Me.LB_loi7)
        Me.Controls.Add(Me.LB_loi9)
        Me.Controls.Add(Me.LB_loi6)
        Me.Controls.Add(Me.LB_loi4)
        Me.Controls.Add(Me.LB_loi1)
        Me.Controls.Add(Me.Den_AM_CL)
        Me.Controls.Add(Me.Den_XA_SBS)
        Me.Controls.Add(Me.Den_XA_FG)
        Me.Controls.Add(Me.Den_XA_NH)
        Me.Controls.Add(Me.Den_XA_CL)
        Me.Controls.Add(Me.Den_CAN_CL5)
        Me.Controls.Add(Me.Den_CAN_CL4)
        Me.Controls.Add(Me.Den_CAN_CL2)
        Me.Controls.Add(Me.Den_CAN_CL3)
        Me.Controls.Add(Me.Den_CAN_CL1)
        Me.Controls.Add(Me.Den_CAN_NH)
        Me.Controls.Add(Me.Den_AM_Nhua)
        Me.Controls.Add(Me.Den_CAN_SBS)
        Me.Controls.Add(Me.Den_CAN_FG)
        Me.Controls.Add(Me.Den_AM_SBS)
        Me.Controls.Add(Me.Den_AM_FG)
        Me.Controls.Add(Me.bt_AM_CL)
        Me.Controls.Add(Me.bt_XA_SBS)
        Me.Controls.Add(Me.bt_XA_FG)
        Me.Controls.Add(Me.bt_XA_NH)
        Me.Controls.Add(Me.bt_Can_CL5)
        Me.Controls.Add(Me.bt_Can_CL4)
        Me.Controls.Add(Me.bt_Can_CL3)
        Me.Controls.Add(Me.bt_Can_CL2)
        Me.Controls.Add(Me.bt_Can_CL1)
        Me.Controls.Add(Me.bt_Can_Nh)
        Me.Controls.Add(Me.bt_XA_CL)
        Me.Controls.Add(Me.bt_Can_SBS)
        Me.Controls.Add(Me.bt_Can_FG)
        Me.Controls.Add(Me.bt_AM_SBS)
        Me.Controls.Add(Me.bt_AM_Nhua)
        Me.Controls.Add(Me.bt_AM_FG)
        Me.Controls.Add(Me.TB_HSnhua)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Anh3)
        Me.Controls.Add(Me.DC_VitCanFuGia)
        Me.Controls.Add(Me.BaoDay_FG)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LB_KLmeThuc)
        Me.Controls.Add(Me.Anh11)
        Me.Controls.Add(Me.Baoday_cl4)
        Me.Controls.Add(Me.BaoDay_cl3)
        Me.Controls.Add(Me.Baoday_cl2)
        Me.Controls.Add(Me.Baoday_cl1)
        Me.Controls.Add(Me.VanHoiFugia)
        Me.Controls.Add(Me.khoi_quat)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LB_KLme)
        Me.Controls.Add(Me.DC_BTngang)
        Me.Controls.Add(Me.DC_BTxien)
        Me.Controls.Add(Me.Anh8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.LB_NDcotlieu)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LB_NhietdoNhua)
        Me.Controls.Add(Me.LB_NhietDoLocBui)
        Me.Controls.Add(Me.LB_NhietDoTang)
        Me.Controls.Add(Me.LB_soxe)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.LB_somethuc)
        Me.Controls.Add(Me.LB_some)
        Me.Controls.Add(Me.LB_TGxa)
        Me.Controls.Add(Me.LB_TGtron)
        Me.Controls.Add(Me.CTHT_xadong)
        Me.Controls.Add(Me.CTHT_xamo)
        Me.Controls.Add(Me.XaTron)
        Me.Controls.Add(Me.DC_tron2)
        Me.Controls.Add(Me.DC_tron1)
        Me.Controls.Add(Me.Anh9)
        Me.Controls.Add(Me.Anh7)
        Me.Controls.Add(Me.DC_PhunNhua)
        Me.Controls.Add(Me.Anh6)
        Me.Controls.Add(Me.Anh5)
        Me.Controls.Add(Me.DC_VitFugia)
        Me.Controls.Add(Me.DC_cl1)
        Me.Controls.Add(Me.DC_cl2)
        Me.Controls.Add(Me.DC_cl3)
        Me.Controls.Add(Me.DC_cl5)
        Me.Controls.Add(Me.DC_cl4)
        Me.Controls.Add(Me.DC_sangrung)
        Me.Controls.Add(Me.DC_BanggauCL)
        Me.Controls.Add(Me.DC_BangGauFG)
        Me.Controls.Add(Me.DC_BomNhua)
        Me.Controls.Add(Me.DC_tang)
        Me.Controls.Add(Me.DC_Quat)
        Me.Controls.Add(Me.DC_DaudotNhua)
        Me.Controls.Add(Me.DC_DaudotTang)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.VanXaCotLieu)
        Me.Controls.Add(Me.VanXaFugia)
        Me.Controls.Add(Me.VanCanFugia)
        Me.Controls.Add(Me.VanXaNhua)
        Me.Controls.Add(Me.VanCanNhua)
        Me.Controls.Add(Me.Anh10)
        Me.Controls.Add(Me.LB_cotlieu)
        Me.Controls.Add(Me.Anh2)
        Me.Controls.Add(Me.Anh1)
        Me.Controls.Add(Me.C_fugia)
        Me.Controls.Add(Me.C_nhua)
        Me.Controls.Add(Me.van_can_cl5)
        Me.Controls.Add(Me.van_can_cl4)
        Me.Controls.Add(Me.van_can_cl3)
        Me.Controls.Add(Me.van_can_cl2)
        Me.Controls.Add(Me.van_can_cl1)
        Me.Controls.Add(Me.C_cl5)
        Me.Controls.Add(Me.C_cl4)
        Me.Controls.Add(Me.C_cl3)
        Me.Controls.Add(Me.C_cl2)
        Me.Controls.Add(Me.C_cl1)
        Me.Controls.Add(Me.BT_thongke)
        Me.Controls.Add(Me.BT_thamso)
        Me.Controls.Add(Me.BT_chonmac)
        Me.Controls.Add(Me.BT_thoat)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Anh32)
        Me.Controls.Add(Me.Anh31)
        Me.Controls.Add(Me.Anh29)
        Me.Controls.Add(Me.Anh28)
        Me.Controls.Add(Me.Anh16)
        Me.Controls.Add(Me.Anh27)
        Me.Controls.Add(Me.Anh12)
        Me.Controls.Add(Me.Anh17)
        Me.Controls.Add(Me.Anh13)
        Me.Controls.Add(Me.Anh4)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Anh15)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MMenu
        Me.Name = "frm_chinh"
        Me.Text = "Quản lý và điều khiển trạm trộn bê tông Asphalt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SBP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SBP3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Mac_ThamSo_Next
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Mac_ThamSo_Next))
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txt_tgxa = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TB_some = New System.Windows.Forms.TextBox
        Me.TB_sokhoi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Check_phieu = New System.Windows.Forms.CheckBox
        Me.CB_congtrinh = New System.Windows.Forms.ComboBox
        Me.txt_sokhoidat = New System.Windows.Forms.TextBox
        Me.txt_tgtron = New System.Windows.Forms.TextBox
        Me.BT_themSX = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CB_soxe = New System.Windows.Forms.ComboBox
        Me.CB_khachhang = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BT_boqua = New System.Windows.Forms.Button
        Me.BT_chon = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RB_taomoi = New System.Windows.Forms.RadioButton
        Me.RB_suamac = New System.Windows.Forms.RadioButton
        Me.TB_tenmac = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.BT_them = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TB_cl5 = New System.Windows.Forms.TextBox
        Me.TB_cl4 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TB_cl3 = New System.Windows.Forms.TextBox
        Me.TB_cl2 = New System.Windows.Forms.TextBox
        Me.TB_cl1 = New System.Windows.Forms.TextBox
        Me.TB_phugia = New System.Windows.Forms.TextBox
        Me.TB_nhua = New System.Windows.Forms.TextBox
        Me.DG_mac = New System.Windows.Forms.DataGrid
        Me.TB_SBS = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DG_mac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 20)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Số lượng đặt hàng (Kg):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Công trình:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 20)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Khách hàng:"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 16)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Thời gian xả trộn (s):"
        '
        'txt_tgxa
        '
        Me.txt_tgxa.Location = New System.Drawing.Point(158, 76)
        Me.txt_tgxa.Name = "txt_tgxa"
        Me.txt_tgxa.Size = New System.Drawing.Size(84, 20)
        Me.txt_tgxa.TabIndex = 8
        Me.txt_tgxa.Text = "TextBox1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "Số mẻ:"
        '
        'TB_some
        '
        Me.TB_some.Location = New System.Drawing.Point(158, 48)
        Me.TB_some.Name = "TB_some"
        Me.TB_some.Size = New System.Drawing.Size(82, 20)
        Me.TB_some.TabIndex = 7
        Me.TB_some.Text = "TextBox1"
        '
        'TB_sokhoi
        '
        Me.TB_sokhoi.Location = New System.Drawing.Point(158, 20)
        Me.TB_sokhoi.Name = "TB_sokhoi"
        Me.TB_sokhoi.Size = New System.Drawing.Size(82, 20)
        Me.TB_sokhoi.TabIndex = 6
        Me.TB_sokhoi.Text = "TextBox1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Khối lượng mẻ (Kg):"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Thời gian trộn (s):"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Số xe:"
        '
        'Check_phieu
        '
        Me.Check_phieu.Location = New System.Drawing.Point(12, 152)
        Me.Check_phieu.Name = "Check_phieu"
        Me.Check_phieu.Size = New System.Drawing.Size(140, 24)
        Me.Check_phieu.TabIndex = 4
        Me.Check_phieu.Text = "Khởi tạo số phiếu xuất"
        '
        'CB_congtrinh
        '
        Me.CB_congtrinh.Location = New System.Drawing.Point(80, 52)
        Me.CB_congtrinh.Name = "CB_congtrinh"
        Me.CB_congtrinh.Size = New System.Drawing.Size(172, 21)
        Me.CB_congtrinh.TabIndex = 1
        Me.CB_congtrinh.Text = "ComboBox1"
        '
        'txt_sokhoidat
        '
        Me.txt_sokhoidat.Location = New System.Drawing.Point(168, 116)
        Me.txt_sokhoidat.Name = "txt_sokhoidat"
        Me.txt_sokhoidat.Size = New System.Drawing.Size(84, 20)
        Me.txt_sokhoidat.TabIndex = 9
        Me.txt_sokhoidat.Text = "TextBox1"
        '
        'txt_tgtron
        '
        Me.txt_tgtron.Location = New System.Drawing.Point(158, 104)
        Me.txt_tgtron.Name = "txt_tgtron"
        Me.txt_tgtron.Size = New System.Drawing.Size(84, 20)
        Me.txt_tgtron.TabIndex = 8
        Me.txt_tgtron.Text = "TextBox1"
        '
        'BT_themSX
        '
        Me.BT_themSX.Location = New System.Drawing.Point(168, 152)
        Me.BT_themSX.Name = "BT_themSX"
        Me.BT_themSX.Size = New System.Drawing.Size(84, 24)
        Me.BT_themSX.TabIndex = 5
        Me.BT_themSX.Text = "Thêm"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BT_themSX)
        Me.GroupBox2.Controls.Add(Me.CB_soxe)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Check_phieu)
        Me.GroupBox2.Controls.Add(Me.CB_congtrinh)
        Me.GroupBox2.Controls.Add(Me.txt_sokhoidat)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.CB_khachhang)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 188)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Khách hàng"
        '
        'CB_soxe
        '
        Me.CB_soxe.Location = New System.Drawing.Point(80, 20)
        Me.CB_soxe.Name = "CB_soxe"
        Me.CB_soxe.Size = New System.Drawing.Size(172, 21)
        Me.CB_soxe.TabIndex = 0
        Me.CB_soxe.Text = "ComboBox1"
        '
        'CB_khachhang
        '
        Me.CB_khachhang.Location = New System.Drawing.Point(80, 84)
        Me.CB_khachhang.Name = "CB_khachhang"
        Me.CB_khachhang.Size = New System.Drawing.Size(172, 21)
        Me.CB_khachhang.TabIndex = 2
        Me.CB_khachhang.Text = "ComboBox1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txt_tgxa)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TB_some)
        Me.GroupBox1.Controls.Add(Me.TB_sokhoi)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_tgtron)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 209)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 136)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tham số điều khiển"
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(136, 381)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(84, 24)
        Me.BT_boqua.TabIndex = 41
        Me.BT_boqua.Text = "    Bỏ qua"
        '
        'BT_chon
        '
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(44, 381)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(84, 24)
        Me.BT_chon.TabIndex = 40
        Me.BT_chon.Text = " Chọn"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TB_SBS)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.RB_taomoi)
        Me.GroupBox3.Controls.Add(Me.RB_suamac)
        Me.GroupBox3.Controls.Add(Me.TB_tenmac)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.BT_them)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(283, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(524, 200)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        '
        'RB_taomoi
        '
        Me.RB_taomoi.Location = New System.Drawing.Point(124, 172)
        Me.RB_taomoi.Name = "RB_taomoi"
        Me.RB_taomoi.Size = New System.Drawing.Size(100, 16)
        Me.RB_taomoi.TabIndex = 77
        Me.RB_taomoi.Text = "Tạo mác mới"
        '
        'RB_suamac
        '
        Me.RB_suamac.Location = New System.Drawing.Point(16, 172)
        Me.RB_suamac.Name = "RB_suamac"
        Me.RB_suamac.Size = New System.Drawing.Size(76, 16)
        Me.RB_suamac.TabIndex = 76
        Me.RB_suamac.Text = "Sửa mác"
        '
        'TB_tenmac
        '
        Me.TB_tenmac.Location = New System.Drawing.Point(68, 22)
        Me.TB_tenmac.Name = "TB_tenmac"
        Me.TB_tenmac.Size = New System.Drawing.Size(64, 20)
        Me.TB_tenmac.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 20)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "Tên mác:"
        '
        'BT_them
        '
        Me.BT_them.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_them.Location = New System.Drawing.Point(434, 168)
        Me.BT_them.Name = "BT_them"
        Me.BT_them.Size = New System.Drawing.Size(80, 24)
        Me.BT_them.TabIndex = 9
        Me.BT_them.Text = "Cập nhật"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.TB_cl5)
        Me.GroupBox4.Controls.Add(Me.TB_cl4)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.TB_cl3)
        Me.GroupBox4.Controls.Add(Me.TB_cl2)
        Me.GroupBox4.Controls.Add(Me.TB_cl1)
        Me.GroupBox4.Controls.Add(Me.TB_phugia)
        Me.GroupBox4.Controls.Add(Me.TB_nhua)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(502, 110)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Khối lượng thành phần (Kg/tấn)"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(184, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Cốt liệu 5:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(184, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 20)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "Cốt liệu 4:"
        '
        'TB_cl5
        '
        Me.TB_cl5.Location = New System.Drawing.Point(240, 52)
        Me.TB_cl5.Name = "TB_cl5"
        Me.TB_cl5.Size = New System.Drawing.Size(72, 20)
        Me.TB_cl5.TabIndex = 55
        '
        'TB_cl4
        '
        Me.TB_cl4.Location = New System.Drawing.Point(240, 24)
        Me.TB_cl4.Name = "TB_cl4"
        Me.TB_cl4.Size = New System.Drawing.Size(72, 20)
        Me.TB_cl4.TabIndex = 55
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(17, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Cốt liệu 3:"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(17, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 20)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Cốt liệu 2:"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(18, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 20)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Cốt liệu 1:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(358, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 20)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "Phụ gia:"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(358, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 20)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Nhựa:"
        '
        'TB_cl3
        '
        Me.TB_cl3.Location = New System.Drawing.Point(73, 80)
        Me.TB_cl3.Name = "TB_cl3"
        Me.TB_cl3.Size = New System.Drawing.Size(72, 20)
        Me.TB_cl3.TabIndex = 8
        '
        'TB_cl2
        '
        Me.TB_cl2.Location = New System.Drawing.Point(73, 52)
        Me.TB_cl2.Name = "TB_cl2"
        Me.TB_cl2.Size = New System.Drawing.Size(72, 20)
        Me.TB_cl2.TabIndex = 7
        '
        'TB_cl1
        '
        Me.TB_cl1.Location = New System.Drawing.Point(74, 24)
        Me.TB_cl1.Name = "TB_cl1"
        Me.TB_cl1.Size = New System.Drawing.Size(71, 20)
        Me.TB_cl1.TabIndex = 6
        '
        'TB_phugia
        '
        Me.TB_phugia.Location = New System.Drawing.Point(410, 52)
        Me.TB_phugia.Name = "TB_phugia"
        Me.TB_phugia.Size = New System.Drawing.Size(71, 20)
        Me.TB_phugia.TabIndex = 4
        '
        'TB_nhua
        '
        Me.TB_nhua.Location = New System.Drawing.Point(410, 24)
        Me.TB_nhua.Name = "TB_nhua"
        Me.TB_nhua.Size = New System.Drawing.Size(71, 20)
        Me.TB_nhua.TabIndex = 3
        '
        'DG_mac
        '
        Me.DG_mac.DataMember = ""
        Me.DG_mac.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_mac.Location = New System.Drawing.Point(283, 220)
        Me.DG_mac.Name = "DG_mac"
        Me.DG_mac.PreferredColumnWidth = 62
        Me.DG_mac.ReadOnly = True
        Me.DG_mac.RowHeaderWidth = 15
        Me.DG_mac.Size = New System.Drawing.Size(524, 214)
        Me.DG_mac.TabIndex = 45
        '
        'TB_SBS
        '
        Me.TB_SBS.Location = New System.Drawing.Point(420, 15)
        Me.TB_SBS.Name = "TB_SBS"
        Me.TB_SBS.Size = New System.Drawing.Size(71, 20)
        Me.TB_SBS.TabIndex = 78
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(325, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 17)
        Me.Label17.TabIndex = 79
        Me.Label17.Text = "(Nhập thêm - xx.x kg/tấn)"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(370, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 17)
        Me.Label18.TabIndex = 80
        Me.Label18.Text = "SBS:"
        '
        'frm_Mac_ThamSo_Next
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(817, 446)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DG_mac)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BT_boqua)
        Me.Controls.Add(Me.BT_chon)
        Me.Name = "frm_Mac_ThamSo_Next"
        Me.Text = "Chọn Mác và nhập Tham số cho xe tiếp theo"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DG_mac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt_tgxa As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TB_some As System.Windows.Forms.TextBox
    Friend WithEvents TB_sokhoi As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Check_phieu As System.Windows.Forms.CheckBox
    Friend WithEvents CB_congtrinh As System.Windows.Forms.ComboBox
    Friend WithEvents txt_sokhoidat As System.Windows.Forms.TextBox
    Friend WithEvents txt_tgtron As System.Windows.Forms.TextBox
    Friend WithEvents BT_themSX As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_soxe As System.Windows.Forms.ComboBox
    Friend WithEvents CB_khachhang As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_taomoi As System.Windows.Forms.RadioButton
    Friend WithEvents RB_suamac As System.Windows.Forms.RadioButton
    Friend WithEvents TB_tenmac As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BT_them As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TB_cl5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_cl4 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TB_cl3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_cl2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_cl1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_phugia As System.Windows.Forms.TextBox
    Friend WithEvents TB_nhua As System.Windows.Forms.TextBox
    Friend WithEvents DG_mac As System.Windows.Forms.DataGrid
    Friend WithEvents TB_SBS As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class

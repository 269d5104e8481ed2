<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ketthucxe
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lb_cl5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lb_sbs As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lb_tenmac As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BT_in As System.Windows.Forms.Button
    Friend WithEvents BT_thoat As System.Windows.Forms.Button
    Friend WithEvents PD_ketthuc As System.Drawing.Printing.PrintDocument
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ketthucxe))
        Me.BT_in = New System.Windows.Forms.Button
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.PD_ketthuc = New System.Drawing.Printing.PrintDocument
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.txt_nhietdo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lb_dtcty = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txt_phieu = New System.Windows.Forms.TextBox
        Me.lb_diachitram = New System.Windows.Forms.Label
        Me.txt_soluongxuat = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.lb_tentram = New System.Windows.Forms.Label
        Me.lb_tencty = New System.Windows.Forms.Label
        Me.txt_soxe = New System.Windows.Forms.TextBox
        Me.lb_sokhoi = New System.Windows.Forms.Label
        Me.lb_congtrinh = New System.Windows.Forms.Label
        Me.lb_khachhang = New System.Windows.Forms.Label
        Me.lb_ngay = New System.Windows.Forms.Label
        Me.lb_gio = New System.Windows.Forms.Label
        Me.lb_sokhoidat = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.lb_cl3 = New System.Windows.Forms.Label
        Me.lb_cl2 = New System.Windows.Forms.Label
        Me.lb_cl1 = New System.Windows.Forms.Label
        Me.lb_sbs = New System.Windows.Forms.Label
        Me.lb_phugia = New System.Windows.Forms.Label
        Me.lb_nuoc = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lb_dttram = New System.Windows.Forms.Label
        Me.lb_diachicty = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.lb_cl5 = New System.Windows.Forms.Label
        Me.lb_cl4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.N_soin = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.lb_tenmac = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.N_soin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT_in
        '
        Me.BT_in.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BT_in.Image = CType(resources.GetObject("BT_in.Image"), System.Drawing.Image)
        Me.BT_in.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_in.Location = New System.Drawing.Point(284, 436)
        Me.BT_in.Name = "BT_in"
        Me.BT_in.Size = New System.Drawing.Size(88, 28)
        Me.BT_in.TabIndex = 3
        Me.BT_in.Text = "In"
        Me.BT_in.UseVisualStyleBackColor = False
        '
        'BT_thoat
        '
        Me.BT_thoat.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BT_thoat.Image = CType(resources.GetObject("BT_thoat.Image"), System.Drawing.Image)
        Me.BT_thoat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_thoat.Location = New System.Drawing.Point(505, 436)
        Me.BT_thoat.Name = "BT_thoat"
        Me.BT_thoat.Size = New System.Drawing.Size(88, 28)
        Me.BT_thoat.TabIndex = 4
        Me.BT_thoat.Text = "Thoát"
        Me.BT_thoat.UseVisualStyleBackColor = False
        '
        'PD_ketthuc
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lb_tenmac)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txt_nhietdo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lb_dtcty)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.txt_phieu)
        Me.Panel1.Controls.Add(Me.lb_diachitram)
        Me.Panel1.Controls.Add(Me.txt_soluongxuat)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.lb_tentram)
        Me.Panel1.Controls.Add(Me.lb_tencty)
        Me.Panel1.Controls.Add(Me.txt_soxe)
        Me.Panel1.Controls.Add(Me.lb_sokhoi)
        Me.Panel1.Controls.Add(Me.lb_congtrinh)
        Me.Panel1.Controls.Add(Me.lb_khachhang)
        Me.Panel1.Controls.Add(Me.lb_ngay)
        Me.Panel1.Controls.Add(Me.lb_gio)
        Me.Panel1.Controls.Add(Me.lb_sokhoidat)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.lb_cl3)
        Me.Panel1.Controls.Add(Me.lb_cl2)
        Me.Panel1.Controls.Add(Me.lb_cl1)
        Me.Panel1.Controls.Add(Me.lb_sbs)
        Me.Panel1.Controls.Add(Me.lb_phugia)
        Me.Panel1.Controls.Add(Me.lb_nuoc)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lb_dttram)
        Me.Panel1.Controls.Add(Me.lb_diachicty)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.lb_cl5)
        Me.Panel1.Controls.Add(Me.lb_cl4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(580, 408)
        Me.Panel1.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(218, 349)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(1, 48)
        Me.Label18.TabIndex = 133
        '
        'txt_nhietdo
        '
        Me.txt_nhietdo.Location = New System.Drawing.Point(46, 288)
        Me.txt_nhietdo.Name = "txt_nhietdo"
        Me.txt_nhietdo.Size = New System.Drawing.Size(72, 20)
        Me.txt_nhietdo.TabIndex = 132
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 28)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "Nhiệt độ xuất  (T)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_dtcty
        '
        Me.lb_dtcty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_dtcty.Location = New System.Drawing.Point(4, 44)
        Me.lb_dtcty.Name = "lb_dtcty"
        Me.lb_dtcty.Size = New System.Drawing.Size(268, 12)
        Me.lb_dtcty.TabIndex = 130
        Me.lb_dtcty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(0, 58)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(580, 1)
        Me.Label45.TabIndex = 129
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(425, 240)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(1, 76)
        Me.Label43.TabIndex = 127
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(285, 240)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(1, 76)
        Me.Label42.TabIndex = 126
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(14, 280)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(545, 1)
        Me.Label40.TabIndex = 124
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(82, 348)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(1, 48)
        Me.Label39.TabIndex = 123
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(150, 348)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(1, 48)
        Me.Label37.TabIndex = 121
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(286, 348)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(1, 48)
        Me.Label36.TabIndex = 120
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(354, 348)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(1, 48)
        Me.Label35.TabIndex = 119
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(14, 396)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(545, 1)
        Me.Label32.TabIndex = 117
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(14, 348)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(545, 1)
        Me.Label31.TabIndex = 116
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(14, 316)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(545, 1)
        Me.Label29.TabIndex = 114
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(558, 240)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(1, 157)
        Me.Label28.TabIndex = 113
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(14, 240)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(1, 157)
        Me.Label27.TabIndex = 112
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(142, 240)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(1, 76)
        Me.Label26.TabIndex = 111
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(14, 240)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(545, 1)
        Me.Label25.TabIndex = 110
        '
        'txt_phieu
        '
        Me.txt_phieu.Location = New System.Drawing.Point(99, 104)
        Me.txt_phieu.Name = "txt_phieu"
        Me.txt_phieu.Size = New System.Drawing.Size(48, 20)
        Me.txt_phieu.TabIndex = 109
        Me.txt_phieu.Text = "TextBox1"
        '
        'lb_diachitram
        '
        Me.lb_diachitram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_diachitram.Location = New System.Drawing.Point(324, 24)
        Me.lb_diachitram.Name = "lb_diachitram"
        Me.lb_diachitram.Size = New System.Drawing.Size(252, 16)
        Me.lb_diachitram.TabIndex = 102
        Me.lb_diachitram.Text = "TRẠM TRỘN BÊ TÔNG"
        Me.lb_diachitram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_soluongxuat
        '
        Me.txt_soluongxuat.Location = New System.Drawing.Point(318, 288)
        Me.txt_soluongxuat.Name = "txt_soluongxuat"
        Me.txt_soluongxuat.Size = New System.Drawing.Size(72, 20)
        Me.txt_soluongxuat.TabIndex = 101
        Me.txt_soluongxuat.Text = "TextBox1"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(32, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 16)
        Me.Label19.TabIndex = 100
        Me.Label19.Text = "Phiếu Số:"
        '
        'lb_tentram
        '
        Me.lb_tentram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tentram.Location = New System.Drawing.Point(324, 4)
        Me.lb_tentram.Name = "lb_tentram"
        Me.lb_tentram.Size = New System.Drawing.Size(252, 16)
        Me.lb_tentram.TabIndex = 99
        Me.lb_tentram.Text = "XÍ NGHIỆP VẬT LIỆU XÂY DỰNG "
        Me.lb_tentram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tencty
        '
        Me.lb_tencty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tencty.Location = New System.Drawing.Point(4, 4)
        Me.lb_tencty.Name = "lb_tencty"
        Me.lb_tencty.Size = New System.Drawing.Size(268, 16)
        Me.lb_tencty.TabIndex = 98
        Me.lb_tencty.Text = "DOANH NGHIỆP MẪU"
        Me.lb_tencty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_soxe
        '
        Me.txt_soxe.Location = New System.Drawing.Point(176, 204)
        Me.txt_soxe.Name = "txt_soxe"
        Me.txt_soxe.Size = New System.Drawing.Size(108, 20)
        Me.txt_soxe.TabIndex = 1
        Me.txt_soxe.Text = "TextBox1"
        '
        'lb_sokhoi
        '
        Me.lb_sokhoi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sokhoi.Location = New System.Drawing.Point(454, 292)
        Me.lb_sokhoi.Name = "lb_sokhoi"
        Me.lb_sokhoi.Size = New System.Drawing.Size(72, 16)
        Me.lb_sokhoi.TabIndex = 95
        Me.lb_sokhoi.Text = "Tổng"
        Me.lb_sokhoi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_congtrinh
        '
        Me.lb_congtrinh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_congtrinh.Location = New System.Drawing.Point(176, 184)
        Me.lb_congtrinh.Name = "lb_congtrinh"
        Me.lb_congtrinh.Size = New System.Drawing.Size(188, 16)
        Me.lb_congtrinh.TabIndex = 93
        Me.lb_congtrinh.Text = "Tổng"
        Me.lb_congtrinh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_khachhang
        '
        Me.lb_khachhang.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_khachhang.Location = New System.Drawing.Point(176, 164)
        Me.lb_khachhang.Name = "lb_khachhang"
        Me.lb_khachhang.Size = New System.Drawing.Size(188, 16)
        Me.lb_khachhang.TabIndex = 92
        Me.lb_khachhang.Text = "Tổng"
        Me.lb_khachhang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_ngay
        '
        Me.lb_ngay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_ngay.Location = New System.Drawing.Point(312, 135)
        Me.lb_ngay.Name = "lb_ngay"
        Me.lb_ngay.Size = New System.Drawing.Size(96, 16)
        Me.lb_ngay.TabIndex = 91
        Me.lb_ngay.Text = "Tổng"
        Me.lb_ngay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_gio
        '
        Me.lb_gio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_gio.Location = New System.Drawing.Point(131, 136)
        Me.lb_gio.Name = "lb_gio"
        Me.lb_gio.Size = New System.Drawing.Size(96, 16)
        Me.lb_gio.TabIndex = 90
        Me.lb_gio.Text = "Tổng"
        Me.lb_gio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_sokhoidat
        '
        Me.lb_sokhoidat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sokhoidat.Location = New System.Drawing.Point(179, 292)
        Me.lb_sokhoidat.Name = "lb_sokhoidat"
        Me.lb_sokhoidat.Size = New System.Drawing.Size(72, 16)
        Me.lb_sokhoidat.TabIndex = 89
        Me.lb_sokhoidat.Text = "Tổng"
        Me.lb_sokhoidat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(159, 248)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(116, 28)
        Me.Label33.TabIndex = 88
        Me.Label33.Text = "Khối lượng đặt hàng (Kg)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_cl3
        '
        Me.lb_cl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cl3.Location = New System.Drawing.Point(359, 376)
        Me.lb_cl3.Name = "lb_cl3"
        Me.lb_cl3.Size = New System.Drawing.Size(56, 16)
        Me.lb_cl3.TabIndex = 85
        Me.lb_cl3.Text = "Tổng"
        Me.lb_cl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_cl2
        '
        Me.lb_cl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cl2.Location = New System.Drawing.Point(292, 376)
        Me.lb_cl2.Name = "lb_cl2"
        Me.lb_cl2.Size = New System.Drawing.Size(56, 16)
        Me.lb_cl2.TabIndex = 84
        Me.lb_cl2.Text = "Tổng"
        Me.lb_cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_cl1
        '
        Me.lb_cl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cl1.Location = New System.Drawing.Point(224, 376)
        Me.lb_cl1.Name = "lb_cl1"
        Me.lb_cl1.Size = New System.Drawing.Size(56, 16)
        Me.lb_cl1.TabIndex = 83
        Me.lb_cl1.Text = "Tổng"
        Me.lb_cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_sbs
        '
        Me.lb_sbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sbs.Location = New System.Drawing.Point(156, 376)
        Me.lb_sbs.Name = "lb_sbs"
        Me.lb_sbs.Size = New System.Drawing.Size(56, 16)
        Me.lb_sbs.TabIndex = 82
        Me.lb_sbs.Text = "Tổng"
        Me.lb_sbs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_phugia
        '
        Me.lb_phugia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_phugia.Location = New System.Drawing.Point(88, 376)
        Me.lb_phugia.Name = "lb_phugia"
        Me.lb_phugia.Size = New System.Drawing.Size(56, 16)
        Me.lb_phugia.TabIndex = 82
        Me.lb_phugia.Text = "Tổng"
        Me.lb_phugia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_nuoc
        '
        Me.lb_nuoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nuoc.Location = New System.Drawing.Point(20, 376)
        Me.lb_nuoc.Name = "lb_nuoc"
        Me.lb_nuoc.Size = New System.Drawing.Size(56, 16)
        Me.lb_nuoc.TabIndex = 80
        Me.lb_nuoc.Text = "Tổng"
        Me.lb_nuoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(357, 352)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 16)
        Me.Label23.TabIndex = 78
        Me.Label23.Text = "Cốt liệu 3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(289, 352)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 16)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "Cốt liệu 2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(221, 352)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 16)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "Cốt liệu 1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(156, 352)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "SBS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(90, 352)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Phụ gia"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(445, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 28)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "Khối lượng xuất (Kg)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 204)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 16)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Biển số xe lấy Asphalt:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Công trình:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(264, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Ngày:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 16)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "Xuất cho khách hàng:"
        '
        'lb_dttram
        '
        Me.lb_dttram.Location = New System.Drawing.Point(324, 44)
        Me.lb_dttram.Name = "lb_dttram"
        Me.lb_dttram.Size = New System.Drawing.Size(252, 12)
        Me.lb_dttram.TabIndex = 67
        Me.lb_dttram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_diachicty
        '
        Me.lb_diachicty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_diachicty.Location = New System.Drawing.Point(4, 24)
        Me.lb_diachicty.Name = "lb_diachicty"
        Me.lb_diachicty.Size = New System.Drawing.Size(268, 16)
        Me.lb_diachicty.TabIndex = 66
        Me.lb_diachicty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(302, 248)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 28)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "Khối lượng đã xuất (Kg)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(20, 352)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Nhựa"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(190, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(180, 16)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "Khối lượng các thành phần (Kg)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(121, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(324, 28)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "PHIẾU XUẤT BÊ TÔNG ASPHALT"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Thời gian xuất:"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(490, 348)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1, 48)
        Me.Label15.TabIndex = 118
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(422, 348)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(1, 48)
        Me.Label46.TabIndex = 118
        '
        'lb_cl5
        '
        Me.lb_cl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cl5.Location = New System.Drawing.Point(496, 376)
        Me.lb_cl5.Name = "lb_cl5"
        Me.lb_cl5.Size = New System.Drawing.Size(56, 16)
        Me.lb_cl5.TabIndex = 85
        Me.lb_cl5.Text = "Tổng"
        Me.lb_cl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_cl4
        '
        Me.lb_cl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cl4.Location = New System.Drawing.Point(428, 376)
        Me.lb_cl4.Name = "lb_cl4"
        Me.lb_cl4.Size = New System.Drawing.Size(56, 16)
        Me.lb_cl4.TabIndex = 85
        Me.lb_cl4.Text = "Tổng"
        Me.lb_cl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(493, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Cốt liệu 5"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(425, 352)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 16)
        Me.Label48.TabIndex = 78
        Me.Label48.Text = "Cốt liệu 4"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N_soin
        '
        Me.N_soin.Location = New System.Drawing.Point(220, 440)
        Me.N_soin.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.N_soin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_soin.Name = "N_soin"
        Me.N_soin.Size = New System.Drawing.Size(52, 20)
        Me.N_soin.TabIndex = 2
        Me.N_soin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(132, 440)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Số lượng bản in:"
        '
        'lb_tenmac
        '
        Me.lb_tenmac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tenmac.Location = New System.Drawing.Point(409, 204)
        Me.lb_tenmac.Name = "lb_tenmac"
        Me.lb_tenmac.Size = New System.Drawing.Size(145, 16)
        Me.lb_tenmac.TabIndex = 148
        Me.lb_tenmac.Text = "Tổng"
        Me.lb_tenmac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(324, 205)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(128, 16)
        Me.Label30.TabIndex = 147
        Me.Label30.Text = "Mác thảm:"
        '
        'frm_ketthucxe
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(610, 473)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.N_soin)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BT_thoat)
        Me.Controls.Add(Me.BT_in)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_ketthucxe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kết thúc làm việc"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.N_soin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents N_soin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lb_nuoc As System.Windows.Forms.Label
    Friend WithEvents lb_phugia As System.Windows.Forms.Label
    Friend WithEvents lb_cl1 As System.Windows.Forms.Label
    Friend WithEvents lb_cl2 As System.Windows.Forms.Label
    Friend WithEvents lb_cl3 As System.Windows.Forms.Label
    Friend WithEvents lb_sokhoidat As System.Windows.Forms.Label
    Friend WithEvents lb_gio As System.Windows.Forms.Label
    Friend WithEvents lb_ngay As System.Windows.Forms.Label
    Friend WithEvents lb_khachhang As System.Windows.Forms.Label
    Friend WithEvents lb_congtrinh As System.Windows.Forms.Label
    Friend WithEvents lb_sokhoi As System.Windows.Forms.Label
    Friend WithEvents txt_soxe As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txt_soluongxuat As System.Windows.Forms.TextBox
    Friend WithEvents txt_phieu As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lb_cl4 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lb_diachitram As System.Windows.Forms.Label
    Friend WithEvents lb_tentram As System.Windows.Forms.Label
    Friend WithEvents lb_tencty As System.Windows.Forms.Label
    Friend WithEvents lb_dttram As System.Windows.Forms.Label
    Friend WithEvents lb_diachicty As System.Windows.Forms.Label
    Friend WithEvents lb_dtcty As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_nhietdo As System.Windows.Forms.TextBox

End Class

Partial Class frm_ketthucme
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BT_in As System.Windows.Forms.Button
    Friend WithEvents BT_thoat As System.Windows.Forms.Button
    Friend WithEvents PD_ketthuc As System.Drawing.Printing.PrintDocument
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents N_soin As System.Windows.Forms.NumericUpDown
    Friend WithEvents DG_me As System.Windows.Forms.DataGrid
    Friend WithEvents DG_tong As System.Windows.Forms.DataGrid
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_nhietdo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txt_phieu As System.Windows.Forms.TextBox
    Friend WithEvents txt_soluongxuat As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txt_soxe As System.Windows.Forms.TextBox
    Friend WithEvents lb_sokhoi As System.Windows.Forms.Label
    Friend WithEvents lb_congtrinh As System.Windows.Forms.Label
    Friend WithEvents lb_khachhang As System.Windows.Forms.Label
    Friend WithEvents lb_ngay As System.Windows.Forms.Label
    Friend WithEvents lb_gio As System.Windows.Forms.Label
    Friend WithEvents lb_sokhoidat As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DG_dinhmuc As System.Windows.Forms.DataGrid
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lb_tenmac As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ketthucme))
        Me.BT_in = New System.Windows.Forms.Button
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.PD_ketthuc = New System.Drawing.Printing.PrintDocument
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.DG_dinhmuc = New System.Windows.Forms.DataGrid
        Me.txt_nhietdo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txt_phieu = New System.Windows.Forms.TextBox
        Me.txt_soluongxuat = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txt_soxe = New System.Windows.Forms.TextBox
        Me.lb_sokhoi = New System.Windows.Forms.Label
        Me.lb_congtrinh = New System.Windows.Forms.Label
        Me.lb_khachhang = New System.Windows.Forms.Label
        Me.lb_ngay = New System.Windows.Forms.Label
        Me.lb_gio = New System.Windows.Forms.Label
        Me.lb_sokhoidat = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DG_tong = New System.Windows.Forms.DataGrid
        Me.DG_me = New System.Windows.Forms.DataGrid
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.N_soin = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lb_tenmac = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.DG_dinhmuc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_tong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_me, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_soin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT_in
        '
        Me.BT_in.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BT_in.Image = CType(resources.GetObject("BT_in.Image"), System.Drawing.Image)
        Me.BT_in.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_in.Location = New System.Drawing.Point(292, 520)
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
        Me.BT_thoat.Location = New System.Drawing.Point(600, 518)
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
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.DG_dinhmuc)
        Me.Panel1.Controls.Add(Me.txt_nhietdo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.txt_phieu)
        Me.Panel1.Controls.Add(Me.txt_soluongxuat)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.txt_soxe)
        Me.Panel1.Controls.Add(Me.lb_sokhoi)
        Me.Panel1.Controls.Add(Me.lb_congtrinh)
        Me.Panel1.Controls.Add(Me.lb_khachhang)
        Me.Panel1.Controls.Add(Me.lb_ngay)
        Me.Panel1.Controls.Add(Me.lb_gio)
        Me.Panel1.Controls.Add(Me.lb_sokhoidat)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DG_tong)
        Me.Panel1.Controls.Add(Me.DG_me)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(694, 500)
        Me.Panel1.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(621, 285)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 16)
        Me.Label23.TabIndex = 172
        Me.Label23.Text = "Tổng"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(555, 285)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 16)
        Me.Label21.TabIndex = 171
        Me.Label21.Text = "SBS"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(495, 285)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 16)
        Me.Label17.TabIndex = 171
        Me.Label17.Text = "Phụ gia"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(436, 285)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 170
        Me.Label14.Text = "Nhựa"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(380, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 169
        Me.Label18.Text = "CLiệu5"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(318, 284)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 169
        Me.Label13.Text = "CLiệu4"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(255, 284)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 16)
        Me.Label15.TabIndex = 168
        Me.Label15.Text = "CLiệu3"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(114, 264)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(412, 16)
        Me.Label31.TabIndex = 167
        Me.Label31.Text = "Khối lượng các thành phần trong từng mẻ"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(191, 284)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 165
        Me.Label11.Text = "CLiệu2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(127, 284)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 164
        Me.Label10.Text = "CLiệu1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(63, 285)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 16)
        Me.Label9.TabIndex = 163
        Me.Label9.Text = "Số mẻ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 284)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 162
        Me.Label12.Text = "Giờ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG_dinhmuc
        '
        Me.DG_dinhmuc.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DG_dinhmuc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_dinhmuc.CaptionBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_dinhmuc.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_dinhmuc.CaptionVisible = False
        Me.DG_dinhmuc.ColumnHeadersVisible = False
        Me.DG_dinhmuc.DataMember = ""
        Me.DG_dinhmuc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_dinhmuc.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_dinhmuc.Location = New System.Drawing.Point(132, 304)
        Me.DG_dinhmuc.Name = "DG_dinhmuc"
        Me.DG_dinhmuc.PreferredColumnWidth = 62
        Me.DG_dinhmuc.ReadOnly = True
        Me.DG_dinhmuc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DG_dinhmuc.RowHeadersVisible = False
        Me.DG_dinhmuc.Size = New System.Drawing.Size(562, 20)
        Me.DG_dinhmuc.TabIndex = 161
        '
        'txt_nhietdo
        '
        Me.txt_nhietdo.Location = New System.Drawing.Point(99, 228)
        Me.txt_nhietdo.Name = "txt_nhietdo"
        Me.txt_nhietdo.Size = New System.Drawing.Size(72, 20)
        Me.txt_nhietdo.TabIndex = 160
        Me.txt_nhietdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(91, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 28)
        Me.Label1.TabIndex = 159
        Me.Label1.Text = "Nhiệt độ xuất  (T)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(455, 180)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(1, 76)
        Me.Label43.TabIndex = 158
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(327, 180)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(1, 76)
        Me.Label42.TabIndex = 157
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(67, 220)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(516, 1)
        Me.Label40.TabIndex = 156
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(67, 256)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(516, 1)
        Me.Label29.TabIndex = 155
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(583, 180)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(1, 76)
        Me.Label28.TabIndex = 154
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(67, 180)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(1, 76)
        Me.Label27.TabIndex = 153
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(195, 180)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(1, 76)
        Me.Label26.TabIndex = 152
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(67, 180)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(516, 1)
        Me.Label25.TabIndex = 151
        '
        'txt_phieu
        '
        Me.txt_phieu.Location = New System.Drawing.Point(131, 44)
        Me.txt_phieu.Name = "txt_phieu"
        Me.txt_phieu.Size = New System.Drawing.Size(48, 20)
        Me.txt_phieu.TabIndex = 150
        Me.txt_phieu.Text = "TextBox1"
        Me.txt_phieu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_soluongxuat
        '
        Me.txt_soluongxuat.Location = New System.Drawing.Point(359, 228)
        Me.txt_soluongxuat.Name = "txt_soluongxuat"
        Me.txt_soluongxuat.Size = New System.Drawing.Size(72, 20)
        Me.txt_soluongxuat.TabIndex = 149
        Me.txt_soluongxuat.Text = "TextBox1"
        Me.txt_soluongxuat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(64, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 16)
        Me.Label19.TabIndex = 148
        Me.Label19.Text = "Phiếu Số:"
        '
        'txt_soxe
        '
        Me.txt_soxe.Location = New System.Drawing.Point(208, 144)
        Me.txt_soxe.Name = "txt_soxe"
        Me.txt_soxe.Size = New System.Drawing.Size(108, 20)
        Me.txt_soxe.TabIndex = 133
        Me.txt_soxe.Text = "TextBox1"
        '
        'lb_sokhoi
        '
        Me.lb_sokhoi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sokhoi.Location = New System.Drawing.Point(487, 232)
        Me.lb_sokhoi.Name = "lb_sokhoi"
        Me.lb_sokhoi.Size = New System.Drawing.Size(72, 16)
        Me.lb_sokhoi.TabIndex = 147
        Me.lb_sokhoi.Text = "Tổng"
        Me.lb_sokhoi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_congtrinh
        '
        Me.lb_congtrinh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_congtrinh.Location = New System.Drawing.Point(208, 124)
        Me.lb_congtrinh.Name = "lb_congtrinh"
        Me.lb_congtrinh.Size = New System.Drawing.Size(188, 16)
        Me.lb_congtrinh.TabIndex = 146
        Me.lb_congtrinh.Text = "Tổng"
        Me.lb_congtrinh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_khachhang
        '
        Me.lb_khachhang.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_khachhang.Location = New System.Drawing.Point(208, 104)
        Me.lb_khachhang.Name = "lb_khachhang"
        Me.lb_khachhang.Size = New System.Drawing.Size(188, 16)
        Me.lb_khachhang.TabIndex = 145
        Me.lb_khachhang.Text = "Tổng"
        Me.lb_khachhang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_ngay
        '
        Me.lb_ngay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_ngay.Location = New System.Drawing.Point(348, 75)
        Me.lb_ngay.Name = "lb_ngay"
        Me.lb_ngay.Size = New System.Drawing.Size(96, 16)
        Me.lb_ngay.TabIndex = 144
        Me.lb_ngay.Text = "Tổng"
        Me.lb_ngay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_gio
        '
        Me.lb_gio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_gio.Location = New System.Drawing.Point(160, 76)
        Me.lb_gio.Name = "lb_gio"
        Me.lb_gio.Size = New System.Drawing.Size(96, 16)
        Me.lb_gio.TabIndex = 143
        Me.lb_gio.Text = "Tổng"
        Me.lb_gio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_sokhoidat
        '
        Me.lb_sokhoidat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sokhoidat.Location = New System.Drawing.Point(227, 232)
        Me.lb_sokhoidat.Name = "lb_sokhoidat"
        Me.lb_sokhoidat.Size = New System.Drawing.Size(72, 16)
        Me.lb_sokhoidat.TabIndex = 142
        Me.lb_sokhoidat.Text = "Tổng"
        Me.lb_sokhoidat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(207, 188)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(116, 28)
        Me.Label33.TabIndex = 141
        Me.Label33.Text = "Khối lượng đặt hàng (Kg)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(479, 188)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 28)
        Me.Label22.TabIndex = 140
        Me.Label22.Text = "Khối lượng xuất (Kg)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(64, 144)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 16)
        Me.Label7.TabIndex = 139
        Me.Label7.Text = "Biển số xe lấy Asphalt:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(64, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Công trình:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(296, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "Ngày:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(64, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 16)
        Me.Label4.TabIndex = 136
        Me.Label4.Text = "Xuất cho khách hàng:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(343, 188)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 28)
        Me.Label20.TabIndex = 135
        Me.Label20.Text = "Khối lượng đã xuất (Kg)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 16)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Thời gian xuất:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 472)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "Tổng"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DG_tong
        '
        Me.DG_tong.BackColor = System.Drawing.Color.Lavender
        Me.DG_tong.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DG_tong.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_tong.CaptionVisible = False
        Me.DG_tong.ColumnHeadersVisible = False
        Me.DG_tong.DataMember = ""
        Me.DG_tong.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_tong.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_tong.Location = New System.Drawing.Point(69, 472)
        Me.DG_tong.Name = "DG_tong"
        Me.DG_tong.PreferredColumnWidth = 62
        Me.DG_tong.ReadOnly = True
        Me.DG_tong.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DG_tong.RowHeadersVisible = False
        Me.DG_tong.Size = New System.Drawing.Size(624, 20)
        Me.DG_tong.TabIndex = 130
        '
        'DG_me
        '
        Me.DG_me.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DG_me.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_me.CaptionBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DG_me.CaptionForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_me.CaptionVisible = False
        Me.DG_me.ColumnHeadersVisible = False
        Me.DG_me.DataMember = ""
        Me.DG_me.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_me.Location = New System.Drawing.Point(8, 328)
        Me.DG_me.Name = "DG_me"
        Me.DG_me.PreferredColumnWidth = 62
        Me.DG_me.ReadOnly = True
        Me.DG_me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DG_me.RowHeadersVisible = False
        Me.DG_me.Size = New System.Drawing.Size(684, 140)
        Me.DG_me.TabIndex = 129
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(165, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(332, 28)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "PHIẾU XUẤT BÊ TÔNG THEO MẺ"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(7, 304)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(121, 16)
        Me.Label24.TabIndex = 166
        Me.Label24.Text = "Định mức (Kg/mẻ):"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'N_soin
        '
        Me.N_soin.Location = New System.Drawing.Point(228, 524)
        Me.N_soin.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.N_soin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_soin.Name = "N_soin"
        Me.N_soin.Size = New System.Drawing.Size(52, 20)
        Me.N_soin.TabIndex = 2
        Me.N_soin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(140, 524)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Số lượng bản in:"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(368, 147)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(128, 16)
        Me.Label30.TabIndex = 138
        Me.Label30.Text = "Mác thảm:"
        '
        'lb_tenmac
        '
        Me.lb_tenmac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tenmac.Location = New System.Drawing.Point(453, 146)
        Me.lb_tenmac.Name = "lb_tenmac"
        Me.lb_tenmac.Size = New System.Drawing.Size(145, 16)
        Me.lb_tenmac.TabIndex = 146
        Me.lb_tenmac.Text = "Tổng"
        Me.lb_tenmac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_ketthucme
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(710, 553)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.N_soin)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BT_thoat)
        Me.Controls.Add(Me.BT_in)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_ketthucme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kết thúc làm việc"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DG_dinhmuc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_tong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_me, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_soin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class frm_tongngay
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BT_xem As System.Windows.Forms.Button
    Friend WithEvents DTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CB_congtrinh As System.Windows.Forms.ComboBox
    Friend WithEvents CB_khachhang As System.Windows.Forms.ComboBox
    Friend WithEvents BT_in As System.Windows.Forms.Button
    Friend WithEvents BT_thoat As System.Windows.Forms.Button
    Friend WithEvents PD_thongke As System.Drawing.Printing.PrintDocument
    Friend WithEvents LB_fg As System.Windows.Forms.Label
    Friend WithEvents LB_nuoc As System.Windows.Forms.Label
    Friend WithEvents LB_cl3 As System.Windows.Forms.Label
    Friend WithEvents LB_cl2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LB_congtrinh As System.Windows.Forms.Label
    Friend WithEvents LB_khachhang As System.Windows.Forms.Label
    Friend WithEvents LB_ngay As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LB_cl1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LB_tong As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents LB_CT As System.Windows.Forms.Label
    Friend WithEvents LB_KH As System.Windows.Forms.Label
    Friend WithEvents RB_congtrinh As System.Windows.Forms.RadioButton
    Friend WithEvents rb_khachhang As System.Windows.Forms.RadioButton
    Friend WithEvents RB_tatca As System.Windows.Forms.RadioButton
    Friend WithEvents LB_cl4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LB_cl5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LB_sbs As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tongngay))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RB_congtrinh = New System.Windows.Forms.RadioButton
        Me.rb_khachhang = New System.Windows.Forms.RadioButton
        Me.RB_tatca = New System.Windows.Forms.RadioButton
        Me.BT_xem = New System.Windows.Forms.Button
        Me.DTP = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CB_congtrinh = New System.Windows.Forms.ComboBox
        Me.CB_khachhang = New System.Windows.Forms.ComboBox
        Me.BT_in = New System.Windows.Forms.Button
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.PD_thongke = New System.Drawing.Printing.PrintDocument
        Me.Panel = New System.Windows.Forms.Panel
        Me.LB_cl5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LB_cl4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LB_tong = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LB_fg = New System.Windows.Forms.Label
        Me.LB_nuoc = New System.Windows.Forms.Label
        Me.LB_cl3 = New System.Windows.Forms.Label
        Me.LB_cl2 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LB_congtrinh = New System.Windows.Forms.Label
        Me.LB_khachhang = New System.Windows.Forms.Label
        Me.LB_ngay = New System.Windows.Forms.Label
        Me.LB_CT = New System.Windows.Forms.Label
        Me.LB_KH = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LB_cl1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LB_sbs = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.RB_congtrinh)
        Me.Panel1.Controls.Add(Me.rb_khachhang)
        Me.Panel1.Controls.Add(Me.RB_tatca)
        Me.Panel1.Controls.Add(Me.BT_xem)
        Me.Panel1.Controls.Add(Me.DTP)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CB_congtrinh)
        Me.Panel1.Controls.Add(Me.CB_khachhang)
        Me.Panel1.Controls.Add(Me.BT_in)
        Me.Panel1.Controls.Add(Me.BT_thoat)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(596, 132)
        Me.Panel1.TabIndex = 7
        '
        'RB_congtrinh
        '
        Me.RB_congtrinh.Location = New System.Drawing.Point(236, 92)
        Me.RB_congtrinh.Name = "RB_congtrinh"
        Me.RB_congtrinh.Size = New System.Drawing.Size(120, 20)
        Me.RB_congtrinh.TabIndex = 47
        Me.RB_congtrinh.Text = "Theo công trình"
        '
        'rb_khachhang
        '
        Me.rb_khachhang.Location = New System.Drawing.Point(236, 56)
        Me.rb_khachhang.Name = "rb_khachhang"
        Me.rb_khachhang.Size = New System.Drawing.Size(120, 20)
        Me.rb_khachhang.TabIndex = 46
        Me.rb_khachhang.Text = "Theo khách hàng"
        '
        'RB_tatca
        '
        Me.RB_tatca.Location = New System.Drawing.Point(236, 16)
        Me.RB_tatca.Name = "RB_tatca"
        Me.RB_tatca.Size = New System.Drawing.Size(120, 20)
        Me.RB_tatca.TabIndex = 45
        Me.RB_tatca.Text = "Tất cả"
        '
        'BT_xem
        '
        Me.BT_xem.Image = CType(resources.GetObject("BT_xem.Image"), System.Drawing.Image)
        Me.BT_xem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_xem.Location = New System.Drawing.Point(364, 40)
        Me.BT_xem.Name = "BT_xem"
        Me.BT_xem.Size = New System.Drawing.Size(60, 52)
        Me.BT_xem.TabIndex = 38
        Me.BT_xem.Text = "Xem"
        Me.BT_xem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'DTP
        '
        Me.DTP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP.Location = New System.Drawing.Point(92, 16)
        Me.DTP.Name = "DTP"
        Me.DTP.Size = New System.Drawing.Size(132, 20)
        Me.DTP.TabIndex = 37
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Công trình:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Khách hàng:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 20)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Chọn ngày:"
        '
        'CB_congtrinh
        '
        Me.CB_congtrinh.Location = New System.Drawing.Point(92, 88)
        Me.CB_congtrinh.Name = "CB_congtrinh"
        Me.CB_congtrinh.Size = New System.Drawing.Size(132, 21)
        Me.CB_congtrinh.TabIndex = 33
        Me.CB_congtrinh.Text = "ComboBox1"
        '
        'CB_khachhang
        '
        Me.CB_khachhang.Location = New System.Drawing.Point(92, 56)
        Me.CB_khachhang.Name = "CB_khachhang"
        Me.CB_khachhang.Size = New System.Drawing.Size(132, 21)
        Me.CB_khachhang.TabIndex = 32
        Me.CB_khachhang.Text = "ComboBox1"
        '
        'BT_in
        '
        Me.BT_in.Enabled = False
        Me.BT_in.Image = CType(resources.GetObject("BT_in.Image"), System.Drawing.Image)
        Me.BT_in.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_in.Location = New System.Drawing.Point(440, 40)
        Me.BT_in.Name = "BT_in"
        Me.BT_in.Size = New System.Drawing.Size(60, 52)
        Me.BT_in.TabIndex = 31
        Me.BT_in.Text = "In"
        Me.BT_in.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BT_thoat
        '
        Me.BT_thoat.Image = CType(resources.GetObject("BT_thoat.Image"), System.Drawing.Image)
        Me.BT_thoat.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_thoat.Location = New System.Drawing.Point(516, 40)
        Me.BT_thoat.Name = "BT_thoat"
        Me.BT_thoat.Size = New System.Drawing.Size(60, 52)
        Me.BT_thoat.TabIndex = 30
        Me.BT_thoat.Text = "Thoát"
        Me.BT_thoat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel
        '
        Me.Panel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel.Controls.Add(Me.LB_cl5)
        Me.Panel.Controls.Add(Me.Label8)
        Me.Panel.Controls.Add(Me.LB_cl4)
        Me.Panel.Controls.Add(Me.Label11)
        Me.Panel.Controls.Add(Me.LB_tong)
        Me.Panel.Controls.Add(Me.Label6)
        Me.Panel.Controls.Add(Me.LB_sbs)
        Me.Panel.Controls.Add(Me.LB_fg)
        Me.Panel.Controls.Add(Me.LB_nuoc)
        Me.Panel.Controls.Add(Me.LB_cl3)
        Me.Panel.Controls.Add(Me.Label10)
        Me.Panel.Controls.Add(Me.LB_cl2)
        Me.Panel.Controls.Add(Me.Label15)
        Me.Panel.Controls.Add(Me.Label12)
        Me.Panel.Controls.Add(Me.Label9)
        Me.Panel.Controls.Add(Me.Label7)
        Me.Panel.Controls.Add(Me.LB_congtrinh)
        Me.Panel.Controls.Add(Me.LB_khachhang)
        Me.Panel.Controls.Add(Me.LB_ngay)
        Me.Panel.Controls.Add(Me.LB_CT)
        Me.Panel.Controls.Add(Me.LB_KH)
        Me.Panel.Controls.Add(Me.Label13)
        Me.Panel.Controls.Add(Me.LB_cl1)
        Me.Panel.Controls.Add(Me.Label5)
        Me.Panel.Controls.Add(Me.Label4)
        Me.Panel.Location = New System.Drawing.Point(8, 156)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(596, 364)
        Me.Panel.TabIndex = 43
        Me.Panel.Visible = False
        '
        'LB_cl5
        '
        Me.LB_cl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_cl5.Location = New System.Drawing.Point(320, 240)
        Me.LB_cl5.Name = "LB_cl5"
        Me.LB_cl5.Size = New System.Drawing.Size(164, 16)
        Me.LB_cl5.TabIndex = 65
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(148, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 16)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "Tổng thành phần cốt liệu 5:"
        '
        'LB_cl4
        '
        Me.LB_cl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_cl4.Location = New System.Drawing.Point(320, 220)
        Me.LB_cl4.Name = "LB_cl4"
        Me.LB_cl4.Size = New System.Drawing.Size(164, 16)
        Me.LB_cl4.TabIndex = 65
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(148, 220)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(156, 16)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Tổng thành phần cốt liệu 4:"
        '
        'LB_tong
        '
        Me.LB_tong.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_tong.Location = New System.Drawing.Point(320, 328)
        Me.LB_tong.Name = "LB_tong"
        Me.LB_tong.Size = New System.Drawing.Size(164, 16)
        Me.LB_tong.TabIndex = 63
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(148, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 16)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Tổng các thành phần:"
        '
        'LB_fg
        '
        Me.LB_fg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_fg.Location = New System.Drawing.Point(320, 280)
        Me.LB_fg.Name = "LB_fg"
        Me.LB_fg.Size = New System.Drawing.Size(164, 16)
        Me.LB_fg.TabIndex = 61
        '
        'LB_nuoc
        '
        Me.LB_nuoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_nuoc.Location = New System.Drawing.Point(320, 260)
        Me.LB_nuoc.Name = "LB_nuoc"
        Me.LB_nuoc.Size = New System.Drawing.Size(164, 16)
        Me.LB_nuoc.TabIndex = 59
        '
        'LB_cl3
        '
        Me.LB_cl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_cl3.Location = New System.Drawing.Point(320, 200)
        Me.LB_cl3.Name = "LB_cl3"
        Me.LB_cl3.Size = New System.Drawing.Size(164, 16)
        Me.LB_cl3.TabIndex = 58
        '
        'LB_cl2
        '
        Me.LB_cl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_cl2.Location = New System.Drawing.Point(320, 180)
        Me.LB_cl2.Name = "LB_cl2"
        Me.LB_cl2.Size = New System.Drawing.Size(164, 16)
        Me.LB_cl2.TabIndex = 57
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(148, 280)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(156, 16)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Tổng thành phần phụ gia:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(148, 260)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(156, 16)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "Tổng thành phần nhựa:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(148, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(156, 16)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Tổng thành phần cốt liệu 3:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(148, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(156, 16)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Tổng thành phần cốt liệu 2:"
        '
        'LB_congtrinh
        '
        Me.LB_congtrinh.Location = New System.Drawing.Point(320, 132)
        Me.LB_congtrinh.Name = "LB_congtrinh"
        Me.LB_congtrinh.Size = New System.Drawing.Size(164, 16)
        Me.LB_congtrinh.TabIndex = 50
        '
        'LB_khachhang
        '
        Me.LB_khachhang.Location = New System.Drawing.Point(320, 112)
        Me.LB_khachhang.Name = "LB_khachhang"
        Me.LB_khachhang.Size = New System.Drawing.Size(168, 16)
        Me.LB_khachhang.TabIndex = 49
        '
        'LB_ngay
        '
        Me.LB_ngay.Location = New System.Drawing.Point(320, 80)
        Me.LB_ngay.Name = "LB_ngay"
        Me.LB_ngay.Size = New System.Drawing.Size(168, 16)
        Me.LB_ngay.TabIndex = 48
        '
        'LB_CT
        '
        Me.LB_CT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_CT.Location = New System.Drawing.Point(148, 132)
        Me.LB_CT.Name = "LB_CT"
        Me.LB_CT.Size = New System.Drawing.Size(120, 16)
        Me.LB_CT.TabIndex = 46
        Me.LB_CT.Text = "Tên công trình:"
        '
        'LB_KH
        '
        Me.LB_KH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_KH.Location = New System.Drawing.Point(148, 112)
        Me.LB_KH.Name = "LB_KH"
        Me.LB_KH.Size = New System.Drawing.Size(120, 16)
        Me.LB_KH.TabIndex = 45
        Me.LB_KH.Text = "Tên khách hàng:"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(148, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 16)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Ngày:"
        '
        'LB_cl1
        '
        Me.LB_cl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_cl1.Location = New System.Drawing.Point(320, 160)
        Me.LB_cl1.Name = "LB_cl1"
        Me.LB_cl1.Size = New System.Drawing.Size(164, 16)
        Me.LB_cl1.TabIndex = 43
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(148, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 16)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Tổng thành phần cốt liệu 1:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(164, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 28)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "THỐNG KÊ SỐ LIỆU TỔNG"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(148, 300)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(156, 16)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Tổng thành phần SBS:"
        '
        'LB_sbs
        '
        Me.LB_sbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_sbs.Location = New System.Drawing.Point(320, 300)
        Me.LB_sbs.Name = "LB_sbs"
        Me.LB_sbs.Size = New System.Drawing.Size(164, 16)
        Me.LB_sbs.TabIndex = 61
        '
        'frm_tongngay
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(612, 528)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_tongngay"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Báo cáo thông kê số liệu tổng trong ngày"
        Me.Panel1.ResumeLayout(False)
        Me.Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

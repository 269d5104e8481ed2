<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_baocao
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

    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BT_xem As System.Windows.Forms.Button
    Friend WithEvents DTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CB_khachhang As System.Windows.Forms.ComboBox
    Friend WithEvents BT_in As System.Windows.Forms.Button
    Friend WithEvents BT_thoat As System.Windows.Forms.Button
    Friend WithEvents LB_ngay As System.Windows.Forms.Label
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents PD_thongke As System.Drawing.Printing.PrintDocument
    Friend WithEvents LB_tile As System.Windows.Forms.Label
    Friend WithEvents LB_ng As System.Windows.Forms.Label
    Friend WithEvents LB_t As System.Windows.Forms.Label
    Friend WithEvents CB_congtrinh As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RB_tatca As System.Windows.Forms.RadioButton
    Friend WithEvents rb_khachhang As System.Windows.Forms.RadioButton
    Friend WithEvents RB_congtrinh As System.Windows.Forms.RadioButton
    Friend WithEvents BT_xe As System.Windows.Forms.Button
    Friend WithEvents BT_me As System.Windows.Forms.Button

    'This call is required by the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_baocao))
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RB_congtrinh = New System.Windows.Forms.RadioButton
        Me.rb_khachhang = New System.Windows.Forms.RadioButton
        Me.RB_tatca = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.CB_congtrinh = New System.Windows.Forms.ComboBox
        Me.BT_xem = New System.Windows.Forms.Button
        Me.DTP = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CB_khachhang = New System.Windows.Forms.ComboBox
        Me.BT_in = New System.Windows.Forms.Button
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.LB_tile = New System.Windows.Forms.Label
        Me.LB_ng = New System.Windows.Forms.Label
        Me.LB_ngay = New System.Windows.Forms.Label
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.LB_t = New System.Windows.Forms.Label
        Me.PD_thongke = New System.Drawing.Printing.PrintDocument
        Me.BT_xe = New System.Windows.Forms.Button
        Me.BT_me = New System.Windows.Forms.Button
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.Bisque
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGrid1.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(4, 212)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.PreferredColumnWidth = 73
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.RowHeadersVisible = False
        Me.DataGrid1.Size = New System.Drawing.Size(1025, 296)
        Me.DataGrid1.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.RB_congtrinh)
        Me.Panel1.Controls.Add(Me.rb_khachhang)
        Me.Panel1.Controls.Add(Me.RB_tatca)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.CB_congtrinh)
        Me.Panel1.Controls.Add(Me.BT_xem)
        Me.Panel1.Controls.Add(Me.DTP)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CB_khachhang)
        Me.Panel1.Controls.Add(Me.BT_in)
        Me.Panel1.Controls.Add(Me.BT_thoat)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1021, 132)
        Me.Panel1.TabIndex = 7
        '
        'RB_congtrinh
        '
        Me.RB_congtrinh.Location = New System.Drawing.Point(284, 92)
        Me.RB_congtrinh.Name = "RB_congtrinh"
        Me.RB_congtrinh.Size = New System.Drawing.Size(120, 20)
        Me.RB_congtrinh.TabIndex = 44
        Me.RB_congtrinh.Text = "Theo công trình"
        '
        'rb_khachhang
        '
        Me.rb_khachhang.Location = New System.Drawing.Point(284, 56)
        Me.rb_khachhang.Name = "rb_khachhang"
        Me.rb_khachhang.Size = New System.Drawing.Size(120, 20)
        Me.rb_khachhang.TabIndex = 43
        Me.rb_khachhang.Text = "Theo khách hàng"
        '
        'RB_tatca
        '
        Me.RB_tatca.Location = New System.Drawing.Point(284, 16)
        Me.RB_tatca.Name = "RB_tatca"
        Me.RB_tatca.Size = New System.Drawing.Size(120, 20)
        Me.RB_tatca.TabIndex = 42
        Me.RB_tatca.Text = "Tất cả"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 20)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "Công trình:"
        '
        'CB_congtrinh
        '
        Me.CB_congtrinh.Location = New System.Drawing.Point(84, 92)
        Me.CB_congtrinh.Name = "CB_congtrinh"
        Me.CB_congtrinh.Size = New System.Drawing.Size(184, 21)
        Me.CB_congtrinh.TabIndex = 40
        '
        'BT_xem
        '
        Me.BT_xem.BackColor = System.Drawing.Color.PowderBlue
        Me.BT_xem.Image = CType(resources.GetObject("BT_xem.Image"), System.Drawing.Image)
        Me.BT_xem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_xem.Location = New System.Drawing.Point(452, 44)
        Me.BT_xem.Name = "BT_xem"
        Me.BT_xem.Size = New System.Drawing.Size(60, 52)
        Me.BT_xem.TabIndex = 38
        Me.BT_xem.Text = "Xem"
        Me.BT_xem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_xem.UseVisualStyleBackColor = False
        '
        'DTP
        '
        Me.DTP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP.Location = New System.Drawing.Point(84, 16)
        Me.DTP.Name = "DTP"
        Me.DTP.Size = New System.Drawing.Size(184, 20)
        Me.DTP.TabIndex = 37
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Khách hàng:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Chọn ngày:"
        '
        'CB_khachhang
        '
        Me.CB_khachhang.Location = New System.Drawing.Point(84, 56)
        Me.CB_khachhang.Name = "CB_khachhang"
        Me.CB_khachhang.Size = New System.Drawing.Size(184, 21)
        Me.CB_khachhang.TabIndex = 32
        '
        'BT_in
        '
        Me.BT_in.BackColor = System.Drawing.Color.PowderBlue
        Me.BT_in.Enabled = False
        Me.BT_in.Image = CType(resources.GetObject("BT_in.Image"), System.Drawing.Image)
        Me.BT_in.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_in.Location = New System.Drawing.Point(544, 44)
        Me.BT_in.Name = "BT_in"
        Me.BT_in.Size = New System.Drawing.Size(60, 52)
        Me.BT_in.TabIndex = 31
        Me.BT_in.Text = "In"
        Me.BT_in.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_in.UseVisualStyleBackColor = False
        '
        'BT_thoat
        '
        Me.BT_thoat.BackColor = System.Drawing.Color.PowderBlue
        Me.BT_thoat.Image = CType(resources.GetObject("BT_thoat.Image"), System.Drawing.Image)
        Me.BT_thoat.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_thoat.Location = New System.Drawing.Point(919, 44)
        Me.BT_thoat.Name = "BT_thoat"
        Me.BT_thoat.Size = New System.Drawing.Size(60, 52)
        Me.BT_thoat.TabIndex = 30
        Me.BT_thoat.Text = "Thoát"
        Me.BT_thoat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_thoat.UseVisualStyleBackColor = False
        '
        'LB_tile
        '
        Me.LB_tile.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_tile.Location = New System.Drawing.Point(260, 152)
        Me.LB_tile.Name = "LB_tile"
        Me.LB_tile.Size = New System.Drawing.Size(448, 28)
        Me.LB_tile.TabIndex = 8
        Me.LB_tile.Text = "THỐNG KÊ SỐ LIỆU"
        Me.LB_tile.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_ng
        '
        Me.LB_ng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_ng.Location = New System.Drawing.Point(388, 184)
        Me.LB_ng.Name = "LB_ng"
        Me.LB_ng.Size = New System.Drawing.Size(44, 16)
        Me.LB_ng.TabIndex = 9
        Me.LB_ng.Text = "Ngày:"
        '
        'LB_ngay
        '
        Me.LB_ngay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_ngay.Location = New System.Drawing.Point(436, 184)
        Me.LB_ngay.Name = "LB_ngay"
        Me.LB_ngay.Size = New System.Drawing.Size(248, 16)
        Me.LB_ngay.TabIndex = 12
        '
        'DataGrid2
        '
        Me.DataGrid2.BackgroundColor = System.Drawing.Color.Bisque
        Me.DataGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGrid2.CaptionVisible = False
        Me.DataGrid2.ColumnHeadersVisible = False
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(368, 516)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.PreferredColumnWidth = 73
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.RowHeadersVisible = False
        Me.DataGrid2.Size = New System.Drawing.Size(670, 20)
        Me.DataGrid2.TabIndex = 13
        '
        'LB_t
        '
        Me.LB_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_t.Location = New System.Drawing.Point(320, 516)
        Me.LB_t.Name = "LB_t"
        Me.LB_t.Size = New System.Drawing.Size(40, 20)
        Me.LB_t.TabIndex = 35
        Me.LB_t.Text = "Tổng:"
        '
        'BT_xe
        '
        Me.BT_xe.BackColor = System.Drawing.SystemColors.Control
        Me.BT_xe.Location = New System.Drawing.Point(12, 516)
        Me.BT_xe.Name = "BT_xe"
        Me.BT_xe.Size = New System.Drawing.Size(88, 24)
        Me.BT_xe.TabIndex = 37
        Me.BT_xe.Text = "Phiếu xuất xe"
        Me.BT_xe.UseVisualStyleBackColor = False
        Me.BT_xe.Visible = False
        '
        'BT_me
        '
        Me.BT_me.BackColor = System.Drawing.SystemColors.Control
        Me.BT_me.Location = New System.Drawing.Point(112, 516)
        Me.BT_me.Name = "BT_me"
        Me.BT_me.Size = New System.Drawing.Size(84, 24)
        Me.BT_me.TabIndex = 38
        Me.BT_me.Text = "Phiếu xuất mẻ"
        Me.BT_me.UseVisualStyleBackColor = False
        '
        'frm_baocao
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Bisque
        Me.ClientSize = New System.Drawing.Size(1036, 545)
        Me.Controls.Add(Me.BT_me)
        Me.Controls.Add(Me.BT_xe)
        Me.Controls.Add(Me.LB_t)
        Me.Controls.Add(Me.DataGrid2)
        Me.Controls.Add(Me.LB_ngay)
        Me.Controls.Add(Me.LB_ng)
        Me.Controls.Add(Me.LB_tile)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_baocao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Báo cáo thông kê số liệu trong ngày"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

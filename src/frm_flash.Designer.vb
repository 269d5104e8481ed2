<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_flash
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DT_gio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BT_thoat As System.Windows.Forms.Button
    Friend WithEvents DT_ngay As System.Windows.Forms.DateTimePicker
    Friend WithEvents BT_doingay As System.Windows.Forms.Button
    Friend WithEvents BT_doigio As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_phienban As System.Windows.Forms.Label
    Friend WithEvents lb_nam As System.Windows.Forms.Label
    Friend WithEvents lb_mota As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb_tenphong As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_flash))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BT_doigio = New System.Windows.Forms.Button
        Me.BT_doingay = New System.Windows.Forms.Button
        Me.DT_ngay = New System.Windows.Forms.DateTimePicker
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.DT_gio = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lb_phienban = New System.Windows.Forms.Label
        Me.lb_nam = New System.Windows.Forms.Label
        Me.lb_mota = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lb_tenphong = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BT_doigio)
        Me.Panel1.Controls.Add(Me.BT_doingay)
        Me.Panel1.Controls.Add(Me.DT_ngay)
        Me.Panel1.Controls.Add(Me.BT_thoat)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.DT_gio)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(0, 232)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 128)
        Me.Panel1.TabIndex = 9
        '
        'BT_doigio
        '
        Me.BT_doigio.Location = New System.Drawing.Point(312, 72)
        Me.BT_doigio.Name = "BT_doigio"
        Me.BT_doigio.Size = New System.Drawing.Size(48, 22)
        Me.BT_doigio.TabIndex = 7
        Me.BT_doigio.Text = "Đổi"
        '
        'BT_doingay
        '
        Me.BT_doingay.Location = New System.Drawing.Point(312, 40)
        Me.BT_doingay.Name = "BT_doingay"
        Me.BT_doingay.Size = New System.Drawing.Size(48, 22)
        Me.BT_doingay.TabIndex = 6
        Me.BT_doingay.Text = "Đổi"
        '
        'DT_ngay
        '
        Me.DT_ngay.CustomFormat = "MM/dd/yyyy"
        Me.DT_ngay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DT_ngay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DT_ngay.Location = New System.Drawing.Point(192, 40)
        Me.DT_ngay.Name = "DT_ngay"
        Me.DT_ngay.Size = New System.Drawing.Size(104, 20)
        Me.DT_ngay.TabIndex = 0
        '
        'BT_thoat
        '
        Me.BT_thoat.BackColor = System.Drawing.Color.RoyalBlue
        Me.BT_thoat.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BT_thoat.Image = CType(resources.GetObject("BT_thoat.Image"), System.Drawing.Image)
        Me.BT_thoat.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BT_thoat.Location = New System.Drawing.Point(448, 48)
        Me.BT_thoat.Name = "BT_thoat"
        Me.BT_thoat.Size = New System.Drawing.Size(56, 48)
        Me.BT_thoat.TabIndex = 2
        Me.BT_thoat.Text = "Thoát"
        Me.BT_thoat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BT_thoat.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(112, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Giờ (hh:mm):"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(80, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Ngày (mm/dd/yyyy):"
        '
        'DT_gio
        '
        Me.DT_gio.CustomFormat = "HH:mm"
        Me.DT_gio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DT_gio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DT_gio.Location = New System.Drawing.Point(192, 72)
        Me.DT_gio.Name = "DT_gio"
        Me.DT_gio.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DT_gio.ShowUpDown = True
        Me.DT_gio.Size = New System.Drawing.Size(104, 20)
        Me.DT_gio.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(488, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Hãy kiểm tra lịch và đồng hồ máy tính, nếu sai cần sửa ngay !"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lb_phienban)
        Me.Panel2.Controls.Add(Me.lb_nam)
        Me.Panel2.Controls.Add(Me.lb_mota)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.lb_tenphong)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(512, 232)
        Me.Panel2.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(16, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(488, 16)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "ĐT: 000-0000000; FAX: 000-0000001"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(16, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(488, 16)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "1 ĐƯỜNG MẪU - QUẬN MẪU - THÀNH PHỐ MẪU"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_phienban
        '
        Me.lb_phienban.BackColor = System.Drawing.Color.Transparent
        Me.lb_phienban.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_phienban.ForeColor = System.Drawing.Color.Crimson
        Me.lb_phienban.Location = New System.Drawing.Point(8, 136)
        Me.lb_phienban.Name = "lb_phienban"
        Me.lb_phienban.Size = New System.Drawing.Size(496, 16)
        Me.lb_phienban.TabIndex = 14
        Me.lb_phienban.Text = "Phiên bản: APC 2.0"
        Me.lb_phienban.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_nam
        '
        Me.lb_nam.BackColor = System.Drawing.Color.Transparent
        Me.lb_nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nam.ForeColor = System.Drawing.Color.Black
        Me.lb_nam.Location = New System.Drawing.Point(8, 152)
        Me.lb_nam.Name = "lb_nam"
        Me.lb_nam.Size = New System.Drawing.Size(496, 16)
        Me.lb_nam.TabIndex = 13
        Me.lb_nam.Text = "A800809/ 08-2009"
        Me.lb_nam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_mota
        '
        Me.lb_mota.BackColor = System.Drawing.Color.Transparent
        Me.lb_mota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_mota.ForeColor = System.Drawing.Color.Gold
        Me.lb_mota.Location = New System.Drawing.Point(16, 176)
        Me.lb_mota.Name = "lb_mota"
        Me.lb_mota.Size = New System.Drawing.Size(488, 16)
        Me.lb_mota.TabIndex = 12
        Me.lb_mota.Text = "NHÀ PHÁT TRIỂN MẪU"
        Me.lb_mota.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(32, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(448, 61)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "ĐIỀU KHIỂN VÀ QUẢN LÝ TRẠM TRỘN ASPHALT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tenphong
        '
        Me.lb_tenphong.BackColor = System.Drawing.Color.Transparent
        Me.lb_tenphong.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tenphong.ForeColor = System.Drawing.Color.DarkViolet
        Me.lb_tenphong.Location = New System.Drawing.Point(16, 32)
        Me.lb_tenphong.Name = "lb_tenphong"
        Me.lb_tenphong.Size = New System.Drawing.Size(488, 16)
        Me.lb_tenphong.TabIndex = 10
        Me.lb_tenphong.Text = "PHÒNG KỸ THUẬT MẪU"
        Me.lb_tenphong.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(488, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "CÔNG TY PHẦN MỀM MẪU"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_flash
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(512, 336)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_flash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_gioithieu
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
    Friend WithEvents lb_phienban As System.Windows.Forms.Label
    Friend WithEvents lb_nam As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb_tenphong As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_mota As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_gioithieu))
        Me.lb_phienban = New System.Windows.Forms.Label
        Me.lb_nam = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lb_tenphong = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lb_mota = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lb_phienban
        '
        Me.lb_phienban.BackColor = System.Drawing.Color.Transparent
        Me.lb_phienban.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_phienban.ForeColor = System.Drawing.Color.Crimson
        Me.lb_phienban.Location = New System.Drawing.Point(20, 212)
        Me.lb_phienban.Name = "lb_phienban"
        Me.lb_phienban.Size = New System.Drawing.Size(496, 16)
        Me.lb_phienban.TabIndex = 11
        Me.lb_phienban.Text = "Phiên bản: 2.0"
        Me.lb_phienban.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_nam
        '
        Me.lb_nam.BackColor = System.Drawing.Color.Transparent
        Me.lb_nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nam.ForeColor = System.Drawing.Color.Crimson
        Me.lb_nam.Location = New System.Drawing.Point(20, 236)
        Me.lb_nam.Name = "lb_nam"
        Me.lb_nam.Size = New System.Drawing.Size(496, 16)
        Me.lb_nam.TabIndex = 10
        Me.lb_nam.Text = "08-2009"
        Me.lb_nam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(32, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(472, 65)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "ĐIỀU KHIỂN VÀ QUẢN LÝ TRẠM TRỘN BÊ TÔNG ASPHALT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_tenphong
        '
        Me.lb_tenphong.BackColor = System.Drawing.Color.Transparent
        Me.lb_tenphong.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tenphong.ForeColor = System.Drawing.Color.DarkViolet
        Me.lb_tenphong.Location = New System.Drawing.Point(28, 56)
        Me.lb_tenphong.Name = "lb_tenphong"
        Me.lb_tenphong.Size = New System.Drawing.Size(488, 16)
        Me.lb_tenphong.TabIndex = 8
        Me.lb_tenphong.Text = "PHÒNG KỸ THUẬT MẪU"
        Me.lb_tenphong.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label1.Location = New System.Drawing.Point(12, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(516, 24)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "ĐƠN VỊ PHẦN MỀM MẪU"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(232, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 28)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Thoát"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(20, 308)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(488, 16)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "ĐT: 0123-456789; FAX: 0123-456780"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(20, 292)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(488, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "123 ĐƯỜNG MẪU - QUẬN MẪU - TỈNH MẪU"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_mota
        '
        Me.lb_mota.BackColor = System.Drawing.Color.Transparent
        Me.lb_mota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_mota.ForeColor = System.Drawing.Color.Gold
        Me.lb_mota.Location = New System.Drawing.Point(20, 276)
        Me.lb_mota.Name = "lb_mota"
        Me.lb_mota.Size = New System.Drawing.Size(488, 16)
        Me.lb_mota.TabIndex = 13
        Me.lb_mota.Text = "MẪU - DEMO"
        Me.lb_mota.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_gioithieu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(538, 379)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lb_mota)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lb_phienban)
        Me.Controls.Add(Me.lb_nam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lb_tenphong)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_gioithieu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Giới thiệu phần mềm"
        Me.ResumeLayout(False)

    End Sub
End Class

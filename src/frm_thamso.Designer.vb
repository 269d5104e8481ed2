<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_thamso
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
    Private components As System.ComponentModel.IContainer
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TB_some As System.Windows.Forms.TextBox
    Friend WithEvents TB_sokhoi As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_congtrinh As System.Windows.Forms.ComboBox
    Friend WithEvents txt_sokhoidat As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CB_khachhang As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Check_phieu As System.Windows.Forms.CheckBox
    Friend WithEvents BT_themSX As System.Windows.Forms.Button
    Friend WithEvents CB_soxe As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt_tgxa As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_tgtron As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_thamso))
        Me.BT_chon = New System.Windows.Forms.Button
        Me.BT_boqua = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txt_tgxa = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TB_some = New System.Windows.Forms.TextBox
        Me.TB_sokhoi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BT_themSX = New System.Windows.Forms.Button
        Me.CB_soxe = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Check_phieu = New System.Windows.Forms.CheckBox
        Me.CB_congtrinh = New System.Windows.Forms.ComboBox
        Me.txt_sokhoidat = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CB_khachhang = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_tgtron = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BT_chon
        '
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(304, 168)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(84, 24)
        Me.BT_chon.TabIndex = 9
        Me.BT_chon.Text = " Chọn"
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(396, 168)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(84, 24)
        Me.BT_boqua.TabIndex = 10
        Me.BT_boqua.Text = "    Bỏ qua"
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
        Me.GroupBox1.Location = New System.Drawing.Point(280, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 136)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tham số điều khiển"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(4, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 16)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Thời gian xả trộn (s):"
        '
        'txt_tgxa
        '
        Me.txt_tgxa.Location = New System.Drawing.Point(112, 76)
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
        Me.TB_some.Location = New System.Drawing.Point(112, 48)
        Me.TB_some.Name = "TB_some"
        Me.TB_some.Size = New System.Drawing.Size(82, 20)
        Me.TB_some.TabIndex = 7
        Me.TB_some.Text = "TextBox1"
        '
        'TB_sokhoi
        '
        Me.TB_sokhoi.Location = New System.Drawing.Point(112, 20)
        Me.TB_sokhoi.Name = "TB_sokhoi"
        Me.TB_sokhoi.Size = New System.Drawing.Size(82, 20)
        Me.TB_sokhoi.TabIndex = 6
        Me.TB_sokhoi.Text = "TextBox1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Khối lượng mẻ (Kg):"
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
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 188)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Khách hàng"
        '
        'BT_themSX
        '
        Me.BT_themSX.Location = New System.Drawing.Point(168, 152)
        Me.BT_themSX.Name = "BT_themSX"
        Me.BT_themSX.Size = New System.Drawing.Size(84, 24)
        Me.BT_themSX.TabIndex = 5
        Me.BT_themSX.Text = "Thêm"
        '
        'CB_soxe
        '
        Me.CB_soxe.Location = New System.Drawing.Point(80, 20)
        Me.CB_soxe.Name = "CB_soxe"
        Me.CB_soxe.Size = New System.Drawing.Size(172, 21)
        Me.CB_soxe.TabIndex = 0
        Me.CB_soxe.Text = "ComboBox1"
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
        'CB_khachhang
        '
        Me.CB_khachhang.Location = New System.Drawing.Point(80, 84)
        Me.CB_khachhang.Name = "CB_khachhang"
        Me.CB_khachhang.Size = New System.Drawing.Size(172, 21)
        Me.CB_khachhang.TabIndex = 2
        Me.CB_khachhang.Text = "ComboBox1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 20)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Khách hàng:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 16)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Thời gian trộn (s):"
        '
        'txt_tgtron
        '
        Me.txt_tgtron.Location = New System.Drawing.Point(112, 104)
        Me.txt_tgtron.Name = "txt_tgtron"
        Me.txt_tgtron.Size = New System.Drawing.Size(84, 20)
        Me.txt_tgtron.TabIndex = 8
        Me.txt_tgtron.Text = "TextBox1"
        '
        'frm_thamso
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(496, 205)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BT_boqua)
        Me.Controls.Add(Me.BT_chon)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_thamso"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nhập tham số"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

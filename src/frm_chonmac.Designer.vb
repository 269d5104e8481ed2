Option Strict Off
Option Explicit On

Partial Class frm_chonmac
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_chonmac))
        Me.BT_chon = New System.Windows.Forms.Button
        Me.BT_boqua = New System.Windows.Forms.Button
        Me.DG_mac = New System.Windows.Forms.DataGrid
        Me.BT_xoa = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RB_taomoi = New System.Windows.Forms.RadioButton
        Me.RB_suamac = New System.Windows.Forms.RadioButton
        Me.TB_tenmac = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BT_them = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB_cl5 = New System.Windows.Forms.TextBox
        Me.TB_cl4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TB_cl3 = New System.Windows.Forms.TextBox
        Me.TB_cl2 = New System.Windows.Forms.TextBox
        Me.TB_cl1 = New System.Windows.Forms.TextBox
        Me.TB_phugia = New System.Windows.Forms.TextBox
        Me.TB_nhua = New System.Windows.Forms.TextBox
        Me.TB_SBS = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.DG_mac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BT_chon
        '
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(346, 432)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(84, 24)
        Me.BT_chon.TabIndex = 13
        Me.BT_chon.Text = "Chọn mác"
        Me.BT_chon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(446, 432)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(84, 24)
        Me.BT_boqua.TabIndex = 14
        Me.BT_boqua.Text = "   Bỏ qua"
        '
        'DG_mac
        '
        Me.DG_mac.DataMember = ""
        Me.DG_mac.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_mac.Location = New System.Drawing.Point(8, 212)
        Me.DG_mac.Name = "DG_mac"
        Me.DG_mac.PreferredColumnWidth = 62
        Me.DG_mac.ReadOnly = True
        Me.DG_mac.RowHeaderWidth = 15
        Me.DG_mac.Size = New System.Drawing.Size(524, 212)
        Me.DG_mac.TabIndex = 11
        '
        'BT_xoa
        '
        Me.BT_xoa.Image = CType(resources.GetObject("BT_xoa.Image"), System.Drawing.Image)
        Me.BT_xoa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_xoa.Location = New System.Drawing.Point(12, 432)
        Me.BT_xoa.Name = "BT_xoa"
        Me.BT_xoa.Size = New System.Drawing.Size(84, 24)
        Me.BT_xoa.TabIndex = 12
        Me.BT_xoa.Text = "Xóa mác"
        Me.BT_xoa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB_taomoi)
        Me.GroupBox1.Controls.Add(Me.RB_suamac)
        Me.GroupBox1.Controls.Add(Me.TB_tenmac)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BT_them)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.TB_SBS)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(524, 200)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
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
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 20)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Tên mác:"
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TB_cl5)
        Me.GroupBox2.Controls.Add(Me.TB_cl4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TB_cl3)
        Me.GroupBox2.Controls.Add(Me.TB_cl2)
        Me.GroupBox2.Controls.Add(Me.TB_cl1)
        Me.GroupBox2.Controls.Add(Me.TB_phugia)
        Me.GroupBox2.Controls.Add(Me.TB_nhua)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(502, 110)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Khối lượng thành phần (Kg/tấn - Không tính SBS)"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(184, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Cốt liệu 5:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(184, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 20)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Cốt liệu 4:"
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
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(17, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 20)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Cốt liệu 3:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(17, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Cốt liệu 2:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(18, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Cốt liệu 1:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(358, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 20)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Phụ gia:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(358, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 20)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Nhựa:"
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
        'TB_SBS
        '
        Me.TB_SBS.Location = New System.Drawing.Point(422, 16)
        Me.TB_SBS.Name = "TB_SBS"
        Me.TB_SBS.Size = New System.Drawing.Size(71, 20)
        Me.TB_SBS.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(372, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 17)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "SBS:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(327, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 17)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "(Nhập thêm - xx.x kg/tấn)"
        '
        'frm_chonmac
        '
        Me.AcceptButton = Me.BT_chon
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.BT_boqua
        Me.ClientSize = New System.Drawing.Size(539, 463)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BT_xoa)
        Me.Controls.Add(Me.DG_mac)
        Me.Controls.Add(Me.BT_boqua)
        Me.Controls.Add(Me.BT_chon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_chonmac"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mác bê tông"
        CType(Me.DG_mac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents DG_mac As System.Windows.Forms.DataGrid
    Friend WithEvents BT_xoa As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_tenmac As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BT_them As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_cl3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_cl2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_cl1 As System.Windows.Forms.TextBox
    Friend WithEvents RB_suamac As System.Windows.Forms.RadioButton
    Friend WithEvents RB_taomoi As System.Windows.Forms.RadioButton
    Friend WithEvents TB_cl4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_phugia As System.Windows.Forms.TextBox
    Friend WithEvents TB_nhua As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_cl5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_SBS As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class

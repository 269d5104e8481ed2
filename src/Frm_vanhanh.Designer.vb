<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_vanhanh
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_vanhanh))
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_ten = New System.Windows.Forms.TextBox
        Me.BT_chon = New System.Windows.Forms.Button
        Me.BT_boqua = New System.Windows.Forms.Button
        Me.txt_ten_tram = New System.Windows.Forms.TextBox
        Me.txt_dc_tram = New System.Windows.Forms.TextBox
        Me.txt_dt_tram = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_dt_cty = New System.Windows.Forms.TextBox
        Me.txt_dc_cty = New System.Windows.Forms.TextBox
        Me.txt_ten_cty = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 256)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Người vận hành:"
        '
        'TB_ten
        '
        Me.TB_ten.Location = New System.Drawing.Point(112, 252)
        Me.TB_ten.Name = "TB_ten"
        Me.TB_ten.Size = New System.Drawing.Size(204, 20)
        Me.TB_ten.TabIndex = 6
        Me.TB_ten.Text = ""
        '
        'BT_chon
        '
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(336, 16)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(80, 24)
        Me.BT_chon.TabIndex = 7
        Me.BT_chon.Text = "Chọn"
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(336, 52)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(80, 24)
        Me.BT_boqua.TabIndex = 8
        Me.BT_boqua.Text = "Bỏ qua"
        '
        'txt_ten_tram
        '
        Me.txt_ten_tram.Location = New System.Drawing.Point(112, 136)
        Me.txt_ten_tram.Name = "txt_ten_tram"
        Me.txt_ten_tram.Size = New System.Drawing.Size(204, 20)
        Me.txt_ten_tram.TabIndex = 3
        Me.txt_ten_tram.Text = "TextBox1"
        '
        'txt_dc_tram
        '
        Me.txt_dc_tram.Location = New System.Drawing.Point(112, 168)
        Me.txt_dc_tram.Name = "txt_dc_tram"
        Me.txt_dc_tram.Size = New System.Drawing.Size(204, 20)
        Me.txt_dc_tram.TabIndex = 4
        Me.txt_dc_tram.Text = "TextBox2"
        '
        'txt_dt_tram
        '
        Me.txt_dt_tram.Location = New System.Drawing.Point(112, 200)
        Me.txt_dt_tram.Name = "txt_dt_tram"
        Me.txt_dt_tram.Size = New System.Drawing.Size(204, 20)
        Me.txt_dt_tram.TabIndex = 5
        Me.txt_dt_tram.Text = "TextBox3"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Tên Trạm:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Địa chỉ:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Số điện thoại:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Số điện thoại:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Địa chỉ:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Tên Công ty:"
        '
        'txt_dt_cty
        '
        Me.txt_dt_cty.Location = New System.Drawing.Point(112, 80)
        Me.txt_dt_cty.Name = "txt_dt_cty"
        Me.txt_dt_cty.Size = New System.Drawing.Size(204, 20)
        Me.txt_dt_cty.TabIndex = 2
        Me.txt_dt_cty.Text = "TextBox3"
        '
        'txt_dc_cty
        '
        Me.txt_dc_cty.Location = New System.Drawing.Point(112, 48)
        Me.txt_dc_cty.Name = "txt_dc_cty"
        Me.txt_dc_cty.Size = New System.Drawing.Size(204, 20)
        Me.txt_dc_cty.TabIndex = 1
        Me.txt_dc_cty.Text = "TextBox2"
        '
        'txt_ten_cty
        '
        Me.txt_ten_cty.Location = New System.Drawing.Point(112, 16)
        Me.txt_ten_cty.Name = "txt_ten_cty"
        Me.txt_ten_cty.Size = New System.Drawing.Size(204, 20)
        Me.txt_ten_cty.TabIndex = 0
        Me.txt_ten_cty.Text = "TextBox1"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(24, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(292, 2)
        Me.Label8.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(24, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(292, 2)
        Me.Label9.TabIndex = 16
        '
        'frm_vanhanh
        '
        Me.AcceptButton = Me.BT_chon
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.BT_boqua
        Me.ClientSize = New System.Drawing.Size(430, 287)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_dt_cty)
        Me.Controls.Add(Me.txt_dc_cty)
        Me.Controls.Add(Me.txt_ten_cty)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_dt_tram)
        Me.Controls.Add(Me.txt_dc_tram)
        Me.Controls.Add(Me.txt_ten_tram)
        Me.Controls.Add(Me.BT_boqua)
        Me.Controls.Add(Me.BT_chon)
        Me.Controls.Add(Me.TB_ten)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_vanhanh"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nhập thông tin về trạm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents TB_ten As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_ten_tram As System.Windows.Forms.TextBox
    Friend WithEvents txt_dc_tram As System.Windows.Forms.TextBox
    Friend WithEvents txt_dt_tram As System.Windows.Forms.TextBox
    Friend WithEvents txt_dt_cty As System.Windows.Forms.TextBox
    Friend WithEvents txt_dc_cty As System.Windows.Forms.TextBox
    Friend WithEvents txt_ten_cty As System.Windows.Forms.TextBox
End Class

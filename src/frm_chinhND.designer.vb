Partial Class frm_chinhND
#Region " Windows Form Designer generated code "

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
	Friend WithEvents TB_NDtang As System.Windows.Forms.TextBox
	Friend WithEvents TB_NDnhua As System.Windows.Forms.TextBox
	Friend WithEvents TB_NDTCN As System.Windows.Forms.TextBox
	Friend WithEvents TB_tcncu As System.Windows.Forms.TextBox
	Friend WithEvents TB_nhuacu As System.Windows.Forms.TextBox
	Friend WithEvents TB_tangcu As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents BT_boqua As System.Windows.Forms.Button
	Friend WithEvents BT_chon As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_chinhND))
		Me.TB_NDtang = New System.Windows.Forms.TextBox
		Me.TB_NDnhua = New System.Windows.Forms.TextBox
		Me.TB_NDTCN = New System.Windows.Forms.TextBox
		Me.TB_tcncu = New System.Windows.Forms.TextBox
		Me.TB_nhuacu = New System.Windows.Forms.TextBox
		Me.TB_tangcu = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.BT_boqua = New System.Windows.Forms.Button
		Me.BT_chon = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'TB_NDtang
		'
		Me.TB_NDtang.Location = New System.Drawing.Point(232, 48)
		Me.TB_NDtang.Name = "TB_NDtang"
		Me.TB_NDtang.Size = New System.Drawing.Size(72, 20)
		Me.TB_NDtang.TabIndex = 0
		Me.TB_NDtang.Visible = False
		'
		'TB_NDnhua
		'
		Me.TB_NDnhua.Location = New System.Drawing.Point(232, 74)
		Me.TB_NDnhua.Name = "TB_NDnhua"
		Me.TB_NDnhua.Size = New System.Drawing.Size(72, 20)
		Me.TB_NDnhua.TabIndex = 1
		'
		'TB_NDTCN
		'
		Me.TB_NDTCN.Location = New System.Drawing.Point(232, 106)
		Me.TB_NDTCN.Name = "TB_NDTCN"
		Me.TB_NDTCN.Size = New System.Drawing.Size(72, 20)
		Me.TB_NDTCN.TabIndex = 2
		'
		'TB_tcncu
		'
		Me.TB_tcncu.Location = New System.Drawing.Point(144, 106)
		Me.TB_tcncu.Name = "TB_tcncu"
		Me.TB_tcncu.ReadOnly = True
		Me.TB_tcncu.Size = New System.Drawing.Size(72, 20)
		Me.TB_tcncu.TabIndex = 5
		'
		'TB_nhuacu
		'
		Me.TB_nhuacu.Location = New System.Drawing.Point(144, 74)
		Me.TB_nhuacu.Name = "TB_nhuacu"
		Me.TB_nhuacu.ReadOnly = True
		Me.TB_nhuacu.Size = New System.Drawing.Size(72, 20)
		Me.TB_nhuacu.TabIndex = 4
		'
		'TB_tangcu
		'
		Me.TB_tangcu.Location = New System.Drawing.Point(144, 48)
		Me.TB_tangcu.Name = "TB_tangcu"
		Me.TB_tangcu.ReadOnly = True
		Me.TB_tangcu.Size = New System.Drawing.Size(72, 20)
		Me.TB_tangcu.TabIndex = 3
		Me.TB_tangcu.Visible = False
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(160, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(48, 16)
		Me.Label1.TabIndex = 6
		Me.Label1.Text = "Số cũ"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(240, 32)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(48, 16)
		Me.Label2.TabIndex = 7
		Me.Label2.Text = "Số mới"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'BT_boqua
		'
		Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
		Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.BT_boqua.Location = New System.Drawing.Point(176, 164)
		Me.BT_boqua.Name = "BT_boqua"
		Me.BT_boqua.Size = New System.Drawing.Size(84, 24)
		Me.BT_boqua.TabIndex = 12
		Me.BT_boqua.Text = "    Bỏ qua"
		'
		'BT_chon
		'
		Me.BT_chon.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
		Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.BT_chon.Location = New System.Drawing.Point(80, 164)
		Me.BT_chon.Name = "BT_chon"
		Me.BT_chon.Size = New System.Drawing.Size(84, 24)
		Me.BT_chon.TabIndex = 11
		Me.BT_chon.Text = " Chọn"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(36, 52)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(100, 16)
		Me.Label3.TabIndex = 13
		Me.Label3.Text = "Nhiệt độ tang sấy:"
		Me.Label3.Visible = False
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(36, 78)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(100, 16)
		Me.Label4.TabIndex = 14
		Me.Label4.Text = "Nhiệt độ nhựa:"
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(4, 110)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(140, 16)
		Me.Label5.TabIndex = 15
		Me.Label5.Text = "Nhiệt độ thùng chứa nóng:"
		'
		'frm_chinhND
		'
		Me.AcceptButton = Me.BT_chon
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.BT_boqua
		Me.ClientSize = New System.Drawing.Size(338, 203)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.BT_boqua)
		Me.Controls.Add(Me.BT_chon)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.TB_tcncu)
		Me.Controls.Add(Me.TB_nhuacu)
		Me.Controls.Add(Me.TB_tangcu)
		Me.Controls.Add(Me.TB_NDTCN)
		Me.Controls.Add(Me.TB_NDnhua)
		Me.Controls.Add(Me.TB_NDtang)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frm_chinhND"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Chỉnh nhiệt độ"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

#End Region

End Class

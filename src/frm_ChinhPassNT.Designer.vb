Partial Class frm_ChinhPassNT
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_ChinhPassNT))
        Me.BT_boqua = New System.Windows.Forms.Button
        Me.BT_chon = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_passcu = New System.Windows.Forms.TextBox
        Me.TB_passmoi = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(144, 120)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(84, 24)
        Me.BT_boqua.TabIndex = 25
        Me.BT_boqua.Text = "    Bỏ qua"
        '
        'BT_chon
        '
        Me.BT_chon.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(48, 120)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(84, 24)
        Me.BT_chon.TabIndex = 24
        Me.BT_chon.Text = " Chọn"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(44, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 16)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "PassWord mới:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(44, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "PassWord cũ:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_passcu
        '
        Me.TB_passcu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_passcu.Location = New System.Drawing.Point(136, 24)
        Me.TB_passcu.Name = "TB_passcu"
        Me.TB_passcu.ReadOnly = True
        Me.TB_passcu.Size = New System.Drawing.Size(92, 22)
        Me.TB_passcu.TabIndex = 21
        Me.TB_passcu.Text = ""
        Me.TB_passcu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_passmoi
        '
        Me.TB_passmoi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_passmoi.Location = New System.Drawing.Point(136, 56)
        Me.TB_passmoi.Name = "TB_passmoi"
        Me.TB_passmoi.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TB_passmoi.Size = New System.Drawing.Size(92, 22)
        Me.TB_passmoi.TabIndex = 20
        Me.TB_passmoi.Text = ""
        Me.TB_passmoi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_ChinhPassNT
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(264, 159)
        Me.Controls.Add(Me.BT_boqua)
        Me.Controls.Add(Me.BT_chon)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_passcu)
        Me.Controls.Add(Me.TB_passmoi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_ChinhPassNT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chỉnh Passwor NT"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_passcu As System.Windows.Forms.TextBox
    Friend WithEvents TB_passmoi As System.Windows.Forms.TextBox
#End Region

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_gioihanND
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
    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents TB_nhuacao As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_nhuathap As System.Windows.Forms.TextBox
    Friend WithEvents TB_tangcao As System.Windows.Forms.TextBox
    Friend WithEvents TB_tangthap As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_gioihanND))
        Me.BT_boqua = New System.Windows.Forms.Button
        Me.BT_chon = New System.Windows.Forms.Button
        Me.TB_nhuacao = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TB_nhuathap = New System.Windows.Forms.TextBox
        Me.TB_tangcao = New System.Windows.Forms.TextBox
        Me.TB_tangthap = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(268, 60)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(84, 24)
        Me.BT_boqua.TabIndex = 12
        Me.BT_boqua.Text = "    Bỏ qua"
        '
        'BT_chon
        '
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(268, 28)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(84, 24)
        Me.BT_chon.TabIndex = 11
        Me.BT_chon.Text = " Chọn"
        '
        'TB_nhuacao
        '
        Me.TB_nhuacao.Location = New System.Drawing.Point(136, 32)
        Me.TB_nhuacao.Name = "TB_nhuacao"
        Me.TB_nhuacao.Size = New System.Drawing.Size(76, 20)
        Me.TB_nhuacao.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Nhiệt độ nhựa cao:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 20)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Nhiệt độ nhựa thấp:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 20)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Nhiệt độ cốt liệu cao:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Nhiệt độ cốt liệu thấp:"
        '
        'TB_nhuathap
        '
        Me.TB_nhuathap.Location = New System.Drawing.Point(136, 60)
        Me.TB_nhuathap.Name = "TB_nhuathap"
        Me.TB_nhuathap.Size = New System.Drawing.Size(76, 20)
        Me.TB_nhuathap.TabIndex = 18
        '
        'TB_tangcao
        '
        Me.TB_tangcao.Location = New System.Drawing.Point(136, 96)
        Me.TB_tangcao.Name = "TB_tangcao"
        Me.TB_tangcao.Size = New System.Drawing.Size(76, 20)
        Me.TB_tangcao.TabIndex = 19
        '
        'TB_tangthap
        '
        Me.TB_tangthap.Location = New System.Drawing.Point(136, 124)
        Me.TB_tangthap.Name = "TB_tangthap"
        Me.TB_tangthap.Size = New System.Drawing.Size(76, 20)
        Me.TB_tangthap.TabIndex = 20
        '
        'frm_gioihanND
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(366, 164)
        Me.Controls.Add(Me.TB_tangthap)
        Me.Controls.Add(Me.TB_tangcao)
        Me.Controls.Add(Me.TB_nhuathap)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_nhuacao)
        Me.Controls.Add(Me.BT_boqua)
        Me.Controls.Add(Me.BT_chon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_gioihanND"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nhập giới hạn nhiệt độ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

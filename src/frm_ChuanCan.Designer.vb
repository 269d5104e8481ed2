<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ChuanCan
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GB_CL As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GB_PG As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GB_Nhua As System.Windows.Forms.GroupBox
    Friend WithEvents RB_CL As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Nhua As System.Windows.Forms.RadioButton
    Friend WithEvents RB_PG As System.Windows.Forms.RadioButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BT_ZeroCL As System.Windows.Forms.Button
    Friend WithEvents BT_DC_CL As System.Windows.Forms.Button
    Friend WithEvents TB_SoBaoCL As System.Windows.Forms.TextBox
    Friend WithEvents LB_CanCL As System.Windows.Forms.Label
    Friend WithEvents TB_KLChuanCL As System.Windows.Forms.TextBox
    Friend WithEvents BT_ZeroNhua As System.Windows.Forms.Button
    Friend WithEvents BT_DC_Nhua As System.Windows.Forms.Button
    Friend WithEvents TB_SoBaoNhua As System.Windows.Forms.TextBox
    Friend WithEvents LB_CanNhua As System.Windows.Forms.Label
    Friend WithEvents TB_KLChuanNhua As System.Windows.Forms.TextBox
    Friend WithEvents BT_ZeroPG As System.Windows.Forms.Button
    Friend WithEvents BT_DC_PG As System.Windows.Forms.Button
    Friend WithEvents TB_SoBaoPG As System.Windows.Forms.TextBox
    Friend WithEvents LB_CanPG As System.Windows.Forms.Label
    Friend WithEvents TB_KLChuanPG As System.Windows.Forms.TextBox
    Friend WithEvents BT_Thoat As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GB_CL = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BT_ZeroCL = New System.Windows.Forms.Button
        Me.BT_DC_CL = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TB_SoBaoCL = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LB_CanCL = New System.Windows.Forms.Label
        Me.TB_KLChuanCL = New System.Windows.Forms.TextBox
        Me.RB_CL = New System.Windows.Forms.RadioButton
        Me.GB_Nhua = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.BT_ZeroNhua = New System.Windows.Forms.Button
        Me.BT_DC_Nhua = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TB_SoBaoNhua = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LB_CanNhua = New System.Windows.Forms.Label
        Me.TB_KLChuanNhua = New System.Windows.Forms.TextBox
        Me.RB_Nhua = New System.Windows.Forms.RadioButton
        Me.GB_PG = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.BT_ZeroPG = New System.Windows.Forms.Button
        Me.BT_DC_PG = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TB_SoBaoPG = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LB_CanPG = New System.Windows.Forms.Label
        Me.TB_KLChuanPG = New System.Windows.Forms.TextBox
        Me.RB_PG = New System.Windows.Forms.RadioButton
        Me.BT_Thoat = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GB_CL.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GB_Nhua.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GB_PG.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_CL
        '
        Me.GB_CL.Controls.Add(Me.GroupBox3)
        Me.GB_CL.Controls.Add(Me.GroupBox2)
        Me.GB_CL.Controls.Add(Me.RB_CL)
        Me.GB_CL.Location = New System.Drawing.Point(12, 20)
        Me.GB_CL.Name = "GB_CL"
        Me.GB_CL.Size = New System.Drawing.Size(652, 112)
        Me.GB_CL.TabIndex = 0
        Me.GB_CL.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BT_ZeroCL)
        Me.GroupBox3.Controls.Add(Me.BT_DC_CL)
        Me.GroupBox3.Location = New System.Drawing.Point(384, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 72)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'BT_ZeroCL
        '
        Me.BT_ZeroCL.Location = New System.Drawing.Point(20, 24)
        Me.BT_ZeroCL.Name = "BT_ZeroCL"
        Me.BT_ZeroCL.Size = New System.Drawing.Size(96, 28)
        Me.BT_ZeroCL.TabIndex = 0
        Me.BT_ZeroCL.Text = "Zero"
        '
        'BT_DC_CL
        '
        Me.BT_DC_CL.Location = New System.Drawing.Point(140, 24)
        Me.BT_DC_CL.Name = "BT_DC_CL"
        Me.BT_DC_CL.Size = New System.Drawing.Size(96, 28)
        Me.BT_DC_CL.TabIndex = 0
        Me.BT_DC_CL.Text = "Điều chỉnh"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TB_SoBaoCL)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.LB_CanCL)
        Me.GroupBox2.Controls.Add(Me.TB_KLChuanCL)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(364, 72)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'TB_SoBaoCL
        '
        Me.TB_SoBaoCL.Location = New System.Drawing.Point(136, 40)
        Me.TB_SoBaoCL.Name = "TB_SoBaoCL"
        Me.TB_SoBaoCL.Size = New System.Drawing.Size(88, 20)
        Me.TB_SoBaoCL.TabIndex = 9
        Me.TB_SoBaoCL.Text = "0000"
        Me.TB_SoBaoCL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "KL Cân"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Số báo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(268, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "KL Chuẩn"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_CanCL
        '
        Me.LB_CanCL.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_CanCL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_CanCL.ForeColor = System.Drawing.Color.Lime
        Me.LB_CanCL.Location = New System.Drawing.Point(16, 40)
        Me.LB_CanCL.Name = "LB_CanCL"
        Me.LB_CanCL.Size = New System.Drawing.Size(84, 20)
        Me.LB_CanCL.TabIndex = 6
        Me.LB_CanCL.Text = "0000"
        Me.LB_CanCL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_KLChuanCL
        '
        Me.TB_KLChuanCL.Location = New System.Drawing.Point(264, 40)
        Me.TB_KLChuanCL.Name = "TB_KLChuanCL"
        Me.TB_KLChuanCL.Size = New System.Drawing.Size(88, 20)
        Me.TB_KLChuanCL.TabIndex = 9
        Me.TB_KLChuanCL.Text = "0000"
        Me.TB_KLChuanCL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_CL
        '
        Me.RB_CL.Location = New System.Drawing.Point(8, -4)
        Me.RB_CL.Name = "RB_CL"
        Me.RB_CL.Size = New System.Drawing.Size(84, 24)
        Me.RB_CL.TabIndex = 1
        Me.RB_CL.Text = "Cân cốt liệu"
        '
        'GB_Nhua
        '
        Me.GB_Nhua.Controls.Add(Me.GroupBox5)
        Me.GB_Nhua.Controls.Add(Me.GroupBox6)
        Me.GB_Nhua.Controls.Add(Me.RB_Nhua)
        Me.GB_Nhua.Location = New System.Drawing.Point(16, 152)
        Me.GB_Nhua.Name = "GB_Nhua"
        Me.GB_Nhua.Size = New System.Drawing.Size(652, 112)
        Me.GB_Nhua.TabIndex = 0
        Me.GB_Nhua.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.BT_ZeroNhua)
        Me.GroupBox5.Controls.Add(Me.BT_DC_Nhua)
        Me.GroupBox5.Location = New System.Drawing.Point(384, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(256, 72)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        '
        'BT_ZeroNhua
        '
        Me.BT_ZeroNhua.Location = New System.Drawing.Point(20, 24)
        Me.BT_ZeroNhua.Name = "BT_ZeroNhua"
        Me.BT_ZeroNhua.Size = New System.Drawing.Size(96, 28)
        Me.BT_ZeroNhua.TabIndex = 0
        Me.BT_ZeroNhua.Text = "Zero"
        '
        'BT_DC_Nhua
        '
        Me.BT_DC_Nhua.Location = New System.Drawing.Point(140, 24)
        Me.BT_DC_Nhua.Name = "BT_DC_Nhua"
        Me.BT_DC_Nhua.Size = New System.Drawing.Size(96, 28)
        Me.BT_DC_Nhua.TabIndex = 0
        Me.BT_DC_Nhua.Text = "Điều chỉnh"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TB_SoBaoNhua)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.LB_CanNhua)
        Me.GroupBox6.Controls.Add(Me.TB_KLChuanNhua)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(364, 72)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        '
        'TB_SoBaoNhua
        '
        Me.TB_SoBaoNhua.Location = New System.Drawing.Point(136, 40)
        Me.TB_SoBaoNhua.Name = "TB_SoBaoNhua"
        Me.TB_SoBaoNhua.Size = New System.Drawing.Size(88, 20)
        Me.TB_SoBaoNhua.TabIndex = 9
        Me.TB_SoBaoNhua.Text = "0000"
        Me.TB_SoBaoNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "KL Cân"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(136, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Số báo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(268, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "KL Chuẩn"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_CanNhua
        '
        Me.LB_CanNhua.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_CanNhua.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_CanNhua.ForeColor = System.Drawing.Color.Lime
        Me.LB_CanNhua.Location = New System.Drawing.Point(16, 40)
        Me.LB_CanNhua.Name = "LB_CanNhua"
        Me.LB_CanNhua.Size = New System.Drawing.Size(84, 20)
        Me.LB_CanNhua.TabIndex = 6
        Me.LB_CanNhua.Text = "0000"
        Me.LB_CanNhua.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_KLChuanNhua
        '
        Me.TB_KLChuanNhua.Location = New System.Drawing.Point(264, 40)
        Me.TB_KLChuanNhua.Name = "TB_KLChuanNhua"
        Me.TB_KLChuanNhua.Size = New System.Drawing.Size(88, 20)
        Me.TB_KLChuanNhua.TabIndex = 9
        Me.TB_KLChuanNhua.Text = "0000"
        Me.TB_KLChuanNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_Nhua
        '
        Me.RB_Nhua.Location = New System.Drawing.Point(8, -4)
        Me.RB_Nhua.Name = "RB_Nhua"
        Me.RB_Nhua.Size = New System.Drawing.Size(84, 24)
        Me.RB_Nhua.TabIndex = 1
        Me.RB_Nhua.Text = "Cân nhựa"
        '
        'GB_PG
        '
        Me.GB_PG.Controls.Add(Me.GroupBox8)
        Me.GB_PG.Controls.Add(Me.GroupBox9)
        Me.GB_PG.Controls.Add(Me.RB_PG)
        Me.GB_PG.Location = New System.Drawing.Point(16, 288)
        Me.GB_PG.Name = "GB_PG"
        Me.GB_PG.Size = New System.Drawing.Size(652, 112)
        Me.GB_PG.TabIndex = 0
        Me.GB_PG.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.BT_ZeroPG)
        Me.GroupBox8.Controls.Add(Me.BT_DC_PG)
        Me.GroupBox8.Location = New System.Drawing.Point(384, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(256, 72)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        '
        'BT_ZeroPG
        '
        Me.BT_ZeroPG.Location = New System.Drawing.Point(20, 24)
        Me.BT_ZeroPG.Name = "BT_ZeroPG"
        Me.BT_ZeroPG.Size = New System.Drawing.Size(96, 28)
        Me.BT_ZeroPG.TabIndex = 0
        Me.BT_ZeroPG.Text = "Zero"
        '
        'BT_DC_PG
        '
        Me.BT_DC_PG.Location = New System.Drawing.Point(140, 24)
        Me.BT_DC_PG.Name = "BT_DC_PG"
        Me.BT_DC_PG.Size = New System.Drawing.Size(96, 28)
        Me.BT_DC_PG.TabIndex = 0
        Me.BT_DC_PG.Text = "Điều chỉnh"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TB_SoBaoPG)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.LB_CanPG)
        Me.GroupBox9.Controls.Add(Me.TB_KLChuanPG)
        Me.GroupBox9.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(364, 72)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        '
        'TB_SoBaoPG
        '
        Me.TB_SoBaoPG.Location = New System.Drawing.Point(136, 40)
        Me.TB_SoBaoPG.Name = "TB_SoBaoPG"
        Me.TB_SoBaoPG.Size = New System.Drawing.Size(88, 20)
        Me.TB_SoBaoPG.TabIndex = 9
        Me.TB_SoBaoPG.Text = "0000"
        Me.TB_SoBaoPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 20)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "KL Cân"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(136, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 20)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Số báo"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(268, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 20)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "KL Chuẩn"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_CanPG
        '
        Me.LB_CanPG.BackColor = System.Drawing.SystemColors.ControlText
        Me.LB_CanPG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_CanPG.ForeColor = System.Drawing.Color.Lime
        Me.LB_CanPG.Location = New System.Drawing.Point(16, 40)
        Me.LB_CanPG.Name = "LB_CanPG"
        Me.LB_CanPG.Size = New System.Drawing.Size(84, 20)
        Me.LB_CanPG.TabIndex = 6
        Me.LB_CanPG.Text = "0000"
        Me.LB_CanPG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_KLChuanPG
        '
        Me.TB_KLChuanPG.Location = New System.Drawing.Point(264, 40)
        Me.TB_KLChuanPG.Name = "TB_KLChuanPG"
        Me.TB_KLChuanPG.Size = New System.Drawing.Size(88, 20)
        Me.TB_KLChuanPG.TabIndex = 9
        Me.TB_KLChuanPG.Text = "0000"
        Me.TB_KLChuanPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_PG
        '
        Me.RB_PG.Location = New System.Drawing.Point(8, -4)
        Me.RB_PG.Name = "RB_PG"
        Me.RB_PG.Size = New System.Drawing.Size(84, 24)
        Me.RB_PG.TabIndex = 1
        Me.RB_PG.Text = "Cân phụ gia"
        '
        'BT_Thoat
        '
        Me.BT_Thoat.Location = New System.Drawing.Point(540, 416)
        Me.BT_Thoat.Name = "BT_Thoat"
        Me.BT_Thoat.Size = New System.Drawing.Size(96, 28)
        Me.BT_Thoat.TabIndex = 1
        Me.BT_Thoat.Text = "Thoát"
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'frm_ChuanCan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(684, 457)
        Me.Controls.Add(Me.BT_Thoat)
        Me.Controls.Add(Me.GB_CL)
        Me.Controls.Add(Me.GB_Nhua)
        Me.Controls.Add(Me.GB_PG)
        Me.Name = "frm_ChuanCan"
        Me.Text = "Chuẩn cân"
        Me.GB_CL.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GB_Nhua.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GB_PG.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

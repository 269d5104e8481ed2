<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_loibi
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BT_thoat As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LB_CL_thuc As System.Windows.Forms.Label
    Friend WithEvents LB_CL_hientai As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LB_NC_thuc As System.Windows.Forms.Label
    Friend WithEvents LB_XM_thuc As System.Windows.Forms.Label
    Friend WithEvents LB_NC_hientai As System.Windows.Forms.Label
    Friend WithEvents LB_XM_hientai As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents D_CL As ToolOPC.Den
    Friend WithEvents D_NC As ToolOPC.Den
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LB_SBS_thuc As System.Windows.Forms.Label
    Friend WithEvents LB_SBS_hientai As System.Windows.Forms.Label
    Friend WithEvents D_SBS As ToolOPC.Den
    Friend WithEvents D_XM As ToolOPC.Den

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_loibi))
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.LB_CL_thuc = New System.Windows.Forms.Label
        Me.LB_CL_hientai = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LB_NC_thuc = New System.Windows.Forms.Label
        Me.LB_XM_thuc = New System.Windows.Forms.Label
        Me.LB_NC_hientai = New System.Windows.Forms.Label
        Me.LB_XM_hientai = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.D_CL = New ToolOPC.Den
        Me.D_NC = New ToolOPC.Den
        Me.D_XM = New ToolOPC.Den
        Me.Label4 = New System.Windows.Forms.Label
        Me.LB_SBS_thuc = New System.Windows.Forms.Label
        Me.LB_SBS_hientai = New System.Windows.Forms.Label
        Me.D_SBS = New ToolOPC.Den
        Me.SuspendLayout()
        '
        'BT_thoat
        '
        Me.BT_thoat.Image = CType(resources.GetObject("BT_thoat.Image"), System.Drawing.Image)
        Me.BT_thoat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_thoat.Location = New System.Drawing.Point(128, 214)
        Me.BT_thoat.Name = "BT_thoat"
        Me.BT_thoat.Size = New System.Drawing.Size(84, 28)
        Me.BT_thoat.TabIndex = 0
        Me.BT_thoat.Text = "Thoát"
        '
        'LB_CL_thuc
        '
        Me.LB_CL_thuc.BackColor = System.Drawing.Color.Turquoise
        Me.LB_CL_thuc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_CL_thuc.Location = New System.Drawing.Point(96, 64)
        Me.LB_CL_thuc.Name = "LB_CL_thuc"
        Me.LB_CL_thuc.Size = New System.Drawing.Size(72, 20)
        Me.LB_CL_thuc.TabIndex = 1
        Me.LB_CL_thuc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_CL_hientai
        '
        Me.LB_CL_hientai.BackColor = System.Drawing.Color.LightSeaGreen
        Me.LB_CL_hientai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_CL_hientai.Location = New System.Drawing.Point(188, 64)
        Me.LB_CL_hientai.Name = "LB_CL_hientai"
        Me.LB_CL_hientai.Size = New System.Drawing.Size(72, 20)
        Me.LB_CL_hientai.TabIndex = 5
        Me.LB_CL_hientai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(96, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "KL bì thực tế"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(188, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "KL bì hiện tại"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Cân côt liệu:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Cân nhựa:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Cân phụ gia:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_NC_thuc
        '
        Me.LB_NC_thuc.BackColor = System.Drawing.Color.Turquoise
        Me.LB_NC_thuc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_NC_thuc.Location = New System.Drawing.Point(96, 104)
        Me.LB_NC_thuc.Name = "LB_NC_thuc"
        Me.LB_NC_thuc.Size = New System.Drawing.Size(72, 20)
        Me.LB_NC_thuc.TabIndex = 13
        Me.LB_NC_thuc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_XM_thuc
        '
        Me.LB_XM_thuc.BackColor = System.Drawing.Color.Turquoise
        Me.LB_XM_thuc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_XM_thuc.Location = New System.Drawing.Point(96, 144)
        Me.LB_XM_thuc.Name = "LB_XM_thuc"
        Me.LB_XM_thuc.Size = New System.Drawing.Size(72, 20)
        Me.LB_XM_thuc.TabIndex = 14
        Me.LB_XM_thuc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_NC_hientai
        '
        Me.LB_NC_hientai.BackColor = System.Drawing.Color.LightSeaGreen
        Me.LB_NC_hientai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_NC_hientai.Location = New System.Drawing.Point(188, 104)
        Me.LB_NC_hientai.Name = "LB_NC_hientai"
        Me.LB_NC_hientai.Size = New System.Drawing.Size(72, 20)
        Me.LB_NC_hientai.TabIndex = 15
        Me.LB_NC_hientai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_XM_hientai
        '
        Me.LB_XM_hientai.BackColor = System.Drawing.Color.LightSeaGreen
        Me.LB_XM_hientai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_XM_hientai.Location = New System.Drawing.Point(188, 144)
        Me.LB_XM_hientai.Name = "LB_XM_hientai"
        Me.LB_XM_hientai.Size = New System.Drawing.Size(72, 20)
        Me.LB_XM_hientai.TabIndex = 16
        Me.LB_XM_hientai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(280, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Có lỗi"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D_CL
        '
        Me.D_CL.AnhBat = CType(resources.GetObject("D_CL.AnhBat"), System.Drawing.Image)
        Me.D_CL.AnhTat = CType(resources.GetObject("D_CL.AnhTat"), System.Drawing.Image)
        Me.D_CL.BackColor = System.Drawing.Color.Transparent
        Me.D_CL.DungChuot = False
        Me.D_CL.Location = New System.Drawing.Point(280, 56)
        Me.D_CL.Name = "D_CL"
        Me.D_CL.Size = New System.Drawing.Size(32, 32)
        Me.D_CL.TabIndex = 18
        Me.D_CL.ToolTipText = Nothing
        Me.D_CL.TrangThaiDen = False
        '
        'D_NC
        '
        Me.D_NC.AnhBat = CType(resources.GetObject("D_NC.AnhBat"), System.Drawing.Image)
        Me.D_NC.AnhTat = CType(resources.GetObject("D_NC.AnhTat"), System.Drawing.Image)
        Me.D_NC.BackColor = System.Drawing.Color.Transparent
        Me.D_NC.DungChuot = False
        Me.D_NC.Location = New System.Drawing.Point(280, 96)
        Me.D_NC.Name = "D_NC"
        Me.D_NC.Size = New System.Drawing.Size(32, 32)
        Me.D_NC.TabIndex = 20
        Me.D_NC.ToolTipText = Nothing
        Me.D_NC.TrangThaiDen = False
        '
        'D_XM
        '
        Me.D_XM.AnhBat = CType(resources.GetObject("D_XM.AnhBat"), System.Drawing.Image)
        Me.D_XM.AnhTat = CType(resources.GetObject("D_XM.AnhTat"), System.Drawing.Image)
        Me.D_XM.BackColor = System.Drawing.Color.Transparent
        Me.D_XM.DungChuot = False
        Me.D_XM.Location = New System.Drawing.Point(280, 136)
        Me.D_XM.Name = "D_XM"
        Me.D_XM.Size = New System.Drawing.Size(32, 32)
        Me.D_XM.TabIndex = 21
        Me.D_XM.ToolTipText = Nothing
        Me.D_XM.TrangThaiDen = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Cân SBS:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SBS_thuc
        '
        Me.LB_SBS_thuc.BackColor = System.Drawing.Color.Turquoise
        Me.LB_SBS_thuc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_SBS_thuc.Location = New System.Drawing.Point(96, 183)
        Me.LB_SBS_thuc.Name = "LB_SBS_thuc"
        Me.LB_SBS_thuc.Size = New System.Drawing.Size(72, 20)
        Me.LB_SBS_thuc.TabIndex = 14
        Me.LB_SBS_thuc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_SBS_hientai
        '
        Me.LB_SBS_hientai.BackColor = System.Drawing.Color.LightSeaGreen
        Me.LB_SBS_hientai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_SBS_hientai.Location = New System.Drawing.Point(188, 183)
        Me.LB_SBS_hientai.Name = "LB_SBS_hientai"
        Me.LB_SBS_hientai.Size = New System.Drawing.Size(72, 20)
        Me.LB_SBS_hientai.TabIndex = 16
        Me.LB_SBS_hientai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D_SBS
        '
        Me.D_SBS.AnhBat = CType(resources.GetObject("D_SBS.AnhBat"), System.Drawing.Image)
        Me.D_SBS.AnhTat = CType(resources.GetObject("D_SBS.AnhTat"), System.Drawing.Image)
        Me.D_SBS.BackColor = System.Drawing.Color.Transparent
        Me.D_SBS.DungChuot = False
        Me.D_SBS.Location = New System.Drawing.Point(280, 175)
        Me.D_SBS.Name = "D_SBS"
        Me.D_SBS.Size = New System.Drawing.Size(32, 32)
        Me.D_SBS.TabIndex = 21
        Me.D_SBS.ToolTipText = Nothing
        Me.D_SBS.TrangThaiDen = False
        '
        'frm_loibi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(340, 256)
        Me.Controls.Add(Me.D_SBS)
        Me.Controls.Add(Me.D_XM)
        Me.Controls.Add(Me.D_NC)
        Me.Controls.Add(Me.D_CL)
        Me.Controls.Add(Me.LB_SBS_hientai)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LB_XM_hientai)
        Me.Controls.Add(Me.LB_SBS_thuc)
        Me.Controls.Add(Me.LB_NC_hientai)
        Me.Controls.Add(Me.LB_XM_thuc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LB_NC_thuc)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LB_CL_hientai)
        Me.Controls.Add(Me.LB_CL_thuc)
        Me.Controls.Add(Me.BT_thoat)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_loibi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lỗi bì cân"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

Partial Class frm_them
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

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TP_khachhang As System.Windows.Forms.TabPage
    Friend WithEvents TP_congtrinh As System.Windows.Forms.TabPage
    Friend WithEvents TP_soxe As System.Windows.Forms.TabPage
    Friend WithEvents DG_khachhang As System.Windows.Forms.DataGrid
    Friend WithEvents BT_KH_them As System.Windows.Forms.Button
    Friend WithEvents BT_KH_xoa As System.Windows.Forms.Button
    Friend WithEvents TB_khachhang As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BT_thoat As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_congtrinh As System.Windows.Forms.TextBox
    Friend WithEvents BT_CT_xoa As System.Windows.Forms.Button
    Friend WithEvents BT_CT_them As System.Windows.Forms.Button
    Friend WithEvents DG_congtrinh As System.Windows.Forms.DataGrid
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_soxe As System.Windows.Forms.TextBox
    Friend WithEvents BT_SX_xoa As System.Windows.Forms.Button
    Friend WithEvents BT_SX_them As System.Windows.Forms.Button
    Friend WithEvents DG_soxe As System.Windows.Forms.DataGrid
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_them))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TP_khachhang = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_khachhang = New System.Windows.Forms.TextBox
        Me.BT_KH_xoa = New System.Windows.Forms.Button
        Me.BT_KH_them = New System.Windows.Forms.Button
        Me.DG_khachhang = New System.Windows.Forms.DataGrid
        Me.TP_congtrinh = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB_congtrinh = New System.Windows.Forms.TextBox
        Me.BT_CT_xoa = New System.Windows.Forms.Button
        Me.BT_CT_them = New System.Windows.Forms.Button
        Me.DG_congtrinh = New System.Windows.Forms.DataGrid
        Me.TP_soxe = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.TB_soxe = New System.Windows.Forms.TextBox
        Me.BT_SX_xoa = New System.Windows.Forms.Button
        Me.BT_SX_them = New System.Windows.Forms.Button
        Me.DG_soxe = New System.Windows.Forms.DataGrid
        Me.BT_thoat = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TP_khachhang.SuspendLayout()
        CType(Me.DG_khachhang, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_congtrinh.SuspendLayout()
        CType(Me.DG_congtrinh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_soxe.SuspendLayout()
        CType(Me.DG_soxe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP_khachhang)
        Me.TabControl1.Controls.Add(Me.TP_congtrinh)
        Me.TabControl1.Controls.Add(Me.TP_soxe)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(424, 332)
        Me.TabControl1.TabIndex = 0
        '
        'TP_khachhang
        '
        Me.TP_khachhang.Controls.Add(Me.Label1)
        Me.TP_khachhang.Controls.Add(Me.TB_khachhang)
        Me.TP_khachhang.Controls.Add(Me.BT_KH_xoa)
        Me.TP_khachhang.Controls.Add(Me.BT_KH_them)
        Me.TP_khachhang.Controls.Add(Me.DG_khachhang)
        Me.TP_khachhang.Location = New System.Drawing.Point(4, 22)
        Me.TP_khachhang.Name = "TP_khachhang"
        Me.TP_khachhang.Size = New System.Drawing.Size(416, 306)
        Me.TP_khachhang.TabIndex = 0
        Me.TP_khachhang.Text = "Khách hàng"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Nhập tên khách hàng:"
        '
        'TB_khachhang
        '
        Me.TB_khachhang.Location = New System.Drawing.Point(8, 32)
        Me.TB_khachhang.Name = "TB_khachhang"
        Me.TB_khachhang.Size = New System.Drawing.Size(300, 20)
        Me.TB_khachhang.TabIndex = 3
        Me.TB_khachhang.Text = ""
        '
        'BT_KH_xoa
        '
        Me.BT_KH_xoa.Location = New System.Drawing.Point(328, 280)
        Me.BT_KH_xoa.Name = "BT_KH_xoa"
        Me.BT_KH_xoa.Size = New System.Drawing.Size(80, 24)
        Me.BT_KH_xoa.TabIndex = 2
        Me.BT_KH_xoa.Text = "Xóa"
        '
        'BT_KH_them
        '
        Me.BT_KH_them.Location = New System.Drawing.Point(328, 28)
        Me.BT_KH_them.Name = "BT_KH_them"
        Me.BT_KH_them.Size = New System.Drawing.Size(80, 24)
        Me.BT_KH_them.TabIndex = 1
        Me.BT_KH_them.Text = "Thêm"
        '
        'DG_khachhang
        '
        Me.DG_khachhang.DataMember = ""
        Me.DG_khachhang.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_khachhang.Location = New System.Drawing.Point(8, 60)
        Me.DG_khachhang.Name = "DG_khachhang"
        Me.DG_khachhang.PreferredColumnWidth = 120
        Me.DG_khachhang.ReadOnly = True
        Me.DG_khachhang.Size = New System.Drawing.Size(400, 216)
        Me.DG_khachhang.TabIndex = 0
        '
        'TP_congtrinh
        '
        Me.TP_congtrinh.Controls.Add(Me.Label2)
        Me.TP_congtrinh.Controls.Add(Me.TB_congtrinh)
        Me.TP_congtrinh.Controls.Add(Me.BT_CT_xoa)
        Me.TP_congtrinh.Controls.Add(Me.BT_CT_them)
        Me.TP_congtrinh.Controls.Add(Me.DG_congtrinh)
        Me.TP_congtrinh.Location = New System.Drawing.Point(4, 22)
        Me.TP_congtrinh.Name = "TP_congtrinh"
        Me.TP_congtrinh.Size = New System.Drawing.Size(416, 306)
        Me.TP_congtrinh.TabIndex = 1
        Me.TP_congtrinh.Text = "Công trình"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Nhập tên công trình:"
        '
        'TB_congtrinh
        '
        Me.TB_congtrinh.Location = New System.Drawing.Point(8, 32)
        Me.TB_congtrinh.Name = "TB_congtrinh"
        Me.TB_congtrinh.Size = New System.Drawing.Size(300, 20)
        Me.TB_congtrinh.TabIndex = 8
        Me.TB_congtrinh.Text = ""
        '
        'BT_CT_xoa
        '
        Me.BT_CT_xoa.Location = New System.Drawing.Point(328, 280)
        Me.BT_CT_xoa.Name = "BT_CT_xoa"
        Me.BT_CT_xoa.Size = New System.Drawing.Size(80, 24)
        Me.BT_CT_xoa.TabIndex = 7
        Me.BT_CT_xoa.Text = "Xóa"
        '
        'BT_CT_them
        '
        Me.BT_CT_them.Location = New System.Drawing.Point(328, 28)
        Me.BT_CT_them.Name = "BT_CT_them"
        Me.BT_CT_them.Size = New System.Drawing.Size(80, 24)
        Me.BT_CT_them.TabIndex = 6
        Me.BT_CT_them.Text = "Thêm"
        '
        'DG_congtrinh
        '
        Me.DG_congtrinh.DataMember = ""
        Me.DG_congtrinh.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_congtrinh.Location = New System.Drawing.Point(8, 60)
        Me.DG_congtrinh.Name = "DG_congtrinh"
        Me.DG_congtrinh.PreferredColumnWidth = 120
        Me.DG_congtrinh.ReadOnly = True
        Me.DG_congtrinh.Size = New System.Drawing.Size(400, 216)
        Me.DG_congtrinh.TabIndex = 5
        '
        'TP_soxe
        '
        Me.TP_soxe.Controls.Add(Me.Label3)
        Me.TP_soxe.Controls.Add(Me.TB_soxe)
        Me.TP_soxe.Controls.Add(Me.BT_SX_xoa)
        Me.TP_soxe.Controls.Add(Me.BT_SX_them)
        Me.TP_soxe.Controls.Add(Me.DG_soxe)
        Me.TP_soxe.Location = New System.Drawing.Point(4, 22)
        Me.TP_soxe.Name = "TP_soxe"
        Me.TP_soxe.Size = New System.Drawing.Size(416, 306)
        Me.TP_soxe.TabIndex = 2
        Me.TP_soxe.Text = "Biển số xe"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Nhập biển số xe:"
        '
        'TB_soxe
        '
        Me.TB_soxe.Location = New System.Drawing.Point(8, 32)
        Me.TB_soxe.Name = "TB_soxe"
        Me.TB_soxe.Size = New System.Drawing.Size(300, 20)
        Me.TB_soxe.TabIndex = 8
        Me.TB_soxe.Text = ""
        '
        'BT_SX_xoa
        '
        Me.BT_SX_xoa.Location = New System.Drawing.Point(328, 280)
        Me.BT_SX_xoa.Name = "BT_SX_xoa"
        Me.BT_SX_xoa.Size = New System.Drawing.Size(80, 24)
        Me.BT_SX_xoa.TabIndex = 7
        Me.BT_SX_xoa.Text = "Xóa"
        '
        'BT_SX_them
        '
        Me.BT_SX_them.Location = New System.Drawing.Point(328, 28)
        Me.BT_SX_them.Name = "BT_SX_them"
        Me.BT_SX_them.Size = New System.Drawing.Size(80, 24)
        Me.BT_SX_them.TabIndex = 6
        Me.BT_SX_them.Text = "Thêm"
        '
        'DG_soxe
        '
        Me.DG_soxe.DataMember = ""
        Me.DG_soxe.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG_soxe.Location = New System.Drawing.Point(8, 60)
        Me.DG_soxe.Name = "DG_soxe"
        Me.DG_soxe.PreferredColumnWidth = 120
        Me.DG_soxe.ReadOnly = True
        Me.DG_soxe.Size = New System.Drawing.Size(400, 216)
        Me.DG_soxe.TabIndex = 5
        '
        'BT_thoat
        '
        Me.BT_thoat.Image = CType(resources.GetObject("BT_thoat.Image"), System.Drawing.Image)
        Me.BT_thoat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_thoat.Location = New System.Drawing.Point(348, 344)
        Me.BT_thoat.Name = "BT_thoat"
        Me.BT_thoat.Size = New System.Drawing.Size(84, 24)
        Me.BT_thoat.TabIndex = 1
        Me.BT_thoat.Text = "Thoát"
        '
        'frm_them
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(438, 371)
        Me.Controls.Add(Me.BT_thoat)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_them"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cập nhật"
        Me.TabControl1.ResumeLayout(False)
        Me.TP_khachhang.ResumeLayout(False)
        CType(Me.DG_khachhang, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_congtrinh.ResumeLayout(False)
        CType(Me.DG_congtrinh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_soxe.ResumeLayout(False)
        CType(Me.DG_soxe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

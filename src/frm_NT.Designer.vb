<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_NT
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_NT))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TB_C1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_F1 = New System.Windows.Forms.TextBox()
        Me.TB_U1 = New System.Windows.Forms.TextBox()
        Me.TB_C2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TB_U2 = New System.Windows.Forms.TextBox()
        Me.TB_F2 = New System.Windows.Forms.TextBox()
        Me.TB_F3 = New System.Windows.Forms.TextBox()
        Me.TB_U3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TB_C3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TB_BiPG = New System.Windows.Forms.TextBox()
        Me.TB_BiNhua = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TB_BiCL = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TB_T_Tang = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TB_H_Tang = New System.Windows.Forms.TextBox()
        Me.TB_T_Nhua = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TB_H_Nhua = New System.Windows.Forms.TextBox()
        Me.TB_H_TCNong = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TB_T_TCNong = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TB_BuCL1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TB_BuCL2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TB_BuCL3 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TB_BuCL5 = New System.Windows.Forms.TextBox()
        Me.TB_BuCL4 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TB_BuPG = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TB_BuNhua = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.BT_boqua = New System.Windows.Forms.Button()
        Me.BT_DocTuPLC = New System.Windows.Forms.Button()
        Me.BT_DocCSDL = New System.Windows.Forms.Button()
        Me.BT_chon = New System.Windows.Forms.Button()
        Me.BT_LuuCSDL = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TB_CatNhua = New System.Windows.Forms.TextBox()
        Me.TB_TreDongXaFG = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TB_TreDongXaNhua = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TB_TGPhunNhua = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TB_TrVitXaPGia = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TB_CapPGia = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TB_TreChotFG = New System.Windows.Forms.TextBox()
        Me.TB_TrXaPGia = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TB_TGKTDongMo = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TB_TreKTXaDong = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TB_TreChotNhua = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TB_TrXaNhua = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TB_BuSBS = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TB_TrXaSBS = New System.Windows.Forms.TextBox()
        Me.TB_TreChotSBS = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TB_TreDongXaSBS = New System.Windows.Forms.TextBox()
        Me.TB_BiSBS = New System.Windows.Forms.TextBox()
        Me.TB_C4 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TB_U4 = New System.Windows.Forms.TextBox()
        Me.TB_F4 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TB_C1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TB_F1)
        Me.GroupBox1.Controls.Add(Me.TB_U1)
        Me.GroupBox1.Controls.Add(Me.TB_C2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TB_U2)
        Me.GroupBox1.Controls.Add(Me.TB_F2)
        Me.GroupBox1.Controls.Add(Me.TB_F4)
        Me.GroupBox1.Controls.Add(Me.TB_F3)
        Me.GroupBox1.Controls.Add(Me.TB_U4)
        Me.GroupBox1.Controls.Add(Me.TB_U3)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TB_C4)
        Me.GroupBox1.Controls.Add(Me.TB_C3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TB_BiSBS)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TB_BiPG)
        Me.GroupBox1.Controls.Add(Me.TB_BiNhua)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TB_BiCL)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(461, 181)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tham số các cân"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(278, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 18)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "(xx.xx)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(195, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 18)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "(x.xxx)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(414, 117)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 18)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "(xxx.x)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(414, 86)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 18)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "(xxx.x)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(412, 54)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(37, 18)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "(xxxx)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(116, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 18)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "(xxxx)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(127, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "C "
        '
        'TB_C1
        '
        Me.TB_C1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_C1.Location = New System.Drawing.Point(104, 54)
        Me.TB_C1.Name = "TB_C1"
        Me.TB_C1.Size = New System.Drawing.Size(64, 20)
        Me.TB_C1.TabIndex = 1
        Me.TB_C1.Text = "0.000"
        Me.TB_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cân cốt liệu :"
        '
        'TB_F1
        '
        Me.TB_F1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_F1.Location = New System.Drawing.Point(186, 54)
        Me.TB_F1.Name = "TB_F1"
        Me.TB_F1.Size = New System.Drawing.Size(64, 20)
        Me.TB_F1.TabIndex = 1
        Me.TB_F1.Text = "0.000"
        Me.TB_F1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_U1
        '
        Me.TB_U1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_U1.Location = New System.Drawing.Point(266, 54)
        Me.TB_U1.Name = "TB_U1"
        Me.TB_U1.Size = New System.Drawing.Size(64, 20)
        Me.TB_U1.TabIndex = 1
        Me.TB_U1.Text = "0.000"
        Me.TB_U1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_C2
        '
        Me.TB_C2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_C2.Location = New System.Drawing.Point(104, 86)
        Me.TB_C2.Name = "TB_C2"
        Me.TB_C2.Size = New System.Drawing.Size(64, 20)
        Me.TB_C2.TabIndex = 1
        Me.TB_C2.Text = "0.000"
        Me.TB_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Cân nhựa :"
        '
        'TB_U2
        '
        Me.TB_U2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_U2.Location = New System.Drawing.Point(266, 86)
        Me.TB_U2.Name = "TB_U2"
        Me.TB_U2.Size = New System.Drawing.Size(64, 20)
        Me.TB_U2.TabIndex = 1
        Me.TB_U2.Text = "0.000"
        Me.TB_U2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_F2
        '
        Me.TB_F2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_F2.Location = New System.Drawing.Point(186, 86)
        Me.TB_F2.Name = "TB_F2"
        Me.TB_F2.Size = New System.Drawing.Size(64, 20)
        Me.TB_F2.TabIndex = 1
        Me.TB_F2.Text = "0.000"
        Me.TB_F2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_F3
        '
        Me.TB_F3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_F3.Location = New System.Drawing.Point(186, 118)
        Me.TB_F3.Name = "TB_F3"
        Me.TB_F3.Size = New System.Drawing.Size(64, 20)
        Me.TB_F3.TabIndex = 1
        Me.TB_F3.Text = "0.000"
        Me.TB_F3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_U3
        '
        Me.TB_U3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_U3.Location = New System.Drawing.Point(266, 118)
        Me.TB_U3.Name = "TB_U3"
        Me.TB_U3.Size = New System.Drawing.Size(64, 20)
        Me.TB_U3.TabIndex = 1
        Me.TB_U3.Text = "0.000"
        Me.TB_U3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(20, 122)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Cân phụ gia :"
        '
        'TB_C3
        '
        Me.TB_C3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_C3.Location = New System.Drawing.Point(104, 118)
        Me.TB_C3.Name = "TB_C3"
        Me.TB_C3.Size = New System.Drawing.Size(64, 20)
        Me.TB_C3.TabIndex = 1
        Me.TB_C3.Text = "0.000"
        Me.TB_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(206, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "F"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(286, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "U"
        '
        'TB_BiPG
        '
        Me.TB_BiPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BiPG.Location = New System.Drawing.Point(348, 118)
        Me.TB_BiPG.Name = "TB_BiPG"
        Me.TB_BiPG.Size = New System.Drawing.Size(64, 20)
        Me.TB_BiPG.TabIndex = 1
        Me.TB_BiPG.Text = "0.000"
        Me.TB_BiPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_BiNhua
        '
        Me.TB_BiNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BiNhua.Location = New System.Drawing.Point(348, 86)
        Me.TB_BiNhua.Name = "TB_BiNhua"
        Me.TB_BiNhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_BiNhua.TabIndex = 1
        Me.TB_BiNhua.Text = "0.000"
        Me.TB_BiNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(348, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Khối lượng bì"
        '
        'TB_BiCL
        '
        Me.TB_BiCL.BackColor = System.Drawing.SystemColors.Window
        Me.TB_BiCL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BiCL.Location = New System.Drawing.Point(348, 54)
        Me.TB_BiCL.Name = "TB_BiCL"
        Me.TB_BiCL.Size = New System.Drawing.Size(64, 20)
        Me.TB_BiCL.TabIndex = 1
        Me.TB_BiCL.Text = "0.000"
        Me.TB_BiCL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TB_T_Tang)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TB_H_Tang)
        Me.GroupBox2.Controls.Add(Me.TB_T_Nhua)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TB_H_Nhua)
        Me.GroupBox2.Controls.Add(Me.TB_H_TCNong)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TB_T_TCNong)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 196)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(242, 174)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tham số đầu đo nhiệt độ (xxxx)"
        '
        'TB_T_Tang
        '
        Me.TB_T_Tang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_T_Tang.Location = New System.Drawing.Point(84, 59)
        Me.TB_T_Tang.Name = "TB_T_Tang"
        Me.TB_T_Tang.Size = New System.Drawing.Size(64, 20)
        Me.TB_T_Tang.TabIndex = 1
        Me.TB_T_Tang.Text = "0.000"
        Me.TB_T_Tang.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(15, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Tang sấy :"
        '
        'TB_H_Tang
        '
        Me.TB_H_Tang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_H_Tang.Location = New System.Drawing.Point(163, 59)
        Me.TB_H_Tang.Name = "TB_H_Tang"
        Me.TB_H_Tang.Size = New System.Drawing.Size(64, 20)
        Me.TB_H_Tang.TabIndex = 1
        Me.TB_H_Tang.Text = "0.000"
        Me.TB_H_Tang.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_T_Nhua
        '
        Me.TB_T_Nhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_T_Nhua.Location = New System.Drawing.Point(84, 92)
        Me.TB_T_Nhua.Name = "TB_T_Nhua"
        Me.TB_T_Nhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_T_Nhua.TabIndex = 1
        Me.TB_T_Nhua.Text = "0.000"
        Me.TB_T_Nhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(15, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Nhựa:"
        '
        'TB_H_Nhua
        '
        Me.TB_H_Nhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_H_Nhua.Location = New System.Drawing.Point(163, 92)
        Me.TB_H_Nhua.Name = "TB_H_Nhua"
        Me.TB_H_Nhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_H_Nhua.TabIndex = 1
        Me.TB_H_Nhua.Text = "0.000"
        Me.TB_H_Nhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_H_TCNong
        '
        Me.TB_H_TCNong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_H_TCNong.Location = New System.Drawing.Point(163, 125)
        Me.TB_H_TCNong.Name = "TB_H_TCNong"
        Me.TB_H_TCNong.Size = New System.Drawing.Size(64, 20)
        Me.TB_H_TCNong.TabIndex = 1
        Me.TB_H_TCNong.Text = "0.000"
        Me.TB_H_TCNong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(15, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "TC nóng :"
        '
        'TB_T_TCNong
        '
        Me.TB_T_TCNong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_T_TCNong.Location = New System.Drawing.Point(84, 125)
        Me.TB_T_TCNong.Name = "TB_T_TCNong"
        Me.TB_T_TCNong.Size = New System.Drawing.Size(64, 20)
        Me.TB_T_TCNong.TabIndex = 1
        Me.TB_T_TCNong.Text = "0.000"
        Me.TB_T_TCNong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(108, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "T"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(183, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "H"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(19, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Đầu đo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TB_BuCL1)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TB_BuCL2)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TB_BuCL3)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TB_BuCL5)
        Me.GroupBox3.Controls.Add(Me.TB_BuCL4)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TB_BuSBS)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.TB_BuPG)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.TB_BuNhua)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Location = New System.Drawing.Point(267, 196)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(389, 174)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tham số bù thô các thành phần (CL: Kg; Nhựa, Phụ gia: 0.1Kg, SBS: 0.01Kg)"
        '
        'TB_BuCL1
        '
        Me.TB_BuCL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuCL1.Location = New System.Drawing.Point(103, 55)
        Me.TB_BuCL1.Name = "TB_BuCL1"
        Me.TB_BuCL1.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuCL1.TabIndex = 1
        Me.TB_BuCL1.Text = "0.000"
        Me.TB_BuCL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(23, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Cốt liệu 1 :"
        '
        'TB_BuCL2
        '
        Me.TB_BuCL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuCL2.Location = New System.Drawing.Point(103, 84)
        Me.TB_BuCL2.Name = "TB_BuCL2"
        Me.TB_BuCL2.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuCL2.TabIndex = 1
        Me.TB_BuCL2.Text = "0.000"
        Me.TB_BuCL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(23, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Cốt liệu 2 :"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(23, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Cốt liệu 3 :"
        '
        'TB_BuCL3
        '
        Me.TB_BuCL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuCL3.Location = New System.Drawing.Point(103, 114)
        Me.TB_BuCL3.Name = "TB_BuCL3"
        Me.TB_BuCL3.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuCL3.TabIndex = 1
        Me.TB_BuCL3.Text = "0.000"
        Me.TB_BuCL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(115, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Giá trị"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(23, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Thành phần"
        '
        'TB_BuCL5
        '
        Me.TB_BuCL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuCL5.Location = New System.Drawing.Point(289, 55)
        Me.TB_BuCL5.Name = "TB_BuCL5"
        Me.TB_BuCL5.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuCL5.TabIndex = 1
        Me.TB_BuCL5.Text = "0.000"
        Me.TB_BuCL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_BuCL4
        '
        Me.TB_BuCL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuCL4.Location = New System.Drawing.Point(103, 143)
        Me.TB_BuCL4.Name = "TB_BuCL4"
        Me.TB_BuCL4.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuCL4.TabIndex = 1
        Me.TB_BuCL4.Text = "0.000"
        Me.TB_BuCL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(209, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Thành phần"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(301, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Giá trị"
        '
        'TB_BuPG
        '
        Me.TB_BuPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuPG.Location = New System.Drawing.Point(289, 114)
        Me.TB_BuPG.Name = "TB_BuPG"
        Me.TB_BuPG.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuPG.TabIndex = 1
        Me.TB_BuPG.Text = "0.000"
        Me.TB_BuPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(209, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Phụ gia :"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(209, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Nhựa :"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(209, 59)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 20)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Cốt liệu 5 :"
        '
        'TB_BuNhua
        '
        Me.TB_BuNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuNhua.Location = New System.Drawing.Point(289, 84)
        Me.TB_BuNhua.Name = "TB_BuNhua"
        Me.TB_BuNhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuNhua.TabIndex = 1
        Me.TB_BuNhua.Text = "0.000"
        Me.TB_BuNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(23, 147)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Cốt liệu 4 :"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BT_boqua)
        Me.GroupBox4.Controls.Add(Me.BT_DocTuPLC)
        Me.GroupBox4.Controls.Add(Me.BT_DocCSDL)
        Me.GroupBox4.Controls.Add(Me.BT_chon)
        Me.GroupBox4.Controls.Add(Me.BT_LuuCSDL)
        Me.GroupBox4.Location = New System.Drawing.Point(486, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(170, 181)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(12, 144)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(150, 28)
        Me.BT_boqua.TabIndex = 27
        Me.BT_boqua.Text = "  Thoát"
        '
        'BT_DocTuPLC
        '
        Me.BT_DocTuPLC.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_DocTuPLC.Image = CType(resources.GetObject("BT_DocTuPLC.Image"), System.Drawing.Image)
        Me.BT_DocTuPLC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_DocTuPLC.Location = New System.Drawing.Point(12, 45)
        Me.BT_DocTuPLC.Name = "BT_DocTuPLC"
        Me.BT_DocTuPLC.Size = New System.Drawing.Size(150, 28)
        Me.BT_DocTuPLC.TabIndex = 26
        Me.BT_DocTuPLC.Text = "Đọc tham số từ PLC    "
        Me.BT_DocTuPLC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BT_DocCSDL
        '
        Me.BT_DocCSDL.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_DocCSDL.Image = CType(resources.GetObject("BT_DocCSDL.Image"), System.Drawing.Image)
        Me.BT_DocCSDL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_DocCSDL.Location = New System.Drawing.Point(12, 78)
        Me.BT_DocCSDL.Name = "BT_DocCSDL"
        Me.BT_DocCSDL.Size = New System.Drawing.Size(150, 28)
        Me.BT_DocCSDL.TabIndex = 26
        Me.BT_DocCSDL.Text = "Đọc tham số từ CSDL  "
        Me.BT_DocCSDL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BT_chon
        '
        Me.BT_chon.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(12, 111)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(150, 28)
        Me.BT_chon.TabIndex = 26
        Me.BT_chon.Text = "Cập nhật xuống PLC    "
        Me.BT_chon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BT_LuuCSDL
        '
        Me.BT_LuuCSDL.Image = CType(resources.GetObject("BT_LuuCSDL.Image"), System.Drawing.Image)
        Me.BT_LuuCSDL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_LuuCSDL.Location = New System.Drawing.Point(12, 12)
        Me.BT_LuuCSDL.Name = "BT_LuuCSDL"
        Me.BT_LuuCSDL.Size = New System.Drawing.Size(150, 28)
        Me.BT_LuuCSDL.TabIndex = 0
        Me.BT_LuuCSDL.Text = "  Lưu vào CSDL"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TB_CatNhua)
        Me.GroupBox5.Controls.Add(Me.TB_TreDongXaSBS)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.TB_TreDongXaFG)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.TB_TreDongXaNhua)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.TB_TGPhunNhua)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.TB_TrVitXaPGia)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.TB_CapPGia)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.TB_TreChotSBS)
        Me.GroupBox5.Controls.Add(Me.TB_TrXaSBS)
        Me.GroupBox5.Controls.Add(Me.TB_TreChotFG)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.TB_TrXaPGia)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.TB_TGKTDongMo)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.TB_TreKTXaDong)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.TB_TreChotNhua)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.TB_TrXaNhua)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 382)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(640, 170)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Các tham số thời gian (TG trễ: 0.1s; Mức nhựa rỗng: 0.1Kg)"
        '
        'TB_CatNhua
        '
        Me.TB_CatNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_CatNhua.Location = New System.Drawing.Point(127, 140)
        Me.TB_CatNhua.Name = "TB_CatNhua"
        Me.TB_CatNhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_CatNhua.TabIndex = 4
        Me.TB_CatNhua.Text = "0.000"
        Me.TB_CatNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_TreDongXaFG
        '
        Me.TB_TreDongXaFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TreDongXaFG.Location = New System.Drawing.Point(326, 85)
        Me.TB_TreDongXaFG.Name = "TB_TreDongXaFG"
        Me.TB_TreDongXaFG.Size = New System.Drawing.Size(64, 20)
        Me.TB_TreDongXaFG.TabIndex = 5
        Me.TB_TreDongXaFG.Text = "0.000"
        Me.TB_TreDongXaFG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(218, 86)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(116, 26)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Trễ đóng xả P.Gia:"
        '
        'TB_TreDongXaNhua
        '
        Me.TB_TreDongXaNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TreDongXaNhua.Location = New System.Drawing.Point(127, 111)
        Me.TB_TreDongXaNhua.Name = "TB_TreDongXaNhua"
        Me.TB_TreDongXaNhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_TreDongXaNhua.TabIndex = 5
        Me.TB_TreDongXaNhua.Text = "0.000"
        Me.TB_TreDongXaNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(7, 112)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(116, 26)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Trễ đóng xả Nhựa:"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 142)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 21)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Mức Nhựa rỗng:"
        '
        'TB_TGPhunNhua
        '
        Me.TB_TGPhunNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TGPhunNhua.Location = New System.Drawing.Point(127, 82)
        Me.TB_TGPhunNhua.Name = "TB_TGPhunNhua"
        Me.TB_TGPhunNhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_TGPhunNhua.TabIndex = 1
        Me.TB_TGPhunNhua.Text = "0.000"
        Me.TB_TGPhunNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(7, 84)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(124, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Trễ dừng phun Nhựa:"
        '
        'TB_TrVitXaPGia
        '
        Me.TB_TrVitXaPGia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TrVitXaPGia.Location = New System.Drawing.Point(562, 114)
        Me.TB_TrVitXaPGia.Name = "TB_TrVitXaPGia"
        Me.TB_TrVitXaPGia.Size = New System.Drawing.Size(64, 20)
        Me.TB_TrVitXaPGia.TabIndex = 1
        Me.TB_TrVitXaPGia.Text = "0.000"
        Me.TB_TrVitXaPGia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_TrVitXaPGia.Visible = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(455, 115)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "TG trễ vít xả P.Gia:"
        Me.Label30.Visible = False
        '
        'TB_CapPGia
        '
        Me.TB_CapPGia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_CapPGia.Location = New System.Drawing.Point(562, 141)
        Me.TB_CapPGia.Name = "TB_CapPGia"
        Me.TB_CapPGia.Size = New System.Drawing.Size(64, 20)
        Me.TB_CapPGia.TabIndex = 1
        Me.TB_CapPGia.Text = "0.000"
        Me.TB_CapPGia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TB_CapPGia.Visible = False
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(479, 142)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 20)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "TG cấp P.Gia:"
        Me.Label29.Visible = False
        '
        'TB_TreChotFG
        '
        Me.TB_TreChotFG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TreChotFG.Location = New System.Drawing.Point(326, 26)
        Me.TB_TreChotFG.Name = "TB_TreChotFG"
        Me.TB_TreChotFG.Size = New System.Drawing.Size(64, 20)
        Me.TB_TreChotFG.TabIndex = 1
        Me.TB_TreChotFG.Text = "0.000"
        Me.TB_TreChotFG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_TrXaPGia
        '
        Me.TB_TrXaPGia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TrXaPGia.Location = New System.Drawing.Point(326, 55)
        Me.TB_TrXaPGia.Name = "TB_TrXaPGia"
        Me.TB_TrXaPGia.Size = New System.Drawing.Size(64, 20)
        Me.TB_TrXaPGia.TabIndex = 1
        Me.TB_TrXaPGia.Text = "0.000"
        Me.TB_TrXaPGia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(219, 56)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Trễ xả P.Gia:"
        '
        'TB_TGKTDongMo
        '
        Me.TB_TGKTDongMo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TGKTDongMo.Location = New System.Drawing.Point(562, 84)
        Me.TB_TGKTDongMo.Name = "TB_TGKTDongMo"
        Me.TB_TGKTDongMo.Size = New System.Drawing.Size(64, 20)
        Me.TB_TGKTDongMo.TabIndex = 1
        Me.TB_TGKTDongMo.Text = "0.000"
        Me.TB_TGKTDongMo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(416, 87)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(147, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "T kiểm tra xả thảm đóng/mở:"
        '
        'TB_TreKTXaDong
        '
        Me.TB_TreKTXaDong.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TreKTXaDong.Location = New System.Drawing.Point(562, 54)
        Me.TB_TreKTXaDong.Name = "TB_TreKTXaDong"
        Me.TB_TreKTXaDong.Size = New System.Drawing.Size(64, 20)
        Me.TB_TreKTXaDong.TabIndex = 1
        Me.TB_TreKTXaDong.Text = "0.000"
        Me.TB_TreKTXaDong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(417, 57)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(147, 20)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Trễ sau xả thảm đóng:"
        '
        'TB_TreChotNhua
        '
        Me.TB_TreChotNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TreChotNhua.Location = New System.Drawing.Point(127, 26)
        Me.TB_TreChotNhua.Name = "TB_TreChotNhua"
        Me.TB_TreChotNhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_TreChotNhua.TabIndex = 1
        Me.TB_TreChotNhua.Text = "0.000"
        Me.TB_TreChotNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(219, 28)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(109, 20)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Trễ chốt cân P.Gia:"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(7, 29)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(117, 20)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Trễ chốt cân Nhựa:"
        '
        'TB_TrXaNhua
        '
        Me.TB_TrXaNhua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TrXaNhua.Location = New System.Drawing.Point(127, 53)
        Me.TB_TrXaNhua.Name = "TB_TrXaNhua"
        Me.TB_TrXaNhua.Size = New System.Drawing.Size(64, 20)
        Me.TB_TrXaNhua.TabIndex = 1
        Me.TB_TrXaNhua.Text = "0.000"
        Me.TB_TrXaNhua.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(7, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 20)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Trễ xả Nhựa:"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(210, 148)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 20)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "SBS :"
        '
        'TB_BuSBS
        '
        Me.TB_BuSBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BuSBS.Location = New System.Drawing.Point(289, 144)
        Me.TB_BuSBS.Name = "TB_BuSBS"
        Me.TB_BuSBS.Size = New System.Drawing.Size(64, 20)
        Me.TB_BuSBS.TabIndex = 1
        Me.TB_BuSBS.Text = "0.000"
        Me.TB_BuSBS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(219, 114)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(109, 20)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Trễ chốt cân SBS:"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(219, 142)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(98, 20)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Trễ xả SBS:"
        '
        'TB_TrXaSBS
        '
        Me.TB_TrXaSBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TrXaSBS.Location = New System.Drawing.Point(326, 141)
        Me.TB_TrXaSBS.Name = "TB_TrXaSBS"
        Me.TB_TrXaSBS.Size = New System.Drawing.Size(64, 20)
        Me.TB_TrXaSBS.TabIndex = 1
        Me.TB_TrXaSBS.Text = "0.000"
        Me.TB_TrXaSBS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_TreChotSBS
        '
        Me.TB_TreChotSBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TreChotSBS.Location = New System.Drawing.Point(326, 112)
        Me.TB_TreChotSBS.Name = "TB_TreChotSBS"
        Me.TB_TreChotSBS.Size = New System.Drawing.Size(64, 20)
        Me.TB_TreChotSBS.TabIndex = 1
        Me.TB_TreChotSBS.Text = "0.000"
        Me.TB_TreChotSBS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(418, 27)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(116, 26)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "Trễ đóng xả SBS:"
        '
        'TB_TreDongXaSBS
        '
        Me.TB_TreDongXaSBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_TreDongXaSBS.Location = New System.Drawing.Point(562, 26)
        Me.TB_TreDongXaSBS.Name = "TB_TreDongXaSBS"
        Me.TB_TreDongXaSBS.Size = New System.Drawing.Size(64, 20)
        Me.TB_TreDongXaSBS.TabIndex = 5
        Me.TB_TreDongXaSBS.Text = "0.000"
        Me.TB_TreDongXaSBS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_BiSBS
        '
        Me.TB_BiSBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_BiSBS.Location = New System.Drawing.Point(348, 149)
        Me.TB_BiSBS.Name = "TB_BiSBS"
        Me.TB_BiSBS.Size = New System.Drawing.Size(64, 20)
        Me.TB_BiSBS.TabIndex = 1
        Me.TB_BiSBS.Text = "0.000"
        Me.TB_BiSBS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_C4
        '
        Me.TB_C4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_C4.Location = New System.Drawing.Point(104, 149)
        Me.TB_C4.Name = "TB_C4"
        Me.TB_C4.Size = New System.Drawing.Size(64, 20)
        Me.TB_C4.TabIndex = 1
        Me.TB_C4.Text = "0.000"
        Me.TB_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(20, 153)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 20)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Cân SBS :"
        '
        'TB_U4
        '
        Me.TB_U4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_U4.Location = New System.Drawing.Point(266, 149)
        Me.TB_U4.Name = "TB_U4"
        Me.TB_U4.Size = New System.Drawing.Size(64, 20)
        Me.TB_U4.TabIndex = 1
        Me.TB_U4.Text = "0.000"
        Me.TB_U4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_F4
        '
        Me.TB_F4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_F4.Location = New System.Drawing.Point(186, 149)
        Me.TB_F4.Name = "TB_F4"
        Me.TB_F4.Size = New System.Drawing.Size(64, 20)
        Me.TB_F4.TabIndex = 1
        Me.TB_F4.Text = "0.000"
        Me.TB_F4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(414, 148)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(37, 18)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "(xxx.x)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_NT
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(668, 564)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.MaximizeBox = False
        Me.Name = "frm_NT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tham số hệ thống"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_C1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_F1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_U1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_C2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TB_U2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_F3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_U3 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TB_C3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_BiPG As System.Windows.Forms.TextBox
    Friend WithEvents TB_BiNhua As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TB_BiCL As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_T_Tang As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_H_Tang As System.Windows.Forms.TextBox
    Friend WithEvents TB_T_Nhua As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_H_Nhua As System.Windows.Forms.TextBox
    Friend WithEvents TB_H_TCNong As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TB_T_TCNong As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_BuCL1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TB_BuCL2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TB_BuCL3 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TB_BuCL4 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TB_BuPG As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TB_BuNhua As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BT_LuuCSDL As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TB_F2 As System.Windows.Forms.TextBox
    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_TGPhunNhua As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TB_TrXaPGia As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TB_TrXaNhua As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TB_CatNhua As System.Windows.Forms.TextBox
    Friend WithEvents TB_TreDongXaNhua As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TB_CapPGia As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TB_TrVitXaPGia As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TB_TreChotNhua As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents BT_DocCSDL As System.Windows.Forms.Button
    Friend WithEvents BT_DocTuPLC As System.Windows.Forms.Button
    Friend WithEvents TB_TreChotFG As System.Windows.Forms.TextBox
    Friend WithEvents TB_TreKTXaDong As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TB_TGKTDongMo As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TB_TreDongXaFG As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TB_BuCL5 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TB_BuSBS As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TB_TreDongXaSBS As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TB_TreChotSBS As System.Windows.Forms.TextBox
    Friend WithEvents TB_TrXaSBS As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TB_F4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_U4 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TB_C4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_BiSBS As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
End Class

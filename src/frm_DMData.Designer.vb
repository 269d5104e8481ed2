<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_DMData
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_DMData))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.BT_boqua = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.BT_chon = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.D2154 = New System.Windows.Forms.TextBox
        Me.D2150 = New System.Windows.Forms.TextBox
        Me.D2155 = New System.Windows.Forms.TextBox
        Me.D2158 = New System.Windows.Forms.TextBox
        Me.D2156 = New System.Windows.Forms.TextBox
        Me.D2151 = New System.Windows.Forms.TextBox
        Me.D2164 = New System.Windows.Forms.TextBox
        Me.D2152 = New System.Windows.Forms.TextBox
        Me.D2168 = New System.Windows.Forms.TextBox
        Me.D2160 = New System.Windows.Forms.TextBox
        Me.D2166 = New System.Windows.Forms.TextBox
        Me.D2165 = New System.Windows.Forms.TextBox
        Me.D2162 = New System.Windows.Forms.TextBox
        Me.D2185 = New System.Windows.Forms.TextBox
        Me.D2175 = New System.Windows.Forms.TextBox
        Me.D2188 = New System.Windows.Forms.TextBox
        Me.D2178 = New System.Windows.Forms.TextBox
        Me.D2161 = New System.Windows.Forms.TextBox
        Me.D2186 = New System.Windows.Forms.TextBox
        Me.D2176 = New System.Windows.Forms.TextBox
        Me.D2181 = New System.Windows.Forms.TextBox
        Me.D2171 = New System.Windows.Forms.TextBox
        Me.D2184 = New System.Windows.Forms.TextBox
        Me.D2174 = New System.Windows.Forms.TextBox
        Me.D2182 = New System.Windows.Forms.TextBox
        Me.D2172 = New System.Windows.Forms.TextBox
        Me.D2180 = New System.Windows.Forms.TextBox
        Me.D2170 = New System.Windows.Forms.TextBox
        Me.D2189 = New System.Windows.Forms.TextBox
        Me.D2179 = New System.Windows.Forms.TextBox
        Me.D2187 = New System.Windows.Forms.TextBox
        Me.D2177 = New System.Windows.Forms.TextBox
        Me.D2169 = New System.Windows.Forms.TextBox
        Me.D2183 = New System.Windows.Forms.TextBox
        Me.D2167 = New System.Windows.Forms.TextBox
        Me.D2173 = New System.Windows.Forms.TextBox
        Me.D2159 = New System.Windows.Forms.TextBox
        Me.D2163 = New System.Windows.Forms.TextBox
        Me.D2157 = New System.Windows.Forms.TextBox
        Me.D2153 = New System.Windows.Forms.TextBox
        Me.lb_row4 = New System.Windows.Forms.Label
        Me.lb_row3 = New System.Windows.Forms.Label
        Me.lb_row2 = New System.Windows.Forms.Label
        Me.lb_row1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txt_DiachiDau = New System.Windows.Forms.TextBox
        Me.BT_Read = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.BT_boqua)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.BT_chon)
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Location = New System.Drawing.Point(471, 197)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(292, 68)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'BT_boqua
        '
        Me.BT_boqua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_boqua.Image = CType(resources.GetObject("BT_boqua.Image"), System.Drawing.Image)
        Me.BT_boqua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_boqua.Location = New System.Drawing.Point(195, 20)
        Me.BT_boqua.Name = "BT_boqua"
        Me.BT_boqua.Size = New System.Drawing.Size(84, 36)
        Me.BT_boqua.TabIndex = 27
        Me.BT_boqua.Text = "  Thoát"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(102, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 36)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "  Đồng ý"
        '
        'BT_chon
        '
        Me.BT_chon.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_chon.Image = CType(resources.GetObject("BT_chon.Image"), System.Drawing.Image)
        Me.BT_chon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_chon.Location = New System.Drawing.Point(102, 20)
        Me.BT_chon.Name = "BT_chon"
        Me.BT_chon.Size = New System.Drawing.Size(84, 36)
        Me.BT_chon.TabIndex = 26
        Me.BT_chon.Text = "  Đồng ý"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Sửa"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.D2154)
        Me.GroupBox1.Controls.Add(Me.D2150)
        Me.GroupBox1.Controls.Add(Me.D2155)
        Me.GroupBox1.Controls.Add(Me.D2158)
        Me.GroupBox1.Controls.Add(Me.D2156)
        Me.GroupBox1.Controls.Add(Me.D2151)
        Me.GroupBox1.Controls.Add(Me.D2164)
        Me.GroupBox1.Controls.Add(Me.D2152)
        Me.GroupBox1.Controls.Add(Me.D2168)
        Me.GroupBox1.Controls.Add(Me.D2160)
        Me.GroupBox1.Controls.Add(Me.D2166)
        Me.GroupBox1.Controls.Add(Me.D2165)
        Me.GroupBox1.Controls.Add(Me.D2162)
        Me.GroupBox1.Controls.Add(Me.D2185)
        Me.GroupBox1.Controls.Add(Me.D2175)
        Me.GroupBox1.Controls.Add(Me.D2188)
        Me.GroupBox1.Controls.Add(Me.D2178)
        Me.GroupBox1.Controls.Add(Me.D2161)
        Me.GroupBox1.Controls.Add(Me.D2186)
        Me.GroupBox1.Controls.Add(Me.D2176)
        Me.GroupBox1.Controls.Add(Me.D2181)
        Me.GroupBox1.Controls.Add(Me.D2171)
        Me.GroupBox1.Controls.Add(Me.D2184)
        Me.GroupBox1.Controls.Add(Me.D2174)
        Me.GroupBox1.Controls.Add(Me.D2182)
        Me.GroupBox1.Controls.Add(Me.D2172)
        Me.GroupBox1.Controls.Add(Me.D2180)
        Me.GroupBox1.Controls.Add(Me.D2170)
        Me.GroupBox1.Controls.Add(Me.D2189)
        Me.GroupBox1.Controls.Add(Me.D2179)
        Me.GroupBox1.Controls.Add(Me.D2187)
        Me.GroupBox1.Controls.Add(Me.D2177)
        Me.GroupBox1.Controls.Add(Me.D2169)
        Me.GroupBox1.Controls.Add(Me.D2183)
        Me.GroupBox1.Controls.Add(Me.D2167)
        Me.GroupBox1.Controls.Add(Me.D2173)
        Me.GroupBox1.Controls.Add(Me.D2159)
        Me.GroupBox1.Controls.Add(Me.D2163)
        Me.GroupBox1.Controls.Add(Me.D2157)
        Me.GroupBox1.Controls.Add(Me.D2153)
        Me.GroupBox1.Controls.Add(Me.lb_row4)
        Me.GroupBox1.Controls.Add(Me.lb_row3)
        Me.GroupBox1.Controls.Add(Me.lb_row2)
        Me.GroupBox1.Controls.Add(Me.lb_row1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(751, 168)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data"
        '
        'D2154
        '
        Me.D2154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2154.Location = New System.Drawing.Point(357, 29)
        Me.D2154.Name = "D2154"
        Me.D2154.Size = New System.Drawing.Size(56, 20)
        Me.D2154.TabIndex = 1
        Me.D2154.Text = "0.000"
        Me.D2154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2150
        '
        Me.D2150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2150.Location = New System.Drawing.Point(97, 29)
        Me.D2150.Name = "D2150"
        Me.D2150.Size = New System.Drawing.Size(56, 20)
        Me.D2150.TabIndex = 1
        Me.D2150.Text = "0.000"
        Me.D2150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2155
        '
        Me.D2155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2155.Location = New System.Drawing.Point(422, 29)
        Me.D2155.Name = "D2155"
        Me.D2155.Size = New System.Drawing.Size(56, 20)
        Me.D2155.TabIndex = 1
        Me.D2155.Text = "0.000"
        Me.D2155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2158
        '
        Me.D2158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2158.Location = New System.Drawing.Point(617, 29)
        Me.D2158.Name = "D2158"
        Me.D2158.Size = New System.Drawing.Size(56, 20)
        Me.D2158.TabIndex = 1
        Me.D2158.Text = "0.000"
        Me.D2158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2156
        '
        Me.D2156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2156.Location = New System.Drawing.Point(487, 29)
        Me.D2156.Name = "D2156"
        Me.D2156.Size = New System.Drawing.Size(56, 20)
        Me.D2156.TabIndex = 1
        Me.D2156.Text = "0.000"
        Me.D2156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2151
        '
        Me.D2151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2151.Location = New System.Drawing.Point(162, 29)
        Me.D2151.Name = "D2151"
        Me.D2151.Size = New System.Drawing.Size(56, 20)
        Me.D2151.TabIndex = 1
        Me.D2151.Text = "0.000"
        Me.D2151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2164
        '
        Me.D2164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2164.Location = New System.Drawing.Point(357, 63)
        Me.D2164.Name = "D2164"
        Me.D2164.Size = New System.Drawing.Size(56, 20)
        Me.D2164.TabIndex = 1
        Me.D2164.Text = "0.000"
        Me.D2164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2152
        '
        Me.D2152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2152.Location = New System.Drawing.Point(227, 29)
        Me.D2152.Name = "D2152"
        Me.D2152.Size = New System.Drawing.Size(56, 20)
        Me.D2152.TabIndex = 1
        Me.D2152.Text = "0.000"
        Me.D2152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2168
        '
        Me.D2168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2168.Location = New System.Drawing.Point(617, 63)
        Me.D2168.Name = "D2168"
        Me.D2168.Size = New System.Drawing.Size(56, 20)
        Me.D2168.TabIndex = 1
        Me.D2168.Text = "0.000"
        Me.D2168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2160
        '
        Me.D2160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2160.Location = New System.Drawing.Point(97, 63)
        Me.D2160.Name = "D2160"
        Me.D2160.Size = New System.Drawing.Size(56, 20)
        Me.D2160.TabIndex = 1
        Me.D2160.Text = "0.000"
        Me.D2160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2166
        '
        Me.D2166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2166.Location = New System.Drawing.Point(487, 63)
        Me.D2166.Name = "D2166"
        Me.D2166.Size = New System.Drawing.Size(56, 20)
        Me.D2166.TabIndex = 1
        Me.D2166.Text = "0.000"
        Me.D2166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2165
        '
        Me.D2165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2165.Location = New System.Drawing.Point(422, 63)
        Me.D2165.Name = "D2165"
        Me.D2165.Size = New System.Drawing.Size(56, 20)
        Me.D2165.TabIndex = 1
        Me.D2165.Text = "0.000"
        Me.D2165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2162
        '
        Me.D2162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2162.Location = New System.Drawing.Point(227, 63)
        Me.D2162.Name = "D2162"
        Me.D2162.Size = New System.Drawing.Size(56, 20)
        Me.D2162.TabIndex = 1
        Me.D2162.Text = "0.000"
        Me.D2162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2185
        '
        Me.D2185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2185.Location = New System.Drawing.Point(422, 131)
        Me.D2185.Name = "D2185"
        Me.D2185.Size = New System.Drawing.Size(56, 20)
        Me.D2185.TabIndex = 1
        Me.D2185.Text = "0.000"
        Me.D2185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2175
        '
        Me.D2175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2175.Location = New System.Drawing.Point(422, 96)
        Me.D2175.Name = "D2175"
        Me.D2175.Size = New System.Drawing.Size(56, 20)
        Me.D2175.TabIndex = 1
        Me.D2175.Text = "0.000"
        Me.D2175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2188
        '
        Me.D2188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2188.Location = New System.Drawing.Point(617, 131)
        Me.D2188.Name = "D2188"
        Me.D2188.Size = New System.Drawing.Size(56, 20)
        Me.D2188.TabIndex = 1
        Me.D2188.Text = "0.000"
        Me.D2188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2178
        '
        Me.D2178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2178.Location = New System.Drawing.Point(617, 96)
        Me.D2178.Name = "D2178"
        Me.D2178.Size = New System.Drawing.Size(56, 20)
        Me.D2178.TabIndex = 1
        Me.D2178.Text = "0.000"
        Me.D2178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2161
        '
        Me.D2161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2161.Location = New System.Drawing.Point(162, 63)
        Me.D2161.Name = "D2161"
        Me.D2161.Size = New System.Drawing.Size(56, 20)
        Me.D2161.TabIndex = 1
        Me.D2161.Text = "0.000"
        Me.D2161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2186
        '
        Me.D2186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2186.Location = New System.Drawing.Point(487, 131)
        Me.D2186.Name = "D2186"
        Me.D2186.Size = New System.Drawing.Size(56, 20)
        Me.D2186.TabIndex = 1
        Me.D2186.Text = "0.000"
        Me.D2186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2176
        '
        Me.D2176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2176.Location = New System.Drawing.Point(487, 96)
        Me.D2176.Name = "D2176"
        Me.D2176.Size = New System.Drawing.Size(56, 20)
        Me.D2176.TabIndex = 1
        Me.D2176.Text = "0.000"
        Me.D2176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2181
        '
        Me.D2181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2181.Location = New System.Drawing.Point(162, 131)
        Me.D2181.Name = "D2181"
        Me.D2181.Size = New System.Drawing.Size(56, 20)
        Me.D2181.TabIndex = 1
        Me.D2181.Text = "0.000"
        Me.D2181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2171
        '
        Me.D2171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2171.Location = New System.Drawing.Point(162, 96)
        Me.D2171.Name = "D2171"
        Me.D2171.Size = New System.Drawing.Size(56, 20)
        Me.D2171.TabIndex = 1
        Me.D2171.Text = "0.000"
        Me.D2171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2184
        '
        Me.D2184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2184.Location = New System.Drawing.Point(357, 131)
        Me.D2184.Name = "D2184"
        Me.D2184.Size = New System.Drawing.Size(56, 20)
        Me.D2184.TabIndex = 1
        Me.D2184.Text = "0.000"
        Me.D2184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2174
        '
        Me.D2174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2174.Location = New System.Drawing.Point(357, 96)
        Me.D2174.Name = "D2174"
        Me.D2174.Size = New System.Drawing.Size(56, 20)
        Me.D2174.TabIndex = 1
        Me.D2174.Text = "0.000"
        Me.D2174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2182
        '
        Me.D2182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2182.Location = New System.Drawing.Point(227, 131)
        Me.D2182.Name = "D2182"
        Me.D2182.Size = New System.Drawing.Size(56, 20)
        Me.D2182.TabIndex = 1
        Me.D2182.Text = "0.000"
        Me.D2182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2172
        '
        Me.D2172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2172.Location = New System.Drawing.Point(227, 96)
        Me.D2172.Name = "D2172"
        Me.D2172.Size = New System.Drawing.Size(56, 20)
        Me.D2172.TabIndex = 1
        Me.D2172.Text = "0.000"
        Me.D2172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2180
        '
        Me.D2180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2180.Location = New System.Drawing.Point(97, 131)
        Me.D2180.Name = "D2180"
        Me.D2180.Size = New System.Drawing.Size(56, 20)
        Me.D2180.TabIndex = 1
        Me.D2180.Text = "0.000"
        Me.D2180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2170
        '
        Me.D2170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2170.Location = New System.Drawing.Point(97, 96)
        Me.D2170.Name = "D2170"
        Me.D2170.Size = New System.Drawing.Size(56, 20)
        Me.D2170.TabIndex = 1
        Me.D2170.Text = "0.000"
        Me.D2170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2189
        '
        Me.D2189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2189.Location = New System.Drawing.Point(682, 131)
        Me.D2189.Name = "D2189"
        Me.D2189.Size = New System.Drawing.Size(56, 20)
        Me.D2189.TabIndex = 1
        Me.D2189.Text = "0.000"
        Me.D2189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2179
        '
        Me.D2179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2179.Location = New System.Drawing.Point(682, 96)
        Me.D2179.Name = "D2179"
        Me.D2179.Size = New System.Drawing.Size(56, 20)
        Me.D2179.TabIndex = 1
        Me.D2179.Text = "0.000"
        Me.D2179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2187
        '
        Me.D2187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2187.Location = New System.Drawing.Point(552, 131)
        Me.D2187.Name = "D2187"
        Me.D2187.Size = New System.Drawing.Size(56, 20)
        Me.D2187.TabIndex = 1
        Me.D2187.Text = "0.000"
        Me.D2187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2177
        '
        Me.D2177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2177.Location = New System.Drawing.Point(552, 96)
        Me.D2177.Name = "D2177"
        Me.D2177.Size = New System.Drawing.Size(56, 20)
        Me.D2177.TabIndex = 1
        Me.D2177.Text = "0.000"
        Me.D2177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2169
        '
        Me.D2169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2169.Location = New System.Drawing.Point(682, 63)
        Me.D2169.Name = "D2169"
        Me.D2169.Size = New System.Drawing.Size(56, 20)
        Me.D2169.TabIndex = 1
        Me.D2169.Text = "0.000"
        Me.D2169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2183
        '
        Me.D2183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2183.Location = New System.Drawing.Point(292, 131)
        Me.D2183.Name = "D2183"
        Me.D2183.Size = New System.Drawing.Size(56, 20)
        Me.D2183.TabIndex = 1
        Me.D2183.Text = "0.000"
        Me.D2183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2167
        '
        Me.D2167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2167.Location = New System.Drawing.Point(552, 63)
        Me.D2167.Name = "D2167"
        Me.D2167.Size = New System.Drawing.Size(56, 20)
        Me.D2167.TabIndex = 1
        Me.D2167.Text = "0.000"
        Me.D2167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2173
        '
        Me.D2173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2173.Location = New System.Drawing.Point(292, 96)
        Me.D2173.Name = "D2173"
        Me.D2173.Size = New System.Drawing.Size(56, 20)
        Me.D2173.TabIndex = 1
        Me.D2173.Text = "0.000"
        Me.D2173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2159
        '
        Me.D2159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2159.Location = New System.Drawing.Point(682, 29)
        Me.D2159.Name = "D2159"
        Me.D2159.Size = New System.Drawing.Size(56, 20)
        Me.D2159.TabIndex = 1
        Me.D2159.Text = "0.000"
        Me.D2159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2163
        '
        Me.D2163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2163.Location = New System.Drawing.Point(292, 63)
        Me.D2163.Name = "D2163"
        Me.D2163.Size = New System.Drawing.Size(56, 20)
        Me.D2163.TabIndex = 1
        Me.D2163.Text = "0.000"
        Me.D2163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2157
        '
        Me.D2157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2157.Location = New System.Drawing.Point(552, 29)
        Me.D2157.Name = "D2157"
        Me.D2157.Size = New System.Drawing.Size(56, 20)
        Me.D2157.TabIndex = 1
        Me.D2157.Text = "0.000"
        Me.D2157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'D2153
        '
        Me.D2153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D2153.Location = New System.Drawing.Point(292, 29)
        Me.D2153.Name = "D2153"
        Me.D2153.Size = New System.Drawing.Size(56, 20)
        Me.D2153.TabIndex = 1
        Me.D2153.Text = "0.000"
        Me.D2153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_row4
        '
        Me.lb_row4.Location = New System.Drawing.Point(16, 131)
        Me.lb_row4.Name = "lb_row4"
        Me.lb_row4.Size = New System.Drawing.Size(88, 20)
        Me.lb_row4.TabIndex = 0
        Me.lb_row4.Text = "D2180-2189 :"
        '
        'lb_row3
        '
        Me.lb_row3.Location = New System.Drawing.Point(16, 98)
        Me.lb_row3.Name = "lb_row3"
        Me.lb_row3.Size = New System.Drawing.Size(88, 20)
        Me.lb_row3.TabIndex = 0
        Me.lb_row3.Text = "D2170-2179 :"
        '
        'lb_row2
        '
        Me.lb_row2.Location = New System.Drawing.Point(16, 65)
        Me.lb_row2.Name = "lb_row2"
        Me.lb_row2.Size = New System.Drawing.Size(88, 20)
        Me.lb_row2.TabIndex = 0
        Me.lb_row2.Text = "D2160-2169 :"
        '
        'lb_row1
        '
        Me.lb_row1.Location = New System.Drawing.Point(16, 33)
        Me.lb_row1.Name = "lb_row1"
        Me.lb_row1.Size = New System.Drawing.Size(88, 20)
        Me.lb_row1.TabIndex = 0
        Me.lb_row1.Text = "D2150-2159 :"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_DiachiDau)
        Me.GroupBox2.Controls.Add(Me.BT_Read)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 197)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(292, 66)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'txt_DiachiDau
        '
        Me.txt_DiachiDau.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_DiachiDau.Location = New System.Drawing.Point(103, 26)
        Me.txt_DiachiDau.Name = "txt_DiachiDau"
        Me.txt_DiachiDau.Size = New System.Drawing.Size(56, 20)
        Me.txt_DiachiDau.TabIndex = 4
        Me.txt_DiachiDau.Text = "0"
        Me.txt_DiachiDau.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BT_Read
        '
        Me.BT_Read.Location = New System.Drawing.Point(184, 16)
        Me.BT_Read.Name = "BT_Read"
        Me.BT_Read.Size = New System.Drawing.Size(84, 36)
        Me.BT_Read.TabIndex = 2
        Me.BT_Read.Text = "Đọc dữ liệu"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(25, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Địa chỉ đầu"
        '
        'frm_DMData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(778, 275)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frm_DMData"
        Me.Text = "DM Area Data"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BT_boqua As System.Windows.Forms.Button
    Friend WithEvents BT_chon As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents D2150 As System.Windows.Forms.TextBox
    Friend WithEvents lb_row1 As System.Windows.Forms.Label
    Friend WithEvents D2151 As System.Windows.Forms.TextBox
    Friend WithEvents D2152 As System.Windows.Forms.TextBox
    Friend WithEvents D2160 As System.Windows.Forms.TextBox
    Friend WithEvents D2162 As System.Windows.Forms.TextBox
    Friend WithEvents D2161 As System.Windows.Forms.TextBox
    Friend WithEvents D2171 As System.Windows.Forms.TextBox
    Friend WithEvents D2172 As System.Windows.Forms.TextBox
    Friend WithEvents D2170 As System.Windows.Forms.TextBox
    Friend WithEvents D2173 As System.Windows.Forms.TextBox
    Friend WithEvents D2163 As System.Windows.Forms.TextBox
    Friend WithEvents D2153 As System.Windows.Forms.TextBox
    Friend WithEvents D2154 As System.Windows.Forms.TextBox
    Friend WithEvents D2155 As System.Windows.Forms.TextBox
    Friend WithEvents lb_row4 As System.Windows.Forms.Label
    Friend WithEvents lb_row3 As System.Windows.Forms.Label
    Friend WithEvents lb_row2 As System.Windows.Forms.Label
    Friend WithEvents D2158 As System.Windows.Forms.TextBox
    Friend WithEvents D2156 As System.Windows.Forms.TextBox
    Friend WithEvents D2164 As System.Windows.Forms.TextBox
    Friend WithEvents D2168 As System.Windows.Forms.TextBox
    Friend WithEvents D2166 As System.Windows.Forms.TextBox
    Friend WithEvents D2165 As System.Windows.Forms.TextBox
    Friend WithEvents D2185 As System.Windows.Forms.TextBox
    Friend WithEvents D2175 As System.Windows.Forms.TextBox
    Friend WithEvents D2188 As System.Windows.Forms.TextBox
    Friend WithEvents D2178 As System.Windows.Forms.TextBox
    Friend WithEvents D2186 As System.Windows.Forms.TextBox
    Friend WithEvents D2176 As System.Windows.Forms.TextBox
    Friend WithEvents D2181 As System.Windows.Forms.TextBox
    Friend WithEvents D2184 As System.Windows.Forms.TextBox
    Friend WithEvents D2174 As System.Windows.Forms.TextBox
    Friend WithEvents D2182 As System.Windows.Forms.TextBox
    Friend WithEvents D2180 As System.Windows.Forms.TextBox
    Friend WithEvents D2189 As System.Windows.Forms.TextBox
    Friend WithEvents D2179 As System.Windows.Forms.TextBox
    Friend WithEvents D2187 As System.Windows.Forms.TextBox
    Friend WithEvents D2177 As System.Windows.Forms.TextBox
    Friend WithEvents D2169 As System.Windows.Forms.TextBox
    Friend WithEvents D2183 As System.Windows.Forms.TextBox
    Friend WithEvents D2167 As System.Windows.Forms.TextBox
    Friend WithEvents D2159 As System.Windows.Forms.TextBox
    Friend WithEvents D2157 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_DiachiDau As System.Windows.Forms.TextBox
    Friend WithEvents BT_Read As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
#End Region
End Class

Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'txtOutK
        '
        Me.txtOutK.Name = "txtOutK"
        '
        'txtOutF
        '
        resources.ApplyResources(Me.txtOutF, "txtOutF")
        Me.txtOutF.Name = "txtOutF"
        '
        'txtOutDe
        '
        resources.ApplyResources(Me.txtOutDe, "txtOutDe")
        Me.txtOutDe.Name = "txtOutDe"
        '
        'txtOutC
        '
        resources.ApplyResources(Me.txtOutC, "txtOutC")
        Me.txtOutC.Name = "txtOutC"
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.Snow
        Me.Label158.Name = "Label158"
        '
        'Label175
        '
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.Snow
        Me.Label175.Name = "Label175"
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.Snow
        Me.Label177.Name = "Label177"
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.Snow
        Me.Label178.Name = "Label178"
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.Snow
        Me.Label179.Name = "Label179"
        '
        'Label180
        '
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.Snow
        Me.Label180.Name = "Label180"
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.Snow
        Me.Label181.Name = "Label181"
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.ForeColor = System.Drawing.Color.Snow
        Me.Label199.Name = "Label199"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.radioRo)
        Me.GroupBox4.Controls.Add(Me.radioRe)
        Me.GroupBox4.Controls.Add(Me.radioR)
        Me.GroupBox4.Controls.Add(Me.radioN)
        Me.GroupBox4.Controls.Add(Me.radioK)
        Me.GroupBox4.Controls.Add(Me.radioF)
        Me.GroupBox4.Controls.Add(Me.radioDe)
        Me.GroupBox4.Controls.Add(Me.radioC)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.Snow
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'radioRo
        '
        resources.ApplyResources(Me.radioRo, "radioRo")
        Me.radioRo.ForeColor = System.Drawing.Color.Snow
        Me.radioRo.Name = "radioRo"
        Me.radioRo.TabStop = True
        Me.radioRo.UseVisualStyleBackColor = True
        '
        'radioRe
        '
        resources.ApplyResources(Me.radioRe, "radioRe")
        Me.radioRe.ForeColor = System.Drawing.Color.Snow
        Me.radioRe.Name = "radioRe"
        Me.radioRe.TabStop = True
        Me.radioRe.UseVisualStyleBackColor = True
        '
        'radioR
        '
        resources.ApplyResources(Me.radioR, "radioR")
        Me.radioR.ForeColor = System.Drawing.Color.Snow
        Me.radioR.Name = "radioR"
        Me.radioR.TabStop = True
        Me.radioR.UseVisualStyleBackColor = True
        '
        'radioN
        '
        resources.ApplyResources(Me.radioN, "radioN")
        Me.radioN.ForeColor = System.Drawing.Color.Snow
        Me.radioN.Name = "radioN"
        Me.radioN.TabStop = True
        Me.radioN.UseVisualStyleBackColor = True
        '
        'radioK
        '
        resources.ApplyResources(Me.radioK, "radioK")
        Me.radioK.ForeColor = System.Drawing.Color.Snow
        Me.radioK.Name = "radioK"
        Me.radioK.TabStop = True
        Me.radioK.UseVisualStyleBackColor = True
        '
        'radioF
        '
        resources.ApplyResources(Me.radioF, "radioF")
        Me.radioF.ForeColor = System.Drawing.Color.Snow
        Me.radioF.Name = "radioF"
        Me.radioF.TabStop = True
        Me.radioF.UseVisualStyleBackColor = True
        '
        'radioDe
        '
        resources.ApplyResources(Me.radioDe, "radioDe")
        Me.radioDe.ForeColor = System.Drawing.Color.Snow
        Me.radioDe.Name = "radioDe"
        Me.radioDe.TabStop = True
        Me.radioDe.UseVisualStyleBackColor = True
        '
        'radioC
        '
        resources.ApplyResources(Me.radioC, "radioC")
        Me.radioC.Checked = True
        Me.radioC.ForeColor = System.Drawing.Color.Snow
        Me.radioC.Name = "radioC"
        Me.radioC.TabStop = True
        Me.radioC.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label227)
        Me.GroupBox3.Controls.Add(Me.txtPrecision)
        Me.GroupBox3.Controls.Add(Me.Label228)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.Snow
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label227
        '
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.ForeColor = System.Drawing.Color.Snow
        Me.Label227.Name = "Label227"
        '
        'txtPrecision
        '
        resources.ApplyResources(Me.txtPrecision, "txtPrecision")
        Me.txtPrecision.FormattingEnabled = True
        Me.txtPrecision.Items.AddRange(New Object() {resources.GetString("txtPrecision.Items"), resources.GetString("txtPrecision.Items1"), resources.GetString("txtPrecision.Items2"), resources.GetString("txtPrecision.Items3"), resources.GetString("txtPrecision.Items4"), resources.GetString("txtPrecision.Items5"), resources.GetString("txtPrecision.Items6"), resources.GetString("txtPrecision.Items7"), resources.GetString("txtPrecision.Items8"), resources.GetString("txtPrecision.Items9"), resources.GetString("txtPrecision.Items10"), resources.GetString("txtPrecision.Items11"), resources.GetString("txtPrecision.Items12"), resources.GetString("txtPrecision.Items13"), resources.GetString("txtPrecision.Items14"), resources.GetString("txtPrecision.Items15")})
        Me.txtPrecision.Name = "txtPrecision"
        '
        'Label228
        '
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.ForeColor = System.Drawing.Color.Snow
        Me.Label228.Name = "Label228"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox2)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Snow
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.Snow
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnConvert)
        Me.GroupBox7.Controls.Add(Me.txtInput)
        Me.GroupBox7.Controls.Add(Me.Label229)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.ForeColor = System.Drawing.Color.Snow
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'btnConvert
        '
        Me.btnConvert.BackgroundImage = My.Resources.Resources.bb1
        Me.btnConvert.FlatAppearance.BorderSize = 0
        Me.btnConvert.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnConvert.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnConvert, "btnConvert")
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.UseVisualStyleBackColor = True
        '
        'txtInput
        '
        resources.ApplyResources(Me.txtInput, "txtInput")
        Me.txtInput.Name = "txtInput"
        '
        'Label229
        '
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.ForeColor = System.Drawing.Color.Snow
        Me.Label229.Name = "Label229"
        '
        'TabPage7
        '
        Me.TabPage7.AllowDrop = True
        Me.TabPage7.BackgroundImage = My.Resources.Resources.bac
        Me.TabPage7.Controls.Add(Me.Button10)
        Me.TabPage7.Controls.Add(Me.Button9)
        Me.TabPage7.Controls.Add(Me.Label246)
        Me.TabPage7.Controls.Add(Me.dgv1)
        Me.TabPage7.Controls.Add(Me.btnRestore)
        Me.TabPage7.Controls.Add(Me.btnDisable)
        Me.TabPage7.ForeColor = System.Drawing.Color.Snow
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = My.Resources.Resources.bb2
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = My.Resources.Resources.bb1
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label246
        '
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.ForeColor = System.Drawing.Color.Snow
        Me.Label246.Name = "Label246"
        '
        'dgv1
        '
        Me.dgv1.AllowUserToAddRows = False
        Me.dgv1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.dgv1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgv1.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgv1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgv1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.dgv1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.dgv1.GridColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.dgv1, "dgv1")
        Me.dgv1.MultiSelect = False
        Me.dgv1.Name = "dgv1"
        Me.dgv1.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.dgv1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv1.ShowCellToolTips = False
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.DataPropertyName = "active"
        Me.Column2.FalseValue = "false"
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.TrueValue = "true"
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DataPropertyName = "path"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.SteelBlue
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'btnRestore
        '
        Me.btnRestore.BackgroundImage = My.Resources.Resources.bb1
        resources.ApplyResources(Me.btnRestore, "btnRestore")
        Me.btnRestore.FlatAppearance.BorderSize = 0
        Me.btnRestore.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnRestore.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRestore.ForeColor = System.Drawing.Color.White
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.UseMnemonic = False
        Me.btnRestore.UseVisualStyleBackColor = False
        '
        'btnDisable
        '
        Me.btnDisable.BackColor = System.Drawing.Color.Transparent
        Me.btnDisable.BackgroundImage = My.Resources.Resources.bb1
        resources.ApplyResources(Me.btnDisable, "btnDisable")
        Me.btnDisable.FlatAppearance.BorderSize = 0
        Me.btnDisable.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDisable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDisable.ForeColor = System.Drawing.Color.White
        Me.btnDisable.Name = "btnDisable"
        Me.btnDisable.UseVisualStyleBackColor = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.BackgroundImage = My.Resources.Resources.bac
        Me.TabPage8.Controls.Add(Me.Label279)
        Me.TabPage8.Controls.Add(Me.Label270)
        Me.TabPage8.Controls.Add(Me.Label269)
        Me.TabPage8.Controls.Add(Me.Label268)
        Me.TabPage8.Controls.Add(Me.Label267)
        Me.TabPage8.Controls.Add(Me.Label266)
        Me.TabPage8.Controls.Add(Me.Label265)
        Me.TabPage8.Controls.Add(Me.Label264)
        Me.TabPage8.Controls.Add(Me.Label263)
        Me.TabPage8.Controls.Add(Me.Label252)
        Me.TabPage8.Controls.Add(Me.TextBox11)
        Me.TabPage8.Controls.Add(Me.TextBox10)
        Me.TabPage8.Controls.Add(Me.TextBox9)
        Me.TabPage8.Controls.Add(Me.Label37)
        Me.TabPage8.Controls.Add(Me.Label247)
        Me.TabPage8.Controls.Add(Me.TextBox8)
        Me.TabPage8.Controls.Add(Me.TextBox7)
        Me.TabPage8.Controls.Add(Me.TextBox6)
        Me.TabPage8.Controls.Add(Me.TextBox5)
        Me.TabPage8.Controls.Add(Me.ComboBox1)
        Me.TabPage8.Controls.Add(Me.Button13)
        Me.TabPage8.Controls.Add(Me.Button12)
        Me.TabPage8.Controls.Add(Me.Label248)
        Me.TabPage8.Controls.Add(Me.TextBox4)
        Me.TabPage8.Controls.Add(Me.Label249)
        Me.TabPage8.Controls.Add(Me.TextBox3)
        Me.TabPage8.Controls.Add(Me.Label250)
        Me.TabPage8.Controls.Add(Me.TextBox2)
        Me.TabPage8.Controls.Add(Me.Label251)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        '
        'Label279
        '
        resources.ApplyResources(Me.Label279, "Label279")
        Me.Label279.Name = "Label279"
        '
        'Label270
        '
        resources.ApplyResources(Me.Label270, "Label270")
        Me.Label270.Name = "Label270"
        '
        'Label269
        '
        resources.ApplyResources(Me.Label269, "Label269")
        Me.Label269.Name = "Label269"
        '
        'Label268
        '
        resources.ApplyResources(Me.Label268, "Label268")
        Me.Label268.Name = "Label268"
        '
        'Label267
        '
        resources.ApplyResources(Me.Label267, "Label267")
        Me.Label267.Name = "Label267"
        '
        'Label266
        '
        resources.ApplyResources(Me.Label266, "Label266")
        Me.Label266.Name = "Label266"
        '
        'Label265
        '
        resources.ApplyResources(Me.Label265, "Label265")
        Me.Label265.Name = "Label265"
        '
        'Label264
        '
        resources.ApplyResources(Me.Label264, "Label264")
        Me.Label264.Name = "Label264"
        '
        'Label263
        '
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.Name = "Label263"
        '
        'Label252
        '
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.Name = "Label252"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.Color.Snow
        Me.Label37.Name = "Label37"
        '
        'Label247
        '
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.ForeColor = System.Drawing.Color.Snow
        Me.Label247.Name = "Label247"
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.UseSystemPasswordChar = True
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.UseSystemPasswordChar = True
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.UseSystemPasswordChar = True
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.UseSystemPasswordChar = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.BackgroundImage = My.Resources.Resources.bb1
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.BackgroundImage = My.Resources.Resources.bb1
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label248
        '
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.ForeColor = System.Drawing.Color.Snow
        Me.Label248.Name = "Label248"
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'Label249
        '
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.ForeColor = System.Drawing.Color.Snow
        Me.Label249.Name = "Label249"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'Label250
        '
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.BackColor = System.Drawing.Color.Transparent
        Me.Label250.ForeColor = System.Drawing.Color.Snow
        Me.Label250.Name = "Label250"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'Label251
        '
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.ForeColor = System.Drawing.Color.Snow
        Me.Label251.Name = "Label251"
        '
        'TabPage9
        '
        Me.TabPage9.BackgroundImage = My.Resources.Resources.bac
        Me.TabPage9.Controls.Add(Me.Button6)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = My.Resources.Resources.aaaaa
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "orange-alarm-icon-32.png")
        Me.ImageList3.Images.SetKeyName(1, "bb1.png")
        Me.ImageList3.Images.SetKeyName(2, "s.png")
        Me.ImageList3.Images.SetKeyName(3, "sp.png")
        Me.ImageList3.Images.SetKeyName(4, "stp.png")
        Me.ImageList3.Images.SetKeyName(5, "t.png")
        Me.ImageList3.Images.SetKeyName(6, "w.png")
        Me.ImageList3.Images.SetKeyName(7, "c.png")
        Me.ImageList3.Images.SetKeyName(8, "al.png")
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'contextMenuStrip3
        '
        Me.contextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.openFileToolStripMenuItem, Me.openLocationToolStripMenuItem1})
        Me.contextMenuStrip3.Name = "contextMenuStrip3"
        resources.ApplyResources(Me.contextMenuStrip3, "contextMenuStrip3")
        '
        'openFileToolStripMenuItem
        '
        Me.openFileToolStripMenuItem.Name = "openFileToolStripMenuItem"
        resources.ApplyResources(Me.openFileToolStripMenuItem, "openFileToolStripMenuItem")
        '
        'openLocationToolStripMenuItem1
        '
        Me.openLocationToolStripMenuItem1.Name = "openLocationToolStripMenuItem1"
        resources.ApplyResources(Me.openLocationToolStripMenuItem1, "openLocationToolStripMenuItem1")
        '
        'imageList1
        '
        Me.imageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        resources.ApplyResources(Me.imageList1, "imageList1")
        Me.imageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'contextMenuStrip1
        '
        Me.contextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.openToolStripMenuItem, Me.toolStripSeparator1, Me.deleteToolStripMenuItem, Me.deleteSelectedToolStripMenuItem, Me.deleteAllToolStripMenuItem, Me.toolStripSeparator2, Me.checkRecentDocumentsToolStripMenuItem, Me.toolStripSeparator3, Me.openLocationToolStripMenuItem})
        Me.contextMenuStrip1.Name = "contextMenuStrip1"
        resources.ApplyResources(Me.contextMenuStrip1, "contextMenuStrip1")
        '
        'openToolStripMenuItem
        '
        Me.openToolStripMenuItem.Name = "openToolStripMenuItem"
        resources.ApplyResources(Me.openToolStripMenuItem, "openToolStripMenuItem")
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        resources.ApplyResources(Me.toolStripSeparator1, "toolStripSeparator1")
        '
        'deleteToolStripMenuItem
        '
        Me.deleteToolStripMenuItem.Name = "deleteToolStripMenuItem"
        resources.ApplyResources(Me.deleteToolStripMenuItem, "deleteToolStripMenuItem")
        '
        'deleteSelectedToolStripMenuItem
        '
        Me.deleteSelectedToolStripMenuItem.Name = "deleteSelectedToolStripMenuItem"
        resources.ApplyResources(Me.deleteSelectedToolStripMenuItem, "deleteSelectedToolStripMenuItem")
        '
        'deleteAllToolStripMenuItem
        '
        Me.deleteAllToolStripMenuItem.Name = "deleteAllToolStripMenuItem"
        resources.ApplyResources(Me.deleteAllToolStripMenuItem, "deleteAllToolStripMenuItem")
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        resources.ApplyResources(Me.toolStripSeparator2, "toolStripSeparator2")
        '
        'checkRecentDocumentsToolStripMenuItem
        '
        Me.checkRecentDocumentsToolStripMenuItem.Name = "checkRecentDocumentsToolStripMenuItem"
        resources.ApplyResources(Me.checkRecentDocumentsToolStripMenuItem, "checkRecentDocumentsToolStripMenuItem")
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        resources.ApplyResources(Me.toolStripSeparator3, "toolStripSeparator3")
        '
        'openLocationToolStripMenuItem
        '
        Me.openLocationToolStripMenuItem.Name = "openLocationToolStripMenuItem"
        resources.ApplyResources(Me.openLocationToolStripMenuItem, "openLocationToolStripMenuItem")
        '
        'contextMenuStrip2
        '
        Me.contextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.deleteToolStripMenuItem1, Me.deleteSelectedToolStripMenuItem1, Me.deleteAllToolStripMenuItem1})
        Me.contextMenuStrip2.Name = "contextMenuStrip2"
        resources.ApplyResources(Me.contextMenuStrip2, "contextMenuStrip2")
        '
        'deleteToolStripMenuItem1
        '
        Me.deleteToolStripMenuItem1.Name = "deleteToolStripMenuItem1"
        resources.ApplyResources(Me.deleteToolStripMenuItem1, "deleteToolStripMenuItem1")
        '
        'deleteSelectedToolStripMenuItem1
        '
        Me.deleteSelectedToolStripMenuItem1.Name = "deleteSelectedToolStripMenuItem1"
        resources.ApplyResources(Me.deleteSelectedToolStripMenuItem1, "deleteSelectedToolStripMenuItem1")
        '
        'deleteAllToolStripMenuItem1
        '
        Me.deleteAllToolStripMenuItem1.Name = "deleteAllToolStripMenuItem1"
        resources.ApplyResources(Me.deleteAllToolStripMenuItem1, "deleteAllToolStripMenuItem1")
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'ofdBrowse
        '
        Me.ofdBrowse.FileName = "ofdBrowse"
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.Color.Transparent
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAP})
        Me.MainMenu1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        resources.ApplyResources(Me.MainMenu1, "MainMenu1")
        Me.MainMenu1.Name = "MainMenu1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        resources.ApplyResources(Me.mnuFile, "mnuFile")
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        resources.ApplyResources(Me.mnuExit, "mnuExit")
        '
        'mnuAP
        '
        Me.mnuAP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSavePre, Me.mnuLoadPre})
        Me.mnuAP.Name = "mnuAP"
        resources.ApplyResources(Me.mnuAP, "mnuAP")
        '
        'mnuSavePre
        '
        resources.ApplyResources(Me.mnuSavePre, "mnuSavePre")
        Me.mnuSavePre.Name = "mnuSavePre"
        '
        'mnuLoadPre
        '
        Me.mnuLoadPre.Name = "mnuLoadPre"
        resources.ApplyResources(Me.mnuLoadPre, "mnuLoadPre")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "004.ico")
        Me.ImageList2.Images.SetKeyName(1, "005.ico")
        '
        'Form2
        '
        Me.AllowDrop = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bac
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "Form2"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.contextMenuStrip3.ResumeLayout(False)
        Me.contextMenuStrip1.ResumeLayout(False)
        Me.contextMenuStrip2.ResumeLayout(False)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

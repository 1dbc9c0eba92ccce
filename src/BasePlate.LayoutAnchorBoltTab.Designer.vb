Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        'sStiffenerThickness2
        '
        Me.sStiffenerThickness2.Size = New System.Drawing.Size(135, 24)
        Me.sStiffenerThickness2.TabIndex = 43
        Me.sStiffenerThickness2.Text = "ضخامت ورق سخت کننده"
        Me.sStiffenerThickness2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStiffenerHeight2
        '
        Me.sStiffenerHeight2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStiffenerHeight2.ForeColor = System.Drawing.Color.Black
        Me.sStiffenerHeight2.Location = New System.Drawing.Point(150, 61)
        Me.sStiffenerHeight2.Name = "sStiffenerHeight2"
        Me.sStiffenerHeight2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStiffenerHeight2.Size = New System.Drawing.Size(135, 24)
        Me.sStiffenerHeight2.TabIndex = 42
        Me.sStiffenerHeight2.Text = "ارتفاع ورق سخت کننده"
        Me.sStiffenerHeight2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStiffenerWidth2
        '
        Me.sStiffenerWidth2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStiffenerWidth2.ForeColor = System.Drawing.Color.Black
        Me.sStiffenerWidth2.Location = New System.Drawing.Point(150, 36)
        Me.sStiffenerWidth2.Name = "sStiffenerWidth2"
        Me.sStiffenerWidth2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStiffenerWidth2.Size = New System.Drawing.Size(135, 24)
        Me.sStiffenerWidth2.TabIndex = 41
        Me.sStiffenerWidth2.Text = "عرض ورق سخت کننده"
        Me.sStiffenerWidth2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sChamferHeight2
        '
        Me.sChamferHeight2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sChamferHeight2.ForeColor = System.Drawing.Color.Black
        Me.sChamferHeight2.Location = New System.Drawing.Point(150, 136)
        Me.sChamferHeight2.Name = "sChamferHeight2"
        Me.sChamferHeight2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sChamferHeight2.Size = New System.Drawing.Size(135, 24)
        Me.sChamferHeight2.TabIndex = 40
        Me.sChamferHeight2.Text = "ارتفاع پخي گوشه"
        Me.sChamferHeight2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sChamferWidth2
        '
        Me.sChamferWidth2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sChamferWidth2.ForeColor = System.Drawing.Color.Black
        Me.sChamferWidth2.Location = New System.Drawing.Point(150, 112)
        Me.sChamferWidth2.Name = "sChamferWidth2"
        Me.sChamferWidth2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sChamferWidth2.Size = New System.Drawing.Size(135, 22)
        Me.sChamferWidth2.TabIndex = 39
        Me.sChamferWidth2.Text = "عرض پخي گوشه"
        Me.sChamferWidth2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h1s3b_NumericUpDown
        '
        Me.h1s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.h1s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h1s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.h1s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.h1s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.h1s3b_NumericUpDown.Location = New System.Drawing.Point(10, 137)
        Me.h1s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.h1s3b_NumericUpDown.Name = "h1s3b_NumericUpDown"
        Me.h1s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h1s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.h1s3b_NumericUpDown.TabIndex = 21
        Me.h1s3b_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'b1s3b_NumericUpDown
        '
        Me.b1s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.b1s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b1s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b1s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.b1s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.b1s3b_NumericUpDown.Location = New System.Drawing.Point(10, 112)
        Me.b1s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.b1s3b_NumericUpDown.Name = "b1s3b_NumericUpDown"
        Me.b1s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b1s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.b1s3b_NumericUpDown.TabIndex = 20
        Me.b1s3b_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'hp1s3b_NumericUpDown
        '
        Me.hp1s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.hp1s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hp1s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hp1s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.hp1s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hp1s3b_NumericUpDown.Location = New System.Drawing.Point(10, 62)
        Me.hp1s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hp1s3b_NumericUpDown.Name = "hp1s3b_NumericUpDown"
        Me.hp1s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hp1s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.hp1s3b_NumericUpDown.TabIndex = 19
        Me.hp1s3b_NumericUpDown.Value = New Decimal(New Integer() {190, 0, 0, 0})
        '
        'bp1s3b_NumericUpDown
        '
        Me.bp1s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.bp1s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bp1s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bp1s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.bp1s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bp1s3b_NumericUpDown.Location = New System.Drawing.Point(10, 37)
        Me.bp1s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bp1s3b_NumericUpDown.Name = "bp1s3b_NumericUpDown"
        Me.bp1s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bp1s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.bp1s3b_NumericUpDown.TabIndex = 18
        Me.bp1s3b_NumericUpDown.Value = New Decimal(New Integer() {140, 0, 0, 0})
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Weight3)
        Me.GroupBox48.Controls.Add(Me.Weight332)
        Me.GroupBox48.Controls.Add(Me.Weight312)
        Me.GroupBox48.Location = New System.Drawing.Point(320, 180)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox48.Size = New System.Drawing.Size(290, 68)
        Me.GroupBox48.TabIndex = 85
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Visible = False
        '
        'Weight3
        '
        Me.Weight3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Weight3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight3.ForeColor = System.Drawing.Color.Navy
        Me.Weight3.Location = New System.Drawing.Point(36, 10)
        Me.Weight3.Name = "Weight3"
        Me.Weight3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight3.Size = New System.Drawing.Size(75, 20)
        Me.Weight3.TabIndex = 55
        Me.Weight3.Text = "100.00 Kg"
        Me.Weight3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight332
        '
        Me.Weight332.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight332.ForeColor = System.Drawing.Color.Black
        Me.Weight332.Location = New System.Drawing.Point(110, 9)
        Me.Weight332.Name = "Weight332"
        Me.Weight332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight332.Size = New System.Drawing.Size(175, 20)
        Me.Weight332.TabIndex = 56
        Me.Weight332.Text = "وزن سخت کننده فرعی"
        Me.Weight332.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Weight312
        '
        Me.Weight312.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight312.ForeColor = System.Drawing.Color.Navy
        Me.Weight312.Location = New System.Drawing.Point(7, 10)
        Me.Weight312.Name = "Weight312"
        Me.Weight312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight312.Size = New System.Drawing.Size(36, 20)
        Me.Weight312.TabIndex = 54
        Me.Weight312.Text = "W ="
        Me.Weight312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPageE
        '
        Me.TabPageE.Controls.Add(Me.HolePictureBox)
        Me.TabPageE.Controls.Add(Me.yAncerBoltHoleButton)
        Me.TabPageE.Controls.Add(Me.AncerBoltGroupBox)
        Me.TabPageE.Controls.Add(Me.AncerBoltTypeGroupBox)
        Me.TabPageE.Controls.Add(Me.GroupBox28)
        Me.TabPageE.Controls.Add(Me.xAncerBoltHoleButton)
        Me.TabPageE.Controls.Add(Me.xAncerBoltButton)
        Me.TabPageE.Controls.Add(Me.yAncerBoltButton)
        Me.TabPageE.Controls.Add(Me.GroupBox32)
        Me.TabPageE.Controls.Add(Me.xHoleGroupBox1)
        Me.TabPageE.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPageE.Location = New System.Drawing.Point(4, 40)
        Me.TabPageE.Name = "TabPageE"
        Me.TabPageE.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageE.Size = New System.Drawing.Size(650, 280)
        Me.TabPageE.TabIndex = 10
        Me.TabPageE.Text = " ميلگردهاي مهاري"
        Me.TabPageE.UseVisualStyleBackColor = True
        '
        'HolePictureBox
        '
        Me.HolePictureBox.BackColor = System.Drawing.Color.AliceBlue
        Me.HolePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HolePictureBox.Cursor = System.Windows.Forms.Cursors.Cross
        Me.HolePictureBox.Location = New System.Drawing.Point(299, 6)
        Me.HolePictureBox.Name = "HolePictureBox"
        Me.HolePictureBox.Size = New System.Drawing.Size(345, 268)
        Me.HolePictureBox.TabIndex = 16
        Me.HolePictureBox.TabStop = False
        Me.HolePictureBox.WaitOnLoad = True
        '
        'yAncerBoltHoleButton
        '
        Me.yAncerBoltHoleButton.BackColor = System.Drawing.Color.LightYellow
        Me.yAncerBoltHoleButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yAncerBoltHoleButton.Location = New System.Drawing.Point(2, 228)
        Me.yAncerBoltHoleButton.Name = "yAncerBoltHoleButton"
        Me.yAncerBoltHoleButton.Size = New System.Drawing.Size(292, 23)
        Me.yAncerBoltHoleButton.TabIndex = 92
        Me.yAncerBoltHoleButton.Text = "فواصل ردیفهای قائم در میلگردهای مهاری"
        Me.yAncerBoltHoleButton.UseVisualStyleBackColor = False
        Me.yAncerBoltHoleButton.Visible = False
        '
        'AncerBoltGroupBox
        '
        Me.AncerBoltGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.AncerBoltGroupBox.Controls.Add(Me.dTorNumericUpDown)
        Me.AncerBoltGroupBox.Controls.Add(Me.lnTorLable)
        Me.AncerBoltGroupBox.Controls.Add(Me.ln_NumericUpDown)
        Me.AncerBoltGroupBox.Controls.Add(Me.dTorLable)
        Me.AncerBoltGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AncerBoltGroupBox.Location = New System.Drawing.Point(327, 13)
        Me.AncerBoltGroupBox.Name = "AncerBoltGroupBox"
        Me.AncerBoltGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AncerBoltGroupBox.Size = New System.Drawing.Size(290, 68)
        Me.AncerBoltGroupBox.TabIndex = 77
        Me.AncerBoltGroupBox.TabStop = False
        Me.AncerBoltGroupBox.Visible = False
        '
        'dTorNumericUpDown
        '
        Me.dTorNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.dTorNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dTorNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dTorNumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.dTorNumericUpDown.Location = New System.Drawing.Point(10, 13)
        Me.dTorNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.dTorNumericUpDown.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.dTorNumericUpDown.Name = "dTorNumericUpDown"
        Me.dTorNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dTorNumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.dTorNumericUpDown.TabIndex = 51
        Me.dTorNumericUpDown.Value = New Decimal(New Integer() {28, 0, 0, 0})
        '
        'lnTorLable
        '
        Me.lnTorLable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnTorLable.ForeColor = System.Drawing.Color.Black
        Me.lnTorLable.Location = New System.Drawing.Point(76, 38)
        Me.lnTorLable.Name = "lnTorLable"
        Me.lnTorLable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lnTorLable.Size = New System.Drawing.Size(209, 22)
        Me.lnTorLable.TabIndex = 50
        Me.lnTorLable.Text = "طول ناحیه دنده شده"
        Me.lnTorLable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ln_NumericUpDown
        '
        Me.ln_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.ln_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ln_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ln_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.ln_NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.ln_NumericUpDown.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.ln_NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ln_NumericUpDown.Name = "ln_NumericUpDown"
        Me.ln_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ln_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.ln_NumericUpDown.TabIndex = 49
        Me.ln_NumericUpDown.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'dTorLable
        '
        Me.dTorLable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dTorLable.ForeColor = System.Drawing.Color.Black
        Me.dTorLable.Location = New System.Drawing.Point(76, 13)
        Me.dTorLable.Name = "dTorLable"
        Me.dTorLable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dTorLable.Size = New System.Drawing.Size(209, 22)
        Me.dTorLable.TabIndex = 48
        Me.dTorLable.Text = "قطرميلگردهاي مهاري"
        Me.dTorLable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AncerBoltTypeGroupBox
        '
        Me.AncerBoltTypeGroupBox.Controls.Add(Me.AncerType3)
        Me.AncerBoltTypeGroupBox.Controls.Add(Me.AncerType2)
        Me.AncerBoltTypeGroupBox.Controls.Add(Me.AncerType1)
        Me.AncerBoltTypeGroupBox.Location = New System.Drawing.Point(327, 77)
        Me.AncerBoltTypeGroupBox.Name = "AncerBoltTypeGroupBox"
        Me.AncerBoltTypeGroupBox.Size = New System.Drawing.Size(290, 83)
        Me.AncerBoltTypeGroupBox.TabIndex = 83
        Me.AncerBoltTypeGroupBox.TabStop = False
        Me.AncerBoltTypeGroupBox.Visible = False
        '
        'AncerType3
        '
        Me.AncerType3.Checked = True
        Me.AncerType3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AncerType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.AncerType3.ForeColor = System.Drawing.Color.Black
        Me.AncerType3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AncerType3.Location = New System.Drawing.Point(7, 57)
        Me.AncerType3.Name = "AncerType3"
        Me.AncerType3.Size = New System.Drawing.Size(273, 17)
        Me.AncerType3.TabIndex = 2
        Me.AncerType3.TabStop = True
        Me.AncerType3.Text = "میل مهار بازاویه خم 90 درجه"
        Me.AncerType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AncerType3.UseVisualStyleBackColor = True
        '
        'AncerType2
        '
        Me.AncerType2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AncerType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.AncerType2.ForeColor = System.Drawing.Color.Black
        Me.AncerType2.Location = New System.Drawing.Point(7, 37)
        Me.AncerType2.Name = "AncerType2"
        Me.AncerType2.Size = New System.Drawing.Size(273, 17)
        Me.AncerType2.TabIndex = 1
        Me.AncerType2.Text = "میل مهار بازاویه خم 180 درجه"
        Me.AncerType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AncerType2.UseVisualStyleBackColor = True
        '
        'AncerType1
        '
        Me.AncerType1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AncerType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.AncerType1.ForeColor = System.Drawing.Color.Black
        Me.AncerType1.Location = New System.Drawing.Point(7, 15)
        Me.AncerType1.Name = "AncerType1"
        Me.AncerType1.Size = New System.Drawing.Size(273, 17)
        Me.AncerType1.TabIndex = 0
        Me.AncerType1.Text = "میل مهار مستقیم"
        Me.AncerType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AncerType1.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Location = New System.Drawing.Point(327, 156)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(290, 109)
        Me.GroupBox28.TabIndex = 84
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Visible = False
        '
        'xAncerBoltHoleButton
        '
        Me.xAncerBoltHoleButton.BackColor = System.Drawing.Color.LightYellow
        Me.xAncerBoltHoleButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.xAncerBoltHoleButton.Location = New System.Drawing.Point(2, 228)
        Me.xAncerBoltHoleButton.Name = "xAncerBoltHoleButton"
        Me.xAncerBoltHoleButton.Size = New System.Drawing.Size(292, 23)
        Me.xAncerBoltHoleButton.TabIndex = 90
        Me.xAncerBoltHoleButton.Text = " فواصل ردیفهای افقی در میلگردهای مهاری"
        Me.xAncerBoltHoleButton.UseVisualStyleBackColor = False
        '
        'xAncerBoltButton
        '
        Me.xAncerBoltButton.BackColor = System.Drawing.Color.LightYellow
        Me.xAncerBoltButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.xAncerBoltButton.Location = New System.Drawing.Point(2, 252)
        Me.xAncerBoltButton.Name = "xAncerBoltButton"
        Me.xAncerBoltButton.Size = New System.Drawing.Size(292, 23)
        Me.xAncerBoltButton.TabIndex = 81
        Me.xAncerBoltButton.Text = "تعیین اندازه وفرم میلگردهای مهاری"
        Me.xAncerBoltButton.UseVisualStyleBackColor = False
        '
        'yAncerBoltButton
        '
        Me.yAncerBoltButton.BackColor = System.Drawing.Color.LightYellow
        Me.yAncerBoltButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yAncerBoltButton.Location = New System.Drawing.Point(2, 252)
        Me.yAncerBoltButton.Name = "yAncerBoltButton"
        Me.yAncerBoltButton.Size = New System.Drawing.Size(292, 23)
        Me.yAncerBoltButton.TabIndex = 93
        Me.yAncerBoltButton.Text = "محل استقرار میل مهارها"
        Me.yAncerBoltButton.UseVisualStyleBackColor = False
        Me.yAncerBoltButton.Visible = False
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox32.Controls.Add(Me.Panel3)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox32.Size = New System.Drawing.Size(290, 228)
        Me.GroupBox32.TabIndex = 91
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Visible = False
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.xHoleCheckBox)
        Me.Panel3.Controls.Add(Me.nYholeCheckedPicture)
        Me.Panel3.Controls.Add(Me.yDistBoltLeft)
        Me.Panel3.Controls.Add(Me.dyT_NumericUpDown)
        Me.Panel3.Controls.Add(Me.GroupBox36)
        Me.Panel3.Controls.Add(Me.dyTB_NumericUpDown)
        Me.Panel3.Controls.Add(Me.dyB_NumericUpDown)
        Me.Panel3.Controls.Add(Me.nYholeNumericUpDown)
        Me.Panel3.Controls.Add(Me.yDistDupleBolt)
        Me.Panel3.Controls.Add(Me.yDistBoltRight)
        Me.Panel3.Controls.Add(Me.yNholeLabel)
        Me.Panel3.Location = New System.Drawing.Point(8, 11)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel3.Size = New System.Drawing.Size(276, 215)
        Me.Panel3.TabIndex = 92
        '
        'xHoleCheckBox
        '
        Me.xHoleCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.xHoleCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xHoleCheckBox.ForeColor = System.Drawing.Color.Black
        Me.xHoleCheckBox.Location = New System.Drawing.Point(30, 191)
        Me.xHoleCheckBox.Name = "xHoleCheckBox"
        Me.xHoleCheckBox.Size = New System.Drawing.Size(222, 17)
        Me.xHoleCheckBox.TabIndex = 96
        Me.xHoleCheckBox.Text = "ردیف های افقی انتهایی بصورت  دوبل"
        Me.xHoleCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.xHoleCheckBox.UseVisualStyleBackColor = True
        '
        'nYholeCheckedPicture
        '
        Me.nYholeCheckedPicture.Location = New System.Drawing.Point(70, 5)
        Me.nYholeCheckedPicture.Name = "nYholeCheckedPicture"
        Me.nYholeCheckedPicture.Size = New System.Drawing.Size(16, 16)
        Me.nYholeCheckedPicture.TabIndex = 94
        Me.nYholeCheckedPicture.TabStop = False
        '
        'yDistBoltLeft
        '
        Me.yDistBoltLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yDistBoltLeft.ForeColor = System.Drawing.Color.Black
        Me.yDistBoltLeft.Location = New System.Drawing.Point(91, 26)
        Me.yDistBoltLeft.Name = "yDistBoltLeft"
        Me.yDistBoltLeft.Size = New System.Drawing.Size(184, 22)
        Me.yDistBoltLeft.TabIndex = 62
        Me.yDistBoltLeft.Text = "فاصله مرکزبولت تالبه بالا"
        Me.yDistBoltLeft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dyT_NumericUpDown
        '
        Me.dyT_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.dyT_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dyT_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dyT_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.dyT_NumericUpDown.Location = New System.Drawing.Point(2, 27)
        Me.dyT_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.dyT_NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.dyT_NumericUpDown.Name = "dyT_NumericUpDown"
        Me.dyT_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dyT_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.dyT_NumericUpDown.TabIndex = 73
        Me.dyT_NumericUpDown.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Panel5)
        Me.GroupBox36.Location = New System.Drawing.Point(1, 44)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(272, 90)
        Me.GroupBox36.TabIndex = 77
        Me.GroupBox36.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.Controls.Add(Me.Y0304NumericUpDown)
        Me.Panel5.Controls.Add(Me.Y0203NumericUpDown)
        Me.Panel5.Controls.Add(Me.Y0102NumericUpDown)
        Me.Panel5.Controls.Add(Me.Y0405NumericUpDown)
        Me.Panel5.Controls.Add(Me.yDist45)
        Me.Panel5.Controls.Add(Me.yDist34)
        Me.Panel5.Controls.Add(Me.yDist23)
        Me.Panel5.Controls.Add(Me.yDist12)
        Me.Panel5.Location = New System.Drawing.Point(8, 11)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(260, 74)
        Me.Panel5.TabIndex = 0
        '
        'Y0304NumericUpDown
        '
        Me.Y0304NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.Y0304NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Y0304NumericUpDown.Enabled = False
        Me.Y0304NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Y0304NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.Y0304NumericUpDown.Location = New System.Drawing.Point(2, 52)
        Me.Y0304NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.Y0304NumericUpDown.Name = "Y0304NumericUpDown"
        Me.Y0304NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y0304NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.Y0304NumericUpDown.TabIndex = 75
        Me.Y0304NumericUpDown.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'Y0203NumericUpDown
        '
        Me.Y0203NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.Y0203NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Y0203NumericUpDown.Enabled = False
        Me.Y0203NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Y0203NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.Y0203NumericUpDown.Location = New System.Drawing.Point(2, 27)
        Me.Y0203NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.Y0203NumericUpDown.Name = "Y0203NumericUpDown"
        Me.Y0203NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y0203NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.Y0203NumericUpDown.TabIndex = 74
        Me.Y0203NumericUpDown.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'Y0102NumericUpDown
        '
        Me.Y0102NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.Y0102NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Y0102NumericUpDown.Enabled = False
        Me.Y0102NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Y0102NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.Y0102NumericUpDown.Location = New System.Drawing.Point(2, 2)
        Me.Y0102NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.Y0102NumericUpDown.Name = "Y0102NumericUpDown"
        Me.Y0102NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y0102NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.Y0102NumericUpDown.TabIndex = 73
        Me.Y0102NumericUpDown.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'Y0405NumericUpDown
        '
        Me.Y0405NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.Y0405NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Y0405NumericUpDown.Enabled = False
        Me.Y0405NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Y0405NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.Y0405NumericUpDown.Location = New System.Drawing.Point(2, 77)
        Me.Y0405NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.Y0405NumericUpDown.Name = "Y0405NumericUpDown"
        Me.Y0405NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y0405NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.Y0405NumericUpDown.TabIndex = 76
        '
        'yDist45
        '
        Me.yDist45.Enabled = False
        Me.yDist45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yDist45.ForeColor = System.Drawing.Color.Black
        Me.yDist45.Location = New System.Drawing.Point(67, 77)
        Me.yDist45.Name = "yDist45"
        Me.yDist45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yDist45.Size = New System.Drawing.Size(175, 22)
        Me.yDist45.TabIndex = 84
        Me.yDist45.Text = "فاصله ردیف 4 با 5"
        Me.yDist45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yDist34
        '
        Me.yDist34.Enabled = False
        Me.yDist34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yDist34.ForeColor = System.Drawing.Color.Black
        Me.yDist34.Location = New System.Drawing.Point(67, 52)
        Me.yDist34.Name = "yDist34"
        Me.yDist34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yDist34.Size = New System.Drawing.Size(175, 22)
        Me.yDist34.TabIndex = 83
        Me.yDist34.Text = "فاصله ردیف 3 با 4"
        Me.yDist34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yDist23
        '
        Me.yDist23.Enabled = False
        Me.yDist23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yDist23.ForeColor = System.Drawing.Color.Black
        Me.yDist23.Location = New System.Drawing.Point(67, 27)
        Me.yDist23.Name = "yDist23"
        Me.yDist23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yDist23.Size = New System.Drawing.Size(175, 22)
        Me.yDist23.TabIndex = 82
        Me.yDist23.Text = "فاصله ردیف 2 با 3"
        Me.yDist23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yDist12
        '
        Me.yDist12.Enabled = False
        Me.yDist12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yDist12.ForeColor = System.Drawing.Color.Black
        Me.yDist12.Location = New System.Drawing.Point(67, 2)
        Me.yDist12.Name = "yDist12"
        Me.yDist12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yDist12.Size = New System.Drawing.Size(175, 22)
        Me.yDist12.TabIndex = 81
        Me.yDist12.Text = "فاصله ردیف 1 با 2"
        Me.yDist12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dyTB_NumericUpDown
        '
        Me.dyTB_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.dyTB_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dyTB_NumericUpDown.Enabled = False
        Me.dyTB_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dyTB_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.dyTB_NumericUpDown.Location = New System.Drawing.Point(2, 162)
        Me.dyTB_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.dyTB_NumericUpDown.Name = "dyTB_NumericUpDown"
        Me.dyTB_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dyTB_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.dyTB_NumericUpDown.TabIndex = 75
        Me.dyTB_NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'dyB_NumericUpDown
        '
        Me.dyB_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.dyB_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dyB_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dyB_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.dyB_NumericUpDown.Location = New System.Drawing.Point(2, 137)
        Me.dyB_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.dyB_NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.dyB_NumericUpDown.Name = "dyB_NumericUpDown"
        Me.dyB_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dyB_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.dyB_NumericUpDown.TabIndex = 74
        Me.dyB_NumericUpDown.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'nYholeNumericUpDown
        '
        Me.nYholeNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.nYholeNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nYholeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.nYholeNumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.nYholeNumericUpDown.Location = New System.Drawing.Point(2, 2)
        Me.nYholeNumericUpDown.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nYholeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nYholeNumericUpDown.Name = "nYholeNumericUpDown"
        Me.nYholeNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nYholeNumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.nYholeNumericUpDown.TabIndex = 72
        Me.nYholeNumericUpDown.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'yDistDupleBolt
        '
        Me.yDistDupleBolt.Enabled = False
        Me.yDistDupleBolt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yDistDupleBolt.ForeColor = System.Drawing.Color.Black
        Me.yDistDupleBolt.Location = New System.Drawing.Point(67, 162)
        Me.yDistDupleBolt.Name = "yDistDupleBolt"
        Me.yDistDupleBolt.Size = New System.Drawing.Size(208, 22)
        Me.yDistDupleBolt.TabIndex = 69
        Me.yDistDupleBolt.Text = "فاصله ردیف دوبل بالا و پايين"
        Me.yDistDupleBolt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yDistBoltRight
        '
        Me.yDistBoltRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yDistBoltRight.ForeColor = System.Drawing.Color.Black
        Me.yDistBoltRight.Location = New System.Drawing.Point(67, 137)
        Me.yDistBoltRight.Name = "yDistBoltRight"
        Me.yDistBoltRight.Size = New System.Drawing.Size(208, 22)
        Me.yDistBoltRight.TabIndex = 63
        Me.yDistBoltRight.Text = "فاصله مرکزبولت تالبه پايين"
        Me.yDistBoltRight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yNholeLabel
        '
        Me.yNholeLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yNholeLabel.ForeColor = System.Drawing.Color.Black
        Me.yNholeLabel.Location = New System.Drawing.Point(91, 2)
        Me.yNholeLabel.Name = "yNholeLabel"
        Me.yNholeLabel.Size = New System.Drawing.Size(184, 22)
        Me.yNholeLabel.TabIndex = 59
        Me.yNholeLabel.Text = "تعدادرديف افقي ميلگردها"
        Me.yNholeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'xHoleGroupBox1
        '
        Me.xHoleGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.xHoleGroupBox1.Controls.Add(Me.Panel2)
        Me.xHoleGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.xHoleGroupBox1.Location = New System.Drawing.Point(3, -1)
        Me.xHoleGroupBox1.Name = "xHoleGroupBox1"
        Me.xHoleGroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.xHoleGroupBox1.Size = New System.Drawing.Size(290, 227)
        Me.xHoleGroupBox1.TabIndex = 15
        Me.xHoleGroupBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.yHoleCheckBox)
        Me.Panel2.Controls.Add(Me.nXholeCheckedPicture)
        Me.Panel2.Controls.Add(Me.xDistBoltLeft)
        Me.Panel2.Controls.Add(Me.dxL_NumericUpDown)
        Me.Panel2.Controls.Add(Me.GroupBox33)
        Me.Panel2.Controls.Add(Me.xDistDupleBolt)
        Me.Panel2.Controls.Add(Me.dxLR_NumericUpDown)
        Me.Panel2.Controls.Add(Me.nXholeNumericUpDown)
        Me.Panel2.Controls.Add(Me.xDistBoltRight)
        Me.Panel2.Controls.Add(Me.xNholeLabel)
        Me.Panel2.Controls.Add(Me.dxR_NumericUpDown)
        Me.Panel2.Location = New System.Drawing.Point(8, 11)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel2.Size = New System.Drawing.Size(276, 215)
        Me.Panel2.TabIndex = 92
        '
        'yHoleCheckBox
        '
        Me.yHoleCheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yHoleCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.yHoleCheckBox.ForeColor = System.Drawing.Color.Black
        Me.yHoleCheckBox.Location = New System.Drawing.Point(30, 190)
        Me.yHoleCheckBox.Name = "yHoleCheckBox"
        Me.yHoleCheckBox.Size = New System.Drawing.Size(222, 17)
        Me.yHoleCheckBox.TabIndex = 97
        Me.yHoleCheckBox.Text = "ردیف های  قائم  انتهایی بصورت  دوبل"
        Me.yHoleCheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.yHoleCheckBox.UseVisualStyleBackColor = True
        '
        'nXholeCheckedPicture
        '
        Me.nXholeCheckedPicture.Location = New System.Drawing.Point(70, 4)
        Me.nXholeCheckedPicture.Name = "nXholeCheckedPicture"
        Me.nXholeCheckedPicture.Size = New System.Drawing.Size(16, 16)
        Me.nXholeCheckedPicture.TabIndex = 93
        Me.nXholeCheckedPicture.TabStop = False
        '
        'xDistBoltLeft
        '
        Me.xDistBoltLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xDistBoltLeft.ForeColor = System.Drawing.Color.Black
        Me.xDistBoltLeft.Location = New System.Drawing.Point(91, 25)
        Me.xDistBoltLeft.Name = "xDistBoltLeft"
        Me.xDistBoltLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xDistBoltLeft.Size = New System.Drawing.Size(184, 22)
        Me.xDistBoltLeft.TabIndex = 58
        Me.xDistBoltLeft.Text = "فاصله مرکزبولت تالبه چپ"
        Me.xDistBoltLeft.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dxL_NumericUpDown
        '
        Me.dxL_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.dxL_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dxL_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dxL_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.dxL_NumericUpDown.Location = New System.Drawing.Point(2, 26)
        Me.dxL_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.dxL_NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.dxL_NumericUpDown.Name = "dxL_NumericUpDown"
        Me.dxL_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dxL_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.dxL_NumericUpDown.TabIndex = 54
        Me.dxL_NumericUpDown.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Panel4)
        Me.GroupBox33.Location = New System.Drawing.Point(1, 44)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(272, 89)
        Me.GroupBox33.TabIndex = 71
        Me.GroupBox33.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.X0405NumericUpDown)
        Me.Panel4.Controls.Add(Me.xDist45)
        Me.Panel4.Controls.Add(Me.X0304NumericUpDown)
        Me.Panel4.Controls.Add(Me.xDist34)
        Me.Panel4.Controls.Add(Me.X0203NumericUpDown)
        Me.Panel4.Controls.Add(Me.xDist23)
        Me.Panel4.Controls.Add(Me.X0102NumericUpDown)
        Me.Panel4.Controls.Add(Me.xDist12)
        Me.Panel4.Location = New System.Drawing.Point(8, 10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(260, 74)
        Me.Panel4.TabIndex = 0
        '
        'X0405NumericUpDown
        '
        Me.X0405NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.X0405NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.X0405NumericUpDown.Enabled = False
        Me.X0405NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.X0405NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.X0405NumericUpDown.Location = New System.Drawing.Point(2, 77)
        Me.X0405NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.X0405NumericUpDown.Name = "X0405NumericUpDown"
        Me.X0405NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X0405NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.X0405NumericUpDown.TabIndex = 76
        '
        'xDist45
        '
        Me.xDist45.Enabled = False
        Me.xDist45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xDist45.ForeColor = System.Drawing.Color.Black
        Me.xDist45.Location = New System.Drawing.Point(67, 77)
        Me.xDist45.Name = "xDist45"
        Me.xDist45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xDist45.Size = New System.Drawing.Size(175, 22)
        Me.xDist45.TabIndex = 80
        Me.xDist45.Text = "فاصله ردیف 4 با 5"
        Me.xDist45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'X0304NumericUpDown
        '
        Me.X0304NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.X0304NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.X0304NumericUpDown.Enabled = False
        Me.X0304NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.X0304NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.X0304NumericUpDown.Location = New System.Drawing.Point(2, 52)
        Me.X0304NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.X0304NumericUpDown.Name = "X0304NumericUpDown"
        Me.X0304NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X0304NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.X0304NumericUpDown.TabIndex = 75
        Me.X0304NumericUpDown.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'xDist34
        '
        Me.xDist34.Enabled = False
    End Sub

End Class

Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'mStiffenerRight
        '
        Me.mStiffenerRight.Name = "mStiffenerRight"
        Me.mStiffenerRight.Size = New System.Drawing.Size(45, 24)
        Me.mStiffenerRight.TabIndex = 50
        Me.mStiffenerRight.Text = "راست"
        Me.mStiffenerRight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mStiffenerLeft
        '
        Me.mStiffenerLeft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mStiffenerLeft.ForeColor = System.Drawing.Color.Maroon
        Me.mStiffenerLeft.Location = New System.Drawing.Point(20, 13)
        Me.mStiffenerLeft.Name = "mStiffenerLeft"
        Me.mStiffenerLeft.Size = New System.Drawing.Size(45, 24)
        Me.mStiffenerLeft.TabIndex = 49
        Me.mStiffenerLeft.Text = "چپ"
        Me.mStiffenerLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mStiffenerThickness
        '
        Me.mStiffenerThickness.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mStiffenerThickness.ForeColor = System.Drawing.Color.Black
        Me.mStiffenerThickness.Location = New System.Drawing.Point(150, 86)
        Me.mStiffenerThickness.Name = "mStiffenerThickness"
        Me.mStiffenerThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mStiffenerThickness.Size = New System.Drawing.Size(135, 24)
        Me.mStiffenerThickness.TabIndex = 48
        Me.mStiffenerThickness.Text = "ضخامت ورق سخت کننده"
        Me.mStiffenerThickness.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mStiffenerHeight
        '
        Me.mStiffenerHeight.AccessibleDescription = ""
        Me.mStiffenerHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mStiffenerHeight.ForeColor = System.Drawing.Color.Black
        Me.mStiffenerHeight.Location = New System.Drawing.Point(150, 62)
        Me.mStiffenerHeight.Name = "mStiffenerHeight"
        Me.mStiffenerHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mStiffenerHeight.Size = New System.Drawing.Size(135, 22)
        Me.mStiffenerHeight.TabIndex = 47
        Me.mStiffenerHeight.Text = "ارتفاع ورق سخت کننده"
        Me.mStiffenerHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mStiffenerWidth
        '
        Me.mStiffenerWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mStiffenerWidth.ForeColor = System.Drawing.Color.Black
        Me.mStiffenerWidth.Location = New System.Drawing.Point(150, 37)
        Me.mStiffenerWidth.Name = "mStiffenerWidth"
        Me.mStiffenerWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mStiffenerWidth.Size = New System.Drawing.Size(135, 22)
        Me.mStiffenerWidth.TabIndex = 46
        Me.mStiffenerWidth.Text = "عرض ورق سخت کننده"
        Me.mStiffenerWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mChamferHeight
        '
        Me.mChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.mChamferHeight.Location = New System.Drawing.Point(150, 137)
        Me.mChamferHeight.Name = "mChamferHeight"
        Me.mChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mChamferHeight.Size = New System.Drawing.Size(135, 22)
        Me.mChamferHeight.TabIndex = 45
        Me.mChamferHeight.Text = "ارتفاع پخي گوشه"
        Me.mChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mChamferWidth
        '
        Me.mChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.mChamferWidth.Location = New System.Drawing.Point(150, 112)
        Me.mChamferWidth.Name = "mChamferWidth"
        Me.mChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mChamferWidth.Size = New System.Drawing.Size(135, 22)
        Me.mChamferWidth.TabIndex = 44
        Me.mChamferWidth.Text = "عرض پخي گوشه"
        Me.mChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h1s2_NumericUpDown
        '
        Me.h1s2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.h1s2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h1s2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.h1s2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.h1s2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.h1s2_NumericUpDown.Location = New System.Drawing.Point(10, 137)
        Me.h1s2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.h1s2_NumericUpDown.Name = "h1s2_NumericUpDown"
        Me.h1s2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h1s2_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.h1s2_NumericUpDown.TabIndex = 15
        Me.h1s2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'b1s2_NumericUpDown
        '
        Me.b1s2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.b1s2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b1s2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b1s2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.b1s2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.b1s2_NumericUpDown.Location = New System.Drawing.Point(10, 112)
        Me.b1s2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.b1s2_NumericUpDown.Name = "b1s2_NumericUpDown"
        Me.b1s2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b1s2_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.b1s2_NumericUpDown.TabIndex = 14
        Me.b1s2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'hs2_NumericUpDownL
        '
        Me.hs2_NumericUpDownL.BackColor = System.Drawing.Color.Gainsboro
        Me.hs2_NumericUpDownL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hs2_NumericUpDownL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hs2_NumericUpDownL.ForeColor = System.Drawing.Color.Navy
        Me.hs2_NumericUpDownL.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hs2_NumericUpDownL.Location = New System.Drawing.Point(10, 62)
        Me.hs2_NumericUpDownL.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hs2_NumericUpDownL.Name = "hs2_NumericUpDownL"
        Me.hs2_NumericUpDownL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hs2_NumericUpDownL.Size = New System.Drawing.Size(65, 22)
        Me.hs2_NumericUpDownL.TabIndex = 13
        Me.hs2_NumericUpDownL.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Weight23)
        Me.GroupBox15.Controls.Add(Me.Weight2)
        Me.GroupBox15.Controls.Add(Me.Weight21)
        Me.GroupBox15.Location = New System.Drawing.Point(3, 158)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox15.Size = New System.Drawing.Size(290, 92)
        Me.GroupBox15.TabIndex = 81
        Me.GroupBox15.TabStop = False
        '
        'Weight23
        '
        Me.Weight23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight23.ForeColor = System.Drawing.Color.Black
        Me.Weight23.Location = New System.Drawing.Point(150, 9)
        Me.Weight23.Name = "Weight23"
        Me.Weight23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight23.Size = New System.Drawing.Size(135, 20)
        Me.Weight23.TabIndex = 53
        Me.Weight23.Text = "وزن سخت کننده اصلی"
        Me.Weight23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Weight2
        '
        Me.Weight2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Weight2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight2.ForeColor = System.Drawing.Color.Navy
        Me.Weight2.Location = New System.Drawing.Point(36, 10)
        Me.Weight2.Name = "Weight2"
        Me.Weight2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight2.Size = New System.Drawing.Size(90, 20)
        Me.Weight2.TabIndex = 52
        Me.Weight2.Text = "1000.00 Kg"
        Me.Weight2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight21
        '
        Me.Weight21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight21.ForeColor = System.Drawing.Color.Navy
        Me.Weight21.Location = New System.Drawing.Point(7, 10)
        Me.Weight21.Name = "Weight21"
        Me.Weight21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight21.Size = New System.Drawing.Size(36, 20)
        Me.Weight21.TabIndex = 51
        Me.Weight21.Text = "W ="
        Me.Weight21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Stiffness2
        '
        Me.Stiffness2.BackColor = System.Drawing.Color.AliceBlue
        Me.Stiffness2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Stiffness2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Stiffness2.Location = New System.Drawing.Point(299, 6)
        Me.Stiffness2.Name = "Stiffness2"
        Me.Stiffness2.Size = New System.Drawing.Size(345, 268)
        Me.Stiffness2.TabIndex = 74
        Me.Stiffness2.TabStop = False
        '
        'TabPageD
        '
        Me.TabPageD.Controls.Add(Me.Stiffness3)
        Me.TabPageD.Controls.Add(Me.StressStiffner3Button2)
        Me.TabPageD.Controls.Add(Me.StressStiffner3Button1)
        Me.TabPageD.Controls.Add(Me.GroupBox40)
        Me.TabPageD.Controls.Add(Me.GroupBox31)
        Me.TabPageD.Controls.Add(Me.EndStiffnerButton)
        Me.TabPageD.Controls.Add(Me.StiffnerLeftButton)
        Me.TabPageD.Controls.Add(Me.StiffnerRightButton)
        Me.TabPageD.Controls.Add(Me.GroupBox47)
        Me.TabPageD.Controls.Add(Me.GroupBox48)
        Me.TabPageD.Location = New System.Drawing.Point(4, 40)
        Me.TabPageD.Name = "TabPageD"
        Me.TabPageD.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageD.Size = New System.Drawing.Size(650, 280)
        Me.TabPageD.TabIndex = 4
        Me.TabPageD.Text = "سخت کننده های فرعي"
        Me.TabPageD.UseVisualStyleBackColor = True
        '
        'Stiffness3
        '
        Me.Stiffness3.BackColor = System.Drawing.Color.AliceBlue
        Me.Stiffness3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Stiffness3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Stiffness3.Location = New System.Drawing.Point(299, 6)
        Me.Stiffness3.Name = "Stiffness3"
        Me.Stiffness3.Size = New System.Drawing.Size(345, 268)
        Me.Stiffness3.TabIndex = 75
        Me.Stiffness3.TabStop = False
        '
        'StressStiffner3Button2
        '
        Me.StressStiffner3Button2.BackColor = System.Drawing.Color.LightYellow
        Me.StressStiffner3Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StressStiffner3Button2.Location = New System.Drawing.Point(2, 252)
        Me.StressStiffner3Button2.Name = "StressStiffner3Button2"
        Me.StressStiffner3Button2.Size = New System.Drawing.Size(292, 23)
        Me.StressStiffner3Button2.TabIndex = 83
        Me.StressStiffner3Button2.Text = "محاسبه کفایت ابعادوضخامت ورق سخت کننده"
        Me.StressStiffner3Button2.UseVisualStyleBackColor = False
        '
        'StressStiffner3Button1
        '
        Me.StressStiffner3Button1.BackColor = System.Drawing.Color.LightYellow
        Me.StressStiffner3Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StressStiffner3Button1.Location = New System.Drawing.Point(2, 252)
        Me.StressStiffner3Button1.Name = "StressStiffner3Button1"
        Me.StressStiffner3Button1.Size = New System.Drawing.Size(292, 23)
        Me.StressStiffner3Button1.TabIndex = 82
        Me.StressStiffner3Button1.Text = "ابعادوضخامت ورق درنمای12"
        Me.StressStiffner3Button1.UseVisualStyleBackColor = False
        '
        'GroupBox40
        '
        Me.GroupBox40.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox40.Controls.Add(Me.tp2s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.tp1s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.h2s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.b2s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.hp2s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.bp2s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.sStiffenerRight1)
        Me.GroupBox40.Controls.Add(Me.sStiffenerLeft1)
        Me.GroupBox40.Controls.Add(Me.sStiffenerThickness1)
        Me.GroupBox40.Controls.Add(Me.sStiffenerHeight1)
        Me.GroupBox40.Controls.Add(Me.sStiffenerWidth1)
        Me.GroupBox40.Controls.Add(Me.sChamferHeight1)
        Me.GroupBox40.Controls.Add(Me.sChamferWidth1)
        Me.GroupBox40.Controls.Add(Me.h1s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.b1s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.hp1s3_NumericUpDown)
        Me.GroupBox40.Controls.Add(Me.bp1s3_NumericUpDown)
        Me.GroupBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox40.ForeColor = System.Drawing.Color.Black
        Me.GroupBox40.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox40.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox40.TabIndex = 12
        Me.GroupBox40.TabStop = False
        '
        'tp2s3_NumericUpDown
        '
        Me.tp2s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tp2s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp2s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tp2s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tp2s3_NumericUpDown.Location = New System.Drawing.Point(79, 87)
        Me.tp2s3_NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tp2s3_NumericUpDown.Name = "tp2s3_NumericUpDown"
        Me.tp2s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tp2s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.tp2s3_NumericUpDown.TabIndex = 47
        Me.tp2s3_NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'tp1s3_NumericUpDown
        '
        Me.tp1s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tp1s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp1s3_NumericUpDown.Enabled = False
        Me.tp1s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tp1s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tp1s3_NumericUpDown.Location = New System.Drawing.Point(10, 87)
        Me.tp1s3_NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tp1s3_NumericUpDown.Name = "tp1s3_NumericUpDown"
        Me.tp1s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tp1s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.tp1s3_NumericUpDown.TabIndex = 46
        Me.tp1s3_NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'h2s3_NumericUpDown
        '
        Me.h2s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.h2s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h2s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.h2s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.h2s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.h2s3_NumericUpDown.Location = New System.Drawing.Point(79, 137)
        Me.h2s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.h2s3_NumericUpDown.Name = "h2s3_NumericUpDown"
        Me.h2s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h2s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.h2s3_NumericUpDown.TabIndex = 26
        Me.h2s3_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'b2s3_NumericUpDown
        '
        Me.b2s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.b2s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b2s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b2s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.b2s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.b2s3_NumericUpDown.Location = New System.Drawing.Point(79, 112)
        Me.b2s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.b2s3_NumericUpDown.Name = "b2s3_NumericUpDown"
        Me.b2s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b2s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.b2s3_NumericUpDown.TabIndex = 25
        Me.b2s3_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'hp2s3_NumericUpDown
        '
        Me.hp2s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.hp2s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hp2s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hp2s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.hp2s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hp2s3_NumericUpDown.Location = New System.Drawing.Point(79, 62)
        Me.hp2s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hp2s3_NumericUpDown.Name = "hp2s3_NumericUpDown"
        Me.hp2s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hp2s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.hp2s3_NumericUpDown.TabIndex = 23
        Me.hp2s3_NumericUpDown.Value = New Decimal(New Integer() {190, 0, 0, 0})
        '
        'bp2s3_NumericUpDown
        '
        Me.bp2s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.bp2s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bp2s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bp2s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.bp2s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bp2s3_NumericUpDown.Location = New System.Drawing.Point(79, 37)
        Me.bp2s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bp2s3_NumericUpDown.Name = "bp2s3_NumericUpDown"
        Me.bp2s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bp2s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.bp2s3_NumericUpDown.TabIndex = 22
        Me.bp2s3_NumericUpDown.Value = New Decimal(New Integer() {140, 0, 0, 0})
        '
        'sStiffenerRight1
        '
        Me.sStiffenerRight1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sStiffenerRight1.ForeColor = System.Drawing.Color.Maroon
        Me.sStiffenerRight1.Location = New System.Drawing.Point(89, 13)
        Me.sStiffenerRight1.Name = "sStiffenerRight1"
        Me.sStiffenerRight1.Size = New System.Drawing.Size(45, 24)
        Me.sStiffenerRight1.TabIndex = 45
        Me.sStiffenerRight1.Text = "راست"
        Me.sStiffenerRight1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sStiffenerLeft1
        '
        Me.sStiffenerLeft1.Enabled = False
        Me.sStiffenerLeft1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sStiffenerLeft1.ForeColor = System.Drawing.Color.Maroon
        Me.sStiffenerLeft1.Location = New System.Drawing.Point(20, 13)
        Me.sStiffenerLeft1.Name = "sStiffenerLeft1"
        Me.sStiffenerLeft1.Size = New System.Drawing.Size(45, 24)
        Me.sStiffenerLeft1.TabIndex = 44
        Me.sStiffenerLeft1.Text = "چپ"
        Me.sStiffenerLeft1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sStiffenerThickness1
        '
        Me.sStiffenerThickness1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStiffenerThickness1.ForeColor = System.Drawing.Color.Black
        Me.sStiffenerThickness1.Location = New System.Drawing.Point(150, 86)
        Me.sStiffenerThickness1.Name = "sStiffenerThickness1"
        Me.sStiffenerThickness1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStiffenerThickness1.Size = New System.Drawing.Size(135, 24)
        Me.sStiffenerThickness1.TabIndex = 43
        Me.sStiffenerThickness1.Text = "ضخامت ورق سخت کننده"
        Me.sStiffenerThickness1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStiffenerHeight1
        '
        Me.sStiffenerHeight1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStiffenerHeight1.ForeColor = System.Drawing.Color.Black
        Me.sStiffenerHeight1.Location = New System.Drawing.Point(150, 61)
        Me.sStiffenerHeight1.Name = "sStiffenerHeight1"
        Me.sStiffenerHeight1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStiffenerHeight1.Size = New System.Drawing.Size(135, 24)
        Me.sStiffenerHeight1.TabIndex = 42
        Me.sStiffenerHeight1.Text = "ارتفاع ورق سخت کننده"
        Me.sStiffenerHeight1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sStiffenerWidth1
        '
        Me.sStiffenerWidth1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStiffenerWidth1.ForeColor = System.Drawing.Color.Black
        Me.sStiffenerWidth1.Location = New System.Drawing.Point(150, 36)
        Me.sStiffenerWidth1.Name = "sStiffenerWidth1"
        Me.sStiffenerWidth1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStiffenerWidth1.Size = New System.Drawing.Size(135, 24)
        Me.sStiffenerWidth1.TabIndex = 41
        Me.sStiffenerWidth1.Text = "عرض ورق سخت کننده"
        Me.sStiffenerWidth1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sChamferHeight1
        '
        Me.sChamferHeight1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sChamferHeight1.ForeColor = System.Drawing.Color.Black
        Me.sChamferHeight1.Location = New System.Drawing.Point(150, 136)
        Me.sChamferHeight1.Name = "sChamferHeight1"
        Me.sChamferHeight1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sChamferHeight1.Size = New System.Drawing.Size(135, 24)
        Me.sChamferHeight1.TabIndex = 40
        Me.sChamferHeight1.Text = "ارتفاع پخي گوشه"
        Me.sChamferHeight1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sChamferWidth1
        '
        Me.sChamferWidth1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sChamferWidth1.ForeColor = System.Drawing.Color.Black
        Me.sChamferWidth1.Location = New System.Drawing.Point(150, 112)
        Me.sChamferWidth1.Name = "sChamferWidth1"
        Me.sChamferWidth1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sChamferWidth1.Size = New System.Drawing.Size(135, 22)
        Me.sChamferWidth1.TabIndex = 39
        Me.sChamferWidth1.Text = "عرض پخي گوشه"
        Me.sChamferWidth1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'h1s3_NumericUpDown
        '
        Me.h1s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.h1s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h1s3_NumericUpDown.Enabled = False
        Me.h1s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.h1s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.h1s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.h1s3_NumericUpDown.Location = New System.Drawing.Point(10, 137)
        Me.h1s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.h1s3_NumericUpDown.Name = "h1s3_NumericUpDown"
        Me.h1s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h1s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.h1s3_NumericUpDown.TabIndex = 21
        Me.h1s3_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'b1s3_NumericUpDown
        '
        Me.b1s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.b1s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b1s3_NumericUpDown.Enabled = False
        Me.b1s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b1s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.b1s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.b1s3_NumericUpDown.Location = New System.Drawing.Point(10, 112)
        Me.b1s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.b1s3_NumericUpDown.Name = "b1s3_NumericUpDown"
        Me.b1s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b1s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.b1s3_NumericUpDown.TabIndex = 20
        Me.b1s3_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'hp1s3_NumericUpDown
        '
        Me.hp1s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.hp1s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hp1s3_NumericUpDown.Enabled = False
        Me.hp1s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hp1s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.hp1s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hp1s3_NumericUpDown.Location = New System.Drawing.Point(10, 62)
        Me.hp1s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hp1s3_NumericUpDown.Name = "hp1s3_NumericUpDown"
        Me.hp1s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hp1s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.hp1s3_NumericUpDown.TabIndex = 19
        Me.hp1s3_NumericUpDown.Value = New Decimal(New Integer() {190, 0, 0, 0})
        '
        'bp1s3_NumericUpDown
        '
        Me.bp1s3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.bp1s3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bp1s3_NumericUpDown.Enabled = False
        Me.bp1s3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bp1s3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.bp1s3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bp1s3_NumericUpDown.Location = New System.Drawing.Point(10, 37)
        Me.bp1s3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bp1s3_NumericUpDown.Name = "bp1s3_NumericUpDown"
        Me.bp1s3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bp1s3_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.bp1s3_NumericUpDown.TabIndex = 18
        Me.bp1s3_NumericUpDown.Value = New Decimal(New Integer() {140, 0, 0, 0})
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Weight34)
        Me.GroupBox31.Controls.Add(Me.Label1)
        Me.GroupBox31.Controls.Add(Me.Weight5)
        Me.GroupBox31.Controls.Add(Me.Weight4)
        Me.GroupBox31.Controls.Add(Me.Weight33)
        Me.GroupBox31.Controls.Add(Me.Weight31)
        Me.GroupBox31.Location = New System.Drawing.Point(3, 158)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox31.Size = New System.Drawing.Size(290, 68)
        Me.GroupBox31.TabIndex = 78
        Me.GroupBox31.TabStop = False
        '
        'Weight34
        '
        Me.Weight34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight34.ForeColor = System.Drawing.Color.Black
        Me.Weight34.Location = New System.Drawing.Point(110, 29)
        Me.Weight34.Name = "Weight34"
        Me.Weight34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight34.Size = New System.Drawing.Size(175, 20)
        Me.Weight34.TabIndex = 59
        Me.Weight34.Text = "وزن سخت کننده فرعی"
        Me.Weight34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(7, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(36, 20)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "W ="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight5
        '
        Me.Weight5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Weight5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight5.ForeColor = System.Drawing.Color.Navy
        Me.Weight5.Location = New System.Drawing.Point(36, 30)
        Me.Weight5.Name = "Weight5"
        Me.Weight5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight5.Size = New System.Drawing.Size(75, 20)
        Me.Weight5.TabIndex = 57
        Me.Weight5.Text = "100.00 Kg"
        Me.Weight5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight4
        '
        Me.Weight4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Weight4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight4.ForeColor = System.Drawing.Color.Navy
        Me.Weight4.Location = New System.Drawing.Point(36, 10)
        Me.Weight4.Name = "Weight4"
        Me.Weight4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight4.Size = New System.Drawing.Size(75, 20)
        Me.Weight4.TabIndex = 55
        Me.Weight4.Text = "100.00 Kg"
        Me.Weight4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight33
        '
        Me.Weight33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight33.ForeColor = System.Drawing.Color.Black
        Me.Weight33.Location = New System.Drawing.Point(110, 9)
        Me.Weight33.Name = "Weight33"
        Me.Weight33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight33.Size = New System.Drawing.Size(175, 20)
        Me.Weight33.TabIndex = 56
        Me.Weight33.Text = "وزن سخت کننده فرعی"
        Me.Weight33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Weight31
        '
        Me.Weight31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight31.ForeColor = System.Drawing.Color.Navy
        Me.Weight31.Location = New System.Drawing.Point(7, 10)
        Me.Weight31.Name = "Weight31"
        Me.Weight31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight31.Size = New System.Drawing.Size(36, 20)
        Me.Weight31.TabIndex = 54
        Me.Weight31.Text = "W ="
        Me.Weight31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EndStiffnerButton
        '
        Me.EndStiffnerButton.BackColor = System.Drawing.Color.LightYellow
        Me.EndStiffnerButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EndStiffnerButton.Location = New System.Drawing.Point(2, 228)
        Me.EndStiffnerButton.Name = "EndStiffnerButton"
        Me.EndStiffnerButton.Size = New System.Drawing.Size(292, 23)
        Me.EndStiffnerButton.TabIndex = 86
        Me.EndStiffnerButton.Text = "سخت کنندهای فرعی دردو انتها"
        Me.EndStiffnerButton.UseVisualStyleBackColor = False
        '
        'StiffnerLeftButton
        '
        Me.StiffnerLeftButton.BackColor = System.Drawing.Color.LightYellow
        Me.StiffnerLeftButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StiffnerLeftButton.Location = New System.Drawing.Point(2, 228)
        Me.StiffnerLeftButton.Name = "StiffnerLeftButton"
        Me.StiffnerLeftButton.Size = New System.Drawing.Size(292, 23)
        Me.StiffnerLeftButton.TabIndex = 80
        Me.StiffnerLeftButton.Text = "سخت کننده فرعی درسمت چپ"
        Me.StiffnerLeftButton.UseVisualStyleBackColor = False
        '
        'StiffnerRightButton
        '
        Me.StiffnerRightButton.BackColor = System.Drawing.Color.LightYellow
        Me.StiffnerRightButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StiffnerRightButton.Location = New System.Drawing.Point(2, 228)
        Me.StiffnerRightButton.Name = "StiffnerRightButton"
        Me.StiffnerRightButton.Size = New System.Drawing.Size(292, 23)
        Me.StiffnerRightButton.TabIndex = 81
        Me.StiffnerRightButton.Text = "سخت کننده فرعی درسمت راست"
        Me.StiffnerRightButton.UseVisualStyleBackColor = False
        '
        'GroupBox47
        '
        Me.GroupBox47.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox47.Controls.Add(Me.tp2s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.tp1s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.h2s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.b2s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.hp2s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.bp2s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.sStiffenerRight2)
        Me.GroupBox47.Controls.Add(Me.sStiffenerLeft2)
        Me.GroupBox47.Controls.Add(Me.sStiffenerThickness2)
        Me.GroupBox47.Controls.Add(Me.sStiffenerHeight2)
        Me.GroupBox47.Controls.Add(Me.sStiffenerWidth2)
        Me.GroupBox47.Controls.Add(Me.sChamferHeight2)
        Me.GroupBox47.Controls.Add(Me.sChamferWidth2)
        Me.GroupBox47.Controls.Add(Me.h1s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.b1s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.hp1s3b_NumericUpDown)
        Me.GroupBox47.Controls.Add(Me.bp1s3b_NumericUpDown)
        Me.GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox47.ForeColor = System.Drawing.Color.Black
        Me.GroupBox47.Location = New System.Drawing.Point(320, 20)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox47.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox47.TabIndex = 84
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Visible = False
        '
        'tp2s3b_NumericUpDown
        '
        Me.tp2s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tp2s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp2s3b_NumericUpDown.Enabled = False
        Me.tp2s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tp2s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tp2s3b_NumericUpDown.Location = New System.Drawing.Point(79, 87)
        Me.tp2s3b_NumericUpDown.Name = "tp2s3b_NumericUpDown"
        Me.tp2s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tp2s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.tp2s3b_NumericUpDown.TabIndex = 47
        '
        'tp1s3b_NumericUpDown
        '
        Me.tp1s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tp1s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp1s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tp1s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tp1s3b_NumericUpDown.Location = New System.Drawing.Point(10, 87)
        Me.tp1s3b_NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tp1s3b_NumericUpDown.Name = "tp1s3b_NumericUpDown"
        Me.tp1s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tp1s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.tp1s3b_NumericUpDown.TabIndex = 46
        Me.tp1s3b_NumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'h2s3b_NumericUpDown
        '
        Me.h2s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.h2s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h2s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.h2s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.h2s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.h2s3b_NumericUpDown.Location = New System.Drawing.Point(79, 137)
        Me.h2s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.h2s3b_NumericUpDown.Name = "h2s3b_NumericUpDown"
        Me.h2s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h2s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.h2s3b_NumericUpDown.TabIndex = 26
        Me.h2s3b_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'b2s3b_NumericUpDown
        '
        Me.b2s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.b2s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b2s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b2s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.b2s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.b2s3b_NumericUpDown.Location = New System.Drawing.Point(79, 112)
        Me.b2s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.b2s3b_NumericUpDown.Name = "b2s3b_NumericUpDown"
        Me.b2s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b2s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.b2s3b_NumericUpDown.TabIndex = 25
        Me.b2s3b_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'hp2s3b_NumericUpDown
        '
        Me.hp2s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.hp2s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hp2s3b_NumericUpDown.Enabled = False
        Me.hp2s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hp2s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.hp2s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hp2s3b_NumericUpDown.Location = New System.Drawing.Point(79, 62)
        Me.hp2s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hp2s3b_NumericUpDown.Name = "hp2s3b_NumericUpDown"
        Me.hp2s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hp2s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.hp2s3b_NumericUpDown.TabIndex = 23
        '
        'bp2s3b_NumericUpDown
        '
        Me.bp2s3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.bp2s3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bp2s3b_NumericUpDown.Enabled = False
        Me.bp2s3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bp2s3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.bp2s3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bp2s3b_NumericUpDown.Location = New System.Drawing.Point(79, 37)
        Me.bp2s3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bp2s3b_NumericUpDown.Name = "bp2s3b_NumericUpDown"
        Me.bp2s3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bp2s3b_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.bp2s3b_NumericUpDown.TabIndex = 22
        '
        'sStiffenerRight2
        '
        Me.sStiffenerRight2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sStiffenerRight2.ForeColor = System.Drawing.Color.Maroon
        Me.sStiffenerRight2.Location = New System.Drawing.Point(89, 13)
        Me.sStiffenerRight2.Name = "sStiffenerRight2"
        Me.sStiffenerRight2.Size = New System.Drawing.Size(45, 24)
        Me.sStiffenerRight2.TabIndex = 45
        Me.sStiffenerRight2.Text = "راست"
        Me.sStiffenerRight2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sStiffenerLeft2
        '
        Me.sStiffenerLeft2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.sStiffenerLeft2.ForeColor = System.Drawing.Color.Maroon
        Me.sStiffenerLeft2.Location = New System.Drawing.Point(20, 13)
        Me.sStiffenerLeft2.Name = "sStiffenerLeft2"
        Me.sStiffenerLeft2.Size = New System.Drawing.Size(45, 24)
        Me.sStiffenerLeft2.TabIndex = 44
        Me.sStiffenerLeft2.Text = "چپ"
        Me.sStiffenerLeft2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sStiffenerThickness2
        '
        Me.sStiffenerThickness2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStiffenerThickness2.ForeColor = System.Drawing.Color.Black
        Me.sStiffenerThickness2.Location = New System.Drawing.Point(150, 86)
        Me.sStiffenerThickness2.Name = "sStiffenerThickness2"
        Me.sStiffenerThickness2.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class

Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.Black
        Me.GroupBox37.Location = New System.Drawing.Point(3, 217)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox37.Size = New System.Drawing.Size(290, 33)
        Me.GroupBox37.TabIndex = 47
        Me.GroupBox37.TabStop = False
        '
        'Weight13
        '
        Me.Weight13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight13.ForeColor = System.Drawing.Color.Black
        Me.Weight13.Location = New System.Drawing.Point(133, 9)
        Me.Weight13.Name = "Weight13"
        Me.Weight13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight13.Size = New System.Drawing.Size(152, 20)
        Me.Weight13.TabIndex = 56
        Me.Weight13.Text = "وزن صفحه ستون"
        Me.Weight13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Weight1
        '
        Me.Weight1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Weight1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight1.ForeColor = System.Drawing.Color.Navy
        Me.Weight1.Location = New System.Drawing.Point(36, 10)
        Me.Weight1.Name = "Weight1"
        Me.Weight1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight1.Size = New System.Drawing.Size(90, 20)
        Me.Weight1.TabIndex = 55
        Me.Weight1.Text = "1000.00 Kg"
        Me.Weight1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight11
        '
        Me.Weight11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight11.ForeColor = System.Drawing.Color.Navy
        Me.Weight11.Location = New System.Drawing.Point(7, 10)
        Me.Weight11.Name = "Weight11"
        Me.Weight11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight11.Size = New System.Drawing.Size(36, 20)
        Me.Weight11.TabIndex = 54
        Me.Weight11.Text = "W ="
        Me.Weight11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BasePlate23a
        '
        Me.BasePlate23a.BackColor = System.Drawing.Color.AliceBlue
        Me.BasePlate23a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BasePlate23a.Cursor = System.Windows.Forms.Cursors.Cross
        Me.BasePlate23a.Location = New System.Drawing.Point(299, 6)
        Me.BasePlate23a.Name = "BasePlate23a"
        Me.BasePlate23a.Size = New System.Drawing.Size(345, 268)
        Me.BasePlate23a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BasePlate23a.TabIndex = 11
        Me.BasePlate23a.TabStop = False
        '
        'TabPageB
        '
        Me.TabPageB.Controls.Add(Me.GroupBox16)
        Me.TabPageB.Controls.Add(Me.GroupBox14)
        Me.TabPageB.Controls.Add(Me.StressPlateButtonB13)
        Me.TabPageB.Controls.Add(Me.StressPlateButtonB23)
        Me.TabPageB.Controls.Add(Me.StressPlateButtonB12)
        Me.TabPageB.Controls.Add(Me.GroupBox13)
        Me.TabPageB.Controls.Add(Me.GroupBox39)
        Me.TabPageB.Controls.Add(Me.GroupBox38)
        Me.TabPageB.Controls.Add(Me.BasePlate23b)
        Me.TabPageB.Location = New System.Drawing.Point(4, 40)
        Me.TabPageB.Name = "TabPageB"
        Me.TabPageB.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageB.Size = New System.Drawing.Size(650, 280)
        Me.TabPageB.TabIndex = 1
        Me.TabPageB.Text = "وضعیت استقرار ستون"
        Me.TabPageB.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.ColumnLocation2_NumericUpDown)
        Me.GroupBox16.Controls.Add(Me.ColLocation3)
        Me.GroupBox16.Controls.Add(Me.ColumnLocation3_NumericUpDown)
        Me.GroupBox16.Controls.Add(Me.ColLocation2)
        Me.GroupBox16.Location = New System.Drawing.Point(3, -1)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(290, 63)
        Me.GroupBox16.TabIndex = 72
        Me.GroupBox16.TabStop = False
        '
        'ColumnLocation2_NumericUpDown
        '
        Me.ColumnLocation2_NumericUpDown.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ColumnLocation2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.ColumnLocation2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColumnLocation2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ColumnLocation2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.ColumnLocation2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.ColumnLocation2_NumericUpDown.Location = New System.Drawing.Point(10, 11)
        Me.ColumnLocation2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.ColumnLocation2_NumericUpDown.Name = "ColumnLocation2_NumericUpDown"
        Me.ColumnLocation2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnLocation2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.ColumnLocation2_NumericUpDown.TabIndex = 11
        Me.ColumnLocation2_NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'ColLocation3
        '
        Me.ColLocation3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColLocation3.ForeColor = System.Drawing.Color.Black
        Me.ColLocation3.Location = New System.Drawing.Point(75, 36)
        Me.ColLocation3.Name = "ColLocation3"
        Me.ColLocation3.Size = New System.Drawing.Size(210, 22)
        Me.ColLocation3.TabIndex = 44
        Me.ColLocation3.Text = "محل ستون  درجهت محور 3"
        Me.ColLocation3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ColumnLocation3_NumericUpDown
        '
        Me.ColumnLocation3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.ColumnLocation3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColumnLocation3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ColumnLocation3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.ColumnLocation3_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.ColumnLocation3_NumericUpDown.Location = New System.Drawing.Point(10, 36)
        Me.ColumnLocation3_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.ColumnLocation3_NumericUpDown.Name = "ColumnLocation3_NumericUpDown"
        Me.ColumnLocation3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnLocation3_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.ColumnLocation3_NumericUpDown.TabIndex = 12
        Me.ColumnLocation3_NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'ColLocation2
        '
        Me.ColLocation2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColLocation2.ForeColor = System.Drawing.Color.Black
        Me.ColLocation2.Location = New System.Drawing.Point(75, 11)
        Me.ColLocation2.Name = "ColLocation2"
        Me.ColLocation2.Size = New System.Drawing.Size(210, 22)
        Me.ColLocation2.TabIndex = 43
        Me.ColLocation2.Text = "محل ستون  درجهت محور 2"
        Me.ColLocation2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.tWPlateNumericUpDown)
        Me.GroupBox14.Controls.Add(Me.tFPlateNumericUpDown)
        Me.GroupBox14.Controls.Add(Me.Column_IPB_ComboBox)
        Me.GroupBox14.Controls.Add(Me.AxisToAxis)
        Me.GroupBox14.Controls.Add(Me.DistNumericUpDown)
        Me.GroupBox14.Controls.Add(Me.Column_IPE_ComboBox)
        Me.GroupBox14.Controls.Add(Me.SectinNumber)
        Me.GroupBox14.Controls.Add(Me.widthWeb1)
        Me.GroupBox14.Controls.Add(Me.widthFlange1)
        Me.GroupBox14.Controls.Add(Me.thicknessFlange1)
        Me.GroupBox14.Controls.Add(Me.thicknessWeb1)
        Me.GroupBox14.Controls.Add(Me.hWPlate_NumericUpDown)
        Me.GroupBox14.Controls.Add(Me.bFPlate_NumericUpDown)
        Me.GroupBox14.Location = New System.Drawing.Point(3, 58)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox14.TabIndex = 75
        Me.GroupBox14.TabStop = False
        '
        'tWPlateNumericUpDown
        '
        Me.tWPlateNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tWPlateNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tWPlateNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tWPlateNumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tWPlateNumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.tWPlateNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWPlateNumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWPlateNumericUpDown.Name = "tWPlateNumericUpDown"
        Me.tWPlateNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tWPlateNumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.tWPlateNumericUpDown.TabIndex = 84
        Me.tWPlateNumericUpDown.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'tFPlateNumericUpDown
        '
        Me.tFPlateNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tFPlateNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tFPlateNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tFPlateNumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tFPlateNumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.tFPlateNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFPlateNumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFPlateNumericUpDown.Name = "tFPlateNumericUpDown"
        Me.tFPlateNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tFPlateNumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.tFPlateNumericUpDown.TabIndex = 83
        Me.tFPlateNumericUpDown.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Column_IPB_ComboBox
        '
        Me.Column_IPB_ComboBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Column_IPB_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Column_IPB_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Column_IPB_ComboBox.ForeColor = System.Drawing.Color.Navy
        Me.Column_IPB_ComboBox.Items.AddRange(New Object() {"IPB900", "IPB800", "IPB700", "IPB650", "IPB600", "IPB550", "IPB500", "IPB450", "IPB400", "IPB360", "IPB340", "IPB320", "IPB300", "IPB280", "IPB260", "IPB240", "IPB220", "IPB200", "IPB180", "IPB160", "IPB140", "IPB120", "IPB100"})
        Me.Column_IPB_ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.Column_IPB_ComboBox.Name = "Column_IPB_ComboBox"
        Me.Column_IPB_ComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Column_IPB_ComboBox.Size = New System.Drawing.Size(105, 24)
        Me.Column_IPB_ComboBox.TabIndex = 78
        Me.Column_IPB_ComboBox.Text = "IPB280"
        '
        'AxisToAxis
        '
        Me.AxisToAxis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxisToAxis.ForeColor = System.Drawing.Color.Black
        Me.AxisToAxis.Location = New System.Drawing.Point(75, 38)
        Me.AxisToAxis.Name = "AxisToAxis"
        Me.AxisToAxis.Size = New System.Drawing.Size(210, 22)
        Me.AxisToAxis.TabIndex = 82
        Me.AxisToAxis.Text = "فاصله محورتامحور پروفيلها"
        Me.AxisToAxis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DistNumericUpDown
        '
        Me.DistNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.DistNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DistNumericUpDown.Enabled = False
        Me.DistNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DistNumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.DistNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DistNumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.DistNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.DistNumericUpDown.Name = "DistNumericUpDown"
        Me.DistNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DistNumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.DistNumericUpDown.TabIndex = 81
        Me.DistNumericUpDown.Value = New Decimal(New Integer() {140, 0, 0, 0})
        '
        'Column_IPE_ComboBox
        '
        Me.Column_IPE_ComboBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Column_IPE_ComboBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Column_IPE_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Column_IPE_ComboBox.ForeColor = System.Drawing.Color.Navy
        Me.Column_IPE_ComboBox.ItemHeight = 16
        Me.Column_IPE_ComboBox.Items.AddRange(New Object() {"IPE600", "IPE550", "IPE500", "IPE450", "IPE400", "IPE360", "IPE330", "IPE300", "IPE270", "IPE240", "IPE220", "IPE200", "IPE180", "IPE160", "IPE140", "IPE120", "IPE100", "IPE80"})
        Me.Column_IPE_ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.Column_IPE_ComboBox.Name = "Column_IPE_ComboBox"
        Me.Column_IPE_ComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Column_IPE_ComboBox.Size = New System.Drawing.Size(105, 24)
        Me.Column_IPE_ComboBox.TabIndex = 80
        Me.Column_IPE_ComboBox.Text = "IPE270"
        '
        'SectinNumber
        '
        Me.SectinNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectinNumber.ForeColor = System.Drawing.Color.Black
        Me.SectinNumber.Location = New System.Drawing.Point(120, 11)
        Me.SectinNumber.Name = "SectinNumber"
        Me.SectinNumber.Size = New System.Drawing.Size(165, 24)
        Me.SectinNumber.TabIndex = 79
        Me.SectinNumber.Text = "شماره مقطع ستون"
        Me.SectinNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'widthWeb1
        '
        Me.widthWeb1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widthWeb1.ForeColor = System.Drawing.Color.Black
        Me.widthWeb1.Location = New System.Drawing.Point(75, 113)
        Me.widthWeb1.Name = "widthWeb1"
        Me.widthWeb1.Size = New System.Drawing.Size(210, 22)
        Me.widthWeb1.TabIndex = 64
        Me.widthWeb1.Text = "عرض ورق تقويت درجان ستون"
        Me.widthWeb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'widthFlange1
        '
        Me.widthFlange1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widthFlange1.ForeColor = System.Drawing.Color.Black
        Me.widthFlange1.Location = New System.Drawing.Point(75, 63)
        Me.widthFlange1.Name = "widthFlange1"
        Me.widthFlange1.Size = New System.Drawing.Size(210, 22)
        Me.widthFlange1.TabIndex = 63
        Me.widthFlange1.Text = "عرض ورق تقويت در بال ستون"
        Me.widthFlange1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'thicknessFlange1
        '
        Me.thicknessFlange1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thicknessFlange1.ForeColor = System.Drawing.Color.Black
        Me.thicknessFlange1.Location = New System.Drawing.Point(75, 86)
        Me.thicknessFlange1.Name = "thicknessFlange1"
        Me.thicknessFlange1.Size = New System.Drawing.Size(210, 24)
        Me.thicknessFlange1.TabIndex = 62
        Me.thicknessFlange1.Text = "ضخامت ورق تقويت در بال ستون"
        Me.thicknessFlange1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'thicknessWeb1
        '
        Me.thicknessWeb1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thicknessWeb1.ForeColor = System.Drawing.Color.Black
        Me.thicknessWeb1.Location = New System.Drawing.Point(75, 136)
        Me.thicknessWeb1.Name = "thicknessWeb1"
        Me.thicknessWeb1.Size = New System.Drawing.Size(210, 22)
        Me.thicknessWeb1.TabIndex = 61
        Me.thicknessWeb1.Text = "ضخامت ورق تقويت درجان ستون"
        Me.thicknessWeb1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hWPlate_NumericUpDown
        '
        Me.hWPlate_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.hWPlate_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hWPlate_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hWPlate_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.hWPlate_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWPlate_NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.hWPlate_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWPlate_NumericUpDown.Name = "hWPlate_NumericUpDown"
        Me.hWPlate_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hWPlate_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.hWPlate_NumericUpDown.TabIndex = 58
        Me.hWPlate_NumericUpDown.Value = New Decimal(New Integer() {185, 0, 0, 0})
        '
        'bFPlate_NumericUpDown
        '
        Me.bFPlate_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.bFPlate_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFPlate_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bFPlate_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.bFPlate_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFPlate_NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.bFPlate_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFPlate_NumericUpDown.Name = "bFPlate_NumericUpDown"
        Me.bFPlate_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bFPlate_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.bFPlate_NumericUpDown.TabIndex = 57
        Me.bFPlate_NumericUpDown.Value = New Decimal(New Integer() {260, 0, 0, 0})
        '
        'StressPlateButtonB13
        '
        Me.StressPlateButtonB13.BackColor = System.Drawing.Color.LightYellow
        Me.StressPlateButtonB13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StressPlateButtonB13.Location = New System.Drawing.Point(2, 252)
        Me.StressPlateButtonB13.Name = "StressPlateButtonB13"
        Me.StressPlateButtonB13.Size = New System.Drawing.Size(292, 23)
        Me.StressPlateButtonB13.TabIndex = 82
        Me.StressPlateButtonB13.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای13"
        Me.StressPlateButtonB13.UseVisualStyleBackColor = False
        '
        'StressPlateButtonB23
        '
        Me.StressPlateButtonB23.BackColor = System.Drawing.Color.LightYellow
        Me.StressPlateButtonB23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StressPlateButtonB23.Location = New System.Drawing.Point(2, 252)
        Me.StressPlateButtonB23.Name = "StressPlateButtonB23"
        Me.StressPlateButtonB23.Size = New System.Drawing.Size(292, 23)
        Me.StressPlateButtonB23.TabIndex = 81
        Me.StressPlateButtonB23.Text = "وضعیت استقرار ستون درنمای23"
        Me.StressPlateButtonB23.UseVisualStyleBackColor = False
        '
        'StressPlateButtonB12
        '
        Me.StressPlateButtonB12.BackColor = System.Drawing.Color.LightYellow
        Me.StressPlateButtonB12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StressPlateButtonB12.Location = New System.Drawing.Point(2, 252)
        Me.StressPlateButtonB12.Name = "StressPlateButtonB12"
        Me.StressPlateButtonB12.Size = New System.Drawing.Size(292, 23)
        Me.StressPlateButtonB12.TabIndex = 78
        Me.StressPlateButtonB12.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای12"
        Me.StressPlateButtonB12.UseVisualStyleBackColor = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.tWboxImNumericUpDown)
        Me.GroupBox13.Controls.Add(Me.tWboxINumericUpDown)
        Me.GroupBox13.Controls.Add(Me.tFboxINumericUpDown)
        Me.GroupBox13.Controls.Add(Me.thicknessWeb3)
        Me.GroupBox13.Controls.Add(Me.widthWeb2)
        Me.GroupBox13.Controls.Add(Me.thicknessWeb2)
        Me.GroupBox13.Controls.Add(Me.hWboxI_NumericUpDown)
        Me.GroupBox13.Controls.Add(Me.widthFlange2)
        Me.GroupBox13.Controls.Add(Me.thicknessFlange2)
        Me.GroupBox13.Controls.Add(Me.bFboxINumericUpDown)
        Me.GroupBox13.Location = New System.Drawing.Point(308, 10)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(290, 138)
        Me.GroupBox13.TabIndex = 74
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Visible = False
        '
        'tWboxImNumericUpDown
        '
        Me.tWboxImNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tWboxImNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tWboxImNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tWboxImNumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tWboxImNumericUpDown.Location = New System.Drawing.Point(10, 111)
        Me.tWboxImNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxImNumericUpDown.Name = "tWboxImNumericUpDown"
        Me.tWboxImNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tWboxImNumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.tWboxImNumericUpDown.TabIndex = 77
        Me.tWboxImNumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'tWboxINumericUpDown
        '
        Me.tWboxINumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tWboxINumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tWboxINumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tWboxINumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tWboxINumericUpDown.Location = New System.Drawing.Point(10, 86)
        Me.tWboxINumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxINumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWboxINumericUpDown.Name = "tWboxINumericUpDown"
        Me.tWboxINumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tWboxINumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.tWboxINumericUpDown.TabIndex = 76
        Me.tWboxINumericUpDown.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'tFboxINumericUpDown
        '
        Me.tFboxINumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.tFboxINumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tFboxINumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.tFboxINumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.tFboxINumericUpDown.Location = New System.Drawing.Point(10, 36)
        Me.tFboxINumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFboxINumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFboxINumericUpDown.Name = "tFboxINumericUpDown"
        Me.tFboxINumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tFboxINumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.tFboxINumericUpDown.TabIndex = 75
        Me.tFboxINumericUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'thicknessWeb3
        '
        Me.thicknessWeb3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thicknessWeb3.ForeColor = System.Drawing.Color.Black
        Me.thicknessWeb3.Location = New System.Drawing.Point(75, 109)
        Me.thicknessWeb3.Name = "thicknessWeb3"
        Me.thicknessWeb3.Size = New System.Drawing.Size(210, 22)
        Me.thicknessWeb3.TabIndex = 74
        Me.thicknessWeb3.Text = "ضخامت درجان مياني ستون"
        Me.thicknessWeb3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'widthWeb2
        '
        Me.widthWeb2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widthWeb2.ForeColor = System.Drawing.Color.Black
        Me.widthWeb2.Location = New System.Drawing.Point(75, 60)
        Me.widthWeb2.Name = "widthWeb2"
        Me.widthWeb2.Size = New System.Drawing.Size(210, 22)
        Me.widthWeb2.TabIndex = 72
        Me.widthWeb2.Text = "عرض در جان ستون"
        Me.widthWeb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'thicknessWeb2
        '
        Me.thicknessWeb2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thicknessWeb2.ForeColor = System.Drawing.Color.Black
        Me.thicknessWeb2.Location = New System.Drawing.Point(75, 84)
        Me.thicknessWeb2.Name = "thicknessWeb2"
        Me.thicknessWeb2.Size = New System.Drawing.Size(210, 22)
        Me.thicknessWeb2.TabIndex = 71
        Me.thicknessWeb2.Text = "ضخامت درجان بيروني ستون"
        Me.thicknessWeb2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hWboxI_NumericUpDown
        '
        Me.hWboxI_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.hWboxI_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hWboxI_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hWboxI_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.hWboxI_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWboxI_NumericUpDown.Location = New System.Drawing.Point(10, 61)
        Me.hWboxI_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWboxI_NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.hWboxI_NumericUpDown.Name = "hWboxI_NumericUpDown"
        Me.hWboxI_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hWboxI_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.hWboxI_NumericUpDown.TabIndex = 69
        Me.hWboxI_NumericUpDown.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'widthFlange2
        '
        Me.widthFlange2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widthFlange2.ForeColor = System.Drawing.Color.Black
        Me.widthFlange2.Location = New System.Drawing.Point(75, 11)
        Me.widthFlange2.Name = "widthFlange2"
        Me.widthFlange2.Size = New System.Drawing.Size(210, 22)
        Me.widthFlange2.TabIndex = 68
        Me.widthFlange2.Text = "عرض ورق  در بال ستون"
        Me.widthFlange2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'thicknessFlange2
        '
        Me.thicknessFlange2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thicknessFlange2.ForeColor = System.Drawing.Color.Black
        Me.thicknessFlange2.Location = New System.Drawing.Point(75, 34)
        Me.thicknessFlange2.Name = "thicknessFlange2"
        Me.thicknessFlange2.Size = New System.Drawing.Size(210, 24)
        Me.thicknessFlange2.TabIndex = 67
        Me.thicknessFlange2.Text = "ضخامت ورق  در بال ستون"
        Me.thicknessFlange2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bFboxINumericUpDown
        '
        Me.bFboxINumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.bFboxINumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFboxINumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bFboxINumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.bFboxINumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFboxINumericUpDown.Location = New System.Drawing.Point(10, 11)
        Me.bFboxINumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFboxINumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.bFboxINumericUpDown.Name = "bFboxINumericUpDown"
        Me.bFboxINumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bFboxINumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.bFboxINumericUpDown.TabIndex = 65
        Me.bFboxINumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'GroupBox39
        '
        Me.GroupBox39.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox39.ForeColor = System.Drawing.Color.Black
        Me.GroupBox39.Location = New System.Drawing.Point(308, 143)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox39.Size = New System.Drawing.Size(290, 59)
        Me.GroupBox39.TabIndex = 80
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Visible = False
        '
        'GroupBox38
        '
        Me.GroupBox38.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox38.ForeColor = System.Drawing.Color.Black
        Me.GroupBox38.Location = New System.Drawing.Point(3, 217)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox38.Size = New System.Drawing.Size(290, 33)
        Me.GroupBox38.TabIndex = 79
        Me.GroupBox38.TabStop = False
        '
        'BasePlate23b
        '
        Me.BasePlate23b.BackColor = System.Drawing.Color.AliceBlue
        Me.BasePlate23b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BasePlate23b.Cursor = System.Windows.Forms.Cursors.Cross
        Me.BasePlate23b.Location = New System.Drawing.Point(299, 6)
        Me.BasePlate23b.Name = "BasePlate23b"
        Me.BasePlate23b.Size = New System.Drawing.Size(345, 268)
        Me.BasePlate23b.TabIndex = 73
        Me.BasePlate23b.TabStop = False
        '
        'TabPageC
        '
        Me.TabPageC.Controls.Add(Me.StressStiffner2Button2)
        Me.TabPageC.Controls.Add(Me.StressStiffner2Button1)
        Me.TabPageC.Controls.Add(Me.GroupBox3)
        Me.TabPageC.Controls.Add(Me.GroupBox15)
        Me.TabPageC.Controls.Add(Me.Stiffness2)
        Me.TabPageC.Location = New System.Drawing.Point(4, 40)
        Me.TabPageC.Name = "TabPageC"
        Me.TabPageC.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageC.Size = New System.Drawing.Size(650, 280)
        Me.TabPageC.TabIndex = 3
        Me.TabPageC.Text = "سخت کننده های اصلی"
        Me.TabPageC.UseVisualStyleBackColor = True
        '
        'StressStiffner2Button2
        '
        Me.StressStiffner2Button2.BackColor = System.Drawing.Color.LightYellow
        Me.StressStiffner2Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StressStiffner2Button2.Location = New System.Drawing.Point(2, 252)
        Me.StressStiffner2Button2.Name = "StressStiffner2Button2"
        Me.StressStiffner2Button2.Size = New System.Drawing.Size(292, 23)
        Me.StressStiffner2Button2.TabIndex = 82
        Me.StressStiffner2Button2.Text = "محاسبه کفایت ابعادوضخامت ورق سخت کننده"
        Me.StressStiffner2Button2.UseVisualStyleBackColor = False
        Me.StressStiffner2Button2.Visible = False
        '
        'StressStiffner2Button1
        '
        Me.StressStiffner2Button1.BackColor = System.Drawing.Color.LightYellow
        Me.StressStiffner2Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StressStiffner2Button1.Location = New System.Drawing.Point(2, 252)
        Me.StressStiffner2Button1.Name = "StressStiffner2Button1"
        Me.StressStiffner2Button1.Size = New System.Drawing.Size(292, 23)
        Me.StressStiffner2Button1.TabIndex = 76
        Me.StressStiffner2Button1.Text = "ابعادوضخامت ورق درنمای13"
        Me.StressStiffner2Button1.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.bs2_NumericUpDownL)
        Me.GroupBox3.Controls.Add(Me.ts2NumericUpDownR)
        Me.GroupBox3.Controls.Add(Me.ts2NumericUpDownL)
        Me.GroupBox3.Controls.Add(Me.h2s2_NumericUpDown)
        Me.GroupBox3.Controls.Add(Me.b2s2_NumericUpDown)
        Me.GroupBox3.Controls.Add(Me.hs2_NumericUpDownR)
        Me.GroupBox3.Controls.Add(Me.bs2_NumericUpDownR)
        Me.GroupBox3.Controls.Add(Me.mStiffenerRight)
        Me.GroupBox3.Controls.Add(Me.mStiffenerLeft)
        Me.GroupBox3.Controls.Add(Me.mStiffenerThickness)
        Me.GroupBox3.Controls.Add(Me.mStiffenerHeight)
        Me.GroupBox3.Controls.Add(Me.mStiffenerWidth)
        Me.GroupBox3.Controls.Add(Me.mChamferHeight)
        Me.GroupBox3.Controls.Add(Me.mChamferWidth)
        Me.GroupBox3.Controls.Add(Me.h1s2_NumericUpDown)
        Me.GroupBox3.Controls.Add(Me.b1s2_NumericUpDown)
        Me.GroupBox3.Controls.Add(Me.hs2_NumericUpDownL)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        '
        'bs2_NumericUpDownL
        '
        Me.bs2_NumericUpDownL.BackColor = System.Drawing.Color.Gainsboro
        Me.bs2_NumericUpDownL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bs2_NumericUpDownL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bs2_NumericUpDownL.ForeColor = System.Drawing.Color.Navy
        Me.bs2_NumericUpDownL.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bs2_NumericUpDownL.Location = New System.Drawing.Point(10, 37)
        Me.bs2_NumericUpDownL.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bs2_NumericUpDownL.Name = "bs2_NumericUpDownL"
        Me.bs2_NumericUpDownL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bs2_NumericUpDownL.Size = New System.Drawing.Size(65, 22)
        Me.bs2_NumericUpDownL.TabIndex = 12
        Me.bs2_NumericUpDownL.Value = New Decimal(New Integer() {580, 0, 0, 0})
        '
        'ts2NumericUpDownR
        '
        Me.ts2NumericUpDownR.BackColor = System.Drawing.Color.Gainsboro
        Me.ts2NumericUpDownR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ts2NumericUpDownR.Enabled = False
        Me.ts2NumericUpDownR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ts2NumericUpDownR.ForeColor = System.Drawing.Color.Navy
        Me.ts2NumericUpDownR.Location = New System.Drawing.Point(79, 87)
        Me.ts2NumericUpDownR.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.ts2NumericUpDownR.Name = "ts2NumericUpDownR"
        Me.ts2NumericUpDownR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ts2NumericUpDownR.Size = New System.Drawing.Size(65, 22)
        Me.ts2NumericUpDownR.TabIndex = 55
        '
        'ts2NumericUpDownL
        '
        Me.ts2NumericUpDownL.BackColor = System.Drawing.Color.Gainsboro
        Me.ts2NumericUpDownL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ts2NumericUpDownL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ts2NumericUpDownL.ForeColor = System.Drawing.Color.Navy
        Me.ts2NumericUpDownL.Location = New System.Drawing.Point(10, 87)
        Me.ts2NumericUpDownL.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.ts2NumericUpDownL.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ts2NumericUpDownL.Name = "ts2NumericUpDownL"
        Me.ts2NumericUpDownL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ts2NumericUpDownL.Size = New System.Drawing.Size(65, 22)
        Me.ts2NumericUpDownL.TabIndex = 54
        Me.ts2NumericUpDownL.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'h2s2_NumericUpDown
        '
        Me.h2s2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.h2s2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h2s2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.h2s2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.h2s2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.h2s2_NumericUpDown.Location = New System.Drawing.Point(79, 137)
        Me.h2s2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.h2s2_NumericUpDown.Name = "h2s2_NumericUpDown"
        Me.h2s2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h2s2_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.h2s2_NumericUpDown.TabIndex = 17
        Me.h2s2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'b2s2_NumericUpDown
        '
        Me.b2s2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.b2s2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b2s2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b2s2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.b2s2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.b2s2_NumericUpDown.Location = New System.Drawing.Point(79, 112)
        Me.b2s2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.b2s2_NumericUpDown.Name = "b2s2_NumericUpDown"
        Me.b2s2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.b2s2_NumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.b2s2_NumericUpDown.TabIndex = 16
        Me.b2s2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'hs2_NumericUpDownR
        '
        Me.hs2_NumericUpDownR.BackColor = System.Drawing.Color.Gainsboro
        Me.hs2_NumericUpDownR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hs2_NumericUpDownR.Enabled = False
        Me.hs2_NumericUpDownR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.hs2_NumericUpDownR.ForeColor = System.Drawing.Color.Navy
        Me.hs2_NumericUpDownR.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hs2_NumericUpDownR.Location = New System.Drawing.Point(79, 62)
        Me.hs2_NumericUpDownR.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hs2_NumericUpDownR.Name = "hs2_NumericUpDownR"
        Me.hs2_NumericUpDownR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hs2_NumericUpDownR.Size = New System.Drawing.Size(65, 22)
        Me.hs2_NumericUpDownR.TabIndex = 53
        '
        'bs2_NumericUpDownR
        '
        Me.bs2_NumericUpDownR.BackColor = System.Drawing.Color.Gainsboro
        Me.bs2_NumericUpDownR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bs2_NumericUpDownR.Enabled = False
        Me.bs2_NumericUpDownR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.bs2_NumericUpDownR.ForeColor = System.Drawing.Color.Navy
        Me.bs2_NumericUpDownR.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bs2_NumericUpDownR.Location = New System.Drawing.Point(79, 37)
        Me.bs2_NumericUpDownR.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bs2_NumericUpDownR.Name = "bs2_NumericUpDownR"
        Me.bs2_NumericUpDownR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bs2_NumericUpDownR.Size = New System.Drawing.Size(65, 22)
        Me.bs2_NumericUpDownR.TabIndex = 52
        '
        'mStiffenerRight
        '
        Me.mStiffenerRight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mStiffenerRight.ForeColor = System.Drawing.Color.Maroon
        Me.mStiffenerRight.Location = New System.Drawing.Point(89, 13)
    End Sub

End Class

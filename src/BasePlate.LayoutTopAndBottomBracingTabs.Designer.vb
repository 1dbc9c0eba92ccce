Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        'br2b1_NumericUpDown
        '
        Me.br2b1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br2b1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br2b1_NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.br2b1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br2b1_NumericUpDown.Name = "br2b1_NumericUpDown"
        Me.br2b1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br2b1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br2b1_NumericUpDown.TabIndex = 22
        Me.br2b1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br2h_NumericUpDown
        '
        Me.br2h_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br2h_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br2h_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br2h_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br2h_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br2h_NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.br2h_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br2h_NumericUpDown.Name = "br2h_NumericUpDown"
        Me.br2h_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br2h_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br2h_NumericUpDown.TabIndex = 21
        Me.br2h_NumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'br2b_NumericUpDown
        '
        Me.br2b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br2b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br2b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br2b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br2b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br2b_NumericUpDown.Location = New System.Drawing.Point(10, 13)
        Me.br2b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br2b_NumericUpDown.Name = "br2b_NumericUpDown"
        Me.br2b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br2b_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br2b_NumericUpDown.TabIndex = 20
        Me.br2b_NumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Weight63)
        Me.GroupBox41.Controls.Add(Me.Weight7)
        Me.GroupBox41.Controls.Add(Me.Weight61)
        Me.GroupBox41.Location = New System.Drawing.Point(3, 234)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(290, 40)
        Me.GroupBox41.TabIndex = 24
        Me.GroupBox41.TabStop = False
        '
        'Weight63
        '
        Me.Weight63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight63.ForeColor = System.Drawing.Color.Black
        Me.Weight63.Location = New System.Drawing.Point(124, 9)
        Me.Weight63.Name = "Weight63"
        Me.Weight63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight63.Size = New System.Drawing.Size(160, 20)
        Me.Weight63.TabIndex = 59
        Me.Weight63.Text = "وزن ورق بادبنددرسمت راست"
        Me.Weight63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Weight7
        '
        Me.Weight7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight7.ForeColor = System.Drawing.Color.Navy
        Me.Weight7.Location = New System.Drawing.Point(36, 10)
        Me.Weight7.Name = "Weight7"
        Me.Weight7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight7.Size = New System.Drawing.Size(95, 20)
        Me.Weight7.TabIndex = 58
        Me.Weight7.Text = "1000.00 Kg"
        Me.Weight7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight61
        '
        Me.Weight61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight61.ForeColor = System.Drawing.Color.Navy
        Me.Weight61.Location = New System.Drawing.Point(7, 10)
        Me.Weight61.Name = "Weight61"
        Me.Weight61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight61.Size = New System.Drawing.Size(36, 20)
        Me.Weight61.TabIndex = 57
        Me.Weight61.Text = "W ="
        Me.Weight61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BracingRight
        '
        Me.BracingRight.BackColor = System.Drawing.Color.AliceBlue
        Me.BracingRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BracingRight.Cursor = System.Windows.Forms.Cursors.Cross
        Me.BracingRight.Location = New System.Drawing.Point(299, 6)
        Me.BracingRight.Name = "BracingRight"
        Me.BracingRight.Size = New System.Drawing.Size(345, 268)
        Me.BracingRight.TabIndex = 23
        Me.BracingRight.TabStop = False
        '
        'TabPageH
        '
        Me.TabPageH.Controls.Add(Me.GroupBox10)
        Me.TabPageH.Controls.Add(Me.GroupBox42)
        Me.TabPageH.Controls.Add(Me.BracingTop)
        Me.TabPageH.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPageH.Location = New System.Drawing.Point(4, 40)
        Me.TabPageH.Name = "TabPageH"
        Me.TabPageH.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageH.Size = New System.Drawing.Size(650, 280)
        Me.TabPageH.TabIndex = 7
        Me.TabPageH.Text = " بادبند بالا"
        Me.TabPageH.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.br3t_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.TBrasingHeight)
        Me.GroupBox10.Controls.Add(Me.TBrasingWidth)
        Me.GroupBox10.Controls.Add(Me.TTopChamferHeight)
        Me.GroupBox10.Controls.Add(Me.TTopChamferWidth)
        Me.GroupBox10.Controls.Add(Me.TPBrasingThickness)
        Me.GroupBox10.Controls.Add(Me.TPBrasingHeight)
        Me.GroupBox10.Controls.Add(Me.TPBrasingWidth)
        Me.GroupBox10.Controls.Add(Me.TBotChamferHeight)
        Me.GroupBox10.Controls.Add(Me.TBotChamferWidth)
        Me.GroupBox10.Controls.Add(Me.yFrame3_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.xFrame3_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.br3h2_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.br3b2_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.br3h1_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.br3b1_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.br3h_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.br3b_NumericUpDown)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox10.Size = New System.Drawing.Size(290, 240)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        '
        'br3t_NumericUpDown
        '
        Me.br3t_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br3t_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br3t_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br3t_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br3t_NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.br3t_NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.br3t_NumericUpDown.Name = "br3t_NumericUpDown"
        Me.br3t_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br3t_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br3t_NumericUpDown.TabIndex = 76
        Me.br3t_NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'TBrasingHeight
        '
        Me.TBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.TBrasingHeight.Location = New System.Drawing.Point(75, 213)
        Me.TBrasingHeight.Name = "TBrasingHeight"
        Me.TBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.TBrasingHeight.TabIndex = 75
        Me.TBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
        Me.TBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TBrasingWidth
        '
        Me.TBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.TBrasingWidth.Location = New System.Drawing.Point(75, 188)
        Me.TBrasingWidth.Name = "TBrasingWidth"
        Me.TBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.TBrasingWidth.TabIndex = 74
        Me.TBrasingWidth.Text = "عرض دهانه مهاربندی شده"
        Me.TBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TTopChamferHeight
        '
        Me.TTopChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TTopChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.TTopChamferHeight.Location = New System.Drawing.Point(75, 113)
        Me.TTopChamferHeight.Name = "TTopChamferHeight"
        Me.TTopChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TTopChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.TTopChamferHeight.TabIndex = 73
        Me.TTopChamferHeight.Text = "ارتفاع پخي گوشه چپ بالا"
        Me.TTopChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TTopChamferWidth
        '
        Me.TTopChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TTopChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.TTopChamferWidth.Location = New System.Drawing.Point(75, 88)
        Me.TTopChamferWidth.Name = "TTopChamferWidth"
        Me.TTopChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TTopChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.TTopChamferWidth.TabIndex = 72
        Me.TTopChamferWidth.Text = "عرض پخي  گوشه چپ بالا"
        Me.TTopChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TPBrasingThickness
        '
        Me.TPBrasingThickness.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TPBrasingThickness.ForeColor = System.Drawing.Color.Black
        Me.TPBrasingThickness.Location = New System.Drawing.Point(75, 61)
        Me.TPBrasingThickness.Name = "TPBrasingThickness"
        Me.TPBrasingThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TPBrasingThickness.Size = New System.Drawing.Size(210, 24)
        Me.TPBrasingThickness.TabIndex = 71
        Me.TPBrasingThickness.Text = "ضخامت ورق بادبندي"
        Me.TPBrasingThickness.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TPBrasingHeight
        '
        Me.TPBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TPBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.TPBrasingHeight.Location = New System.Drawing.Point(75, 38)
        Me.TPBrasingHeight.Name = "TPBrasingHeight"
        Me.TPBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TPBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.TPBrasingHeight.TabIndex = 70
        Me.TPBrasingHeight.Text = "ارتفاع ورق بادبند"
        Me.TPBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TPBrasingWidth
        '
        Me.TPBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TPBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.TPBrasingWidth.Location = New System.Drawing.Point(75, 13)
        Me.TPBrasingWidth.Name = "TPBrasingWidth"
        Me.TPBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TPBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.TPBrasingWidth.TabIndex = 69
        Me.TPBrasingWidth.Text = "عرض ورق اتصال بادبندبه ستون"
        Me.TPBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TBotChamferHeight
        '
        Me.TBotChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TBotChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.TBotChamferHeight.Location = New System.Drawing.Point(75, 163)
        Me.TBotChamferHeight.Name = "TBotChamferHeight"
        Me.TBotChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBotChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.TBotChamferHeight.TabIndex = 68
        Me.TBotChamferHeight.Text = "ارتفاع پخي گوشه چپ پايين"
        Me.TBotChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TBotChamferWidth
        '
        Me.TBotChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TBotChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.TBotChamferWidth.Location = New System.Drawing.Point(75, 138)
        Me.TBotChamferWidth.Name = "TBotChamferWidth"
        Me.TBotChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBotChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.TBotChamferWidth.TabIndex = 67
        Me.TBotChamferWidth.Text = "عرض  پخي گوشه چپ پايين"
        Me.TBotChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yFrame3_NumericUpDown
        '
        Me.yFrame3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.yFrame3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yFrame3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.yFrame3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.yFrame3_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.yFrame3_NumericUpDown.Location = New System.Drawing.Point(10, 213)
        Me.yFrame3_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.yFrame3_NumericUpDown.Name = "yFrame3_NumericUpDown"
        Me.yFrame3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yFrame3_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.yFrame3_NumericUpDown.TabIndex = 66
        Me.yFrame3_NumericUpDown.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'xFrame3_NumericUpDown
        '
        Me.xFrame3_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.xFrame3_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.xFrame3_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.xFrame3_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.xFrame3_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.xFrame3_NumericUpDown.Location = New System.Drawing.Point(10, 188)
        Me.xFrame3_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.xFrame3_NumericUpDown.Name = "xFrame3_NumericUpDown"
        Me.xFrame3_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xFrame3_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.xFrame3_NumericUpDown.TabIndex = 65
        Me.xFrame3_NumericUpDown.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'br3h2_NumericUpDown
        '
        Me.br3h2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br3h2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br3h2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br3h2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br3h2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br3h2_NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.br3h2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br3h2_NumericUpDown.Name = "br3h2_NumericUpDown"
        Me.br3h2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br3h2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br3h2_NumericUpDown.TabIndex = 25
        Me.br3h2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'br3b2_NumericUpDown
        '
        Me.br3b2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br3b2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br3b2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br3b2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br3b2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br3b2_NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.br3b2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br3b2_NumericUpDown.Name = "br3b2_NumericUpDown"
        Me.br3b2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br3b2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br3b2_NumericUpDown.TabIndex = 24
        Me.br3b2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'br3h1_NumericUpDown
        '
        Me.br3h1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br3h1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br3h1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br3h1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br3h1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br3h1_NumericUpDown.Location = New System.Drawing.Point(10, 163)
        Me.br3h1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br3h1_NumericUpDown.Name = "br3h1_NumericUpDown"
        Me.br3h1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br3h1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br3h1_NumericUpDown.TabIndex = 23
        Me.br3h1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br3b1_NumericUpDown
        '
        Me.br3b1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br3b1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br3b1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br3b1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br3b1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br3b1_NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.br3b1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br3b1_NumericUpDown.Name = "br3b1_NumericUpDown"
        Me.br3b1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br3b1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br3b1_NumericUpDown.TabIndex = 22
        Me.br3b1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br3h_NumericUpDown
        '
        Me.br3h_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br3h_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br3h_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br3h_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br3h_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br3h_NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.br3h_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br3h_NumericUpDown.Name = "br3h_NumericUpDown"
        Me.br3h_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br3h_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br3h_NumericUpDown.TabIndex = 21
        Me.br3h_NumericUpDown.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'br3b_NumericUpDown
        '
        Me.br3b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br3b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br3b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br3b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br3b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br3b_NumericUpDown.Location = New System.Drawing.Point(10, 13)
        Me.br3b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br3b_NumericUpDown.Name = "br3b_NumericUpDown"
        Me.br3b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br3b_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br3b_NumericUpDown.TabIndex = 20
        Me.br3b_NumericUpDown.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Weight73)
        Me.GroupBox42.Controls.Add(Me.Weight8)
        Me.GroupBox42.Controls.Add(Me.Weight71)
        Me.GroupBox42.Location = New System.Drawing.Point(3, 234)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(290, 40)
        Me.GroupBox42.TabIndex = 25
        Me.GroupBox42.TabStop = False
        '
        'Weight73
        '
        Me.Weight73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight73.ForeColor = System.Drawing.Color.Black
        Me.Weight73.Location = New System.Drawing.Point(124, 9)
        Me.Weight73.Name = "Weight73"
        Me.Weight73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight73.Size = New System.Drawing.Size(160, 20)
        Me.Weight73.TabIndex = 59
        Me.Weight73.Text = "وزن ورق بادبنددرسمت بالا"
        Me.Weight73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Weight8
        '
        Me.Weight8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight8.ForeColor = System.Drawing.Color.Navy
        Me.Weight8.Location = New System.Drawing.Point(36, 10)
        Me.Weight8.Name = "Weight8"
        Me.Weight8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight8.Size = New System.Drawing.Size(95, 20)
        Me.Weight8.TabIndex = 58
        Me.Weight8.Text = "1000.00 Kg"
        Me.Weight8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight71
        '
        Me.Weight71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight71.ForeColor = System.Drawing.Color.Navy
        Me.Weight71.Location = New System.Drawing.Point(7, 10)
        Me.Weight71.Name = "Weight71"
        Me.Weight71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight71.Size = New System.Drawing.Size(36, 20)
        Me.Weight71.TabIndex = 57
        Me.Weight71.Text = "W ="
        Me.Weight71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BracingTop
        '
        Me.BracingTop.BackColor = System.Drawing.Color.AliceBlue
        Me.BracingTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BracingTop.Cursor = System.Windows.Forms.Cursors.Cross
        Me.BracingTop.Location = New System.Drawing.Point(299, 6)
        Me.BracingTop.Name = "BracingTop"
        Me.BracingTop.Size = New System.Drawing.Size(345, 268)
        Me.BracingTop.TabIndex = 24
        Me.BracingTop.TabStop = False
        '
        'TabPageI
        '
        Me.TabPageI.Controls.Add(Me.GroupBox11)
        Me.TabPageI.Controls.Add(Me.GroupBox43)
        Me.TabPageI.Controls.Add(Me.BracingBottom)
        Me.TabPageI.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPageI.Location = New System.Drawing.Point(4, 40)
        Me.TabPageI.Name = "TabPageI"
        Me.TabPageI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageI.Size = New System.Drawing.Size(650, 280)
        Me.TabPageI.TabIndex = 8
        Me.TabPageI.Text = " بادبند پايين"
        Me.TabPageI.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.br4t_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.BBrasingHeight)
        Me.GroupBox11.Controls.Add(Me.BBrasingWidth)
        Me.GroupBox11.Controls.Add(Me.BTopChamferHeight)
        Me.GroupBox11.Controls.Add(Me.BTopChamferWidth)
        Me.GroupBox11.Controls.Add(Me.BPBrasingThickness)
        Me.GroupBox11.Controls.Add(Me.BPBrasingHeight)
        Me.GroupBox11.Controls.Add(Me.BPBrasingWidth)
        Me.GroupBox11.Controls.Add(Me.BBotChamferHeight)
        Me.GroupBox11.Controls.Add(Me.BBotChamferWidth)
        Me.GroupBox11.Controls.Add(Me.yFrame4_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.xFrame4_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.br4h2_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.br4b2_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.br4h1_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.br4b1_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.br4h_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.br4b_NumericUpDown)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox11.Size = New System.Drawing.Size(290, 240)
        Me.GroupBox11.TabIndex = 21
        Me.GroupBox11.TabStop = False
        '
        'br4t_NumericUpDown
        '
        Me.br4t_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br4t_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br4t_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br4t_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br4t_NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.br4t_NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.br4t_NumericUpDown.Name = "br4t_NumericUpDown"
        Me.br4t_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br4t_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br4t_NumericUpDown.TabIndex = 76
        Me.br4t_NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'BBrasingHeight
        '
        Me.BBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.BBrasingHeight.Location = New System.Drawing.Point(75, 213)
        Me.BBrasingHeight.Name = "BBrasingHeight"
        Me.BBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.BBrasingHeight.TabIndex = 75
        Me.BBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
        Me.BBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BBrasingWidth
        '
        Me.BBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.BBrasingWidth.Location = New System.Drawing.Point(75, 188)
        Me.BBrasingWidth.Name = "BBrasingWidth"
        Me.BBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.BBrasingWidth.TabIndex = 74
        Me.BBrasingWidth.Text = "عرض دهانه مهاربندی شده"
        Me.BBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BTopChamferHeight
        '
        Me.BTopChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTopChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.BTopChamferHeight.Location = New System.Drawing.Point(75, 113)
        Me.BTopChamferHeight.Name = "BTopChamferHeight"
        Me.BTopChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BTopChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.BTopChamferHeight.TabIndex = 73
        Me.BTopChamferHeight.Text = "ارتفاع پخي گوشه راست بالا"
        Me.BTopChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BTopChamferWidth
        '
        Me.BTopChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTopChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.BTopChamferWidth.Location = New System.Drawing.Point(75, 88)
        Me.BTopChamferWidth.Name = "BTopChamferWidth"
        Me.BTopChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BTopChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.BTopChamferWidth.TabIndex = 72
        Me.BTopChamferWidth.Text = "عرض پخي  گوشه راست بالا"
        Me.BTopChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BPBrasingThickness
        '
        Me.BPBrasingThickness.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPBrasingThickness.ForeColor = System.Drawing.Color.Black
        Me.BPBrasingThickness.Location = New System.Drawing.Point(75, 61)
        Me.BPBrasingThickness.Name = "BPBrasingThickness"
        Me.BPBrasingThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BPBrasingThickness.Size = New System.Drawing.Size(210, 24)
        Me.BPBrasingThickness.TabIndex = 71
        Me.BPBrasingThickness.Text = "ضخامت ورق بادبندي"
        Me.BPBrasingThickness.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BPBrasingHeight
        '
        Me.BPBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.BPBrasingHeight.Location = New System.Drawing.Point(75, 38)
        Me.BPBrasingHeight.Name = "BPBrasingHeight"
        Me.BPBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BPBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.BPBrasingHeight.TabIndex = 70
        Me.BPBrasingHeight.Text = "ارتفاع ورق بادبند"
        Me.BPBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BPBrasingWidth
        '
        Me.BPBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BPBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.BPBrasingWidth.Location = New System.Drawing.Point(75, 13)
        Me.BPBrasingWidth.Name = "BPBrasingWidth"
        Me.BPBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BPBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.BPBrasingWidth.TabIndex = 69
        Me.BPBrasingWidth.Text = "عرض ورق اتصال بادبندبه ستون"
        Me.BPBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BBotChamferHeight
        '
        Me.BBotChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBotChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.BBotChamferHeight.Location = New System.Drawing.Point(75, 163)
        Me.BBotChamferHeight.Name = "BBotChamferHeight"
        Me.BBotChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BBotChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.BBotChamferHeight.TabIndex = 68
        Me.BBotChamferHeight.Text = "ارتفاع پخي گوشه راست پايين"
        Me.BBotChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BBotChamferWidth
        '
        Me.BBotChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBotChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.BBotChamferWidth.Location = New System.Drawing.Point(75, 138)
        Me.BBotChamferWidth.Name = "BBotChamferWidth"
        Me.BBotChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BBotChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.BBotChamferWidth.TabIndex = 67
        Me.BBotChamferWidth.Text = "عرض  پخي گوشه راست پايين"
        Me.BBotChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yFrame4_NumericUpDown
        '
        Me.yFrame4_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.yFrame4_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yFrame4_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.yFrame4_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.yFrame4_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.yFrame4_NumericUpDown.Location = New System.Drawing.Point(10, 213)
        Me.yFrame4_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.yFrame4_NumericUpDown.Name = "yFrame4_NumericUpDown"
        Me.yFrame4_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yFrame4_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.yFrame4_NumericUpDown.TabIndex = 66
        Me.yFrame4_NumericUpDown.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'xFrame4_NumericUpDown
        '
        Me.xFrame4_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.xFrame4_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.xFrame4_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.xFrame4_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.xFrame4_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.xFrame4_NumericUpDown.Location = New System.Drawing.Point(10, 188)
        Me.xFrame4_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.xFrame4_NumericUpDown.Name = "xFrame4_NumericUpDown"
        Me.xFrame4_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xFrame4_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.xFrame4_NumericUpDown.TabIndex = 65
        Me.xFrame4_NumericUpDown.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'br4h2_NumericUpDown
        '
        Me.br4h2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br4h2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br4h2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br4h2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br4h2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br4h2_NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.br4h2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br4h2_NumericUpDown.Name = "br4h2_NumericUpDown"
        Me.br4h2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br4h2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br4h2_NumericUpDown.TabIndex = 25
        Me.br4h2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'br4b2_NumericUpDown
        '
        Me.br4b2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br4b2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br4b2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br4b2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br4b2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br4b2_NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.br4b2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br4b2_NumericUpDown.Name = "br4b2_NumericUpDown"
        Me.br4b2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br4b2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br4b2_NumericUpDown.TabIndex = 24
        Me.br4b2_NumericUpDown.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'br4h1_NumericUpDown
        '
        Me.br4h1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br4h1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br4h1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br4h1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br4h1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br4h1_NumericUpDown.Location = New System.Drawing.Point(10, 163)
        Me.br4h1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br4h1_NumericUpDown.Name = "br4h1_NumericUpDown"
        Me.br4h1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br4h1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br4h1_NumericUpDown.TabIndex = 23
        Me.br4h1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br4b1_NumericUpDown
        '
        Me.br4b1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br4b1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br4b1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br4b1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br4b1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br4b1_NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.br4b1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br4b1_NumericUpDown.Name = "br4b1_NumericUpDown"
        Me.br4b1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br4b1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br4b1_NumericUpDown.TabIndex = 22
        Me.br4b1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br4h_NumericUpDown
        '
        Me.br4h_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br4h_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br4h_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br4h_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br4h_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br4h_NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.br4h_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br4h_NumericUpDown.Name = "br4h_NumericUpDown"
        Me.br4h_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br4h_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br4h_NumericUpDown.TabIndex = 21
        Me.br4h_NumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'br4b_NumericUpDown
        '
        Me.br4b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br4b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br4b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br4b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br4b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br4b_NumericUpDown.Location = New System.Drawing.Point(10, 13)
        Me.br4b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br4b_NumericUpDown.Name = "br4b_NumericUpDown"
    End Sub

End Class

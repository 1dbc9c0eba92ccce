Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'xDist34
        '
        Me.xDist34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xDist34.ForeColor = System.Drawing.Color.Black
        Me.xDist34.Location = New System.Drawing.Point(67, 52)
        Me.xDist34.Name = "xDist34"
        Me.xDist34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xDist34.Size = New System.Drawing.Size(175, 22)
        Me.xDist34.TabIndex = 79
        Me.xDist34.Text = "فاصله ردیف 3 با 4"
        Me.xDist34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'X0203NumericUpDown
        '
        Me.X0203NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.X0203NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.X0203NumericUpDown.Enabled = False
        Me.X0203NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.X0203NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.X0203NumericUpDown.Location = New System.Drawing.Point(2, 27)
        Me.X0203NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.X0203NumericUpDown.Name = "X0203NumericUpDown"
        Me.X0203NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X0203NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.X0203NumericUpDown.TabIndex = 74
        Me.X0203NumericUpDown.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'xDist23
        '
        Me.xDist23.Enabled = False
        Me.xDist23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xDist23.ForeColor = System.Drawing.Color.Black
        Me.xDist23.Location = New System.Drawing.Point(67, 27)
        Me.xDist23.Name = "xDist23"
        Me.xDist23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xDist23.Size = New System.Drawing.Size(175, 22)
        Me.xDist23.TabIndex = 78
        Me.xDist23.Text = "فاصله ردیف 2 با 3"
        Me.xDist23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'X0102NumericUpDown
        '
        Me.X0102NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.X0102NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.X0102NumericUpDown.Enabled = False
        Me.X0102NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.X0102NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.X0102NumericUpDown.Location = New System.Drawing.Point(2, 2)
        Me.X0102NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.X0102NumericUpDown.Name = "X0102NumericUpDown"
        Me.X0102NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X0102NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.X0102NumericUpDown.TabIndex = 73
        Me.X0102NumericUpDown.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'xDist12
        '
        Me.xDist12.Enabled = False
        Me.xDist12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xDist12.ForeColor = System.Drawing.Color.Black
        Me.xDist12.Location = New System.Drawing.Point(67, 2)
        Me.xDist12.Name = "xDist12"
        Me.xDist12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xDist12.Size = New System.Drawing.Size(175, 22)
        Me.xDist12.TabIndex = 77
        Me.xDist12.Text = "فاصله ردیف 1 با 2"
        Me.xDist12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'xDistDupleBolt
        '
        Me.xDistDupleBolt.Enabled = False
        Me.xDistDupleBolt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xDistDupleBolt.ForeColor = System.Drawing.Color.Black
        Me.xDistDupleBolt.Location = New System.Drawing.Point(67, 161)
        Me.xDistDupleBolt.Name = "xDistDupleBolt"
        Me.xDistDupleBolt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xDistDupleBolt.Size = New System.Drawing.Size(208, 22)
        Me.xDistDupleBolt.TabIndex = 68
        Me.xDistDupleBolt.Text = "فاصله ردیف دوبل چپ وراست"
        Me.xDistDupleBolt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dxLR_NumericUpDown
        '
        Me.dxLR_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.dxLR_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dxLR_NumericUpDown.Enabled = False
        Me.dxLR_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dxLR_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.dxLR_NumericUpDown.Location = New System.Drawing.Point(2, 161)
        Me.dxLR_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.dxLR_NumericUpDown.Name = "dxLR_NumericUpDown"
        Me.dxLR_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dxLR_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.dxLR_NumericUpDown.TabIndex = 66
        Me.dxLR_NumericUpDown.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'nXholeNumericUpDown
        '
        Me.nXholeNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.nXholeNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nXholeNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.nXholeNumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.nXholeNumericUpDown.Location = New System.Drawing.Point(2, 1)
        Me.nXholeNumericUpDown.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nXholeNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nXholeNumericUpDown.Name = "nXholeNumericUpDown"
        Me.nXholeNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nXholeNumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.nXholeNumericUpDown.TabIndex = 64
        Me.nXholeNumericUpDown.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'xDistBoltRight
        '
        Me.xDistBoltRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xDistBoltRight.ForeColor = System.Drawing.Color.Black
        Me.xDistBoltRight.Location = New System.Drawing.Point(67, 136)
        Me.xDistBoltRight.Name = "xDistBoltRight"
        Me.xDistBoltRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xDistBoltRight.Size = New System.Drawing.Size(208, 22)
        Me.xDistBoltRight.TabIndex = 61
        Me.xDistBoltRight.Text = "فاصله مرکزبولت تالبه راست"
        Me.xDistBoltRight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'xNholeLabel
        '
        Me.xNholeLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.xNholeLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.xNholeLabel.Location = New System.Drawing.Point(91, 1)
        Me.xNholeLabel.Name = "xNholeLabel"
        Me.xNholeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xNholeLabel.Size = New System.Drawing.Size(184, 22)
        Me.xNholeLabel.TabIndex = 60
        Me.xNholeLabel.Text = "تعدادرديف قائم ميلگردها"
        Me.xNholeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dxR_NumericUpDown
        '
        Me.dxR_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.dxR_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dxR_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.dxR_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.dxR_NumericUpDown.Location = New System.Drawing.Point(2, 136)
        Me.dxR_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.dxR_NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.dxR_NumericUpDown.Name = "dxR_NumericUpDown"
        Me.dxR_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dxR_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.dxR_NumericUpDown.TabIndex = 56
        Me.dxR_NumericUpDown.Value = New Decimal(New Integer() {75, 0, 0, 0})
        '
        'TabPageF
        '
        Me.TabPageF.Controls.Add(Me.GroupBox8)
        Me.TabPageF.Controls.Add(Me.GroupBox51)
        Me.TabPageF.Controls.Add(Me.BracingLeft)
        Me.TabPageF.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPageF.Location = New System.Drawing.Point(4, 40)
        Me.TabPageF.Name = "TabPageF"
        Me.TabPageF.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageF.Size = New System.Drawing.Size(650, 280)
        Me.TabPageF.TabIndex = 5
        Me.TabPageF.Text = " بادبند چپ"
        Me.TabPageF.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.br1t_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.LBrasingHeight)
        Me.GroupBox8.Controls.Add(Me.LBrasingWidth)
        Me.GroupBox8.Controls.Add(Me.yFrame1_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.xFrame1_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.LTopChamferHeight)
        Me.GroupBox8.Controls.Add(Me.LTopChamferWidth)
        Me.GroupBox8.Controls.Add(Me.LPBrasingThickness)
        Me.GroupBox8.Controls.Add(Me.LPBrasingHeight)
        Me.GroupBox8.Controls.Add(Me.LPBrasingWidth)
        Me.GroupBox8.Controls.Add(Me.LBotChamferHeight)
        Me.GroupBox8.Controls.Add(Me.LBotChamferWidth)
        Me.GroupBox8.Controls.Add(Me.br1h2_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.br1b2_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.br1h1_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.br1b1_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.br1h_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.br1b_NumericUpDown)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox8.Size = New System.Drawing.Size(290, 240)
        Me.GroupBox8.TabIndex = 19
        Me.GroupBox8.TabStop = False
        '
        'br1t_NumericUpDown
        '
        Me.br1t_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br1t_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br1t_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br1t_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br1t_NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.br1t_NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.br1t_NumericUpDown.Name = "br1t_NumericUpDown"
        Me.br1t_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br1t_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br1t_NumericUpDown.TabIndex = 62
        Me.br1t_NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'LBrasingHeight
        '
        Me.LBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.LBrasingHeight.Location = New System.Drawing.Point(75, 213)
        Me.LBrasingHeight.Name = "LBrasingHeight"
        Me.LBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.LBrasingHeight.TabIndex = 61
        Me.LBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
        Me.LBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBrasingWidth
        '
        Me.LBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.LBrasingWidth.Location = New System.Drawing.Point(75, 188)
        Me.LBrasingWidth.Name = "LBrasingWidth"
        Me.LBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.LBrasingWidth.TabIndex = 60
        Me.LBrasingWidth.Text = "عرض دهانه مهاربندی شده"
        Me.LBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yFrame1_NumericUpDown
        '
        Me.yFrame1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.yFrame1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yFrame1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.yFrame1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.yFrame1_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.yFrame1_NumericUpDown.Location = New System.Drawing.Point(10, 213)
        Me.yFrame1_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.yFrame1_NumericUpDown.Name = "yFrame1_NumericUpDown"
        Me.yFrame1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yFrame1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.yFrame1_NumericUpDown.TabIndex = 59
        Me.yFrame1_NumericUpDown.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'xFrame1_NumericUpDown
        '
        Me.xFrame1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.xFrame1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.xFrame1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.xFrame1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.xFrame1_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.xFrame1_NumericUpDown.Location = New System.Drawing.Point(10, 188)
        Me.xFrame1_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.xFrame1_NumericUpDown.Name = "xFrame1_NumericUpDown"
        Me.xFrame1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xFrame1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.xFrame1_NumericUpDown.TabIndex = 58
        Me.xFrame1_NumericUpDown.Value = New Decimal(New Integer() {4400, 0, 0, 0})
        '
        'LTopChamferHeight
        '
        Me.LTopChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LTopChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.LTopChamferHeight.Location = New System.Drawing.Point(75, 113)
        Me.LTopChamferHeight.Name = "LTopChamferHeight"
        Me.LTopChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTopChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.LTopChamferHeight.TabIndex = 57
        Me.LTopChamferHeight.Text = "ارتفاع پخي گوشه چپ بالا"
        Me.LTopChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LTopChamferWidth
        '
        Me.LTopChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LTopChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.LTopChamferWidth.Location = New System.Drawing.Point(75, 88)
        Me.LTopChamferWidth.Name = "LTopChamferWidth"
        Me.LTopChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTopChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.LTopChamferWidth.TabIndex = 56
        Me.LTopChamferWidth.Text = "عرض پخي  گوشه چپ بالا"
        Me.LTopChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPBrasingThickness
        '
        Me.LPBrasingThickness.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LPBrasingThickness.ForeColor = System.Drawing.Color.Black
        Me.LPBrasingThickness.Location = New System.Drawing.Point(75, 62)
        Me.LPBrasingThickness.Name = "LPBrasingThickness"
        Me.LPBrasingThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LPBrasingThickness.Size = New System.Drawing.Size(210, 22)
        Me.LPBrasingThickness.TabIndex = 55
        Me.LPBrasingThickness.Text = "ضخامت ورق بادبندي"
        Me.LPBrasingThickness.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPBrasingHeight
        '
        Me.LPBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LPBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.LPBrasingHeight.Location = New System.Drawing.Point(75, 38)
        Me.LPBrasingHeight.Name = "LPBrasingHeight"
        Me.LPBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LPBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.LPBrasingHeight.TabIndex = 54
        Me.LPBrasingHeight.Text = "ارتفاع ورق اتصال بادبندبه ستون"
        Me.LPBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LPBrasingWidth
        '
        Me.LPBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LPBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.LPBrasingWidth.Location = New System.Drawing.Point(75, 13)
        Me.LPBrasingWidth.Name = "LPBrasingWidth"
        Me.LPBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LPBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.LPBrasingWidth.TabIndex = 53
        Me.LPBrasingWidth.Text = "عرض  ورق اتصال بادبندبه ستون"
        Me.LPBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBotChamferHeight
        '
        Me.LBotChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LBotChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.LBotChamferHeight.Location = New System.Drawing.Point(75, 163)
        Me.LBotChamferHeight.Name = "LBotChamferHeight"
        Me.LBotChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBotChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.LBotChamferHeight.TabIndex = 52
        Me.LBotChamferHeight.Text = "ارتفاع پخي گوشه چپ پايين"
        Me.LBotChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBotChamferWidth
        '
        Me.LBotChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LBotChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.LBotChamferWidth.Location = New System.Drawing.Point(75, 138)
        Me.LBotChamferWidth.Name = "LBotChamferWidth"
        Me.LBotChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBotChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.LBotChamferWidth.TabIndex = 51
        Me.LBotChamferWidth.Text = "عرض  پخي گوشه چپ پايين"
        Me.LBotChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'br1h2_NumericUpDown
        '
        Me.br1h2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br1h2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br1h2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br1h2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br1h2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br1h2_NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.br1h2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br1h2_NumericUpDown.Name = "br1h2_NumericUpDown"
        Me.br1h2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br1h2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br1h2_NumericUpDown.TabIndex = 25
        Me.br1h2_NumericUpDown.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'br1b2_NumericUpDown
        '
        Me.br1b2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br1b2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br1b2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br1b2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br1b2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br1b2_NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.br1b2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br1b2_NumericUpDown.Name = "br1b2_NumericUpDown"
        Me.br1b2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br1b2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br1b2_NumericUpDown.TabIndex = 24
        Me.br1b2_NumericUpDown.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'br1h1_NumericUpDown
        '
        Me.br1h1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br1h1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br1h1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br1h1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br1h1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br1h1_NumericUpDown.Location = New System.Drawing.Point(10, 163)
        Me.br1h1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br1h1_NumericUpDown.Name = "br1h1_NumericUpDown"
        Me.br1h1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br1h1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br1h1_NumericUpDown.TabIndex = 23
        Me.br1h1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br1b1_NumericUpDown
        '
        Me.br1b1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br1b1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br1b1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br1b1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br1b1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br1b1_NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.br1b1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br1b1_NumericUpDown.Name = "br1b1_NumericUpDown"
        Me.br1b1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br1b1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br1b1_NumericUpDown.TabIndex = 22
        Me.br1b1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br1h_NumericUpDown
        '
        Me.br1h_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br1h_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br1h_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br1h_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br1h_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br1h_NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.br1h_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br1h_NumericUpDown.Name = "br1h_NumericUpDown"
        Me.br1h_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br1h_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br1h_NumericUpDown.TabIndex = 21
        Me.br1h_NumericUpDown.Value = New Decimal(New Integer() {270, 0, 0, 0})
        '
        'br1b_NumericUpDown
        '
        Me.br1b_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br1b_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br1b_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br1b_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br1b_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br1b_NumericUpDown.Location = New System.Drawing.Point(10, 13)
        Me.br1b_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br1b_NumericUpDown.Name = "br1b_NumericUpDown"
        Me.br1b_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br1b_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br1b_NumericUpDown.TabIndex = 20
        Me.br1b_NumericUpDown.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.Weight53)
        Me.GroupBox51.Controls.Add(Me.Weight6)
        Me.GroupBox51.Controls.Add(Me.Weight51)
        Me.GroupBox51.Location = New System.Drawing.Point(3, 234)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(290, 40)
        Me.GroupBox51.TabIndex = 21
        Me.GroupBox51.TabStop = False
        '
        'Weight53
        '
        Me.Weight53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Weight53.ForeColor = System.Drawing.Color.Black
        Me.Weight53.Location = New System.Drawing.Point(124, 9)
        Me.Weight53.Name = "Weight53"
        Me.Weight53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight53.Size = New System.Drawing.Size(160, 20)
        Me.Weight53.TabIndex = 56
        Me.Weight53.Text = "وزن ورق بادبنددرسمت چپ"
        Me.Weight53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Weight6
        '
        Me.Weight6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight6.ForeColor = System.Drawing.Color.Navy
        Me.Weight6.Location = New System.Drawing.Point(36, 10)
        Me.Weight6.Name = "Weight6"
        Me.Weight6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight6.Size = New System.Drawing.Size(95, 20)
        Me.Weight6.TabIndex = 55
        Me.Weight6.Text = "1000.00 Kg"
        Me.Weight6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Weight51
        '
        Me.Weight51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Weight51.ForeColor = System.Drawing.Color.Navy
        Me.Weight51.Location = New System.Drawing.Point(7, 10)
        Me.Weight51.Name = "Weight51"
        Me.Weight51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Weight51.Size = New System.Drawing.Size(36, 20)
        Me.Weight51.TabIndex = 54
        Me.Weight51.Text = "W ="
        Me.Weight51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BracingLeft
        '
        Me.BracingLeft.BackColor = System.Drawing.Color.AliceBlue
        Me.BracingLeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BracingLeft.Cursor = System.Windows.Forms.Cursors.Cross
        Me.BracingLeft.Location = New System.Drawing.Point(299, 6)
        Me.BracingLeft.Name = "BracingLeft"
        Me.BracingLeft.Size = New System.Drawing.Size(345, 268)
        Me.BracingLeft.TabIndex = 20
        Me.BracingLeft.TabStop = False
        '
        'TabPageG
        '
        Me.TabPageG.Controls.Add(Me.GroupBox9)
        Me.TabPageG.Controls.Add(Me.GroupBox41)
        Me.TabPageG.Controls.Add(Me.BracingRight)
        Me.TabPageG.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPageG.Location = New System.Drawing.Point(4, 40)
        Me.TabPageG.Name = "TabPageG"
        Me.TabPageG.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageG.Size = New System.Drawing.Size(650, 280)
        Me.TabPageG.TabIndex = 6
        Me.TabPageG.Text = "بادبند  راست"
        Me.TabPageG.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.br2t_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.RBrasingHeight)
        Me.GroupBox9.Controls.Add(Me.RBrasingWidth)
        Me.GroupBox9.Controls.Add(Me.yFrame2_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.xFrame2_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.RTopChamferHeight)
        Me.GroupBox9.Controls.Add(Me.RTopChamferWidth)
        Me.GroupBox9.Controls.Add(Me.RPBrasingThickness)
        Me.GroupBox9.Controls.Add(Me.RPBrasingHeight)
        Me.GroupBox9.Controls.Add(Me.RPBrasingWidth)
        Me.GroupBox9.Controls.Add(Me.RBotChamferHeight)
        Me.GroupBox9.Controls.Add(Me.RBotChamferWidth)
        Me.GroupBox9.Controls.Add(Me.br2h2_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.br2b2_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.br2h1_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.br2b1_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.br2h_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.br2b_NumericUpDown)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox9.Size = New System.Drawing.Size(290, 240)
        Me.GroupBox9.TabIndex = 22
        Me.GroupBox9.TabStop = False
        '
        'br2t_NumericUpDown
        '
        Me.br2t_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br2t_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br2t_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br2t_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br2t_NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.br2t_NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.br2t_NumericUpDown.Name = "br2t_NumericUpDown"
        Me.br2t_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br2t_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br2t_NumericUpDown.TabIndex = 69
        Me.br2t_NumericUpDown.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'RBrasingHeight
        '
        Me.RBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.RBrasingHeight.Location = New System.Drawing.Point(75, 213)
        Me.RBrasingHeight.Name = "RBrasingHeight"
        Me.RBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.RBrasingHeight.TabIndex = 68
        Me.RBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
        Me.RBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBrasingWidth
        '
        Me.RBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.RBrasingWidth.Location = New System.Drawing.Point(75, 188)
        Me.RBrasingWidth.Name = "RBrasingWidth"
        Me.RBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.RBrasingWidth.TabIndex = 67
        Me.RBrasingWidth.Text = "عرض دهانه مهاربندی شده"
        Me.RBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yFrame2_NumericUpDown
        '
        Me.yFrame2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.yFrame2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yFrame2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.yFrame2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.yFrame2_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.yFrame2_NumericUpDown.Location = New System.Drawing.Point(10, 213)
        Me.yFrame2_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.yFrame2_NumericUpDown.Name = "yFrame2_NumericUpDown"
        Me.yFrame2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yFrame2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.yFrame2_NumericUpDown.TabIndex = 66
        Me.yFrame2_NumericUpDown.Value = New Decimal(New Integer() {3300, 0, 0, 0})
        '
        'xFrame2_NumericUpDown
        '
        Me.xFrame2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.xFrame2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.xFrame2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.xFrame2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.xFrame2_NumericUpDown.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.xFrame2_NumericUpDown.Location = New System.Drawing.Point(10, 188)
        Me.xFrame2_NumericUpDown.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.xFrame2_NumericUpDown.Name = "xFrame2_NumericUpDown"
        Me.xFrame2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.xFrame2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.xFrame2_NumericUpDown.TabIndex = 65
        Me.xFrame2_NumericUpDown.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'RTopChamferHeight
        '
        Me.RTopChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RTopChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.RTopChamferHeight.Location = New System.Drawing.Point(75, 113)
        Me.RTopChamferHeight.Name = "RTopChamferHeight"
        Me.RTopChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTopChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.RTopChamferHeight.TabIndex = 64
        Me.RTopChamferHeight.Text = "ارتفاع پخي گوشه راست بالا"
        Me.RTopChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RTopChamferWidth
        '
        Me.RTopChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RTopChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.RTopChamferWidth.Location = New System.Drawing.Point(75, 88)
        Me.RTopChamferWidth.Name = "RTopChamferWidth"
        Me.RTopChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RTopChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.RTopChamferWidth.TabIndex = 63
        Me.RTopChamferWidth.Text = "عرض پخي  گوشه راست بالا"
        Me.RTopChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RPBrasingThickness
        '
        Me.RPBrasingThickness.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RPBrasingThickness.ForeColor = System.Drawing.Color.Black
        Me.RPBrasingThickness.Location = New System.Drawing.Point(75, 61)
        Me.RPBrasingThickness.Name = "RPBrasingThickness"
        Me.RPBrasingThickness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RPBrasingThickness.Size = New System.Drawing.Size(210, 24)
        Me.RPBrasingThickness.TabIndex = 62
        Me.RPBrasingThickness.Text = "ضخامت ورق بادبندي"
        Me.RPBrasingThickness.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RPBrasingHeight
        '
        Me.RPBrasingHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RPBrasingHeight.ForeColor = System.Drawing.Color.Black
        Me.RPBrasingHeight.Location = New System.Drawing.Point(75, 38)
        Me.RPBrasingHeight.Name = "RPBrasingHeight"
        Me.RPBrasingHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RPBrasingHeight.Size = New System.Drawing.Size(210, 22)
        Me.RPBrasingHeight.TabIndex = 61
        Me.RPBrasingHeight.Text = "ارتفاع ورق بادبند"
        Me.RPBrasingHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RPBrasingWidth
        '
        Me.RPBrasingWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RPBrasingWidth.ForeColor = System.Drawing.Color.Black
        Me.RPBrasingWidth.Location = New System.Drawing.Point(75, 13)
        Me.RPBrasingWidth.Name = "RPBrasingWidth"
        Me.RPBrasingWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RPBrasingWidth.Size = New System.Drawing.Size(210, 22)
        Me.RPBrasingWidth.TabIndex = 60
        Me.RPBrasingWidth.Text = "عرض ورق اتصال بادبندبه ستون"
        Me.RPBrasingWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBotChamferHeight
        '
        Me.RBotChamferHeight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RBotChamferHeight.ForeColor = System.Drawing.Color.Black
        Me.RBotChamferHeight.Location = New System.Drawing.Point(75, 163)
        Me.RBotChamferHeight.Name = "RBotChamferHeight"
        Me.RBotChamferHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBotChamferHeight.Size = New System.Drawing.Size(210, 22)
        Me.RBotChamferHeight.TabIndex = 59
        Me.RBotChamferHeight.Text = "ارتفاع پخي گوشه راست پايين"
        Me.RBotChamferHeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBotChamferWidth
        '
        Me.RBotChamferWidth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.RBotChamferWidth.ForeColor = System.Drawing.Color.Black
        Me.RBotChamferWidth.Location = New System.Drawing.Point(75, 138)
        Me.RBotChamferWidth.Name = "RBotChamferWidth"
        Me.RBotChamferWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBotChamferWidth.Size = New System.Drawing.Size(210, 22)
        Me.RBotChamferWidth.TabIndex = 58
        Me.RBotChamferWidth.Text = "عرض  پخي گوشه راست پايين"
        Me.RBotChamferWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'br2h2_NumericUpDown
        '
        Me.br2h2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br2h2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br2h2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br2h2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br2h2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br2h2_NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.br2h2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br2h2_NumericUpDown.Name = "br2h2_NumericUpDown"
        Me.br2h2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br2h2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br2h2_NumericUpDown.TabIndex = 25
        Me.br2h2_NumericUpDown.Value = New Decimal(New Integer() {85, 0, 0, 0})
        '
        'br2b2_NumericUpDown
        '
        Me.br2b2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br2b2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br2b2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br2b2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br2b2_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br2b2_NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.br2b2_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br2b2_NumericUpDown.Name = "br2b2_NumericUpDown"
        Me.br2b2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br2b2_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br2b2_NumericUpDown.TabIndex = 24
        Me.br2b2_NumericUpDown.Value = New Decimal(New Integer() {85, 0, 0, 0})
        '
        'br2h1_NumericUpDown
        '
        Me.br2h1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br2h1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br2h1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.br2h1_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Me.br2h1_NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.br2h1_NumericUpDown.Location = New System.Drawing.Point(10, 163)
        Me.br2h1_NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.br2h1_NumericUpDown.Name = "br2h1_NumericUpDown"
        Me.br2h1_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.br2h1_NumericUpDown.Size = New System.Drawing.Size(60, 22)
        Me.br2h1_NumericUpDown.TabIndex = 23
        Me.br2h1_NumericUpDown.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'br2b1_NumericUpDown
        '
        Me.br2b1_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Me.br2b1_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.br2b1_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        End Sub

    End Class

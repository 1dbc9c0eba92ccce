Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'St52CheckBox
        '
        St52CheckBox.Name = "St52CheckBox"
        St52CheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        St52CheckBox.Size = New System.Drawing.Size(215, 17)
        St52CheckBox.TabIndex = 52
        St52CheckBox.Text = " فولاد St52 با تنش جاری شدن 3600 "
        St52CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        St52CheckBox.UseVisualStyleBackColor = True
        '
        'St37CheckBox
        '
        St37CheckBox.Checked = True
        St37CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        St37CheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        St37CheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        St37CheckBox.Location = New System.Drawing.Point(43, 15)
        St37CheckBox.Name = "St37CheckBox"
        St37CheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        St37CheckBox.Size = New System.Drawing.Size(215, 17)
        St37CheckBox.TabIndex = 51
        St37CheckBox.Text = " فولاد St37 با تنش جاری شدن 2400 "
        St37CheckBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        St37CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        GroupBox35.Controls.Add(Me.ResistanceSteel)
        GroupBox35.Controls.Add(Me.Label4)
        GroupBox35.Controls.Add(Me.FyLabel1)
        GroupBox35.Controls.Add(Me.FuLabel2)
        GroupBox35.Controls.Add(Me.FcLabel6)
        GroupBox35.Controls.Add(Me.FcLabel4)
        GroupBox35.Controls.Add(Me.FcLabel5)
        GroupBox35.Controls.Add(Me.ResistanceConcrete2)
        GroupBox35.Controls.Add(Me.MatrialButton)
        GroupBox35.Location = New System.Drawing.Point(3, 55)
        GroupBox35.Name = "GroupBox35"
        GroupBox35.Size = New System.Drawing.Size(301, 88)
        GroupBox35.TabIndex = 1
        GroupBox35.TabStop = False
        '
        'ResistanceSteel
        '
        Me.ResistanceSteel.AccessibleDescription = ""
        Me.ResistanceSteel.AccessibleName = "steel"
        Me.ResistanceSteel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ResistanceSteel.ForeColor = System.Drawing.Color.Black
        Me.ResistanceSteel.Location = New System.Drawing.Point(146, 11)
        Me.ResistanceSteel.Name = "ResistanceSteel"
        Me.ResistanceSteel.Size = New System.Drawing.Size(150, 22)
        Me.ResistanceSteel.TabIndex = 70
        Me.ResistanceSteel.Text = "حد مقاومت نهايي  فولاد"
        Me.ResistanceSteel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(86, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(61, 16)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Kg/Cm2"
        '
        'FyLabel1
        '
        Me.FyLabel1.AutoSize = True
        Me.FyLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FyLabel1.ForeColor = System.Drawing.Color.Navy
        Me.FyLabel1.Location = New System.Drawing.Point(8, 14)
        Me.FyLabel1.Name = "FyLabel1"
        Me.FyLabel1.Size = New System.Drawing.Size(33, 16)
        Me.FyLabel1.TabIndex = 52
        Me.FyLabel1.Text = "Fu="
        '
        'FuLabel2
        '
        Me.FuLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FuLabel2.ForeColor = System.Drawing.Color.Navy
        Me.FuLabel2.Location = New System.Drawing.Point(36, 14)
        Me.FuLabel2.Name = "FuLabel2"
        Me.FuLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FuLabel2.Size = New System.Drawing.Size(50, 16)
        Me.FuLabel2.TabIndex = 68
        Me.FuLabel2.Text = "5000"
        Me.FuLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FcLabel6
        '
        Me.FcLabel6.AutoSize = True
        Me.FcLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FcLabel6.ForeColor = System.Drawing.Color.Navy
        Me.FcLabel6.Location = New System.Drawing.Point(86, 37)
        Me.FcLabel6.Name = "FcLabel6"
        Me.FcLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FcLabel6.Size = New System.Drawing.Size(61, 16)
        Me.FcLabel6.TabIndex = 67
        Me.FcLabel6.Text = "Kg/Cm2"
        '
        'FcLabel4
        '
        Me.FcLabel4.AutoSize = True
        Me.FcLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FcLabel4.ForeColor = System.Drawing.Color.Navy
        Me.FcLabel4.Location = New System.Drawing.Point(4, 37)
        Me.FcLabel4.Name = "FcLabel4"
        Me.FcLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FcLabel4.Size = New System.Drawing.Size(37, 16)
        Me.FcLabel4.TabIndex = 64
        Me.FcLabel4.Text = "F'c="
        '
        'FcLabel5
        '
        Me.FcLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FcLabel5.ForeColor = System.Drawing.Color.Navy
        Me.FcLabel5.Location = New System.Drawing.Point(36, 37)
        Me.FcLabel5.Name = "FcLabel5"
        Me.FcLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FcLabel5.Size = New System.Drawing.Size(40, 16)
        Me.FcLabel5.TabIndex = 66
        Me.FcLabel5.Text = "210"
        Me.FcLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ResistanceConcrete2
        '
        Me.ResistanceConcrete2.AccessibleDescription = "Concrete"
        Me.ResistanceConcrete2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ResistanceConcrete2.ForeColor = System.Drawing.Color.Black
        Me.ResistanceConcrete2.Location = New System.Drawing.Point(146, 33)
        Me.ResistanceConcrete2.Name = "ResistanceConcrete2"
        Me.ResistanceConcrete2.Size = New System.Drawing.Size(150, 22)
        Me.ResistanceConcrete2.TabIndex = 65
        Me.ResistanceConcrete2.Text = "مقاومت فشاری بتن"
        Me.ResistanceConcrete2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MatrialButton
        '
        Me.MatrialButton.BackColor = System.Drawing.Color.LightYellow
        Me.MatrialButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MatrialButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MatrialButton.Location = New System.Drawing.Point(5, 59)
        Me.MatrialButton.Name = "MatrialButton"
        Me.MatrialButton.Size = New System.Drawing.Size(291, 23)
        Me.MatrialButton.TabIndex = 51
        Me.MatrialButton.Text = "مشخصات مصالح بتن و میلگرد"
        Me.MatrialButton.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        GroupBox5.BackColor = System.Drawing.Color.Transparent
        GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        GroupBox5.ForeColor = System.Drawing.Color.Black
        GroupBox5.Location = New System.Drawing.Point(4, 138)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        GroupBox5.Size = New System.Drawing.Size(301, 53)
        GroupBox5.TabIndex = 50
        GroupBox5.TabStop = False
        '
        'TabPageX
        '
        TabPageX.Controls.Add(GroupBox34)
        TabPageX.Controls.Add(GroupBox44)
        TabPageX.Controls.Add(GroupBox46)
        TabPageX.Location = New System.Drawing.Point(4, 22)
        TabPageX.Name = "TabPageX"
        TabPageX.Padding = New System.Windows.Forms.Padding(3)
        TabPageX.Size = New System.Drawing.Size(309, 194)
        TabPageX.TabIndex = 0
        TabPageX.Text = "تنش مجاز تماسی"
        TabPageX.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        GroupBox34.Controls.Add(Area1Label3)
        GroupBox34.Controls.Add(FcLabel3)
        GroupBox34.Controls.Add(FcLabel1)
        GroupBox34.Controls.Add(Area1Label1)
        GroupBox34.Controls.Add(FcLabel2)
        GroupBox34.Controls.Add(Area1Label2)
        GroupBox34.Controls.Add(Area2_NumericUpDown)
        GroupBox34.Controls.Add(Area2Label1)
        GroupBox34.Controls.Add(ResistanceConcrete1)
        GroupBox34.Controls.Add(FoundationArea)
        GroupBox34.Controls.Add(BaesPlateArea)
        GroupBox34.Location = New System.Drawing.Point(3, -1)
        GroupBox34.Name = "GroupBox34"
        GroupBox34.Size = New System.Drawing.Size(301, 93)
        GroupBox34.TabIndex = 0
        GroupBox34.TabStop = False
        '
        'Area1Label3
        '
        Area1Label3.AutoSize = True
        Area1Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Area1Label3.ForeColor = System.Drawing.Color.Navy
        Area1Label3.Location = New System.Drawing.Point(105, 16)
        Area1Label3.Name = "Area1Label3"
        Area1Label3.Size = New System.Drawing.Size(38, 16)
        Area1Label3.TabIndex = 60
        Area1Label3.Text = "Cm2"
        '
        'FcLabel3
        '
        FcLabel3.AutoSize = True
        FcLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        FcLabel3.ForeColor = System.Drawing.Color.Navy
        FcLabel3.Location = New System.Drawing.Point(82, 66)
        FcLabel3.Name = "FcLabel3"
        FcLabel3.Size = New System.Drawing.Size(61, 16)
        FcLabel3.TabIndex = 59
        FcLabel3.Text = "Kg/Cm2"
        '
        'FcLabel1
        '
        FcLabel1.AutoSize = True
        FcLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        FcLabel1.ForeColor = System.Drawing.Color.Navy
        FcLabel1.Location = New System.Drawing.Point(4, 66)
        FcLabel1.Name = "FcLabel1"
        FcLabel1.Size = New System.Drawing.Size(37, 16)
        FcLabel1.TabIndex = 51
        FcLabel1.Text = "F'c="
        '
        'Area1Label1
        '
        Area1Label1.AutoSize = True
        Area1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Area1Label1.ForeColor = System.Drawing.Color.Navy
        Area1Label1.Location = New System.Drawing.Point(7, 16)
        Area1Label1.Name = "Area1Label1"
        Area1Label1.Size = New System.Drawing.Size(34, 16)
        Area1Label1.TabIndex = 0
        Area1Label1.Text = "A1="
        '
        'FcLabel2
        '
        FcLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        FcLabel2.ForeColor = System.Drawing.Color.Navy
        FcLabel2.Location = New System.Drawing.Point(36, 66)
        FcLabel2.Name = "FcLabel2"
        FcLabel2.Size = New System.Drawing.Size(40, 16)
        FcLabel2.TabIndex = 58
        FcLabel2.Text = "210"
        FcLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Area1Label2
        '
        Area1Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Area1Label2.ForeColor = System.Drawing.Color.Navy
        Area1Label2.Location = New System.Drawing.Point(36, 16)
        Area1Label2.Name = "Area1Label2"
        Area1Label2.Size = New System.Drawing.Size(68, 16)
        Area1Label2.TabIndex = 57
        Area1Label2.Text = "360"
        '
        'Area2_NumericUpDown
        '
        Area2_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        Area2_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Area2_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Area2_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        Area2_NumericUpDown.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Area2_NumericUpDown.Location = New System.Drawing.Point(38, 38)
        Area2_NumericUpDown.Maximum = New Decimal(New Integer() {9900000, 0, 0, 0})
        Area2_NumericUpDown.Name = "Area2_NumericUpDown"
        Area2_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Area2_NumericUpDown.Size = New System.Drawing.Size(68, 22)
        Area2_NumericUpDown.TabIndex = 53
        Area2_NumericUpDown.Value = New Decimal(New Integer() {40000, 0, 0, 0})
        '
        'Area2Label1
        '
        Area2Label1.AutoSize = True
        Area2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Area2Label1.ForeColor = System.Drawing.Color.Navy
        Area2Label1.Location = New System.Drawing.Point(7, 41)
        Area2Label1.Name = "Area2Label1"
        Area2Label1.Size = New System.Drawing.Size(136, 16)
        Area2Label1.TabIndex = 1
        Area2Label1.Text = "A2=                  Cm2"
        '
        'ResistanceConcrete1
        '
        ResistanceConcrete1.AccessibleDescription = "Concrete"
        ResistanceConcrete1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        ResistanceConcrete1.ForeColor = System.Drawing.Color.Black
        ResistanceConcrete1.Location = New System.Drawing.Point(146, 63)
        ResistanceConcrete1.Name = "ResistanceConcrete1"
        ResistanceConcrete1.Size = New System.Drawing.Size(150, 22)
        ResistanceConcrete1.TabIndex = 55
        ResistanceConcrete1.Text = "مقاومت فشاری بتن"
        ResistanceConcrete1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FoundationArea
        '
        FoundationArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        FoundationArea.ForeColor = System.Drawing.Color.Black
        FoundationArea.Location = New System.Drawing.Point(146, 38)
        FoundationArea.Name = "FoundationArea"
        FoundationArea.Size = New System.Drawing.Size(150, 22)
        FoundationArea.TabIndex = 47
        FoundationArea.Text = "سطح شالوده"
        FoundationArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BaesPlateArea
        '
        BaesPlateArea.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        BaesPlateArea.ForeColor = System.Drawing.Color.Black
        BaesPlateArea.Location = New System.Drawing.Point(146, 13)
        BaesPlateArea.Name = "BaesPlateArea"
        BaesPlateArea.Size = New System.Drawing.Size(150, 22)
        BaesPlateArea.TabIndex = 46
        BaesPlateArea.Text = "سطح ورق صفحه ستون"
        BaesPlateArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox44
        '
        GroupBox44.BackColor = System.Drawing.Color.Transparent
        GroupBox44.Controls.Add(SeismicEffect)
        GroupBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        GroupBox44.ForeColor = System.Drawing.Color.Black
        GroupBox44.Location = New System.Drawing.Point(3, 87)
        GroupBox44.Name = "GroupBox44"
        GroupBox44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        GroupBox44.Size = New System.Drawing.Size(301, 36)
        GroupBox44.TabIndex = 48
        GroupBox44.TabStop = False
        '
        'SeismicEffect
        '
        SeismicEffect.Checked = True
        SeismicEffect.CheckState = System.Windows.Forms.CheckState.Checked
        SeismicEffect.Cursor = System.Windows.Forms.Cursors.Hand
        SeismicEffect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        SeismicEffect.Location = New System.Drawing.Point(39, 12)
        SeismicEffect.Name = "SeismicEffect"
        SeismicEffect.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SeismicEffect.Size = New System.Drawing.Size(222, 20)
        SeismicEffect.TabIndex = 57
        SeismicEffect.Text = "اثربارهای جانبی درتنش تماسی مجاز "
        SeismicEffect.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        GroupBox46.BackColor = System.Drawing.Color.Transparent
        GroupBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        GroupBox46.ForeColor = System.Drawing.Color.Black
        GroupBox46.Location = New System.Drawing.Point(4, 118)
        GroupBox46.Name = "GroupBox46"
        GroupBox46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        GroupBox46.Size = New System.Drawing.Size(301, 73)
        GroupBox46.TabIndex = 49
        GroupBox46.TabStop = False
        '
        'Draw13
        '
        Draw13.BackColor = System.Drawing.Color.AliceBlue
        Draw13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Draw13.Cursor = System.Windows.Forms.Cursors.Cross
        Draw13.Location = New System.Drawing.Point(350, 414)
        Draw13.Name = "Draw13"
        Draw13.Size = New System.Drawing.Size(330, 230)
        Draw13.TabIndex = 74
        Draw13.TabStop = False
        '
        'Draw23
        '
        Draw23.BackColor = System.Drawing.Color.AliceBlue
        Draw23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Draw23.Cursor = System.Windows.Forms.Cursors.Cross
        Draw23.Location = New System.Drawing.Point(10, 74)
        Draw23.Name = "Draw23"
        Draw23.Size = New System.Drawing.Size(330, 330)
        Draw23.TabIndex = 72
        Draw23.TabStop = False
        '
        'BasePlateDataPanel
        '
        BasePlateDataPanel.BackColor = System.Drawing.Color.White
        BasePlateDataPanel.Controls.Add(InsertBasePlateData)
        BasePlateDataPanel.Location = New System.Drawing.Point(350, 74)
        BasePlateDataPanel.Name = "BasePlateDataPanel"
        BasePlateDataPanel.Size = New System.Drawing.Size(667, 330)
        BasePlateDataPanel.TabIndex = 71
        '
        'InsertBasePlateData
        '
        InsertBasePlateData.Controls.Add(TabPageA)
        InsertBasePlateData.Controls.Add(TabPageB)
        InsertBasePlateData.Controls.Add(TabPageC)
        InsertBasePlateData.Controls.Add(TabPageD)
        InsertBasePlateData.Controls.Add(TabPageE)
        InsertBasePlateData.Controls.Add(TabPageF)
        InsertBasePlateData.Controls.Add(TabPageG)
        InsertBasePlateData.Controls.Add(TabPageH)
        InsertBasePlateData.Controls.Add(TabPageI)
        InsertBasePlateData.Controls.Add(TabPageJ)
        InsertBasePlateData.Cursor = System.Windows.Forms.Cursors.Default
        InsertBasePlateData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        InsertBasePlateData.Location = New System.Drawing.Point(5, 3)
        InsertBasePlateData.Multiline = True
        InsertBasePlateData.Name = "InsertBasePlateData"
        InsertBasePlateData.SelectedIndex = 0
        InsertBasePlateData.Size = New System.Drawing.Size(658, 324)
        InsertBasePlateData.TabIndex = 68
        '
        'TabPageA
        '
        TabPageA.Controls.Add(StressPlateButtonA23)
        TabPageA.Controls.Add(StressPlateButtonA13)
        TabPageA.Controls.Add(StressPlateButtonA12)
        TabPageA.Controls.Add(GroupBox1)
        TabPageA.Controls.Add(GroupBox27)
        TabPageA.Controls.Add(GroupBox37)
        TabPageA.Controls.Add(BasePlate23a)
        TabPageA.Location = New System.Drawing.Point(4, 40)
        TabPageA.Name = "TabPageA"
        TabPageA.Padding = New System.Windows.Forms.Padding(3)
        TabPageA.Size = New System.Drawing.Size(650, 280)
        TabPageA.TabIndex = 0
        TabPageA.Text = "ابعادوبارواردبرصفحه ستون"
        TabPageA.UseVisualStyleBackColor = True
        '
        'StressPlateButtonA23
        '
        StressPlateButtonA23.BackColor = System.Drawing.Color.LightYellow
        StressPlateButtonA23.Cursor = System.Windows.Forms.Cursors.Hand
        StressPlateButtonA23.Location = New System.Drawing.Point(2, 252)
        StressPlateButtonA23.Name = "StressPlateButtonA23"
        StressPlateButtonA23.Size = New System.Drawing.Size(292, 23)
        StressPlateButtonA23.TabIndex = 79
        StressPlateButtonA23.Text = "ابعادوضخامت صفحه ستون درنمای23"
        StressPlateButtonA23.UseVisualStyleBackColor = False
        StressPlateButtonA23.Visible = False
        '
        'StressPlateButtonA13
        '
        StressPlateButtonA13.BackColor = System.Drawing.Color.LightYellow
        StressPlateButtonA13.Cursor = System.Windows.Forms.Cursors.Hand
        StressPlateButtonA13.Location = New System.Drawing.Point(2, 252)
        StressPlateButtonA13.Name = "StressPlateButtonA13"
        StressPlateButtonA13.Size = New System.Drawing.Size(292, 23)
        StressPlateButtonA13.TabIndex = 78
        StressPlateButtonA13.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای13"
        StressPlateButtonA13.UseVisualStyleBackColor = False
        StressPlateButtonA13.Visible = False
        '
        'StressPlateButtonA12
        '
        StressPlateButtonA12.BackColor = System.Drawing.Color.LightYellow
        StressPlateButtonA12.Cursor = System.Windows.Forms.Cursors.Hand
        StressPlateButtonA12.Location = New System.Drawing.Point(2, 252)
        StressPlateButtonA12.Name = "StressPlateButtonA12"
        StressPlateButtonA12.Size = New System.Drawing.Size(292, 23)
        StressPlateButtonA12.TabIndex = 77
        StressPlateButtonA12.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای12"
        StressPlateButtonA12.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        GroupBox1.BackColor = System.Drawing.Color.Transparent
        GroupBox1.Controls.Add(bPlateCheckedPicture)
        GroupBox1.Controls.Add(dPlateCheckedPicture)
        GroupBox1.Controls.Add(tPlateNumericUpDown)
        GroupBox1.Controls.Add(tPlateCheckedPicture)
        GroupBox1.Controls.Add(dPlateNumericUpDown)
        GroupBox1.Controls.Add(bPlateNumericUpDown)
        GroupBox1.Controls.Add(bPlateLabel1)
        GroupBox1.Controls.Add(bPlateLabel2)
        GroupBox1.Controls.Add(dPlateLabel1)
        GroupBox1.Controls.Add(dPlateLabel2)
        GroupBox1.Controls.Add(tPlateLabel1)
        GroupBox1.Controls.Add(tPlateLabel2)
        GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        GroupBox1.ForeColor = System.Drawing.Color.Black
        GroupBox1.Location = New System.Drawing.Point(3, -2)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        GroupBox1.Size = New System.Drawing.Size(290, 90)
        GroupBox1.TabIndex = 10
        GroupBox1.TabStop = False
        '
        'bPlateCheckedPicture
        '
        bPlateCheckedPicture.Location = New System.Drawing.Point(79, 16)
        bPlateCheckedPicture.Name = "bPlateCheckedPicture"
        bPlateCheckedPicture.Size = New System.Drawing.Size(16, 16)
        bPlateCheckedPicture.TabIndex = 50
        bPlateCheckedPicture.TabStop = False
        '
        'dPlateCheckedPicture
        '
        dPlateCheckedPicture.Location = New System.Drawing.Point(79, 41)
        dPlateCheckedPicture.Name = "dPlateCheckedPicture"
        dPlateCheckedPicture.Size = New System.Drawing.Size(16, 16)
        dPlateCheckedPicture.TabIndex = 49
        dPlateCheckedPicture.TabStop = False
        '
        'tPlateNumericUpDown
        '
        tPlateNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        tPlateNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        tPlateNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        tPlateNumericUpDown.ForeColor = System.Drawing.Color.Navy
        tPlateNumericUpDown.Location = New System.Drawing.Point(10, 63)
        tPlateNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        tPlateNumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        tPlateNumericUpDown.Name = "tPlateNumericUpDown"
        tPlateNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        tPlateNumericUpDown.Size = New System.Drawing.Size(60, 22)
        tPlateNumericUpDown.TabIndex = 48
        tPlateNumericUpDown.Value = New Decimal(New Integer() {34, 0, 0, 0})
        '
        'tPlateCheckedPicture
        '
        tPlateCheckedPicture.Location = New System.Drawing.Point(79, 66)
        tPlateCheckedPicture.Name = "tPlateCheckedPicture"
        tPlateCheckedPicture.Size = New System.Drawing.Size(16, 16)
        tPlateCheckedPicture.TabIndex = 47
        tPlateCheckedPicture.TabStop = False
        '
        'dPlateNumericUpDown
        '
        dPlateNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        dPlateNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        dPlateNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        dPlateNumericUpDown.ForeColor = System.Drawing.Color.Navy
        dPlateNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        dPlateNumericUpDown.Location = New System.Drawing.Point(10, 38)
        dPlateNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        dPlateNumericUpDown.Minimum = New Decimal(New Integer() {150, 0, 0, 0})
        dPlateNumericUpDown.Name = "dPlateNumericUpDown"
        dPlateNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        dPlateNumericUpDown.Size = New System.Drawing.Size(60, 22)
        dPlateNumericUpDown.TabIndex = 11
        dPlateNumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'bPlateNumericUpDown
        '
        bPlateNumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        bPlateNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        bPlateNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        bPlateNumericUpDown.ForeColor = System.Drawing.Color.Navy
        bPlateNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        bPlateNumericUpDown.Location = New System.Drawing.Point(10, 13)
        bPlateNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        bPlateNumericUpDown.Minimum = New Decimal(New Integer() {150, 0, 0, 0})
        bPlateNumericUpDown.Name = "bPlateNumericUpDown"
        bPlateNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        bPlateNumericUpDown.Size = New System.Drawing.Size(60, 22)
        bPlateNumericUpDown.TabIndex = 10
        bPlateNumericUpDown.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'bPlateLabel1
        '
        bPlateLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        bPlateLabel1.ForeColor = System.Drawing.Color.Black
        bPlateLabel1.Location = New System.Drawing.Point(100, 13)
        bPlateLabel1.Name = "bPlateLabel1"
        bPlateLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        bPlateLabel1.Size = New System.Drawing.Size(185, 22)
        bPlateLabel1.TabIndex = 44
        bPlateLabel1.Text = "عرض صفحه ستون درجهت 2"
        bPlateLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bPlateLabel2
        '
        bPlateLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        bPlateLabel2.ForeColor = System.Drawing.Color.Firebrick
        bPlateLabel2.Location = New System.Drawing.Point(100, 13)
        bPlateLabel2.Name = "bPlateLabel2"
        bPlateLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        bPlateLabel2.Size = New System.Drawing.Size(185, 22)
        bPlateLabel2.TabIndex = 51
        bPlateLabel2.Text = "عرض صفحه درجهت 2 کافی نیست"
        bPlateLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dPlateLabel1
        '
        dPlateLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        dPlateLabel1.ForeColor = System.Drawing.Color.Black
        dPlateLabel1.Location = New System.Drawing.Point(100, 38)
        dPlateLabel1.Name = "dPlateLabel1"
        dPlateLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        dPlateLabel1.Size = New System.Drawing.Size(185, 22)
        dPlateLabel1.TabIndex = 45
        dPlateLabel1.Text = "طول   صفحه ستون درجهت 3"
        dPlateLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dPlateLabel2
        '
        dPlateLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        dPlateLabel2.ForeColor = System.Drawing.Color.Firebrick
        dPlateLabel2.Location = New System.Drawing.Point(100, 38)
        dPlateLabel2.Name = "dPlateLabel2"
        dPlateLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        dPlateLabel2.Size = New System.Drawing.Size(185, 22)
        dPlateLabel2.TabIndex = 52
        dPlateLabel2.Text = "طول   صفحه درجهت 3 کافی نیست"
        dPlateLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tPlateLabel1
        '
        tPlateLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        tPlateLabel1.ForeColor = System.Drawing.Color.Black
        tPlateLabel1.Location = New System.Drawing.Point(100, 62)
        tPlateLabel1.Name = "tPlateLabel1"
        tPlateLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        tPlateLabel1.Size = New System.Drawing.Size(185, 22)
        tPlateLabel1.TabIndex = 46
        tPlateLabel1.Text = "ضخامت صفحه ستون"
        tPlateLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tPlateLabel2
        '
        tPlateLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        tPlateLabel2.ForeColor = System.Drawing.Color.Firebrick
        tPlateLabel2.Location = New System.Drawing.Point(100, 62)
        tPlateLabel2.Name = "tPlateLabel2"
        tPlateLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        tPlateLabel2.Size = New System.Drawing.Size(185, 22)
        tPlateLabel2.TabIndex = 53
        tPlateLabel2.Text = "ضخامت صفحه ستون کافی نیست"
        tPlateLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox27
        '
        GroupBox27.Controls.Add(V33_NumericUpDown)
        GroupBox27.Controls.Add(V22_NumericUpDown)
        GroupBox27.Controls.Add(M33_NumericUpDown)
        GroupBox27.Controls.Add(M22_NumericUpDown)
        GroupBox27.Controls.Add(P_NumericUpDown)
        GroupBox27.Controls.Add(Label150)
        GroupBox27.Controls.Add(Label157)
        GroupBox27.Controls.Add(Label159)
        GroupBox27.Controls.Add(PointLoad)
        GroupBox27.Controls.Add(Moment22)
        GroupBox27.Controls.Add(Moment33)
        GroupBox27.Controls.Add(Shear3)
        GroupBox27.Controls.Add(Shear2)
        GroupBox27.Controls.Add(Label151)
        GroupBox27.Controls.Add(Label152)
        GroupBox27.Location = New System.Drawing.Point(3, 84)
        GroupBox27.Name = "GroupBox27"
        GroupBox27.Size = New System.Drawing.Size(290, 138)
        GroupBox27.TabIndex = 12
        GroupBox27.TabStop = False
        '
        'V33_NumericUpDown
        '
        V33_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        V33_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        V33_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        V33_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        V33_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        V33_NumericUpDown.Location = New System.Drawing.Point(38, 111)
        V33_NumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        V33_NumericUpDown.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        V33_NumericUpDown.Name = "V33_NumericUpDown"
        V33_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        V33_NumericUpDown.Size = New System.Drawing.Size(90, 22)
        V33_NumericUpDown.TabIndex = 56
        V33_NumericUpDown.Value = New Decimal(New Integer() {45000, 0, 0, 0})
        '
        'V22_NumericUpDown
        '
        V22_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        V22_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        V22_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        V22_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        V22_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        V22_NumericUpDown.Location = New System.Drawing.Point(38, 86)
        V22_NumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        V22_NumericUpDown.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        V22_NumericUpDown.Name = "V22_NumericUpDown"
        V22_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        V22_NumericUpDown.Size = New System.Drawing.Size(90, 22)
        V22_NumericUpDown.TabIndex = 53
        V22_NumericUpDown.Value = New Decimal(New Integer() {120000, 0, 0, 0})
        '
        'M33_NumericUpDown
        '
        M33_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        M33_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        M33_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        M33_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        M33_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        M33_NumericUpDown.Location = New System.Drawing.Point(38, 61)
        M33_NumericUpDown.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        M33_NumericUpDown.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        M33_NumericUpDown.Name = "M33_NumericUpDown"
        M33_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        M33_NumericUpDown.Size = New System.Drawing.Size(110, 22)
        M33_NumericUpDown.TabIndex = 47
        '
        'M22_NumericUpDown
        '
        M22_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        M22_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        M22_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        M22_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        M22_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        M22_NumericUpDown.Location = New System.Drawing.Point(38, 36)
        M22_NumericUpDown.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        M22_NumericUpDown.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        M22_NumericUpDown.Name = "M22_NumericUpDown"
        M22_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        M22_NumericUpDown.Size = New System.Drawing.Size(110, 22)
        M22_NumericUpDown.TabIndex = 46
        M22_NumericUpDown.Value = New Decimal(New Integer() {1100000, 0, 0, 0})
        '
        'P_NumericUpDown
        '
        P_NumericUpDown.BackColor = System.Drawing.Color.Gainsboro
        P_NumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        P_NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        P_NumericUpDown.ForeColor = System.Drawing.Color.Navy
        P_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        P_NumericUpDown.Location = New System.Drawing.Point(38, 11)
        P_NumericUpDown.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        P_NumericUpDown.Name = "P_NumericUpDown"
        P_NumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        P_NumericUpDown.Size = New System.Drawing.Size(90, 22)
        P_NumericUpDown.TabIndex = 11
        P_NumericUpDown.Value = New Decimal(New Integer() {235000, 0, 0, 0})
        '
        'Label150
        '
        Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label150.ForeColor = System.Drawing.Color.Navy
        Label150.Location = New System.Drawing.Point(7, 11)
        Label150.Name = "Label150"
        Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label150.Size = New System.Drawing.Size(36, 20)
        Label150.TabIndex = 50
        Label150.Text = "P  ="
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label157.ForeColor = System.Drawing.Color.Navy
        Label157.Location = New System.Drawing.Point(7, 86)
        Label157.Name = "Label157"
        Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label157.Size = New System.Drawing.Size(36, 20)
        Label157.TabIndex = 55
        Label157.Text = "V2="
        Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label159.ForeColor = System.Drawing.Color.Navy
        Label159.Location = New System.Drawing.Point(7, 111)
        Label159.Name = "Label159"
        Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label159.Size = New System.Drawing.Size(36, 20)
        Label159.TabIndex = 58
        Label159.Text = "V3="
        Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PointLoad
        '
        PointLoad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        PointLoad.ForeColor = System.Drawing.Color.Black
        PointLoad.Location = New System.Drawing.Point(133, 11)
        PointLoad.Name = "PointLoad"
        PointLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        PointLoad.Size = New System.Drawing.Size(152, 22)
        PointLoad.TabIndex = 45
        PointLoad.Text = "بارمحوری درمرکزستون"
        PointLoad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Moment22
        '
        Moment22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Moment22.ForeColor = System.Drawing.Color.Black
        Moment22.Location = New System.Drawing.Point(153, 36)
        Moment22.Name = "Moment22"
        Moment22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Moment22.Size = New System.Drawing.Size(132, 22)
        Moment22.TabIndex = 48
        Moment22.Text = "لنگرحول محور 2-2"
        Moment22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Moment33
        '
        Moment33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Moment33.ForeColor = System.Drawing.Color.Black
        Moment33.Location = New System.Drawing.Point(153, 61)
        Moment33.Name = "Moment33"
        Moment33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Moment33.Size = New System.Drawing.Size(132, 22)
        Moment33.TabIndex = 49
        Moment33.Text = "لنگرحول محور 3-3"
        Moment33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Shear3
        '
        Shear3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Shear3.ForeColor = System.Drawing.Color.Black
        Shear3.Location = New System.Drawing.Point(133, 111)
        Shear3.Name = "Shear3"
        Shear3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Shear3.Size = New System.Drawing.Size(152, 22)
        Shear3.TabIndex = 57
        Shear3.Text = "برش درامتداد محور 3"
        Shear3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Shear2
        '
        Shear2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Shear2.ForeColor = System.Drawing.Color.Black
        Shear2.Location = New System.Drawing.Point(133, 86)
        Shear2.Name = "Shear2"
        Shear2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Shear2.Size = New System.Drawing.Size(152, 22)
        Shear2.TabIndex = 54
        Shear2.Text = "برش درامتداد محور 2"
        Shear2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label151
        '
        Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label151.ForeColor = System.Drawing.Color.Navy
        Label151.Location = New System.Drawing.Point(5, 36)
        Label151.Name = "Label151"
        Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label151.Size = New System.Drawing.Size(36, 20)
        Label151.TabIndex = 51
        Label151.Text = "M2="
        Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Label152.ForeColor = System.Drawing.Color.Navy
        Label152.Location = New System.Drawing.Point(5, 61)
        Label152.Name = "Label152"
        Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label152.Size = New System.Drawing.Size(36, 20)
        Label152.TabIndex = 52
        Label152.Text = "M3="
        Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox37
        '
        GroupBox37.BackColor = System.Drawing.Color.Transparent
        GroupBox37.Controls.Add(Weight13)
        GroupBox37.Controls.Add(Weight1)
        GroupBox37.Controls.Add(Weight11)
    End Sub


End Class

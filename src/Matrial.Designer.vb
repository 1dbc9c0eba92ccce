<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Matrial
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Matrial))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CancelButtom = New System.Windows.Forms.Button
        Me.OkButtom = New System.Windows.Forms.Button
        Me.ConcreteGroupBox = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Concrete = New System.Windows.Forms.Button
        Me.ClassC = New System.Windows.Forms.Label
        Me.EcNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.FcNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.SteelGroupBox = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.FyLabel1 = New System.Windows.Forms.Label
        Me.Steel = New System.Windows.Forms.Button
        Me.ClassR = New System.Windows.Forms.Label
        Me.EsNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.FuNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.FyNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ToolStripPanel1 = New System.Windows.Forms.ToolStripPanel
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTipEn = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipFa = New System.Windows.Forms.ToolTip(Me.components)
        Me.SteelToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.ConcreteToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripEn = New System.Windows.Forms.ToolStrip
        Me.ToolStripFa = New System.Windows.Forms.ToolStrip
        Me.SteelToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.ConcreteToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        Me.ConcreteGroupBox.SuspendLayout()
        CType(Me.EcNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FcNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SteelGroupBox.SuspendLayout()
        CType(Me.EsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FyNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStripEn.SuspendLayout()
        Me.ToolStripFa.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.Controls.Add(Me.CancelButtom)
        Me.Panel1.Controls.Add(Me.OkButtom)
        Me.Panel1.Controls.Add(Me.ConcreteGroupBox)
        Me.Panel1.Controls.Add(Me.SteelGroupBox)
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(490, 196)
        Me.Panel1.TabIndex = 6
        '
        'CancelButtom
        '
        Me.CancelButtom.BackColor = System.Drawing.Color.LightYellow
        Me.CancelButtom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CancelButtom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButtom.Location = New System.Drawing.Point(366, 164)
        Me.CancelButtom.Name = "CancelButtom"
        Me.CancelButtom.Size = New System.Drawing.Size(118, 25)
        Me.CancelButtom.TabIndex = 13
        Me.CancelButtom.Text = "رد تغییرات"
        Me.CancelButtom.UseVisualStyleBackColor = False
        '
        'OkButtom
        '
        Me.OkButtom.BackColor = System.Drawing.Color.LightYellow
        Me.OkButtom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OkButtom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.OkButtom.Location = New System.Drawing.Point(245, 164)
        Me.OkButtom.Name = "OkButtom"
        Me.OkButtom.Size = New System.Drawing.Size(118, 25)
        Me.OkButtom.TabIndex = 12
        Me.OkButtom.Text = "قبول تغییرات"
        Me.OkButtom.UseVisualStyleBackColor = False
        '
        'ConcreteGroupBox
        '
        Me.ConcreteGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.ConcreteGroupBox.Controls.Add(Me.Label8)
        Me.ConcreteGroupBox.Controls.Add(Me.Label10)
        Me.ConcreteGroupBox.Controls.Add(Me.Label7)
        Me.ConcreteGroupBox.Controls.Add(Me.Label6)
        Me.ConcreteGroupBox.Controls.Add(Me.Concrete)
        Me.ConcreteGroupBox.Controls.Add(Me.ClassC)
        Me.ConcreteGroupBox.Controls.Add(Me.EcNumericUpDown)
        Me.ConcreteGroupBox.Controls.Add(Me.FcNumericUpDown)
        Me.ConcreteGroupBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ConcreteGroupBox.Location = New System.Drawing.Point(246, 5)
        Me.ConcreteGroupBox.Name = "ConcreteGroupBox"
        Me.ConcreteGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ConcreteGroupBox.Size = New System.Drawing.Size(237, 155)
        Me.ConcreteGroupBox.TabIndex = 6
        Me.ConcreteGroupBox.TabStop = False
        Me.ConcreteGroupBox.Text = "مشخصات مکانیکی بتن"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(137, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(61, 16)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "Kg/Cm2"
        Me.ToolTipFa.SetToolTip(Me.Label8, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(137, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(61, 16)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "Kg/Cm2"
        Me.ToolTipFa.SetToolTip(Me.Label10, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(23, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(37, 16)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "F'c="
        Me.ToolTipFa.SetToolTip(Me.Label7, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(26, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(34, 16)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Ec="
        Me.ToolTipFa.SetToolTip(Me.Label6, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Concrete
        '
        Me.Concrete.BackColor = System.Drawing.Color.LightYellow
        Me.Concrete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Concrete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Concrete.Location = New System.Drawing.Point(55, 120)
        Me.Concrete.Name = "Concrete"
        Me.Concrete.Size = New System.Drawing.Size(130, 25)
        Me.Concrete.TabIndex = 9
        Me.Concrete.Text = "مشخصات بتن"
        Me.Concrete.UseVisualStyleBackColor = False
        '
        'ClassC
        '
        Me.ClassC.BackColor = System.Drawing.Color.Transparent
        Me.ClassC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ClassC.Location = New System.Drawing.Point(24, 100)
        Me.ClassC.Name = "ClassC"
        Me.ClassC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClassC.Size = New System.Drawing.Size(192, 15)
        Me.ClassC.TabIndex = 8
        Me.ClassC.Text = "Concrete Class"
        Me.ClassC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EcNumericUpDown
        '
        Me.EcNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EcNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EcNumericUpDown.Location = New System.Drawing.Point(62, 48)
        Me.EcNumericUpDown.Maximum = New Decimal(New Integer() {3000000, 0, 0, 0})
        Me.EcNumericUpDown.Name = "EcNumericUpDown"
        Me.EcNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EcNumericUpDown.Size = New System.Drawing.Size(74, 21)
        Me.EcNumericUpDown.TabIndex = 7
        Me.EcNumericUpDown.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'FcNumericUpDown
        '
        Me.FcNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FcNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FcNumericUpDown.Location = New System.Drawing.Point(62, 25)
        Me.FcNumericUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.FcNumericUpDown.Name = "FcNumericUpDown"
        Me.FcNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FcNumericUpDown.Size = New System.Drawing.Size(74, 21)
        Me.FcNumericUpDown.TabIndex = 6
        Me.FcNumericUpDown.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'SteelGroupBox
        '
        Me.SteelGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.SteelGroupBox.Controls.Add(Me.Label5)
        Me.SteelGroupBox.Controls.Add(Me.Label4)
        Me.SteelGroupBox.Controls.Add(Me.Label3)
        Me.SteelGroupBox.Controls.Add(Me.Label2)
        Me.SteelGroupBox.Controls.Add(Me.Label1)
        Me.SteelGroupBox.Controls.Add(Me.FyLabel1)
        Me.SteelGroupBox.Controls.Add(Me.Steel)
        Me.SteelGroupBox.Controls.Add(Me.ClassR)
        Me.SteelGroupBox.Controls.Add(Me.EsNumericUpDown)
        Me.SteelGroupBox.Controls.Add(Me.FuNumericUpDown)
        Me.SteelGroupBox.Controls.Add(Me.FyNumericUpDown)
        Me.SteelGroupBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SteelGroupBox.Location = New System.Drawing.Point(5, 5)
        Me.SteelGroupBox.Name = "SteelGroupBox"
        Me.SteelGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SteelGroupBox.Size = New System.Drawing.Size(237, 155)
        Me.SteelGroupBox.TabIndex = 5
        Me.SteelGroupBox.TabStop = False
        Me.SteelGroupBox.Text = "مشخصات مکانیکی میل مهارها"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(137, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(61, 16)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Kg/Cm2"
        Me.ToolTipFa.SetToolTip(Me.Label5, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(137, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(61, 16)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Kg/Cm2"
        Me.ToolTipFa.SetToolTip(Me.Label4, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(137, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(61, 16)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Kg/Cm2"
        Me.ToolTipFa.SetToolTip(Me.Label3, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(21, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(34, 16)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Es="
        Me.ToolTipFa.SetToolTip(Me.Label2, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(21, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Fu="
        Me.ToolTipFa.SetToolTip(Me.Label1, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'FyLabel1
        '
        Me.FyLabel1.AutoSize = True
        Me.FyLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FyLabel1.ForeColor = System.Drawing.Color.Navy
        Me.FyLabel1.Location = New System.Drawing.Point(21, 27)
        Me.FyLabel1.Name = "FyLabel1"
        Me.FyLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FyLabel1.Size = New System.Drawing.Size(33, 16)
        Me.FyLabel1.TabIndex = 53
        Me.FyLabel1.Text = "Fy="
        Me.ToolTipFa.SetToolTip(Me.FyLabel1, "تنش جاری شدن میلگردهای مهاری نصب شونده درشالوده")
        '
        'Steel
        '
        Me.Steel.BackColor = System.Drawing.Color.LightYellow
        Me.Steel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Steel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Steel.Location = New System.Drawing.Point(55, 120)
        Me.Steel.Name = "Steel"
        Me.Steel.Size = New System.Drawing.Size(130, 25)
        Me.Steel.TabIndex = 8
        Me.Steel.Text = "مشخصات میل مهارها"
        Me.Steel.UseVisualStyleBackColor = False
        '
        'ClassR
        '
        Me.ClassR.BackColor = System.Drawing.Color.Transparent
        Me.ClassR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ClassR.Location = New System.Drawing.Point(24, 100)
        Me.ClassR.Name = "ClassR"
        Me.ClassR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClassR.Size = New System.Drawing.Size(192, 15)
        Me.ClassR.TabIndex = 7
        Me.ClassR.Text = "Reinforced Class"
        Me.ClassR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EsNumericUpDown
        '
        Me.EsNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EsNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EsNumericUpDown.Location = New System.Drawing.Point(57, 71)
        Me.EsNumericUpDown.Maximum = New Decimal(New Integer() {3000000, 0, 0, 0})
        Me.EsNumericUpDown.Name = "EsNumericUpDown"
        Me.EsNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EsNumericUpDown.Size = New System.Drawing.Size(78, 21)
        Me.EsNumericUpDown.TabIndex = 6
        Me.EsNumericUpDown.Value = New Decimal(New Integer() {2100000, 0, 0, 0})
        '
        'FuNumericUpDown
        '
        Me.FuNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FuNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FuNumericUpDown.Location = New System.Drawing.Point(57, 48)
        Me.FuNumericUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.FuNumericUpDown.Name = "FuNumericUpDown"
        Me.FuNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FuNumericUpDown.Size = New System.Drawing.Size(78, 21)
        Me.FuNumericUpDown.TabIndex = 5
        Me.FuNumericUpDown.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'FyNumericUpDown
        '
        Me.FyNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FyNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FyNumericUpDown.Location = New System.Drawing.Point(57, 25)
        Me.FyNumericUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.FyNumericUpDown.Name = "FyNumericUpDown"
        Me.FyNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FyNumericUpDown.Size = New System.Drawing.Size(78, 21)
        Me.FyNumericUpDown.TabIndex = 4
        Me.FyNumericUpDown.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'ToolStripPanel1
        '
        Me.ToolStripPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStripPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripPanel1.Name = "ToolStripPanel1"
        Me.ToolStripPanel1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.ToolStripPanel1.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripPanel1.Size = New System.Drawing.Size(490, 0)
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 219)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip.Size = New System.Drawing.Size(490, 22)
        Me.StatusStrip.TabIndex = 9
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(150, 17)
        Me.ToolStripStatusLabel1.Text = "مشخصات بتن و میل مهارها"
        '
        'ToolTipEn
        '
        Me.ToolTipEn.AutoPopDelay = 500000000
        Me.ToolTipEn.InitialDelay = 500
        Me.ToolTipEn.ReshowDelay = 100
        '
        'ToolTipFa
        '
        Me.ToolTipFa.AutoPopDelay = 500000000
        Me.ToolTipFa.InitialDelay = 500
        Me.ToolTipFa.ReshowDelay = 100
        Me.ToolTipFa.Tag = ""
        '
        'SteelToolStripButtonEn
        '
        Me.SteelToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SteelToolStripButtonEn.Image = CType(resources.GetObject("SteelToolStripButtonEn.Image"), System.Drawing.Image)
        Me.SteelToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SteelToolStripButtonEn.Name = "SteelToolStripButtonEn"
        Me.SteelToolStripButtonEn.Size = New System.Drawing.Size(23, 22)
        Me.SteelToolStripButtonEn.Text = "Profile steel consumption in AnchorBolt"
        '
        'ConcreteToolStripButtonEn
        '
        Me.ConcreteToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ConcreteToolStripButtonEn.Image = CType(resources.GetObject("ConcreteToolStripButtonEn.Image"), System.Drawing.Image)
        Me.ConcreteToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConcreteToolStripButtonEn.Name = "ConcreteToolStripButtonEn"
        Me.ConcreteToolStripButtonEn.Size = New System.Drawing.Size(23, 22)
        Me.ConcreteToolStripButtonEn.Text = "Profile concrete consumption in foundation"
        '
        'ToolStripEn
        '
        Me.ToolStripEn.AutoSize = False
        Me.ToolStripEn.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripEn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteelToolStripButtonEn, Me.ConcreteToolStripButtonEn})
        Me.ToolStripEn.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripEn.Name = "ToolStripEn"
        Me.ToolStripEn.Size = New System.Drawing.Size(248, 25)
        Me.ToolStripEn.TabIndex = 8
        Me.ToolStripEn.Text = "ToolStripEn"
        '
        'ToolStripFa
        '
        Me.ToolStripFa.AutoSize = False
        Me.ToolStripFa.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteelToolStripButtonFa, Me.ConcreteToolStripButtonFa})
        Me.ToolStripFa.Location = New System.Drawing.Point(247, 0)
        Me.ToolStripFa.Name = "ToolStripFa"
        Me.ToolStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripFa.Size = New System.Drawing.Size(248, 25)
        Me.ToolStripFa.TabIndex = 11
        Me.ToolStripFa.Text = "ToolStrip1"
        '
        'SteelToolStripButtonFa
        '
        Me.SteelToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SteelToolStripButtonFa.Image = CType(resources.GetObject("SteelToolStripButtonFa.Image"), System.Drawing.Image)
        Me.SteelToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SteelToolStripButtonFa.Name = "SteelToolStripButtonFa"
        Me.SteelToolStripButtonFa.Size = New System.Drawing.Size(23, 22)
        Me.SteelToolStripButtonFa.Text = "مشخصات فولاد مصرفی در میله مهارها"
        '
        'ConcreteToolStripButtonFa
        '
        Me.ConcreteToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ConcreteToolStripButtonFa.Image = CType(resources.GetObject("ConcreteToolStripButtonFa.Image"), System.Drawing.Image)
        Me.ConcreteToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConcreteToolStripButtonFa.Name = "ConcreteToolStripButtonFa"
        Me.ConcreteToolStripButtonFa.Size = New System.Drawing.Size(23, 22)
        Me.ConcreteToolStripButtonFa.Text = "مشخصات بتن مصرفی در شالوده"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "Concrete.ico")
        Me.ImageList.Images.SetKeyName(1, "Rinforce.ico")
        Me.ImageList.Images.SetKeyName(2, "A.ico")
        '
        'Matrial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 241)
        Me.Controls.Add(Me.ToolStripFa)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStripEn)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStripPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Matrial"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مشخصات مکانیکی مصالح"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ConcreteGroupBox.ResumeLayout(False)
        Me.ConcreteGroupBox.PerformLayout()
        CType(Me.EcNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FcNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SteelGroupBox.ResumeLayout(False)
        Me.SteelGroupBox.PerformLayout()
        CType(Me.EsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FyNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStripEn.ResumeLayout(False)
        Me.ToolStripEn.PerformLayout()
        Me.ToolStripFa.ResumeLayout(False)
        Me.ToolStripFa.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SteelGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Steel As System.Windows.Forms.Button
    Friend WithEvents ClassR As System.Windows.Forms.Label
    Friend WithEvents EsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FuNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FyNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents CancelButtom As System.Windows.Forms.Button
    Friend WithEvents OkButtom As System.Windows.Forms.Button
    Friend WithEvents ToolStripPanel1 As System.Windows.Forms.ToolStripPanel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTipEn As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipFa As System.Windows.Forms.ToolTip
    Friend WithEvents SteelToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConcreteToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripEn As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripFa As System.Windows.Forms.ToolStrip
    Friend WithEvents SteelToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConcreteToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FyLabel1 As System.Windows.Forms.Label
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ConcreteGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Concrete As System.Windows.Forms.Button
    Friend WithEvents ClassC As System.Windows.Forms.Label
    Friend WithEvents EcNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FcNumericUpDown As System.Windows.Forms.NumericUpDown
End Class

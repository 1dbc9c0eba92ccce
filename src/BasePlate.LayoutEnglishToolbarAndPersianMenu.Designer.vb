Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BasePlate))
        '
        'PrintDrawingToolStripButtonEn
        '
        Me.PrintDrawingToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintDrawingToolStripButtonEn.Image = CType(resources.GetObject("PrintDrawingToolStripButtonEn.Image"), System.Drawing.Image)
        Me.PrintDrawingToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintDrawingToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintDrawingToolStripButtonEn.Name = "PrintDrawingToolStripButtonEn"
        Me.PrintDrawingToolStripButtonEn.Size = New System.Drawing.Size(28, 28)
        Me.PrintDrawingToolStripButtonEn.Text = "Print Drawing"
        '
        'PrintPreviewToolStripButtonEn1
        '
        Me.PrintPreviewToolStripButtonEn1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButtonEn1.Image = CType(resources.GetObject("PrintPreviewToolStripButtonEn1.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButtonEn1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintPreviewToolStripButtonEn1.ImageTransparentColor = System.Drawing.Color.White
        Me.PrintPreviewToolStripButtonEn1.Name = "PrintPreviewToolStripButtonEn1"
        Me.PrintPreviewToolStripButtonEn1.Size = New System.Drawing.Size(28, 28)
        Me.PrintPreviewToolStripButtonEn1.Text = "Print Drawing Preview"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 31)
        '
        'PrintCalculationToolStripButtonEn
        '
        Me.PrintCalculationToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintCalculationToolStripButtonEn.Image = CType(resources.GetObject("PrintCalculationToolStripButtonEn.Image"), System.Drawing.Image)
        Me.PrintCalculationToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintCalculationToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintCalculationToolStripButtonEn.Name = "PrintCalculationToolStripButtonEn"
        Me.PrintCalculationToolStripButtonEn.Size = New System.Drawing.Size(28, 28)
        Me.PrintCalculationToolStripButtonEn.Text = "Print Calculation"
        '
        'PrintPreviewToolStripButtonEn2
        '
        Me.PrintPreviewToolStripButtonEn2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButtonEn2.Image = CType(resources.GetObject("PrintPreviewToolStripButtonEn2.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButtonEn2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintPreviewToolStripButtonEn2.ImageTransparentColor = System.Drawing.Color.White
        Me.PrintPreviewToolStripButtonEn2.Name = "PrintPreviewToolStripButtonEn2"
        Me.PrintPreviewToolStripButtonEn2.Size = New System.Drawing.Size(28, 28)
        Me.PrintPreviewToolStripButtonEn2.Text = "Print Calculation Preview"
        '
        'CalcToolStripButtonEn
        '
        Me.CalcToolStripButtonEn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CalcToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CalcToolStripButtonEn.Image = CType(resources.GetObject("CalcToolStripButtonEn.Image"), System.Drawing.Image)
        Me.CalcToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CalcToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CalcToolStripButtonEn.Name = "CalcToolStripButtonEn"
        Me.CalcToolStripButtonEn.Size = New System.Drawing.Size(28, 28)
        Me.CalcToolStripButtonEn.Text = "Calculator"
        '
        'HelpToolStripButtonEn
        '
        Me.HelpToolStripButtonEn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.HelpToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButtonEn.Image = CType(resources.GetObject("HelpToolStripButtonEn.Image"), System.Drawing.Image)
        Me.HelpToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HelpToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButtonEn.Name = "HelpToolStripButtonEn"
        Me.HelpToolStripButtonEn.Size = New System.Drawing.Size(28, 28)
        Me.HelpToolStripButtonEn.Text = "Help"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 31)
        '
        'ColumnToolStripSplitButtonEn
        '
        Me.ColumnToolStripSplitButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ColumnToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBToolStripButtonEn, Me.ToolStripMenuItem4, Me.IPEToolStripButtonEn, Me.IPE2ToolStripButtonEn, Me.IPE3ToolStripButtonEn, Me.ToolStripMenuItem9, Me.BoxToolStripButtonEn, Me.IToolStripButtonEn, Me.PlusIToolStripButtonEn})
        Me.ColumnToolStripSplitButtonEn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnToolStripSplitButtonEn.Image = CType(resources.GetObject("ColumnToolStripSplitButtonEn.Image"), System.Drawing.Image)
        Me.ColumnToolStripSplitButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnToolStripSplitButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ColumnToolStripSplitButtonEn.Name = "ColumnToolStripSplitButtonEn"
        Me.ColumnToolStripSplitButtonEn.Size = New System.Drawing.Size(40, 28)
        Me.ColumnToolStripSplitButtonEn.Text = "Select ColumnType"
        '
        'IPBToolStripButtonEn
        '
        Me.IPBToolStripButtonEn.Image = CType(resources.GetObject("IPBToolStripButtonEn.Image"), System.Drawing.Image)
        Me.IPBToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPBToolStripButtonEn.Name = "IPBToolStripButtonEn"
        Me.IPBToolStripButtonEn.Size = New System.Drawing.Size(316, 30)
        Me.IPBToolStripButtonEn.Text = "Column Type                    IPB"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(313, 6)
        '
        'IPEToolStripButtonEn
        '
        Me.IPEToolStripButtonEn.Image = CType(resources.GetObject("IPEToolStripButtonEn.Image"), System.Drawing.Image)
        Me.IPEToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPEToolStripButtonEn.Name = "IPEToolStripButtonEn"
        Me.IPEToolStripButtonEn.Size = New System.Drawing.Size(316, 30)
        Me.IPEToolStripButtonEn.Text = "Column Type                    IPE"
        '
        'IPE2ToolStripButtonEn
        '
        Me.IPE2ToolStripButtonEn.Image = CType(resources.GetObject("IPE2ToolStripButtonEn.Image"), System.Drawing.Image)
        Me.IPE2ToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPE2ToolStripButtonEn.Name = "IPE2ToolStripButtonEn"
        Me.IPE2ToolStripButtonEn.Size = New System.Drawing.Size(316, 30)
        Me.IPE2ToolStripButtonEn.Text = "Column Type                  2IPE"
        '
        'IPE3ToolStripButtonEn
        '
        Me.IPE3ToolStripButtonEn.Image = CType(resources.GetObject("IPE3ToolStripButtonEn.Image"), System.Drawing.Image)
        Me.IPE3ToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPE3ToolStripButtonEn.Name = "IPE3ToolStripButtonEn"
        Me.IPE3ToolStripButtonEn.Size = New System.Drawing.Size(316, 30)
        Me.IPE3ToolStripButtonEn.Text = "Column Type                  3IPE"
        Me.IPE3ToolStripButtonEn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(313, 6)
        '
        'BoxToolStripButtonEn
        '
        Me.BoxToolStripButtonEn.Image = CType(resources.GetObject("BoxToolStripButtonEn.Image"), System.Drawing.Image)
        Me.BoxToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoxToolStripButtonEn.Name = "BoxToolStripButtonEn"
        Me.BoxToolStripButtonEn.Size = New System.Drawing.Size(316, 30)
        Me.BoxToolStripButtonEn.Text = "Column Type                    PlateGirder Box"
        '
        'IToolStripButtonEn
        '
        Me.IToolStripButtonEn.Image = CType(resources.GetObject("IToolStripButtonEn.Image"), System.Drawing.Image)
        Me.IToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IToolStripButtonEn.Name = "IToolStripButtonEn"
        Me.IToolStripButtonEn.Size = New System.Drawing.Size(316, 30)
        Me.IToolStripButtonEn.Text = "Column Type                    PlateGirder I"
        Me.IToolStripButtonEn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PlusIToolStripButtonEn
        '
        Me.PlusIToolStripButtonEn.Enabled = False
        Me.PlusIToolStripButtonEn.Image = CType(resources.GetObject("PlusIToolStripButtonEn.Image"), System.Drawing.Image)
        Me.PlusIToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PlusIToolStripButtonEn.Name = "PlusIToolStripButtonEn"
        Me.PlusIToolStripButtonEn.Size = New System.Drawing.Size(316, 30)
        Me.PlusIToolStripButtonEn.Text = "Column Type                    PlateGirder Plus I "
        '
        'StiffnerToolStripSplitButtonEn
        '
        Me.StiffnerToolStripSplitButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StiffnerToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainStiffnerToolStripButtonEn, Me.SecondaryStiffnerToolStripButtonEn, Me.LeftAndRigthStiffnerToolStripButtonEn, Me.TopAndBottomStiffnerToolStripButtonEn})
        Me.StiffnerToolStripSplitButtonEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StiffnerToolStripSplitButtonEn.Image = CType(resources.GetObject("StiffnerToolStripSplitButtonEn.Image"), System.Drawing.Image)
        Me.StiffnerToolStripSplitButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StiffnerToolStripSplitButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StiffnerToolStripSplitButtonEn.Name = "StiffnerToolStripSplitButtonEn"
        Me.StiffnerToolStripSplitButtonEn.Size = New System.Drawing.Size(40, 28)
        Me.StiffnerToolStripSplitButtonEn.Text = "Select StiffnerPlate"
        '
        'MainStiffnerToolStripButtonEn
        '
        Me.MainStiffnerToolStripButtonEn.Image = CType(resources.GetObject("MainStiffnerToolStripButtonEn.Image"), System.Drawing.Image)
        Me.MainStiffnerToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MainStiffnerToolStripButtonEn.Name = "MainStiffnerToolStripButtonEn"
        Me.MainStiffnerToolStripButtonEn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainStiffnerToolStripButtonEn.Size = New System.Drawing.Size(289, 30)
        Me.MainStiffnerToolStripButtonEn.Text = "Main                         StiffnerPlate"
        '
        'SecondaryStiffnerToolStripButtonEn
        '
        Me.SecondaryStiffnerToolStripButtonEn.Image = CType(resources.GetObject("SecondaryStiffnerToolStripButtonEn.Image"), System.Drawing.Image)
        Me.SecondaryStiffnerToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SecondaryStiffnerToolStripButtonEn.Name = "SecondaryStiffnerToolStripButtonEn"
        Me.SecondaryStiffnerToolStripButtonEn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondaryStiffnerToolStripButtonEn.Size = New System.Drawing.Size(289, 30)
        Me.SecondaryStiffnerToolStripButtonEn.Text = "Secondary              StiffnerPlate"
        '
        'LeftAndRigthStiffnerToolStripButtonEn
        '
        Me.LeftAndRigthStiffnerToolStripButtonEn.Image = CType(resources.GetObject("LeftAndRigthStiffnerToolStripButtonEn.Image"), System.Drawing.Image)
        Me.LeftAndRigthStiffnerToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LeftAndRigthStiffnerToolStripButtonEn.Name = "LeftAndRigthStiffnerToolStripButtonEn"
        Me.LeftAndRigthStiffnerToolStripButtonEn.Size = New System.Drawing.Size(289, 30)
        Me.LeftAndRigthStiffnerToolStripButtonEn.Text = "Left and Rigth        StiffnerPlate"
        '
        'TopAndBottomStiffnerToolStripButtonEn
        '
        Me.TopAndBottomStiffnerToolStripButtonEn.Image = CType(resources.GetObject("TopAndBottomStiffnerToolStripButtonEn.Image"), System.Drawing.Image)
        Me.TopAndBottomStiffnerToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TopAndBottomStiffnerToolStripButtonEn.Name = "TopAndBottomStiffnerToolStripButtonEn"
        Me.TopAndBottomStiffnerToolStripButtonEn.Size = New System.Drawing.Size(289, 30)
        Me.TopAndBottomStiffnerToolStripButtonEn.Text = "Top and Bottom    StiffnerPlate"
        '
        'BracingPToolStripSplitButtonEn
        '
        Me.BracingPToolStripSplitButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BracingPToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftBracingToolStripButtonEn, Me.RightBracingToolStripButtonEn, Me.TopBracingToolStripButtonEn, Me.BottomBracingToolStripButtonEn})
        Me.BracingPToolStripSplitButtonEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BracingPToolStripSplitButtonEn.Image = CType(resources.GetObject("BracingPToolStripSplitButtonEn.Image"), System.Drawing.Image)
        Me.BracingPToolStripSplitButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BracingPToolStripSplitButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BracingPToolStripSplitButtonEn.Name = "BracingPToolStripSplitButtonEn"
        Me.BracingPToolStripSplitButtonEn.Size = New System.Drawing.Size(40, 28)
        Me.BracingPToolStripSplitButtonEn.Text = "Select BracingPlate"
        '
        'LeftBracingToolStripButtonEn
        '
        Me.LeftBracingToolStripButtonEn.Image = CType(resources.GetObject("LeftBracingToolStripButtonEn.Image"), System.Drawing.Image)
        Me.LeftBracingToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LeftBracingToolStripButtonEn.Name = "LeftBracingToolStripButtonEn"
        Me.LeftBracingToolStripButtonEn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LeftBracingToolStripButtonEn.Size = New System.Drawing.Size(261, 30)
        Me.LeftBracingToolStripButtonEn.Text = "BracingPlate              Left"
        '
        'RightBracingToolStripButtonEn
        '
        Me.RightBracingToolStripButtonEn.Image = CType(resources.GetObject("RightBracingToolStripButtonEn.Image"), System.Drawing.Image)
        Me.RightBracingToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RightBracingToolStripButtonEn.Name = "RightBracingToolStripButtonEn"
        Me.RightBracingToolStripButtonEn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RightBracingToolStripButtonEn.Size = New System.Drawing.Size(261, 30)
        Me.RightBracingToolStripButtonEn.Text = "BracingPlate              Right"
        '
        'TopBracingToolStripButtonEn
        '
        Me.TopBracingToolStripButtonEn.Image = CType(resources.GetObject("TopBracingToolStripButtonEn.Image"), System.Drawing.Image)
        Me.TopBracingToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TopBracingToolStripButtonEn.Name = "TopBracingToolStripButtonEn"
        Me.TopBracingToolStripButtonEn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TopBracingToolStripButtonEn.Size = New System.Drawing.Size(261, 30)
        Me.TopBracingToolStripButtonEn.Text = "BracingPlate              Top"
        '
        'BottomBracingToolStripButtonEn
        '
        Me.BottomBracingToolStripButtonEn.Image = CType(resources.GetObject("BottomBracingToolStripButtonEn.Image"), System.Drawing.Image)
        Me.BottomBracingToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BottomBracingToolStripButtonEn.Name = "BottomBracingToolStripButtonEn"
        Me.BottomBracingToolStripButtonEn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BottomBracingToolStripButtonEn.Size = New System.Drawing.Size(261, 30)
        Me.BottomBracingToolStripButtonEn.Text = "BracingPlate              Bottom"
        '
        'MenuStripFa
        '
        Me.MenuStripFa.AllowMerge = False
        Me.MenuStripFa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItemFa, Me.ويرايشToolStripMenuItem, Me.OptionToolStripMenuItemFa, Me.ToolStripMenuItem44, Me.ToolStripMenuItem47})
        Me.MenuStripFa.Location = New System.Drawing.Point(0, 651)
        Me.MenuStripFa.Name = "MenuStripFa"
        Me.MenuStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStripFa.Size = New System.Drawing.Size(1027, 32)
        Me.MenuStripFa.TabIndex = 78
        Me.MenuStripFa.Text = "MenuStrip1"
        '
        'NewToolStripMenuItemFa
        '
        Me.NewToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItemFa1, Me.OpenToolStripMenuItemFa, Me.ToolStripSeparator11, Me.SaveToolStripMenuItemFa, Me.SaveAsToolStripMenuItemFa, Me.ExportToolStripMenuItemFa, Me.ToolStripSeparator13, Me.PageSetupCalToolStripMenuItemFa, Me.PrintCalPreviewToolStripMenuItemFa, Me.PrintCalToolStripMenuItemFa, Me.ToolStripSeparator14, Me.PageSetupDrawToolStripMenuItemFa, Me.PrintDrawPreviewToolStripMenuItemFa, Me.PrintDrawToolStripMenuItemFa, Me.ToolStripSeparator15, Me.ExitToolStripMenuItemFa})
        Me.NewToolStripMenuItemFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewToolStripMenuItemFa.Image = CType(resources.GetObject("NewToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.White
        Me.NewToolStripMenuItemFa.Name = "NewToolStripMenuItemFa"
        Me.NewToolStripMenuItemFa.Size = New System.Drawing.Size(78, 28)
        Me.NewToolStripMenuItemFa.Text = "پرونده"
        '
        'NewToolStripMenuItemFa1
        '
        Me.NewToolStripMenuItemFa1.Image = CType(resources.GetObject("NewToolStripMenuItemFa1.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItemFa1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripMenuItemFa1.ImageTransparentColor = System.Drawing.Color.White
        Me.NewToolStripMenuItemFa1.Name = "NewToolStripMenuItemFa1"
        Me.NewToolStripMenuItemFa1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItemFa1.Size = New System.Drawing.Size(281, 30)
        Me.NewToolStripMenuItemFa1.Text = "پرونده جدید"
        '
        'OpenToolStripMenuItemFa
        '
        Me.OpenToolStripMenuItemFa.Image = CType(resources.GetObject("OpenToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItemFa.Name = "OpenToolStripMenuItemFa"
        Me.OpenToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.OpenToolStripMenuItemFa.Text = "بازکردن پرونده ذخیره شده"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(278, 6)
        '
        'SaveToolStripMenuItemFa
        '
        Me.SaveToolStripMenuItemFa.Image = CType(resources.GetObject("SaveToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.White
        Me.SaveToolStripMenuItemFa.Name = "SaveToolStripMenuItemFa"
        Me.SaveToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.SaveToolStripMenuItemFa.Text = "ذخیره کردن پرونده"
        '
        'SaveAsToolStripMenuItemFa
        '
        Me.SaveAsToolStripMenuItemFa.Image = CType(resources.GetObject("SaveAsToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.SaveAsToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveAsToolStripMenuItemFa.Name = "SaveAsToolStripMenuItemFa"
        Me.SaveAsToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.SaveAsToolStripMenuItemFa.Text = "ذخیره کردن پرونده با نام جدید"
        '
        'ExportToolStripMenuItemFa
        '
        Me.ExportToolStripMenuItemFa.Image = CType(resources.GetObject("ExportToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ExportToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportToolStripMenuItemFa.Name = "ExportToolStripMenuItemFa"
        Me.ExportToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.ExportToolStripMenuItemFa.Text = "ارسال برای AutoCad  "
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(278, 6)
        '
        'PageSetupCalToolStripMenuItemFa
        '
        Me.PageSetupCalToolStripMenuItemFa.Image = CType(resources.GetObject("PageSetupCalToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.PageSetupCalToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PageSetupCalToolStripMenuItemFa.Name = "PageSetupCalToolStripMenuItemFa"
        Me.PageSetupCalToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.PageSetupCalToolStripMenuItemFa.Text = "تنظیم صفحه برای چاپ محاسبات"
        '
        'PrintCalPreviewToolStripMenuItemFa
        '
        Me.PrintCalPreviewToolStripMenuItemFa.Image = CType(resources.GetObject("PrintCalPreviewToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.PrintCalPreviewToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintCalPreviewToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.White
        Me.PrintCalPreviewToolStripMenuItemFa.Name = "PrintCalPreviewToolStripMenuItemFa"
        Me.PrintCalPreviewToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.PrintCalPreviewToolStripMenuItemFa.Text = "پیش نمایش چاپ محاسبات"
        '
        'PrintCalToolStripMenuItemFa
        '
        Me.PrintCalToolStripMenuItemFa.Image = CType(resources.GetObject("PrintCalToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.PrintCalToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintCalToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintCalToolStripMenuItemFa.Name = "PrintCalToolStripMenuItemFa"
        Me.PrintCalToolStripMenuItemFa.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.PrintCalToolStripMenuItemFa.ShowShortcutKeys = False
        Me.PrintCalToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.PrintCalToolStripMenuItemFa.Text = "چاپ محاسبات"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(278, 6)
        '
        'PageSetupDrawToolStripMenuItemFa
        '
        Me.PageSetupDrawToolStripMenuItemFa.Image = CType(resources.GetObject("PageSetupDrawToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.PageSetupDrawToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PageSetupDrawToolStripMenuItemFa.Name = "PageSetupDrawToolStripMenuItemFa"
        Me.PageSetupDrawToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.PageSetupDrawToolStripMenuItemFa.Text = "تنظیم صفحه برای چاپ نقشه"
        '
        'PrintDrawPreviewToolStripMenuItemFa
        '
        Me.PrintDrawPreviewToolStripMenuItemFa.Image = CType(resources.GetObject("PrintDrawPreviewToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.PrintDrawPreviewToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintDrawPreviewToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.White
        Me.PrintDrawPreviewToolStripMenuItemFa.Name = "PrintDrawPreviewToolStripMenuItemFa"
        Me.PrintDrawPreviewToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.PrintDrawPreviewToolStripMenuItemFa.Text = "پیش نمایش چاپ نقشه"
        '
        'PrintDrawToolStripMenuItemFa
        '
        Me.PrintDrawToolStripMenuItemFa.Image = CType(resources.GetObject("PrintDrawToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.PrintDrawToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintDrawToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintDrawToolStripMenuItemFa.Name = "PrintDrawToolStripMenuItemFa"
        Me.PrintDrawToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintDrawToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.PrintDrawToolStripMenuItemFa.Text = "چاپ نقشه"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(278, 6)
        '
        'ExitToolStripMenuItemFa
        '
        Me.ExitToolStripMenuItemFa.Image = CType(resources.GetObject("ExitToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitToolStripMenuItemFa.Name = "ExitToolStripMenuItemFa"
        Me.ExitToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItemFa.Size = New System.Drawing.Size(281, 30)
        Me.ExitToolStripMenuItemFa.Text = "خروج"
        '
        'ويرايشToolStripMenuItem
        '
        Me.ويرايشToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ويرايشToolStripMenuItem.Image = CType(resources.GetObject("ويرايشToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ويرايشToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ويرايشToolStripMenuItem.Name = "ويرايشToolStripMenuItem"
        Me.ويرايشToolStripMenuItem.Size = New System.Drawing.Size(86, 28)
        Me.ويرايشToolStripMenuItem.Text = "ويرايش"
        '
        'OptionToolStripMenuItemFa
        '
        Me.OptionToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnTypeToolStripMenuItemFa, Me.ToolStripSeparator19, Me.ToolStripMenuItem27, Me.ToolStripSeparator18, Me.BracingPlateToolStripMenuItemFa, Me.MenuItemBGuideLineFa, Me.ToolStripSeparator30, Me.ScaleDrawingToolStripMenuItemFa, Me.MenuItemGridLineFa, Me.ToolStripSeparator29, Me.DesignCodeToolStripMenuItemFa})
        Me.OptionToolStripMenuItemFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionToolStripMenuItemFa.Image = CType(resources.GetObject("OptionToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.OptionToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OptionToolStripMenuItemFa.Name = "OptionToolStripMenuItemFa"
        Me.OptionToolStripMenuItemFa.Size = New System.Drawing.Size(90, 28)
        Me.OptionToolStripMenuItemFa.Text = "گزینه ها"
        '
        'ColumnTypeToolStripMenuItemFa
        '
        Me.ColumnTypeToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnTypeIPBToolStripMenuItemFa, Me.ToolStripSeparator16, Me.ColumnTypeIPEToolStripMenuItemFa, Me.ColumnType2IPEToolStripMenuItemFa, Me.ColumnType3IPEToolStripMenuItemFa, Me.ToolStripSeparator17, Me.ColumnTypePlateGirderBoxToolStripMenuItemFa, Me.ColumnTypePlateGirderIToolStripMenuItemFa, Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa})
        Me.ColumnTypeToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnTypeToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnTypeToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnTypeToolStripMenuItemFa.Name = "ColumnTypeToolStripMenuItemFa"
        Me.ColumnTypeToolStripMenuItemFa.Size = New System.Drawing.Size(229, 30)
        Me.ColumnTypeToolStripMenuItemFa.Text = "نوع ستون روي بيس پليت"
        '
        'ColumnTypeIPBToolStripMenuItemFa
        '
        Me.ColumnTypeIPBToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnTypeIPBToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnTypeIPBToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnTypeIPBToolStripMenuItemFa.Name = "ColumnTypeIPBToolStripMenuItemFa"
        Me.ColumnTypeIPBToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnTypeIPBToolStripMenuItemFa.Size = New System.Drawing.Size(323, 30)
        Me.ColumnTypeIPBToolStripMenuItemFa.Text = "IPB              ستون ازنوع مقاطع نوردشده"
        Me.ColumnTypeIPBToolStripMenuItemFa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(320, 6)
        '
        'ColumnTypeIPEToolStripMenuItemFa
        '
        Me.ColumnTypeIPEToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnTypeIPEToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnTypeIPEToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnTypeIPEToolStripMenuItemFa.Name = "ColumnTypeIPEToolStripMenuItemFa"
        Me.ColumnTypeIPEToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnTypeIPEToolStripMenuItemFa.Size = New System.Drawing.Size(323, 30)
        Me.ColumnTypeIPEToolStripMenuItemFa.Text = "IPE              ستون ازنوع مقاطع نوردشده"
        '
        'ColumnType2IPEToolStripMenuItemFa
        '
        Me.ColumnType2IPEToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnType2IPEToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnType2IPEToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnType2IPEToolStripMenuItemFa.Name = "ColumnType2IPEToolStripMenuItemFa"
        Me.ColumnType2IPEToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnType2IPEToolStripMenuItemFa.Size = New System.Drawing.Size(323, 30)
        Me.ColumnType2IPEToolStripMenuItemFa.Text = "2IPB            ستون ازنوع مقاطع نوردشده"
        '
        'ColumnType3IPEToolStripMenuItemFa
        '
        Me.ColumnType3IPEToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnType3IPEToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnType3IPEToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnType3IPEToolStripMenuItemFa.Name = "ColumnType3IPEToolStripMenuItemFa"
        Me.ColumnType3IPEToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnType3IPEToolStripMenuItemFa.Size = New System.Drawing.Size(323, 30)
        Me.ColumnType3IPEToolStripMenuItemFa.Text = "3IPB            ستون ازنوع مقاطع نوردشده"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(320, 6)
        '
        'ColumnTypePlateGirderBoxToolStripMenuItemFa
        '
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnTypePlateGirderBoxToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.Name = "ColumnTypePlateGirderBoxToolStripMenuItemFa"
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.Size = New System.Drawing.Size(323, 30)
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.Text = "Box                         ستون از نوع تیرورق"
        '
        'ColumnTypePlateGirderIToolStripMenuItemFa
        '
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnTypePlateGirderIToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.Name = "ColumnTypePlateGirderIToolStripMenuItemFa"
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.Size = New System.Drawing.Size(323, 30)
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.Text = "I                             ستون از نوع تیرورق"
        '
        'ColumnTypePlateGirderPlusIToolStripMenuItemFa
        '
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.Enabled = False
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.Image = CType(resources.GetObject("ColumnTypePlateGirderPlusIToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.Name = "ColumnTypePlateGirderPlusIToolStripMenuItemFa"
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.RightToLeftAutoMirrorImage = True
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.Size = New System.Drawing.Size(323, 30)
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.Text = "Plus I                      ستون از نوع تیرورق "
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(226, 6)
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainStiffnerToolStripFa, Me.SecondaryStiffnerToolStripFa, Me.LeftAndRigthStiffnerToolStripFa, Me.TopAndBottomStiffnerToolStripFa})
        Me.ToolStripMenuItem27.Image = CType(resources.GetObject("ToolStripMenuItem27.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem27.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(229, 30)
        Me.ToolStripMenuItem27.Text = "ورق سخت کننده "
        '
        'MainStiffnerToolStripFa
        '
        Me.MainStiffnerToolStripFa.Checked = True
        Me.MainStiffnerToolStripFa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MainStiffnerToolStripFa.Image = CType(resources.GetObject("MainStiffnerToolStripFa.Image"), System.Drawing.Image)
        Me.MainStiffnerToolStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MainStiffnerToolStripFa.Name = "MainStiffnerToolStripFa"
        Me.MainStiffnerToolStripFa.Size = New System.Drawing.Size(358, 30)
        Me.MainStiffnerToolStripFa.Text = "ورق سخت کننده اصلی"
        '
        'SecondaryStiffnerToolStripFa
        '
        Me.SecondaryStiffnerToolStripFa.Checked = True
        Me.SecondaryStiffnerToolStripFa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SecondaryStiffnerToolStripFa.Image = CType(resources.GetObject("SecondaryStiffnerToolStripFa.Image"), System.Drawing.Image)
        Me.SecondaryStiffnerToolStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SecondaryStiffnerToolStripFa.Name = "SecondaryStiffnerToolStripFa"
        Me.SecondaryStiffnerToolStripFa.Size = New System.Drawing.Size(358, 30)
        Me.SecondaryStiffnerToolStripFa.Text = "ورق سخت کننده فرعی"
        '
        'LeftAndRigthStiffnerToolStripFa
        '
        Me.LeftAndRigthStiffnerToolStripFa.Image = CType(resources.GetObject("LeftAndRigthStiffnerToolStripFa.Image"), System.Drawing.Image)
        Me.LeftAndRigthStiffnerToolStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LeftAndRigthStiffnerToolStripFa.Name = "LeftAndRigthStiffnerToolStripFa"
        Me.LeftAndRigthStiffnerToolStripFa.Size = New System.Drawing.Size(358, 30)
        Me.LeftAndRigthStiffnerToolStripFa.Text = "ورق سخت کننده در قسمت انتهایی چپ وراست"
        '
        'TopAndBottomStiffnerToolStripFa
        '
        Me.TopAndBottomStiffnerToolStripFa.Image = CType(resources.GetObject("TopAndBottomStiffnerToolStripFa.Image"), System.Drawing.Image)
        Me.TopAndBottomStiffnerToolStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TopAndBottomStiffnerToolStripFa.Name = "TopAndBottomStiffnerToolStripFa"
        Me.TopAndBottomStiffnerToolStripFa.Size = New System.Drawing.Size(358, 30)
        Me.TopAndBottomStiffnerToolStripFa.Text = "ورق سخت کننده در قسمت انتهایی بالا وپایین"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(226, 6)
        '
        'BracingPlateToolStripMenuItemFa
        '
        Me.BracingPlateToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemBracingLeftFa, Me.MenuItemBracingRightFa, Me.MenuItemBracingTopFa, Me.MenuItemBracingBottomFa})
        Me.BracingPlateToolStripMenuItemFa.Image = CType(resources.GetObject("BracingPlateToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.BracingPlateToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BracingPlateToolStripMenuItemFa.Name = "BracingPlateToolStripMenuItemFa"
        Me.BracingPlateToolStripMenuItemFa.Size = New System.Drawing.Size(229, 30)
        Me.BracingPlateToolStripMenuItemFa.Text = "ورق بادبندي"
        '
        'MenuItemBracingLeftFa
        '
        Me.MenuItemBracingLeftFa.Image = CType(resources.GetObject("MenuItemBracingLeftFa.Image"), System.Drawing.Image)
        Me.MenuItemBracingLeftFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemBracingLeftFa.Name = "MenuItemBracingLeftFa"
        Me.MenuItemBracingLeftFa.Size = New System.Drawing.Size(231, 30)
        Me.MenuItemBracingLeftFa.Text = "ورق بادبند درسمت چپ"
        '
        'MenuItemBracingRightFa
        '
        Me.MenuItemBracingRightFa.Image = CType(resources.GetObject("MenuItemBracingRightFa.Image"), System.Drawing.Image)
        Me.MenuItemBracingRightFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemBracingRightFa.Name = "MenuItemBracingRightFa"
        Me.MenuItemBracingRightFa.Size = New System.Drawing.Size(231, 30)
        Me.MenuItemBracingRightFa.Text = "ورق بادبند درسمت راست"
        '
        'MenuItemBracingTopFa
        '
        Me.MenuItemBracingTopFa.Image = CType(resources.GetObject("MenuItemBracingTopFa.Image"), System.Drawing.Image)
        Me.MenuItemBracingTopFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemBracingTopFa.Name = "MenuItemBracingTopFa"
        Me.MenuItemBracingTopFa.Size = New System.Drawing.Size(231, 30)
        Me.MenuItemBracingTopFa.Text = "ورق بادبند درقسمت بالا"
        '
        'MenuItemBracingBottomFa
        '
        Me.MenuItemBracingBottomFa.Image = CType(resources.GetObject("MenuItemBracingBottomFa.Image"), System.Drawing.Image)
        Me.MenuItemBracingBottomFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemBracingBottomFa.Name = "MenuItemBracingBottomFa"
        Me.MenuItemBracingBottomFa.Size = New System.Drawing.Size(231, 30)
        Me.MenuItemBracingBottomFa.Text = "ورق بادبند درقسمت پایین"
        '
        'MenuItemBGuideLineFa
        '
        Me.MenuItemBGuideLineFa.Checked = True
        Me.MenuItemBGuideLineFa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuItemBGuideLineFa.Image = CType(resources.GetObject("MenuItemBGuideLineFa.Image"), System.Drawing.Image)
        Me.MenuItemBGuideLineFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemBGuideLineFa.Name = "MenuItemBGuideLineFa"
        Me.MenuItemBGuideLineFa.Size = New System.Drawing.Size(229, 30)
        Me.MenuItemBGuideLineFa.Text = "خط مبين محور بادبندي ها"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(226, 6)
        '
        'ScaleDrawingToolStripMenuItemFa
        '
        Me.ScaleDrawingToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemScale1Fa, Me.MenuItemScale2Fa, Me.MenuItemScale3Fa, Me.MenuItemScale4Fa, Me.MenuItemScale5Fa, Me.MenuItemScale6Fa, Me.MenuItemScale8Fa, Me.MenuItemScale10Fa, Me.MenuItemScale15Fa, Me.MenuItemScale20Fa, Me.MenuItemScale25Fa})
        Me.ScaleDrawingToolStripMenuItemFa.Image = CType(resources.GetObject("ScaleDrawingToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ScaleDrawingToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ScaleDrawingToolStripMenuItemFa.Name = "ScaleDrawingToolStripMenuItemFa"
        Me.ScaleDrawingToolStripMenuItemFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ScaleDrawingToolStripMenuItemFa.Size = New System.Drawing.Size(229, 30)
        Me.ScaleDrawingToolStripMenuItemFa.Text = "مقياس نقشه درچاپ"
        '
        'MenuItemScale1Fa
        '
        Me.MenuItemScale1Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale1Fa.Name = "MenuItemScale1Fa"
        Me.MenuItemScale1Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale1Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale1Fa.Text = "1/1                مقیاس نقشه ها"
        Me.MenuItemScale1Fa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuItemScale2Fa
        '
        Me.MenuItemScale2Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale2Fa.Name = "MenuItemScale2Fa"
        Me.MenuItemScale2Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale2Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale2Fa.Text = "1/2                مقیاس نقشه ها"
        '
        'MenuItemScale3Fa
        '
        Me.MenuItemScale3Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale3Fa.Name = "MenuItemScale3Fa"
        Me.MenuItemScale3Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale3Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale3Fa.Text = "1/3                مقیاس نقشه ها"
        '
        'MenuItemScale4Fa
        '
        Me.MenuItemScale4Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale4Fa.Name = "MenuItemScale4Fa"
        Me.MenuItemScale4Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale4Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale4Fa.Text = "1/4                مقیاس نقشه ها"
        '
        'MenuItemScale5Fa
        '
        Me.MenuItemScale5Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale5Fa.Name = "MenuItemScale5Fa"
        Me.MenuItemScale5Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale5Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale5Fa.Text = "1/5                مقیاس نقشه ها"
        '
        'MenuItemScale6Fa
        '
        Me.MenuItemScale6Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale6Fa.Name = "MenuItemScale6Fa"
        Me.MenuItemScale6Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale6Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale6Fa.Text = "1/6                مقیاس نقشه ها"
        '
        'MenuItemScale8Fa
        '
        Me.MenuItemScale8Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale8Fa.Name = "MenuItemScale8Fa"
        Me.MenuItemScale8Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale8Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale8Fa.Text = "1/8                مقیاس نقشه ها"
        '
        'MenuItemScale10Fa
        '
        Me.MenuItemScale10Fa.Image = CType(resources.GetObject("MenuItemScale10Fa.Image"), System.Drawing.Image)
        Me.MenuItemScale10Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale10Fa.Name = "MenuItemScale10Fa"
        Me.MenuItemScale10Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale10Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale10Fa.Text = "1/10              مقیاس نقشه ها"
        '
        'MenuItemScale15Fa
        '
        Me.MenuItemScale15Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale15Fa.Name = "MenuItemScale15Fa"
        Me.MenuItemScale15Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale15Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale15Fa.Text = "1/15              مقیاس نقشه ها"
        '
        'MenuItemScale20Fa
        '
        Me.MenuItemScale20Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale20Fa.Name = "MenuItemScale20Fa"
        Me.MenuItemScale20Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale20Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale20Fa.Text = "1/20              مقیاس نقشه ها"
        '
        'MenuItemScale25Fa
        '
        Me.MenuItemScale25Fa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemScale25Fa.Name = "MenuItemScale25Fa"
        Me.MenuItemScale25Fa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuItemScale25Fa.Size = New System.Drawing.Size(263, 30)
        Me.MenuItemScale25Fa.Text = "1/25              مقیاس نقشه ها"
        '
        'MenuItemGridLineFa
        '
        Me.MenuItemGridLineFa.Checked = True
        Me.MenuItemGridLineFa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuItemGridLineFa.Image = CType(resources.GetObject("MenuItemGridLineFa.Image"), System.Drawing.Image)
        Me.MenuItemGridLineFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuItemGridLineFa.Name = "MenuItemGridLineFa"
        Me.MenuItemGridLineFa.Size = New System.Drawing.Size(229, 30)
        Me.MenuItemGridLineFa.Text = "خطوط شطرنجي درچاپ"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(226, 6)
        '
        'DesignCodeToolStripMenuItemFa
        '
        Me.DesignCodeToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AISCToolStripMenuItemFa, Me.IRANToolStripMenuItemFa, Me.LRFDToolStripMenuItemFa})
        Me.DesignCodeToolStripMenuItemFa.Image = CType(resources.GetObject("DesignCodeToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.DesignCodeToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesignCodeToolStripMenuItemFa.Name = "DesignCodeToolStripMenuItemFa"
        Me.DesignCodeToolStripMenuItemFa.Size = New System.Drawing.Size(229, 30)
        Me.DesignCodeToolStripMenuItemFa.Text = "آیین نامه طرحی"
        '
        'AISCToolStripMenuItemFa
        '
        Me.AISCToolStripMenuItemFa.Checked = True
        Me.AISCToolStripMenuItemFa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AISCToolStripMenuItemFa.Image = CType(resources.GetObject("AISCToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.AISCToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AISCToolStripMenuItemFa.Name = "AISCToolStripMenuItemFa"
        Me.AISCToolStripMenuItemFa.Size = New System.Drawing.Size(352, 30)
        Me.AISCToolStripMenuItemFa.Text = "طراحی برمبنای آیین نامه                        AISC"
        '
        'IRANToolStripMenuItemFa
        '
        Me.IRANToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IRANToolStripMenuItemFa.Name = "IRANToolStripMenuItemFa"
        Me.IRANToolStripMenuItemFa.Size = New System.Drawing.Size(352, 30)
        Me.IRANToolStripMenuItemFa.Text = "طراحی برمبنای آیین نامه                        IRAN"
        '
        'LRFDToolStripMenuItemFa
        '
        Me.LRFDToolStripMenuItemFa.Enabled = False
        Me.LRFDToolStripMenuItemFa.Name = "LRFDToolStripMenuItemFa"
        Me.LRFDToolStripMenuItemFa.Size = New System.Drawing.Size(352, 30)
        Me.LRFDToolStripMenuItemFa.Text = "طراحي به روش بار و مقاومت ضريبدار    LRFD"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem44.Image = CType(resources.GetObject("ToolStripMenuItem44.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem44.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(67, 28)
        Me.ToolStripMenuItem44.Text = "ابزار"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItemFa, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripSeparator20, Me.AboutToolStripMenuItemFa})
        Me.ToolStripMenuItem47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem47.Image = CType(resources.GetObject("ToolStripMenuItem47.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem47.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(79, 28)
        Me.ToolStripMenuItem47.Text = "راهنما"
        '
        'ContentsToolStripMenuItemFa
        '
        Me.ContentsToolStripMenuItemFa.Image = CType(resources.GetObject("ContentsToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ContentsToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ContentsToolStripMenuItemFa.Name = "ContentsToolStripMenuItemFa"
        Me.ContentsToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItemFa.Size = New System.Drawing.Size(338, 30)
        Me.ContentsToolStripMenuItemFa.Text = "ضمائم"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Image = CType(resources.GetObject("ToolStripMenuItem49.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem49.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem49.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(338, 30)
        Me.ToolStripMenuItem49.Text = "فهرست"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Image = CType(resources.GetObject("ToolStripMenuItem50.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem50.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem50.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(338, 30)
        Me.ToolStripMenuItem50.Text = "جستجو"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(335, 6)
        '
        'AboutToolStripMenuItemFa
        '
        Me.AboutToolStripMenuItemFa.Image = CType(resources.GetObject("AboutToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItemFa.Name = "AboutToolStripMenuItemFa"
        Me.AboutToolStripMenuItemFa.Size = New System.Drawing.Size(338, 30)
        Me.AboutToolStripMenuItemFa.Text = "بیشتر بدانیم درباره  SteelConnections2010"
        '
        'ContextMenuStripFa
        '
        Me.ContextMenuStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewContextMenuStripFa, Me.OpenContextMenuStripFa, Me.ToolStripSeparator26, Me.SaveContextMenuStripFa, Me.SaveAsContextMenuStripFa, Me.ExportToolStripMenuItemFa1, Me.ToolStripSeparator27, Me.ExitContextMenuStripFa})
        Me.ContextMenuStripFa.Name = "ContextMenuStrip1"
        Me.ContextMenuStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    End Sub

End Class

Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BasePlate))
        '
        'ContextMenuStripFa
        '
        Me.ContextMenuStripFa.Size = New System.Drawing.Size(265, 196)
        '
        'NewContextMenuStripFa
        '
        Me.NewContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewContextMenuStripFa.Image = CType(resources.GetObject("NewContextMenuStripFa.Image"), System.Drawing.Image)
        Me.NewContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewContextMenuStripFa.ImageTransparentColor = System.Drawing.Color.White
        Me.NewContextMenuStripFa.Name = "NewContextMenuStripFa"
        Me.NewContextMenuStripFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewContextMenuStripFa.Size = New System.Drawing.Size(264, 30)
        Me.NewContextMenuStripFa.Text = "پرونده جدید "
        '
        'OpenContextMenuStripFa
        '
        Me.OpenContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenContextMenuStripFa.Image = CType(resources.GetObject("OpenContextMenuStripFa.Image"), System.Drawing.Image)
        Me.OpenContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenContextMenuStripFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenContextMenuStripFa.Name = "OpenContextMenuStripFa"
        Me.OpenContextMenuStripFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenContextMenuStripFa.Size = New System.Drawing.Size(264, 30)
        Me.OpenContextMenuStripFa.Text = "بازکردن پرونده ذخیره شده "
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(261, 6)
        '
        'SaveContextMenuStripFa
        '
        Me.SaveContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveContextMenuStripFa.Image = CType(resources.GetObject("SaveContextMenuStripFa.Image"), System.Drawing.Image)
        Me.SaveContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveContextMenuStripFa.ImageTransparentColor = System.Drawing.Color.White
        Me.SaveContextMenuStripFa.Name = "SaveContextMenuStripFa"
        Me.SaveContextMenuStripFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveContextMenuStripFa.Size = New System.Drawing.Size(264, 30)
        Me.SaveContextMenuStripFa.Text = "ذخیره کردن پرونده"
        '
        'SaveAsContextMenuStripFa
        '
        Me.SaveAsContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveAsContextMenuStripFa.Image = CType(resources.GetObject("SaveAsContextMenuStripFa.Image"), System.Drawing.Image)
        Me.SaveAsContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveAsContextMenuStripFa.Name = "SaveAsContextMenuStripFa"
        Me.SaveAsContextMenuStripFa.Size = New System.Drawing.Size(264, 30)
        Me.SaveAsContextMenuStripFa.Text = "ذخیره کردن پرونده با نام جدید"
        '
        'ExportToolStripMenuItemFa1
        '
        Me.ExportToolStripMenuItemFa1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportToolStripMenuItemFa1.Image = CType(resources.GetObject("ExportToolStripMenuItemFa1.Image"), System.Drawing.Image)
        Me.ExportToolStripMenuItemFa1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportToolStripMenuItemFa1.Name = "ExportToolStripMenuItemFa1"
        Me.ExportToolStripMenuItemFa1.Size = New System.Drawing.Size(264, 30)
        Me.ExportToolStripMenuItemFa1.Text = "ارسال برای   AutoCad"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(261, 6)
        '
        'ExitContextMenuStripFa
        '
        Me.ExitContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitContextMenuStripFa.Image = CType(resources.GetObject("ExitContextMenuStripFa.Image"), System.Drawing.Image)
        Me.ExitContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitContextMenuStripFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitContextMenuStripFa.Name = "ExitContextMenuStripFa"
        Me.ExitContextMenuStripFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitContextMenuStripFa.Size = New System.Drawing.Size(264, 30)
        Me.ExitContextMenuStripFa.Text = "خروج"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "None24-1.ico")
        Me.ImageList.Images.SetKeyName(1, "check.ico")
        Me.ImageList.Images.SetKeyName(2, "Delete128-1.ico")
        '
        'ToolTipEn
        '
        Me.ToolTipEn.AutoPopDelay = 500000000
        Me.ToolTipEn.InitialDelay = 500
        Me.ToolTipEn.ReshowDelay = 100
        '
        'PrintCalculationPreviewDialog
        '
        Me.PrintCalculationPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintCalculationPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintCalculationPreviewDialog.ClientSize = New System.Drawing.Size(1028, 704)
        Me.PrintCalculationPreviewDialog.Document = Me.PrintCalculation
        Me.PrintCalculationPreviewDialog.Enabled = True
        Me.PrintCalculationPreviewDialog.Icon = CType(resources.GetObject("PrintCalculationPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintCalculationPreviewDialog.Name = "PrintCalculationPreviewDialog"
        Me.PrintCalculationPreviewDialog.Text = "Print Calculation preview"
        Me.PrintCalculationPreviewDialog.Visible = False
        '
        'PrintCalculation
        '
        Me.PrintCalculation.DocumentName = ""
        '
        'DrawingPageSetupDialog
        '
        Me.DrawingPageSetupDialog.Document = Me.PrintDraw
        Me.DrawingPageSetupDialog.EnableMetric = True
        Me.DrawingPageSetupDialog.MinMargins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.DrawingPageSetupDialog.ShowHelp = True
        Me.DrawingPageSetupDialog.Tag = ""
        '
        'PrintDraw
        '
        Me.PrintDraw.DocumentName = ""
        '
        'PrintCalculationDialog
        '
        Me.PrintCalculationDialog.AllowCurrentPage = True
        Me.PrintCalculationDialog.AllowPrintToFile = False
        Me.PrintCalculationDialog.AllowSelection = True
        Me.PrintCalculationDialog.AllowSomePages = True
        Me.PrintCalculationDialog.Document = Me.PrintCalculation
        Me.PrintCalculationDialog.ShowHelp = True
        Me.PrintCalculationDialog.UseEXDialog = True
        '
        'ToolTipFa
        '
        Me.ToolTipFa.AutoPopDelay = 500000000
        Me.ToolTipFa.InitialDelay = 500
        Me.ToolTipFa.ReshowDelay = 100
        Me.ToolTipFa.Tag = ""
        '
        'PrintDrawingDialog
        '
        Me.PrintDrawingDialog.AllowCurrentPage = True
        Me.PrintDrawingDialog.AllowPrintToFile = False
        Me.PrintDrawingDialog.AllowSelection = True
        Me.PrintDrawingDialog.AllowSomePages = True
        Me.PrintDrawingDialog.Document = Me.PrintDraw
        Me.PrintDrawingDialog.ShowHelp = True
        Me.PrintDrawingDialog.UseEXDialog = True
        '
        'CalculationPageSetupDialog
        '
        Me.CalculationPageSetupDialog.Document = Me.PrintCalculation
        Me.CalculationPageSetupDialog.EnableMetric = True
        Me.CalculationPageSetupDialog.MinMargins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.CalculationPageSetupDialog.ShowHelp = True
        '
        'ContextMenuStripEn
        '
        Me.ContextMenuStripEn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewContextMenuStripEn, Me.OpenContextMenuStripEn, Me.ToolStripSeparator54, Me.SaveContextMenuStripEn, Me.SaveAsContextMenuStripEn, Me.ExportToolStripMenuItemEn1, Me.ToolStripSeparator55, Me.ExitContextMenuStripEn})
        Me.ContextMenuStripEn.Name = "ContextMenuStrip1"
        Me.ContextMenuStripEn.Size = New System.Drawing.Size(208, 196)
        '
        'NewContextMenuStripEn
        '
        Me.NewContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewContextMenuStripEn.Image = CType(resources.GetObject("NewContextMenuStripEn.Image"), System.Drawing.Image)
        Me.NewContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewContextMenuStripEn.ImageTransparentColor = System.Drawing.Color.White
        Me.NewContextMenuStripEn.Name = "NewContextMenuStripEn"
        Me.NewContextMenuStripEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewContextMenuStripEn.Size = New System.Drawing.Size(207, 30)
        Me.NewContextMenuStripEn.Text = "New "
        '
        'OpenContextMenuStripEn
        '
        Me.OpenContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenContextMenuStripEn.Image = CType(resources.GetObject("OpenContextMenuStripEn.Image"), System.Drawing.Image)
        Me.OpenContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenContextMenuStripEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenContextMenuStripEn.Name = "OpenContextMenuStripEn"
        Me.OpenContextMenuStripEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenContextMenuStripEn.Size = New System.Drawing.Size(207, 30)
        Me.OpenContextMenuStripEn.Text = "&Open "
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(204, 6)
        '
        'SaveContextMenuStripEn
        '
        Me.SaveContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveContextMenuStripEn.Image = CType(resources.GetObject("SaveContextMenuStripEn.Image"), System.Drawing.Image)
        Me.SaveContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveContextMenuStripEn.ImageTransparentColor = System.Drawing.Color.White
        Me.SaveContextMenuStripEn.Name = "SaveContextMenuStripEn"
        Me.SaveContextMenuStripEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveContextMenuStripEn.Size = New System.Drawing.Size(207, 30)
        Me.SaveContextMenuStripEn.Text = "&Save"
        '
        'SaveAsContextMenuStripEn
        '
        Me.SaveAsContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveAsContextMenuStripEn.Image = CType(resources.GetObject("SaveAsContextMenuStripEn.Image"), System.Drawing.Image)
        Me.SaveAsContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveAsContextMenuStripEn.Name = "SaveAsContextMenuStripEn"
        Me.SaveAsContextMenuStripEn.Size = New System.Drawing.Size(207, 30)
        Me.SaveAsContextMenuStripEn.Text = "Save &As"
        '
        'ExportToolStripMenuItemEn1
        '
        Me.ExportToolStripMenuItemEn1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportToolStripMenuItemEn1.Image = CType(resources.GetObject("ExportToolStripMenuItemEn1.Image"), System.Drawing.Image)
        Me.ExportToolStripMenuItemEn1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportToolStripMenuItemEn1.Name = "ExportToolStripMenuItemEn1"
        Me.ExportToolStripMenuItemEn1.Size = New System.Drawing.Size(207, 30)
        Me.ExportToolStripMenuItemEn1.Text = "Export to  AutoCad "
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(204, 6)
        '
        'ExitContextMenuStripEn
        '
        Me.ExitContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitContextMenuStripEn.Image = CType(resources.GetObject("ExitContextMenuStripEn.Image"), System.Drawing.Image)
        Me.ExitContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitContextMenuStripEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitContextMenuStripEn.Name = "ExitContextMenuStripEn"
        Me.ExitContextMenuStripEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitContextMenuStripEn.Size = New System.Drawing.Size(207, 30)
        Me.ExitContextMenuStripEn.Text = "&Exit"
        '
        'PrintDrawPreviewDialog
        '
        Me.PrintDrawPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintDrawPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintDrawPreviewDialog.ClientSize = New System.Drawing.Size(1028, 704)
        Me.PrintDrawPreviewDialog.Document = Me.PrintDraw
        Me.PrintDrawPreviewDialog.Enabled = True
        Me.PrintDrawPreviewDialog.Icon = CType(resources.GetObject("PrintDrawPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintDrawPreviewDialog.Name = "PrintCalculationPreviewDialog"
        Me.PrintDrawPreviewDialog.Text = "Print Calculation preview"
        Me.PrintDrawPreviewDialog.Visible = False
        '
        'NewToolStripButtonFa
        '
        Me.NewToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButtonFa.Image = CType(resources.GetObject("NewToolStripButtonFa.Image"), System.Drawing.Image)
        Me.NewToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.White
        Me.NewToolStripButtonFa.Name = "NewToolStripButtonFa"
        Me.NewToolStripButtonFa.Size = New System.Drawing.Size(28, 28)
        Me.NewToolStripButtonFa.Text = "پروژه جدید"
        '
        'OpenToolStripButtonFa
        '
        Me.OpenToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButtonFa.Image = CType(resources.GetObject("OpenToolStripButtonFa.Image"), System.Drawing.Image)
        Me.OpenToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButtonFa.Name = "OpenToolStripButtonFa"
        Me.OpenToolStripButtonFa.Size = New System.Drawing.Size(28, 28)
        Me.OpenToolStripButtonFa.Text = "بازکردن پروژه"
        '
        'SaveToolStripButtonFa
        '
        Me.SaveToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButtonFa.Image = CType(resources.GetObject("SaveToolStripButtonFa.Image"), System.Drawing.Image)
        Me.SaveToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.White
        Me.SaveToolStripButtonFa.Name = "SaveToolStripButtonFa"
        Me.SaveToolStripButtonFa.Size = New System.Drawing.Size(28, 28)
        Me.SaveToolStripButtonFa.Text = "ذخیره کردن پروژه"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 31)
        '
        'PrintDrawingToolStripButtonFa
        '
        Me.PrintDrawingToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintDrawingToolStripButtonFa.Image = CType(resources.GetObject("PrintDrawingToolStripButtonFa.Image"), System.Drawing.Image)
        Me.PrintDrawingToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintDrawingToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintDrawingToolStripButtonFa.Name = "PrintDrawingToolStripButtonFa"
        Me.PrintDrawingToolStripButtonFa.Size = New System.Drawing.Size(28, 28)
        Me.PrintDrawingToolStripButtonFa.Text = "چاپ نقشه کارگاهی"
        '
        'PrintPreviewToolStripButtonFa1
        '
        Me.PrintPreviewToolStripButtonFa1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButtonFa1.Image = CType(resources.GetObject("PrintPreviewToolStripButtonFa1.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButtonFa1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintPreviewToolStripButtonFa1.ImageTransparentColor = System.Drawing.Color.White
        Me.PrintPreviewToolStripButtonFa1.Name = "PrintPreviewToolStripButtonFa1"
        Me.PrintPreviewToolStripButtonFa1.Size = New System.Drawing.Size(28, 28)
        Me.PrintPreviewToolStripButtonFa1.Text = "پیش نمایش چاپ نقشه کارگاهی"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 31)
        '
        'PrintCalculationToolStripButtonFa
        '
        Me.PrintCalculationToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintCalculationToolStripButtonFa.Image = CType(resources.GetObject("PrintCalculationToolStripButtonFa.Image"), System.Drawing.Image)
        Me.PrintCalculationToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintCalculationToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintCalculationToolStripButtonFa.Name = "PrintCalculationToolStripButtonFa"
        Me.PrintCalculationToolStripButtonFa.Size = New System.Drawing.Size(28, 28)
        Me.PrintCalculationToolStripButtonFa.Text = "چاپ محاسبات طراحی"
        '
        'PrintPreviewToolStripButtonFa2
        '
        Me.PrintPreviewToolStripButtonFa2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButtonFa2.Image = CType(resources.GetObject("PrintPreviewToolStripButtonFa2.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButtonFa2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintPreviewToolStripButtonFa2.ImageTransparentColor = System.Drawing.Color.White
        Me.PrintPreviewToolStripButtonFa2.Name = "PrintPreviewToolStripButtonFa2"
        Me.PrintPreviewToolStripButtonFa2.Size = New System.Drawing.Size(28, 28)
        Me.PrintPreviewToolStripButtonFa2.Text = "پیش نمایش چاپ محاسبات طراحی"
        '
        'CalcToolStripButtonFa
        '
        Me.CalcToolStripButtonFa.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CalcToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CalcToolStripButtonFa.Image = CType(resources.GetObject("CalcToolStripButtonFa.Image"), System.Drawing.Image)
        Me.CalcToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CalcToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CalcToolStripButtonFa.Name = "CalcToolStripButtonFa"
        Me.CalcToolStripButtonFa.Size = New System.Drawing.Size(28, 28)
        Me.CalcToolStripButtonFa.Text = "ماشین حساب"
        '
        'HelpToolStripButtonFa
        '
        Me.HelpToolStripButtonFa.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.HelpToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButtonFa.Image = CType(resources.GetObject("HelpToolStripButtonFa.Image"), System.Drawing.Image)
        Me.HelpToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HelpToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButtonFa.Name = "HelpToolStripButtonFa"
        Me.HelpToolStripButtonFa.Size = New System.Drawing.Size(28, 28)
        Me.HelpToolStripButtonFa.Text = "راهنما"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 31)
        '
        'ColumnToolStripSplitButtonFa
        '
        Me.ColumnToolStripSplitButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ColumnToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBToolStripButtonFa, Me.ToolStripSeparator24, Me.IPEToolStripButtonFa, Me.IPE2ToolStripButtonFa, Me.IPE3ToolStripButtonFa, Me.ToolStripSeparator25, Me.BoxToolStripButtonFa, Me.IToolStripButtonFa, Me.PlusIToolStripButtonFa})
        Me.ColumnToolStripSplitButtonFa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnToolStripSplitButtonFa.Image = CType(resources.GetObject("ColumnToolStripSplitButtonFa.Image"), System.Drawing.Image)
        Me.ColumnToolStripSplitButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ColumnToolStripSplitButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ColumnToolStripSplitButtonFa.Name = "ColumnToolStripSplitButtonFa"
        Me.ColumnToolStripSplitButtonFa.Size = New System.Drawing.Size(40, 28)
        Me.ColumnToolStripSplitButtonFa.Text = "انتخاب نوع مقطع ستون "
        '
        'IPBToolStripButtonFa
        '
        Me.IPBToolStripButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPBToolStripButtonFa.Image = CType(resources.GetObject("IPBToolStripButtonFa.Image"), System.Drawing.Image)
        Me.IPBToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPBToolStripButtonFa.Name = "IPBToolStripButtonFa"
        Me.IPBToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IPBToolStripButtonFa.Size = New System.Drawing.Size(334, 30)
        Me.IPBToolStripButtonFa.Text = "   IPB           ستون ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(331, 6)
        '
        'IPEToolStripButtonFa
        '
        Me.IPEToolStripButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPEToolStripButtonFa.Image = CType(resources.GetObject("IPEToolStripButtonFa.Image"), System.Drawing.Image)
        Me.IPEToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPEToolStripButtonFa.Name = "IPEToolStripButtonFa"
        Me.IPEToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IPEToolStripButtonFa.Size = New System.Drawing.Size(334, 30)
        Me.IPEToolStripButtonFa.Text = "   IPE           ستون ازنوع مقاطع نوردشده  "
        '
        'IPE2ToolStripButtonFa
        '
        Me.IPE2ToolStripButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPE2ToolStripButtonFa.Image = CType(resources.GetObject("IPE2ToolStripButtonFa.Image"), System.Drawing.Image)
        Me.IPE2ToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPE2ToolStripButtonFa.Name = "IPE2ToolStripButtonFa"
        Me.IPE2ToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IPE2ToolStripButtonFa.Size = New System.Drawing.Size(334, 30)
        Me.IPE2ToolStripButtonFa.Text = " 2IPE           ستون ازنوع مقاطع نوردشده  "
        '
        'IPE3ToolStripButtonFa
        '
        Me.IPE3ToolStripButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPE3ToolStripButtonFa.Image = CType(resources.GetObject("IPE3ToolStripButtonFa.Image"), System.Drawing.Image)
        Me.IPE3ToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IPE3ToolStripButtonFa.Name = "IPE3ToolStripButtonFa"
        Me.IPE3ToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IPE3ToolStripButtonFa.Size = New System.Drawing.Size(334, 30)
        Me.IPE3ToolStripButtonFa.Text = " 3IPE           ستون ازنوع مقاطع نوردشده  "
        Me.IPE3ToolStripButtonFa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(331, 6)
        '
        'BoxToolStripButtonFa
        '
        Me.BoxToolStripButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxToolStripButtonFa.Image = CType(resources.GetObject("BoxToolStripButtonFa.Image"), System.Drawing.Image)
        Me.BoxToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BoxToolStripButtonFa.Name = "BoxToolStripButtonFa"
        Me.BoxToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BoxToolStripButtonFa.Size = New System.Drawing.Size(334, 30)
        Me.BoxToolStripButtonFa.Text = "   Box                        ستون از نوع تیرورق "
        '
        'IToolStripButtonFa
        '
        Me.IToolStripButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IToolStripButtonFa.Image = CType(resources.GetObject("IToolStripButtonFa.Image"), System.Drawing.Image)
        Me.IToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IToolStripButtonFa.Name = "IToolStripButtonFa"
        Me.IToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IToolStripButtonFa.Size = New System.Drawing.Size(334, 30)
        Me.IToolStripButtonFa.Text = "   I                             ستون از نوع تیرورق "
        '
        'PlusIToolStripButtonFa
        '
        Me.PlusIToolStripButtonFa.Enabled = False
        Me.PlusIToolStripButtonFa.Image = CType(resources.GetObject("PlusIToolStripButtonFa.Image"), System.Drawing.Image)
        Me.PlusIToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PlusIToolStripButtonFa.Name = "PlusIToolStripButtonFa"
        Me.PlusIToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PlusIToolStripButtonFa.Size = New System.Drawing.Size(334, 30)
        Me.PlusIToolStripButtonFa.Text = "   Plus I                    ستون از نوع تیرورق"
        '
        'StiffnerToolStripSplitButtonFa
        '
        Me.StiffnerToolStripSplitButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StiffnerToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainStiffnerToolStripButtonFa, Me.SecondaryStiffnerToolStripButtonFa, Me.LeftAndRigthStiffnerToolStripButtonFa, Me.TopAndBottomStiffnerToolStripButtonFa})
        Me.StiffnerToolStripSplitButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StiffnerToolStripSplitButtonFa.Image = CType(resources.GetObject("StiffnerToolStripSplitButtonFa.Image"), System.Drawing.Image)
        Me.StiffnerToolStripSplitButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StiffnerToolStripSplitButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StiffnerToolStripSplitButtonFa.Name = "StiffnerToolStripSplitButtonFa"
        Me.StiffnerToolStripSplitButtonFa.Size = New System.Drawing.Size(40, 28)
        Me.StiffnerToolStripSplitButtonFa.Text = "ورقهای سخت کننده"
        '
        'MainStiffnerToolStripButtonFa
        '
        Me.MainStiffnerToolStripButtonFa.Image = CType(resources.GetObject("MainStiffnerToolStripButtonFa.Image"), System.Drawing.Image)
        Me.MainStiffnerToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MainStiffnerToolStripButtonFa.Name = "MainStiffnerToolStripButtonFa"
        Me.MainStiffnerToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MainStiffnerToolStripButtonFa.Size = New System.Drawing.Size(358, 30)
        Me.MainStiffnerToolStripButtonFa.Text = "ورق سخت کننده اصلی"
        '
        'SecondaryStiffnerToolStripButtonFa
        '
        Me.SecondaryStiffnerToolStripButtonFa.Image = CType(resources.GetObject("SecondaryStiffnerToolStripButtonFa.Image"), System.Drawing.Image)
        Me.SecondaryStiffnerToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SecondaryStiffnerToolStripButtonFa.Name = "SecondaryStiffnerToolStripButtonFa"
        Me.SecondaryStiffnerToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SecondaryStiffnerToolStripButtonFa.Size = New System.Drawing.Size(358, 30)
        Me.SecondaryStiffnerToolStripButtonFa.Text = "ورق سخت کننده فرعی"
        '
        'LeftAndRigthStiffnerToolStripButtonFa
        '
        Me.LeftAndRigthStiffnerToolStripButtonFa.Image = CType(resources.GetObject("LeftAndRigthStiffnerToolStripButtonFa.Image"), System.Drawing.Image)
        Me.LeftAndRigthStiffnerToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LeftAndRigthStiffnerToolStripButtonFa.Name = "LeftAndRigthStiffnerToolStripButtonFa"
        Me.LeftAndRigthStiffnerToolStripButtonFa.Size = New System.Drawing.Size(358, 30)
        Me.LeftAndRigthStiffnerToolStripButtonFa.Text = "ورق سخت کننده در قسمت انتهایی چپ وراست"
        '
        'TopAndBottomStiffnerToolStripButtonFa
        '
        Me.TopAndBottomStiffnerToolStripButtonFa.Image = CType(resources.GetObject("TopAndBottomStiffnerToolStripButtonFa.Image"), System.Drawing.Image)
        Me.TopAndBottomStiffnerToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TopAndBottomStiffnerToolStripButtonFa.Name = "TopAndBottomStiffnerToolStripButtonFa"
        Me.TopAndBottomStiffnerToolStripButtonFa.Size = New System.Drawing.Size(358, 30)
        Me.TopAndBottomStiffnerToolStripButtonFa.Text = "ورق سخت کننده در قسمت انتهایی بالا وپایین"
        '
        'BracingPToolStripSplitButtonFa
        '
        Me.BracingPToolStripSplitButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BracingPToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftBracingToolStripButtonFa, Me.RightBracingToolStripButtonFa, Me.TopBracingToolStripButtonFa, Me.BottomBracingToolStripButtonFa})
        Me.BracingPToolStripSplitButtonFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BracingPToolStripSplitButtonFa.Image = CType(resources.GetObject("BracingPToolStripSplitButtonFa.Image"), System.Drawing.Image)
        Me.BracingPToolStripSplitButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BracingPToolStripSplitButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BracingPToolStripSplitButtonFa.Name = "BracingPToolStripSplitButtonFa"
        Me.BracingPToolStripSplitButtonFa.Size = New System.Drawing.Size(40, 28)
        Me.BracingPToolStripSplitButtonFa.Text = "ورقهای بادبند"
        '
        'LeftBracingToolStripButtonFa
        '
        Me.LeftBracingToolStripButtonFa.Image = CType(resources.GetObject("LeftBracingToolStripButtonFa.Image"), System.Drawing.Image)
        Me.LeftBracingToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LeftBracingToolStripButtonFa.Name = "LeftBracingToolStripButtonFa"
        Me.LeftBracingToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LeftBracingToolStripButtonFa.Size = New System.Drawing.Size(231, 30)
        Me.LeftBracingToolStripButtonFa.Text = "ورق بادبند درسمت چپ"
        '
        'RightBracingToolStripButtonFa
        '
        Me.RightBracingToolStripButtonFa.Image = CType(resources.GetObject("RightBracingToolStripButtonFa.Image"), System.Drawing.Image)
        Me.RightBracingToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RightBracingToolStripButtonFa.Name = "RightBracingToolStripButtonFa"
        Me.RightBracingToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightBracingToolStripButtonFa.Size = New System.Drawing.Size(231, 30)
        Me.RightBracingToolStripButtonFa.Text = "ورق بادبند درسمت راست"
        '
        'TopBracingToolStripButtonFa
        '
        Me.TopBracingToolStripButtonFa.Image = CType(resources.GetObject("TopBracingToolStripButtonFa.Image"), System.Drawing.Image)
        Me.TopBracingToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TopBracingToolStripButtonFa.Name = "TopBracingToolStripButtonFa"
        Me.TopBracingToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TopBracingToolStripButtonFa.Size = New System.Drawing.Size(231, 30)
        Me.TopBracingToolStripButtonFa.Text = "ورق بادبند درقسمت بالا"
        '
        'BottomBracingToolStripButtonFa
        '
        Me.BottomBracingToolStripButtonFa.Image = CType(resources.GetObject("BottomBracingToolStripButtonFa.Image"), System.Drawing.Image)
        Me.BottomBracingToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BottomBracingToolStripButtonFa.Name = "BottomBracingToolStripButtonFa"
        Me.BottomBracingToolStripButtonFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BottomBracingToolStripButtonFa.Size = New System.Drawing.Size(231, 30)
        Me.BottomBracingToolStripButtonFa.Text = "ورق بادبند درقسمت پایین"
        '
        'MainToolStripFa
        '
        Me.MainToolStripFa.AutoSize = False
        Me.MainToolStripFa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButtonFa, Me.OpenToolStripButtonFa, Me.SaveToolStripButtonFa, Me.ToolStripSeparator21, Me.PrintDrawingToolStripButtonFa, Me.PrintPreviewToolStripButtonFa1, Me.ToolStripSeparator22, Me.PrintCalculationToolStripButtonFa, Me.PrintPreviewToolStripButtonFa2, Me.CalcToolStripButtonFa, Me.HelpToolStripButtonFa, Me.ToolStripSeparator23, Me.ColumnToolStripSplitButtonFa, Me.StiffnerToolStripSplitButtonFa, Me.BracingPToolStripSplitButtonFa})
        Me.MainToolStripFa.Location = New System.Drawing.Point(0, 620)
        Me.MainToolStripFa.Name = "MainToolStripFa"
        Me.MainToolStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MainToolStripFa.Size = New System.Drawing.Size(1027, 31)
        Me.MainToolStripFa.TabIndex = 79
        Me.MainToolStripFa.Text = "ToolStrip"
        '
        'BasePlate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1027, 683)
        Me.Controls.Add(Me.MainToolStripFa)
        Me.Controls.Add(Me.MenuStripFa)
        Me.Controls.Add(Me.MainToolStripEn)
        Me.Controls.Add(Me.MenuStripEn)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Draw13)
        Me.Controls.Add(Me.Draw23)
        Me.Controls.Add(Me.BasePlateDataPanel)
        Me.Controls.Add(Me.Draw12)
        Me.Controls.Add(Me.BasePlatePictureBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BasePlate"
        Me.Text = "BasePlate"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BasePlatePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.InsertMaterialData.ResumeLayout(False)
        Me.TabPageY.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.TabPageX.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.Area2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox44.ResumeLayout(False)
        CType(Me.Draw13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Draw23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BasePlateDataPanel.ResumeLayout(False)
        Me.InsertBasePlateData.ResumeLayout(False)
        Me.TabPageA.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.bPlateCheckedPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dPlateCheckedPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPlateNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPlateCheckedPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dPlateNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bPlateNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        CType(Me.V33_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V22_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M33_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M22_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox37.ResumeLayout(False)
        CType(Me.BasePlate23a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageB.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.ColumnLocation2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColumnLocation3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.tWPlateNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tFPlateNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hWPlate_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bFPlate_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.tWboxImNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tWboxINumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tFboxINumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hWboxI_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bFboxINumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasePlate23b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageC.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.bs2_NumericUpDownL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts2NumericUpDownR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts2NumericUpDownL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.h2s2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b2s2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hs2_NumericUpDownR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs2_NumericUpDownR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.h1s2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b1s2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hs2_NumericUpDownL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.Stiffness2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageD.ResumeLayout(False)
        CType(Me.Stiffness3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox40.ResumeLayout(False)
        CType(Me.tp2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tp1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.h2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hp2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bp2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.h1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hp1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bp1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        CType(Me.tp2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tp1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.h2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hp2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bp2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.h1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hp1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bp1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox48.ResumeLayout(False)
        Me.TabPageE.ResumeLayout(False)
        CType(Me.HolePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AncerBoltGroupBox.ResumeLayout(False)
        CType(Me.dTorNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ln_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AncerBoltTypeGroupBox.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.nYholeCheckedPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dyT_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.Y0304NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y0203NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y0102NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Y0405NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dyTB_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dyB_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nYholeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xHoleGroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.nXholeCheckedPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dxL_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox33.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.X0405NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X0304NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X0203NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.X0102NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dxLR_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nXholeNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dxR_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageF.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.br1t_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yFrame1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xFrame1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br1h2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br1b2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br1h1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br1b1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br1h_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br1b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox51.ResumeLayout(False)
        CType(Me.BracingLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageG.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.br2t_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yFrame2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xFrame2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br2h2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br2b2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br2h1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br2b1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br2h_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br2b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox41.ResumeLayout(False)
        CType(Me.BracingRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageH.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.br3t_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yFrame3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xFrame3_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br3h2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br3b2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br3h1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br3b1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br3h_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br3b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox42.ResumeLayout(False)
        CType(Me.BracingTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageI.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.br4t_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yFrame4_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xFrame4_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br4h2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br4b2_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br4h1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br4b1_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br4h_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.br4b_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox43.ResumeLayout(False)
        CType(Me.BracingBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageJ.ResumeLayout(False)
        Me.TitelGroupBoxFa.ResumeLayout(False)
        Me.TitelGroupBoxFa.PerformLayout()
        CType(Me.Draw12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStripEn.ResumeLayout(False)
        Me.MenuStripEn.PerformLayout()
        Me.MainToolStripEn.ResumeLayout(False)
        Me.MainToolStripEn.PerformLayout()
        Me.MenuStripFa.ResumeLayout(False)
        Me.MenuStripFa.PerformLayout()
        Me.ContextMenuStripFa.ResumeLayout(False)
        Me.ContextMenuStripEn.ResumeLayout(False)
        Me.MainToolStripFa.ResumeLayout(False)
        Me.MainToolStripFa.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.MenuStripEn = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.New1BasePlateToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.New1SteelConnectionsToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConcreteJoistToolStripMenuItemEn0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open1BasePlateToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open1SteelConnectionsToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConcreteJoistToolStripMenuItemEn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSetupToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainToolStripEn = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButtonEn = New System.Windows.Forms.ToolStripSplitButton()
        Me.New2BasePlateToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.New2SteelStructuresToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConcreteJoistToolStripMenuItemEn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripButtonEn = New System.Windows.Forms.ToolStripSplitButton()
        Me.Open2BasePlateToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open2SteelConnectionsToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripButtonEn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripButtonEn = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewToolStripButtonEn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CalcToolStripButtonEn = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolStripButtonEn = New System.Windows.Forms.ToolStripButton()
        Me.NewBasePlateToolStripButtonEn = New System.Windows.Forms.ToolStripButton()
        Me.NewSteelConnectionToolStripButtonEn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMyLockEn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMyInternetEn = New System.Windows.Forms.ToolStripButton()
        Me.MenuStripFa = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfColumnBasePlateToolStripMenuItemFa0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConcreteJoistToolStripMenuItemFa0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfColumnBasePlateToolStripMenuItemFa1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConcreteJoistToolStripMenuItemFa1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.گزینههاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainToolStripFa = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButtonFa = New System.Windows.Forms.ToolStripSplitButton()
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignOfConcreteJoistToolStripMenuItemFa2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.Open2BasePlateToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.Open2SteelConnectionsToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.CalcToolStripButtonFa = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolStripButtonFa = New System.Windows.Forms.ToolStripButton()
        Me.BasePlateToolStripButtonFa = New System.Windows.Forms.ToolStripButton()
        Me.SteelConnectionToolStripButtonFa = New System.Windows.Forms.ToolStripButton()
        Me.JoistToolStripButtonFa = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMyLockFa = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMyInternetFa = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStripEn = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewBasePlateContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewSteelConnectionsContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.JoistContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStripFa = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BasePlateContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectionsContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.JoistContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.MainPictureBox = New System.Windows.Forms.PictureBox()
        Me.ToolStripPanel.SuspendLayout()
        Me.MenuStripEn.SuspendLayout()
        Me.MainToolStripEn.SuspendLayout()
        Me.MenuStripFa.SuspendLayout()
        Me.MainToolStripFa.SuspendLayout()
        Me.ContextMenuStripEn.SuspendLayout()
        Me.ContextMenuStripFa.SuspendLayout()
        CType(Me.MainPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripPanel
        '
        Me.ToolStripPanel.Controls.Add(Me.MenuStripEn)
        Me.ToolStripPanel.Controls.Add(Me.MainToolStripEn)
        Me.ToolStripPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripPanel.Name = "ToolStripPanel"
        Me.ToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.ToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripPanel.Size = New System.Drawing.Size(1028, 87)
        '
        'MenuStripEn
        '
        Me.MenuStripEn.AllowMerge = False
        Me.MenuStripEn.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStripEn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.OptionToolStripMenuItemEn, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStripEn.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripEn.Name = "MenuStripEn"
        Me.MenuStripEn.Size = New System.Drawing.Size(1028, 32)
        Me.MenuStripEn.TabIndex = 8
        Me.MenuStripEn.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItemEn, Me.OpenToolStripMenuItemEn, Me.ToolStripSeparator3, Me.SaveToolStripMenuItemEn, Me.SaveAsToolStripMenuItemEn, Me.ToolStripSeparator4, Me.PageSetupToolStripMenuItemEn, Me.PrintPreviewToolStripMenuItemEn, Me.PrintToolStripMenuItemEn, Me.ToolStripSeparator5, Me.ExitToolStripMenuItemEn})
        Me.FileMenu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileMenu.Image = CType(resources.GetObject("FileMenu.Image"), System.Drawing.Image)
        Me.FileMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FileMenu.ImageTransparentColor = System.Drawing.Color.White
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(62, 28)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItemEn
        '
        Me.NewToolStripMenuItemEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.New1BasePlateToolStripMenuItemEn, Me.New1SteelConnectionsToolStripMenuItemEn, Me.DesignOfConcreteJoistToolStripMenuItemEn0})
        Me.NewToolStripMenuItemEn.Image = CType(resources.GetObject("NewToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripMenuItemEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItemEn.Name = "NewToolStripMenuItemEn"
        Me.NewToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.NewToolStripMenuItemEn.Text = "New"
        '
        'New1BasePlateToolStripMenuItemEn
        '
        Me.New1BasePlateToolStripMenuItemEn.Image = CType(resources.GetObject("New1BasePlateToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.New1BasePlateToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.New1BasePlateToolStripMenuItemEn.Name = "New1BasePlateToolStripMenuItemEn"
        Me.New1BasePlateToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.New1BasePlateToolStripMenuItemEn.Size = New System.Drawing.Size(268, 30)
        Me.New1BasePlateToolStripMenuItemEn.Text = "New Column BasePlate"
        '
        'New1SteelConnectionsToolStripMenuItemEn
        '
        Me.New1SteelConnectionsToolStripMenuItemEn.Image = CType(resources.GetObject("New1SteelConnectionsToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.New1SteelConnectionsToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.New1SteelConnectionsToolStripMenuItemEn.Name = "New1SteelConnectionsToolStripMenuItemEn"
        Me.New1SteelConnectionsToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.New1SteelConnectionsToolStripMenuItemEn.Size = New System.Drawing.Size(268, 30)
        Me.New1SteelConnectionsToolStripMenuItemEn.Text = "New Beam Connections"
        '
        'DesignOfConcreteJoistToolStripMenuItemEn0
        '
        Me.DesignOfConcreteJoistToolStripMenuItemEn0.Name = "DesignOfConcreteJoistToolStripMenuItemEn0"
        Me.DesignOfConcreteJoistToolStripMenuItemEn0.Size = New System.Drawing.Size(268, 30)
        Me.DesignOfConcreteJoistToolStripMenuItemEn0.Text = "Joist Designer"
        '
        'OpenToolStripMenuItemEn
        '
        Me.OpenToolStripMenuItemEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Open1BasePlateToolStripMenuItemEn, Me.Open1SteelConnectionsToolStripMenuItemEn, Me.DesignOfConcreteJoistToolStripMenuItemEn1})
        Me.OpenToolStripMenuItemEn.Image = CType(resources.GetObject("OpenToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenToolStripMenuItemEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItemEn.Name = "OpenToolStripMenuItemEn"
        Me.OpenToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.OpenToolStripMenuItemEn.Text = "&Open"
        '
        'Open1BasePlateToolStripMenuItemEn
        '
        Me.Open1BasePlateToolStripMenuItemEn.Image = CType(resources.GetObject("Open1BasePlateToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.Open1BasePlateToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Open1BasePlateToolStripMenuItemEn.Name = "Open1BasePlateToolStripMenuItemEn"
        Me.Open1BasePlateToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.Open1BasePlateToolStripMenuItemEn.Size = New System.Drawing.Size(278, 30)
        Me.Open1BasePlateToolStripMenuItemEn.Text = "Open Column BasePlate"
        '
        'Open1SteelConnectionsToolStripMenuItemEn
        '
        Me.Open1SteelConnectionsToolStripMenuItemEn.Image = CType(resources.GetObject("Open1SteelConnectionsToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.Open1SteelConnectionsToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Open1SteelConnectionsToolStripMenuItemEn.Name = "Open1SteelConnectionsToolStripMenuItemEn"
        Me.Open1SteelConnectionsToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Open1SteelConnectionsToolStripMenuItemEn.Size = New System.Drawing.Size(278, 30)
        Me.Open1SteelConnectionsToolStripMenuItemEn.Text = "Open Beam Connections"
        '
        'DesignOfConcreteJoistToolStripMenuItemEn1
        '
        Me.DesignOfConcreteJoistToolStripMenuItemEn1.Name = "DesignOfConcreteJoistToolStripMenuItemEn1"
        Me.DesignOfConcreteJoistToolStripMenuItemEn1.Size = New System.Drawing.Size(278, 30)
        Me.DesignOfConcreteJoistToolStripMenuItemEn1.Text = "Joist Designer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(292, 6)
        '
        'SaveToolStripMenuItemEn
        '
        Me.SaveToolStripMenuItemEn.Image = CType(resources.GetObject("SaveToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveToolStripMenuItemEn.ImageTransparentColor = System.Drawing.Color.White
        Me.SaveToolStripMenuItemEn.Name = "SaveToolStripMenuItemEn"
        Me.SaveToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.SaveToolStripMenuItemEn.Text = "&Save"
        '
        'SaveAsToolStripMenuItemEn
        '
        Me.SaveAsToolStripMenuItemEn.Image = CType(resources.GetObject("SaveAsToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.SaveAsToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveAsToolStripMenuItemEn.Name = "SaveAsToolStripMenuItemEn"
        Me.SaveAsToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.SaveAsToolStripMenuItemEn.Text = "Save &As..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(292, 6)
        '
        'PageSetupToolStripMenuItemEn
        '
        Me.PageSetupToolStripMenuItemEn.Image = CType(resources.GetObject("PageSetupToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.PageSetupToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PageSetupToolStripMenuItemEn.Name = "PageSetupToolStripMenuItemEn"
        Me.PageSetupToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.PageSetupToolStripMenuItemEn.Text = "Page Setup"
        '
        'PrintPreviewToolStripMenuItemEn
        '
        Me.PrintPreviewToolStripMenuItemEn.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintPreviewToolStripMenuItemEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItemEn.Name = "PrintPreviewToolStripMenuItemEn"
        Me.PrintPreviewToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.PrintPreviewToolStripMenuItemEn.Text = "Print Calculation Preview               "
        '
        'PrintToolStripMenuItemEn
        '
        Me.PrintToolStripMenuItemEn.Image = CType(resources.GetObject("PrintToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintToolStripMenuItemEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItemEn.Name = "PrintToolStripMenuItemEn"
        Me.PrintToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.PrintToolStripMenuItemEn.Text = "Print Calculation"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(292, 6)
        '
        'ExitToolStripMenuItemEn
        '
        Me.ExitToolStripMenuItemEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitToolStripMenuItemEn.Image = CType(resources.GetObject("ExitToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItemEn.Name = "ExitToolStripMenuItemEn"
        Me.ExitToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItemEn.Size = New System.Drawing.Size(295, 30)
        Me.ExitToolStripMenuItemEn.Text = "&Exit"
        '
        'EditMenu
        '
        Me.EditMenu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditMenu.Image = CType(resources.GetObject("EditMenu.Image"), System.Drawing.Image)
        Me.EditMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(67, 28)
        Me.EditMenu.Text = "&Edit"
        '
        'OptionToolStripMenuItemEn
        '
        Me.OptionToolStripMenuItemEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionToolStripMenuItemEn.Image = CType(resources.GetObject("OptionToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.OptionToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OptionToolStripMenuItemEn.Name = "OptionToolStripMenuItemEn"
        Me.OptionToolStripMenuItemEn.Size = New System.Drawing.Size(91, 28)
        Me.OptionToolStripMenuItemEn.Text = "Options"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsMenu.Image = CType(resources.GetObject("ToolsMenu.Image"), System.Drawing.Image)
        Me.ToolsMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(75, 28)
        Me.ToolsMenu.Text = "&Tools"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItemEn})
        Me.HelpMenu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpMenu.Image = CType(resources.GetObject("HelpMenu.Image"), System.Drawing.Image)
        Me.HelpMenu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(70, 28)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Image = CType(resources.GetObject("ContentsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ContentsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(264, 30)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(264, 30)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(264, 30)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(261, 6)
        '
        'AboutToolStripMenuItemEn
        '
        Me.AboutToolStripMenuItemEn.Image = CType(resources.GetObject("AboutToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItemEn.Name = "AboutToolStripMenuItemEn"
        Me.AboutToolStripMenuItemEn.Size = New System.Drawing.Size(264, 30)
        Me.AboutToolStripMenuItemEn.Text = "About SteelConnections2010"
        '
        'MainToolStripEn
        '
        Me.MainToolStripEn.Dock = System.Windows.Forms.DockStyle.None
        Me.MainToolStripEn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButtonEn, Me.OpenToolStripButtonEn, Me.SaveToolStripButtonEn, Me.ToolStripSeparator1, Me.PrintToolStripButtonEn, Me.PrintPreviewToolStripButtonEn, Me.ToolStripSeparator2, Me.CalcToolStripButtonEn, Me.HelpToolStripButtonEn, Me.NewBasePlateToolStripButtonEn, Me.NewSteelConnectionToolStripButtonEn, Me.ToolStripMyLockEn, Me.ToolStripMyInternetEn})
        Me.MainToolStripEn.Location = New System.Drawing.Point(0, 32)
        Me.MainToolStripEn.Name = "MainToolStripEn"
        Me.MainToolStripEn.Size = New System.Drawing.Size(1028, 55)
        Me.MainToolStripEn.Stretch = True
        Me.MainToolStripEn.TabIndex = 7
        Me.MainToolStripEn.Text = "ToolStrip"
        '
        'NewToolStripButtonEn
        '
        Me.NewToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.New2BasePlateToolStripMenuItemEn, Me.New2SteelStructuresToolStripMenuItemEn, Me.DesignOfConcreteJoistToolStripMenuItemEn2})
        Me.NewToolStripButtonEn.Image = CType(resources.GetObject("NewToolStripButtonEn.Image"), System.Drawing.Image)
        Me.NewToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButtonEn.Name = "NewToolStripButtonEn"
        Me.NewToolStripButtonEn.Size = New System.Drawing.Size(64, 52)
        Me.NewToolStripButtonEn.Text = "New Project"
        '
        'New2BasePlateToolStripMenuItemEn
        '
        Me.New2BasePlateToolStripMenuItemEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.New2BasePlateToolStripMenuItemEn.Image = CType(resources.GetObject("New2BasePlateToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.New2BasePlateToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.New2BasePlateToolStripMenuItemEn.Name = "New2BasePlateToolStripMenuItemEn"
        Me.New2BasePlateToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.New2BasePlateToolStripMenuItemEn.Size = New System.Drawing.Size(266, 30)
        Me.New2BasePlateToolStripMenuItemEn.Text = "New Column BasePlate"
        '
        'New2SteelStructuresToolStripMenuItemEn
        '
        Me.New2SteelStructuresToolStripMenuItemEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.New2SteelStructuresToolStripMenuItemEn.Image = CType(resources.GetObject("New2SteelStructuresToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.New2SteelStructuresToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.New2SteelStructuresToolStripMenuItemEn.Name = "New2SteelStructuresToolStripMenuItemEn"
        Me.New2SteelStructuresToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.New2SteelStructuresToolStripMenuItemEn.Size = New System.Drawing.Size(266, 30)
        Me.New2SteelStructuresToolStripMenuItemEn.Text = "New Steel Connections"
        '
        'DesignOfConcreteJoistToolStripMenuItemEn2
        '
        Me.DesignOfConcreteJoistToolStripMenuItemEn2.Name = "DesignOfConcreteJoistToolStripMenuItemEn2"
        Me.DesignOfConcreteJoistToolStripMenuItemEn2.Size = New System.Drawing.Size(266, 30)
        Me.DesignOfConcreteJoistToolStripMenuItemEn2.Text = "Joist Designer"
        '
        'OpenToolStripButtonEn
        '
        Me.OpenToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Open2BasePlateToolStripMenuItemEn, Me.Open2SteelConnectionsToolStripMenuItemEn})
        Me.OpenToolStripButtonEn.Image = CType(resources.GetObject("OpenToolStripButtonEn.Image"), System.Drawing.Image)
        Me.OpenToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButtonEn.Name = "OpenToolStripButtonEn"
        Me.OpenToolStripButtonEn.Size = New System.Drawing.Size(64, 52)
        Me.OpenToolStripButtonEn.Text = "Open  Project"
        '
        'Open2BasePlateToolStripMenuItemEn
        '
        Me.Open2BasePlateToolStripMenuItemEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open2BasePlateToolStripMenuItemEn.Image = CType(resources.GetObject("Open2BasePlateToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.Open2BasePlateToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Open2BasePlateToolStripMenuItemEn.Name = "Open2BasePlateToolStripMenuItemEn"
        Me.Open2BasePlateToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.Open2BasePlateToolStripMenuItemEn.Size = New System.Drawing.Size(276, 30)
        Me.Open2BasePlateToolStripMenuItemEn.Text = "Open Column BasePlate"
        '
        'Open2SteelConnectionsToolStripMenuItemEn
        '
        Me.Open2SteelConnectionsToolStripMenuItemEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open2SteelConnectionsToolStripMenuItemEn.Image = CType(resources.GetObject("Open2SteelConnectionsToolStripMenuItemEn.Image"), System.Drawing.Image)
        Me.Open2SteelConnectionsToolStripMenuItemEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Open2SteelConnectionsToolStripMenuItemEn.Name = "Open2SteelConnectionsToolStripMenuItemEn"
        Me.Open2SteelConnectionsToolStripMenuItemEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Open2SteelConnectionsToolStripMenuItemEn.Size = New System.Drawing.Size(276, 30)
        Me.Open2SteelConnectionsToolStripMenuItemEn.Text = "Open Steel Connections"
        '
        'SaveToolStripButtonEn
        '
        Me.SaveToolStripButtonEn.AutoSize = False
        Me.SaveToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButtonEn.Image = CType(resources.GetObject("SaveToolStripButtonEn.Image"), System.Drawing.Image)
        Me.SaveToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.White
        Me.SaveToolStripButtonEn.Name = "SaveToolStripButtonEn"
        Me.SaveToolStripButtonEn.Size = New System.Drawing.Size(52, 52)
        Me.SaveToolStripButtonEn.Text = "Save Project"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 55)
        '
        'PrintToolStripButtonEn
        '
        Me.PrintToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButtonEn.Image = CType(resources.GetObject("PrintToolStripButtonEn.Image"), System.Drawing.Image)
        Me.PrintToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButtonEn.Name = "PrintToolStripButtonEn"
        Me.PrintToolStripButtonEn.Size = New System.Drawing.Size(52, 52)
        Me.PrintToolStripButtonEn.Text = "Print"
        '
        'PrintPreviewToolStripButtonEn
        '
        Me.PrintPreviewToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButtonEn.Image = CType(resources.GetObject("PrintPreviewToolStripButtonEn.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintPreviewToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.White
        Me.PrintPreviewToolStripButtonEn.Name = "PrintPreviewToolStripButtonEn"
        Me.PrintPreviewToolStripButtonEn.Size = New System.Drawing.Size(52, 52)
        Me.PrintPreviewToolStripButtonEn.Text = "Print Preview"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 55)
        '
        'CalcToolStripButtonEn
        '
        Me.CalcToolStripButtonEn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CalcToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CalcToolStripButtonEn.Image = CType(resources.GetObject("CalcToolStripButtonEn.Image"), System.Drawing.Image)
        Me.CalcToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CalcToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CalcToolStripButtonEn.Name = "CalcToolStripButtonEn"
        Me.CalcToolStripButtonEn.Size = New System.Drawing.Size(52, 52)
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
        Me.HelpToolStripButtonEn.Size = New System.Drawing.Size(52, 52)
        Me.HelpToolStripButtonEn.Text = "Help"
        Me.HelpToolStripButtonEn.ToolTipText = "Help"
        '
        'NewBasePlateToolStripButtonEn
        '
        Me.NewBasePlateToolStripButtonEn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBasePlateToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewBasePlateToolStripButtonEn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBasePlateToolStripButtonEn.Image = CType(resources.GetObject("NewBasePlateToolStripButtonEn.Image"), System.Drawing.Image)
        Me.NewBasePlateToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewBasePlateToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewBasePlateToolStripButtonEn.Name = "NewBasePlateToolStripButtonEn"
        Me.NewBasePlateToolStripButtonEn.Size = New System.Drawing.Size(52, 52)
        Me.NewBasePlateToolStripButtonEn.Text = "New Column BasePlate"
        '
        'NewSteelConnectionToolStripButtonEn
        '
        Me.NewSteelConnectionToolStripButtonEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewSteelConnectionToolStripButtonEn.Image = CType(resources.GetObject("NewSteelConnectionToolStripButtonEn.Image"), System.Drawing.Image)
        Me.NewSteelConnectionToolStripButtonEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewSteelConnectionToolStripButtonEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewSteelConnectionToolStripButtonEn.Name = "NewSteelConnectionToolStripButtonEn"
        Me.NewSteelConnectionToolStripButtonEn.Size = New System.Drawing.Size(52, 52)
        Me.NewSteelConnectionToolStripButtonEn.Text = "New Beam Connections"
        '
        'ToolStripMyLockEn
        '
        Me.ToolStripMyLockEn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMyLockEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMyLockEn.Image = CType(resources.GetObject("ToolStripMyLockEn.Image"), System.Drawing.Image)
        Me.ToolStripMyLockEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMyLockEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMyLockEn.Name = "ToolStripMyLockEn"
        Me.ToolStripMyLockEn.Size = New System.Drawing.Size(52, 52)
        '
        'ToolStripMyInternetEn
        '
        Me.ToolStripMyInternetEn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMyInternetEn.AutoSize = False
        Me.ToolStripMyInternetEn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMyInternetEn.Image = CType(resources.GetObject("ToolStripMyInternetEn.Image"), System.Drawing.Image)
        Me.ToolStripMyInternetEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMyInternetEn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMyInternetEn.Name = "ToolStripMyInternetEn"
        Me.ToolStripMyInternetEn.Size = New System.Drawing.Size(52, 52)
        '
        'MenuStripFa
        '
        Me.MenuStripFa.AllowMerge = False
        Me.MenuStripFa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem14, Me.گزینههاToolStripMenuItem, Me.ToolStripMenuItem24, Me.ToolStripMenuItem36})
        Me.MenuStripFa.Location = New System.Drawing.Point(0, 622)
        Me.MenuStripFa.Name = "MenuStripFa"
        Me.MenuStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStripFa.Size = New System.Drawing.Size(1028, 32)
        Me.MenuStripFa.TabIndex = 9
        Me.MenuStripFa.Text = "MenuStrip"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItemFa, Me.ToolStripMenuItem6, Me.ToolStripSeparator10, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripSeparator11, Me.ToolStripMenuItem9, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripSeparator12, Me.ExitToolStripMenuItemFa})
        Me.ToolStripMenuItem4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem4.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(78, 28)
        Me.ToolStripMenuItem4.Text = "پرونده"
        '
        'NewToolStripMenuItemFa
        '
        Me.NewToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignOfColumnBasePlateToolStripMenuItemFa0, Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0, Me.DesignOfConcreteJoistToolStripMenuItemFa0})
        Me.NewToolStripMenuItemFa.Image = CType(resources.GetObject("NewToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripMenuItemFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItemFa.Name = "NewToolStripMenuItemFa"
        Me.NewToolStripMenuItemFa.Size = New System.Drawing.Size(312, 30)
        Me.NewToolStripMenuItemFa.Text = "پرونده جدید "
        '
        'DesignOfColumnBasePlateToolStripMenuItemFa0
        '
        Me.DesignOfColumnBasePlateToolStripMenuItemFa0.Image = CType(resources.GetObject("DesignOfColumnBasePlateToolStripMenuItemFa0.Image"), System.Drawing.Image)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa0.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesignOfColumnBasePlateToolStripMenuItemFa0.Name = "DesignOfColumnBasePlateToolStripMenuItemFa0"
        Me.DesignOfColumnBasePlateToolStripMenuItemFa0.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa0.Size = New System.Drawing.Size(410, 30)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa0.Text = "بازکردن فایل جدید برای طراحی صفحه ستون"
        '
        'DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0
        '
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.Image = CType(resources.GetObject("DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.Image"), System.Drawing.Image)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.Name = "DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0"
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.Size = New System.Drawing.Size(410, 30)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.Text = "بازکردن فایل جدید برای طراحی اتصال تیربه ستون"
        '
        'DesignOfConcreteJoistToolStripMenuItemFa0
        '
        Me.DesignOfConcreteJoistToolStripMenuItemFa0.Name = "DesignOfConcreteJoistToolStripMenuItemFa0"
        Me.DesignOfConcreteJoistToolStripMenuItemFa0.Size = New System.Drawing.Size(410, 30)
        Me.DesignOfConcreteJoistToolStripMenuItemFa0.Text = "طراح تیرچه"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignOfColumnBasePlateToolStripMenuItemFa1, Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1, Me.DesignOfConcreteJoistToolStripMenuItemFa1})
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem6.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(312, 30)
        Me.ToolStripMenuItem6.Text = "بازکردن پرونده ذخیره شده "
        '
        'DesignOfColumnBasePlateToolStripMenuItemFa1
        '
        Me.DesignOfColumnBasePlateToolStripMenuItemFa1.Image = CType(resources.GetObject("DesignOfColumnBasePlateToolStripMenuItemFa1.Image"), System.Drawing.Image)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesignOfColumnBasePlateToolStripMenuItemFa1.Name = "DesignOfColumnBasePlateToolStripMenuItemFa1"
        Me.DesignOfColumnBasePlateToolStripMenuItemFa1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa1.Size = New System.Drawing.Size(452, 30)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa1.Text = "بازکردن فایل ذخیره شده برای صفحه ستون"
        '
        'DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1
        '
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.Image = CType(resources.GetObject("DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.Image"), System.Drawing.Image)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.Name = "DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1"
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.Size = New System.Drawing.Size(452, 30)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.Text = "بازکردن فایل ذخیره شده برای طراحی اتصال تیربه ستون"
        '
        'DesignOfConcreteJoistToolStripMenuItemFa1
        '
        Me.DesignOfConcreteJoistToolStripMenuItemFa1.Name = "DesignOfConcreteJoistToolStripMenuItemFa1"
        Me.DesignOfConcreteJoistToolStripMenuItemFa1.Size = New System.Drawing.Size(452, 30)
        Me.DesignOfConcreteJoistToolStripMenuItemFa1.Text = "طراح تیرچه"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(309, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem7.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(312, 30)
        Me.ToolStripMenuItem7.Text = "ذخیره کردن پرونده"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(312, 30)
        Me.ToolStripMenuItem8.Text = "ذخیره کردن پرونده با نام جدید"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(309, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(312, 30)
        Me.ToolStripMenuItem9.Text = "تنظیم صفحه برای چاپ محاسبات"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem11.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(312, 30)
        Me.ToolStripMenuItem11.Text = "پیش نمایش چاپ محاسبات                   "
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem12.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(312, 30)
        Me.ToolStripMenuItem12.Text = "چاپ محاسبات"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(309, 6)
        '
        'ExitToolStripMenuItemFa
        '
        Me.ExitToolStripMenuItemFa.Image = CType(resources.GetObject("ExitToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItemFa.Name = "ExitToolStripMenuItemFa"
        Me.ExitToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItemFa.Size = New System.Drawing.Size(312, 30)
        Me.ExitToolStripMenuItemFa.Text = "خروج"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator14})
        Me.ToolStripMenuItem14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(86, 28)
        Me.ToolStripMenuItem14.Text = "ویرایش"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(57, 6)
        '
        'گزینههاToolStripMenuItem
        '
        Me.گزینههاToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.گزینههاToolStripMenuItem.Image = CType(resources.GetObject("گزینههاToolStripMenuItem.Image"), System.Drawing.Image)
        Me.گزینههاToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.گزینههاToolStripMenuItem.Name = "گزینههاToolStripMenuItem"
        Me.گزینههاToolStripMenuItem.Size = New System.Drawing.Size(90, 28)
        Me.گزینههاToolStripMenuItem.Text = "گزینه ها"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(67, 28)
        Me.ToolStripMenuItem24.Text = "ابزار"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripSeparator15, Me.AboutToolStripMenuItemFa})
        Me.ToolStripMenuItem36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem36.Image = CType(resources.GetObject("ToolStripMenuItem36.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem36.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(79, 28)
        Me.ToolStripMenuItem36.Text = "راهنما"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Image = CType(resources.GetObject("ToolStripMenuItem37.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem37.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(338, 30)
        Me.ToolStripMenuItem37.Text = "ضمائم"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Image = CType(resources.GetObject("ToolStripMenuItem38.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem38.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem38.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(338, 30)
        Me.ToolStripMenuItem38.Text = "فهرست"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Image = CType(resources.GetObject("ToolStripMenuItem39.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem39.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem39.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(338, 30)
        Me.ToolStripMenuItem39.Text = "جستجو"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(335, 6)
        '
        'AboutToolStripMenuItemFa
        '
        Me.AboutToolStripMenuItemFa.Image = CType(resources.GetObject("AboutToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItemFa.Name = "AboutToolStripMenuItemFa"
        Me.AboutToolStripMenuItemFa.Size = New System.Drawing.Size(338, 30)
        Me.AboutToolStripMenuItemFa.Text = "بیشتر بدانیم درباره  SteelConnections2010"
        '
        'MainToolStripFa
        '
        Me.MainToolStripFa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainToolStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButtonFa, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator16, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator17, Me.CalcToolStripButtonFa, Me.HelpToolStripButtonFa, Me.BasePlateToolStripButtonFa, Me.SteelConnectionToolStripButtonFa, Me.JoistToolStripButtonFa, Me.ToolStripMyLockFa, Me.ToolStripMyInternetFa})
        Me.MainToolStripFa.Location = New System.Drawing.Point(0, 567)
        Me.MainToolStripFa.Name = "MainToolStripFa"
        Me.MainToolStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MainToolStripFa.Size = New System.Drawing.Size(1028, 55)
        Me.MainToolStripFa.TabIndex = 10
        Me.MainToolStripFa.Text = "ToolStrip"
        '
        'NewToolStripButtonFa
        '
        Me.NewToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignOfColumnBasePlateToolStripMenuItemFa2, Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2, Me.DesignOfConcreteJoistToolStripMenuItemFa2})
        Me.NewToolStripButtonFa.Image = CType(resources.GetObject("NewToolStripButtonFa.Image"), System.Drawing.Image)
        Me.NewToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Lime
        Me.NewToolStripButtonFa.Name = "NewToolStripButtonFa"
        Me.NewToolStripButtonFa.Size = New System.Drawing.Size(64, 52)
        Me.NewToolStripButtonFa.Text = "پروژه جدید "
        '
        'DesignOfColumnBasePlateToolStripMenuItemFa2
        '
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2.Image = CType(resources.GetObject("DesignOfColumnBasePlateToolStripMenuItemFa2.Image"), System.Drawing.Image)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2.Name = "DesignOfColumnBasePlateToolStripMenuItemFa2"
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2.Size = New System.Drawing.Size(380, 30)
        Me.DesignOfColumnBasePlateToolStripMenuItemFa2.Text = "بازکردن فایل جدید برای طراحی صفحه ستون"
        '
        'DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2
        '
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.Image = CType(resources.GetObject("DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.Image"), System.Drawing.Image)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.Name = "DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2"
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.Size = New System.Drawing.Size(380, 30)
        Me.DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.Text = "بازکردن فایل جدید برای طراحی اتصال تیربه ستون"
        '
        'DesignOfConcreteJoistToolStripMenuItemFa2
        '
        Me.DesignOfConcreteJoistToolStripMenuItemFa2.Name = "DesignOfConcreteJoistToolStripMenuItemFa2"
        Me.DesignOfConcreteJoistToolStripMenuItemFa2.Size = New System.Drawing.Size(380, 30)
        Me.DesignOfConcreteJoistToolStripMenuItemFa2.Text = "طراح تیرچه"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Open2BasePlateToolStripMenuItemFa, Me.Open2SteelConnectionsToolStripMenuItemFa})
        Me.ToolStripButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(64, 52)
        Me.ToolStripButton2.Text = "بازکردن پروژه"
        '
        'Open2BasePlateToolStripMenuItemFa
        '
        Me.Open2BasePlateToolStripMenuItemFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open2BasePlateToolStripMenuItemFa.Image = CType(resources.GetObject("Open2BasePlateToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.Open2BasePlateToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Open2BasePlateToolStripMenuItemFa.Name = "Open2BasePlateToolStripMenuItemFa"
        Me.Open2BasePlateToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.Open2BasePlateToolStripMenuItemFa.Size = New System.Drawing.Size(452, 30)
        Me.Open2BasePlateToolStripMenuItemFa.Text = "بازکردن فایل ذخیره شده برای صفحه ستون"
        Me.Open2BasePlateToolStripMenuItemFa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Open2SteelConnectionsToolStripMenuItemFa
        '
        Me.Open2SteelConnectionsToolStripMenuItemFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Open2SteelConnectionsToolStripMenuItemFa.Image = CType(resources.GetObject("Open2SteelConnectionsToolStripMenuItemFa.Image"), System.Drawing.Image)
        Me.Open2SteelConnectionsToolStripMenuItemFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Open2SteelConnectionsToolStripMenuItemFa.Name = "Open2SteelConnectionsToolStripMenuItemFa"
        Me.Open2SteelConnectionsToolStripMenuItemFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Open2SteelConnectionsToolStripMenuItemFa.Size = New System.Drawing.Size(452, 30)
        Me.Open2SteelConnectionsToolStripMenuItemFa.Text = "بازکردن فایل ذخیره شده برای طراحی اتصال تیربه ستون"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton3.Text = "ذخیره کردن پروژه"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton4.Text = "چاپ نقشه کارگاهی"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton5.Text = "پیش نمایش چاپ نقشه کارگاهی"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 55)
        '
        'CalcToolStripButtonFa
        '
        Me.CalcToolStripButtonFa.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CalcToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CalcToolStripButtonFa.Image = CType(resources.GetObject("CalcToolStripButtonFa.Image"), System.Drawing.Image)
        Me.CalcToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CalcToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CalcToolStripButtonFa.Name = "CalcToolStripButtonFa"
        Me.CalcToolStripButtonFa.Size = New System.Drawing.Size(52, 52)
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
        Me.HelpToolStripButtonFa.Size = New System.Drawing.Size(52, 52)
        Me.HelpToolStripButtonFa.Text = "راهنما"
        Me.HelpToolStripButtonFa.ToolTipText = "راهنما"
        '
        'BasePlateToolStripButtonFa
        '
        Me.BasePlateToolStripButtonFa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BasePlateToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BasePlateToolStripButtonFa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasePlateToolStripButtonFa.Image = CType(resources.GetObject("BasePlateToolStripButtonFa.Image"), System.Drawing.Image)
        Me.BasePlateToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BasePlateToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BasePlateToolStripButtonFa.Name = "BasePlateToolStripButtonFa"
        Me.BasePlateToolStripButtonFa.Size = New System.Drawing.Size(52, 52)
        Me.BasePlateToolStripButtonFa.Text = "طراحی صفحات پای ستون"
        '
        'SteelConnectionToolStripButtonFa
        '
        Me.SteelConnectionToolStripButtonFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SteelConnectionToolStripButtonFa.Image = CType(resources.GetObject("SteelConnectionToolStripButtonFa.Image"), System.Drawing.Image)
        Me.SteelConnectionToolStripButtonFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SteelConnectionToolStripButtonFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SteelConnectionToolStripButtonFa.Name = "SteelConnectionToolStripButtonFa"
        Me.SteelConnectionToolStripButtonFa.Size = New System.Drawing.Size(52, 52)
        Me.SteelConnectionToolStripButtonFa.Text = "ToolStripButton1"
        '
        'JoistToolStripButtonFa
        '
        Me.JoistToolStripButtonFa.Name = "JoistToolStripButtonFa"
        Me.JoistToolStripButtonFa.Size = New System.Drawing.Size(70, 52)
        Me.JoistToolStripButtonFa.Text = "طراح تیرچه"
        '
        'ToolStripMyLockFa
        '
        Me.ToolStripMyLockFa.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMyLockFa.AutoSize = False
        Me.ToolStripMyLockFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMyLockFa.Image = CType(resources.GetObject("ToolStripMyLockFa.Image"), System.Drawing.Image)
        Me.ToolStripMyLockFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMyLockFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMyLockFa.Name = "ToolStripMyLockFa"
        Me.ToolStripMyLockFa.Size = New System.Drawing.Size(52, 52)
        '
        'ToolStripMyInternetFa
        '
        Me.ToolStripMyInternetFa.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMyInternetFa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMyInternetFa.Image = CType(resources.GetObject("ToolStripMyInternetFa.Image"), System.Drawing.Image)
        Me.ToolStripMyInternetFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMyInternetFa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMyInternetFa.Name = "ToolStripMyInternetFa"
        Me.ToolStripMyInternetFa.Size = New System.Drawing.Size(52, 52)
        '
        'ContextMenuStripEn
        '
        Me.ContextMenuStripEn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewBasePlateContextMenuStripEn, Me.NewSteelConnectionsContextMenuStripEn, Me.JoistContextMenuStripEn, Me.ToolStripSeparator6, Me.ExitContextMenuStripEn})
        Me.ContextMenuStripEn.Name = "ContextMenuStrip1"
        Me.ContextMenuStripEn.Size = New System.Drawing.Size(267, 100)
        '
        'NewBasePlateContextMenuStripEn
        '
        Me.NewBasePlateContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewBasePlateContextMenuStripEn.Image = CType(resources.GetObject("NewBasePlateContextMenuStripEn.Image"), System.Drawing.Image)
        Me.NewBasePlateContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewBasePlateContextMenuStripEn.ImageTransparentColor = System.Drawing.Color.Indigo
        Me.NewBasePlateContextMenuStripEn.Name = "NewBasePlateContextMenuStripEn"
        Me.NewBasePlateContextMenuStripEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.NewBasePlateContextMenuStripEn.Size = New System.Drawing.Size(266, 30)
        Me.NewBasePlateContextMenuStripEn.Text = "New Column BasePlate"
        '
        'NewSteelConnectionsContextMenuStripEn
        '
        Me.NewSteelConnectionsContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSteelConnectionsContextMenuStripEn.Image = CType(resources.GetObject("NewSteelConnectionsContextMenuStripEn.Image"), System.Drawing.Image)
        Me.NewSteelConnectionsContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewSteelConnectionsContextMenuStripEn.ImageTransparentColor = System.Drawing.Color.Indigo
        Me.NewSteelConnectionsContextMenuStripEn.Name = "NewSteelConnectionsContextMenuStripEn"
        Me.NewSteelConnectionsContextMenuStripEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.NewSteelConnectionsContextMenuStripEn.Size = New System.Drawing.Size(266, 30)
        Me.NewSteelConnectionsContextMenuStripEn.Text = "New Steel Connections"
        '
        'JoistContextMenuStripEn
        '
        Me.JoistContextMenuStripEn.Name = "JoistContextMenuStripEn"
        Me.JoistContextMenuStripEn.Size = New System.Drawing.Size(266, 30)
        Me.JoistContextMenuStripEn.Text = "Joist Designer"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(263, 6)
        '
        'ExitContextMenuStripEn
        '
        Me.ExitContextMenuStripEn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitContextMenuStripEn.Image = CType(resources.GetObject("ExitContextMenuStripEn.Image"), System.Drawing.Image)
        Me.ExitContextMenuStripEn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitContextMenuStripEn.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitContextMenuStripEn.Name = "ExitContextMenuStripEn"
        Me.ExitContextMenuStripEn.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitContextMenuStripEn.Size = New System.Drawing.Size(266, 30)
        Me.ExitContextMenuStripEn.Text = "&Exit"
        '
        'ContextMenuStripFa
        '
        Me.ContextMenuStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BasePlateContextMenuStripFa, Me.ConnectionsContextMenuStripFa, Me.JoistContextMenuStripFa, Me.ToolStripSeparator27, Me.ExitContextMenuStripFa})
        Me.ContextMenuStripFa.Name = "ContextMenuStrip1"
        Me.ContextMenuStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStripFa.Size = New System.Drawing.Size(411, 100)
        '
        'BasePlateContextMenuStripFa
        '
        Me.BasePlateContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BasePlateContextMenuStripFa.Image = CType(resources.GetObject("BasePlateContextMenuStripFa.Image"), System.Drawing.Image)
        Me.BasePlateContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BasePlateContextMenuStripFa.ImageTransparentColor = System.Drawing.Color.Indigo
        Me.BasePlateContextMenuStripFa.Name = "BasePlateContextMenuStripFa"
        Me.BasePlateContextMenuStripFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BasePlateContextMenuStripFa.Size = New System.Drawing.Size(410, 30)
        Me.BasePlateContextMenuStripFa.Text = "بازکردن فایل جدید برای طراحی صفحه ستون"
        '
        'ConnectionsContextMenuStripFa
        '
        Me.ConnectionsContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConnectionsContextMenuStripFa.Image = CType(resources.GetObject("ConnectionsContextMenuStripFa.Image"), System.Drawing.Image)
        Me.ConnectionsContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ConnectionsContextMenuStripFa.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.ConnectionsContextMenuStripFa.Name = "ConnectionsContextMenuStripFa"
        Me.ConnectionsContextMenuStripFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ConnectionsContextMenuStripFa.Size = New System.Drawing.Size(410, 30)
        Me.ConnectionsContextMenuStripFa.Text = "بازکردن فایل جدید برای طراحی اتصال تیربه ستون"
        '
        'JoistContextMenuStripFa
        '
        Me.JoistContextMenuStripFa.Name = "JoistContextMenuStripFa"
        Me.JoistContextMenuStripFa.Size = New System.Drawing.Size(410, 30)
        Me.JoistContextMenuStripFa.Text = "طراح تیرچه"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(407, 6)
        '
        'ExitContextMenuStripFa
        '
        Me.ExitContextMenuStripFa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitContextMenuStripFa.Image = CType(resources.GetObject("ExitContextMenuStripFa.Image"), System.Drawing.Image)
        Me.ExitContextMenuStripFa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitContextMenuStripFa.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitContextMenuStripFa.Name = "ExitContextMenuStripFa"
        Me.ExitContextMenuStripFa.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitContextMenuStripFa.Size = New System.Drawing.Size(410, 30)
        Me.ExitContextMenuStripFa.Text = "خروج"
        '
        'MainPictureBox
        '
        Me.MainPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPictureBox.Location = New System.Drawing.Point(0, 87)
        Me.MainPictureBox.Name = "MainPictureBox"
        Me.MainPictureBox.Size = New System.Drawing.Size(1028, 480)
        Me.MainPictureBox.TabIndex = 12
        Me.MainPictureBox.TabStop = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1028, 654)
        Me.ContextMenuStrip = Me.ContextMenuStripEn
        Me.ControlBox = False
        Me.Controls.Add(Me.MainPictureBox)
        Me.Controls.Add(Me.MainToolStripFa)
        Me.Controls.Add(Me.MenuStripFa)
        Me.Controls.Add(Me.ToolStripPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ToolStripPanel.ResumeLayout(False)
        Me.ToolStripPanel.PerformLayout()
        Me.MenuStripEn.ResumeLayout(False)
        Me.MenuStripEn.PerformLayout()
        Me.MainToolStripEn.ResumeLayout(False)
        Me.MainToolStripEn.PerformLayout()
        Me.MenuStripFa.ResumeLayout(False)
        Me.MenuStripFa.PerformLayout()
        Me.MainToolStripFa.ResumeLayout(False)
        Me.MainToolStripFa.PerformLayout()
        Me.ContextMenuStripEn.ResumeLayout(False)
        Me.ContextMenuStripFa.ResumeLayout(False)
        CType(Me.MainPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents MenuStripEn As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStripFa As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStripFa As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CalcToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents BasePlateToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStripEn As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewBasePlateContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSteelConnectionsContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JoistContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripFa As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BasePlateContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectionsContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JoistContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStripEn As System.Windows.Forms.ToolStrip
    Friend WithEvents SaveToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CalcToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewBasePlateToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents Open1BasePlateToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Open1SteelConnectionsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConcreteJoistToolStripMenuItemEn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents New1BasePlateToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents New1SteelConnectionsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConcreteJoistToolStripMenuItemEn0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripButtonEn As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents New2BasePlateToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents New2SteelStructuresToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConcreteJoistToolStripMenuItemEn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfColumnBasePlateToolStripMenuItemFa0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConcreteJoistToolStripMenuItemFa0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfColumnBasePlateToolStripMenuItemFa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConcreteJoistToolStripMenuItemFa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripButtonFa As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DesignOfColumnBasePlateToolStripMenuItemFa2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignOfConcreteJoistToolStripMenuItemFa2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NewSteelConnectionToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents SteelConnectionToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents JoistToolStripButtonFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripButtonEn As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents Open2BasePlateToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Open2SteelConnectionsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزینههاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents Open2BasePlateToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Open2SteelConnectionsToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMyInternetEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMyLockEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMyLockFa As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMyInternetFa As System.Windows.Forms.ToolStripButton

End Class

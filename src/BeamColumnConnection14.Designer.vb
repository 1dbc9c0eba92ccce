Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BeamColumnConnection14))
        Me.MenuStripEn = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupCalToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCalPreviewToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCalToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupDrawToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDrawPreviewToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDrawToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ScaleDrawingToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale1En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale2En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale3En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale4En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale5En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale6En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale8En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale10En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale15En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale20En = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale25En = New System.Windows.Forms.ToolStripMenuItem
        Me.DesignCodeToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.AISCToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IRANToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.LRFDToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MainToolStripEn = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintDrawingToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButtonEn1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintCalculationToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButtonEn2 = New System.Windows.Forms.ToolStripButton
        Me.CalcToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButtonEn = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnToolStripSplitButtonEn = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBColumnToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.IPE2ColumnToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE3ColumnToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxColumnToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IColumnToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.PlusIColumnToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectuionPictureBox = New System.Windows.Forms.PictureBox
        Me.Draw12 = New System.Windows.Forms.PictureBox
        Me.Draw13 = New System.Windows.Forms.PictureBox
        Me.Draw23 = New System.Windows.Forms.PictureBox
        Me.InsertConnectionData1 = New System.Windows.Forms.TabControl
        Me.TabPageG1 = New System.Windows.Forms.TabPage
        Me.GroupBox500 = New System.Windows.Forms.GroupBox
        Me.V33_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.V22_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.M33_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.M22_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.P_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.PointLoad = New System.Windows.Forms.Label
        Me.Moment22 = New System.Windows.Forms.Label
        Me.Moment33 = New System.Windows.Forms.Label
        Me.Shear3 = New System.Windows.Forms.Label
        Me.Shear2 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Loading = New System.Windows.Forms.PictureBox
        Me.TabPageA1 = New System.Windows.Forms.TabPage
        Me.GroupBox200 = New System.Windows.Forms.GroupBox
        Me.tWPlateColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFPlateColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ColumnIPBComboBox = New System.Windows.Forms.ComboBox
        Me.AxisToAxis = New System.Windows.Forms.Label
        Me.DistColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ColumnIPEComboBox = New System.Windows.Forms.ComboBox
        Me.SectinNumber = New System.Windows.Forms.Label
        Me.widthWeb1 = New System.Windows.Forms.Label
        Me.widthFlange1 = New System.Windows.Forms.Label
        Me.thicknessFlange1 = New System.Windows.Forms.Label
        Me.thicknessWeb1 = New System.Windows.Forms.Label
        Me.hWPlateColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bFPlateColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox201 = New System.Windows.Forms.GroupBox
        Me.tWboxImColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tWboxIColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFboxIColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.thicknessWeb3 = New System.Windows.Forms.Label
        Me.widthWeb2 = New System.Windows.Forms.Label
        Me.thicknessWeb2 = New System.Windows.Forms.Label
        Me.hWboxIColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.widthFlange2 = New System.Windows.Forms.Label
        Me.thicknessFlange2 = New System.Windows.Forms.Label
        Me.bFboxIColumnNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ColumnSection23 = New System.Windows.Forms.PictureBox
        Me.TabPageF1 = New System.Windows.Forms.TabPage
        Me.GroupBox401 = New System.Windows.Forms.GroupBox
        Me.b1TopBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1TopBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.mStiffenerThickness = New System.Windows.Forms.Label
        Me.mStiffenerHeight = New System.Windows.Forms.Label
        Me.mStiffenerWidth = New System.Windows.Forms.Label
        Me.mChamferHeight = New System.Windows.Forms.Label
        Me.mChamferWidth = New System.Windows.Forms.Label
        Me.L3TopBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2TopBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2TopBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.RightConnectionTools = New System.Windows.Forms.PictureBox
        Me.TabPageH1 = New System.Windows.Forms.TabPage
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.TitelGroupBoxFa = New System.Windows.Forms.GroupBox
        Me.MapNumber = New System.Windows.Forms.Label
        Me.nDWG = New System.Windows.Forms.TextBox
        Me.MapTitel = New System.Windows.Forms.Label
        Me.Titel = New System.Windows.Forms.TextBox
        Me.Consultant = New System.Windows.Forms.Label
        Me.Consulting = New System.Windows.Forms.TextBox
        Me.ProjectTitel = New System.Windows.Forms.Label
        Me.Project = New System.Windows.Forms.TextBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.RightBeam1ToolStripSplitButtonEn = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam1ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam1ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam1ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam1ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam1ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.TabPageC1 = New System.Windows.Forms.TabPage
        Me.GroupBox300 = New System.Windows.Forms.GroupBox
        Me.tWPlateBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFPlateBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPBBeam1ComboBox = New System.Windows.Forms.ComboBox
        Me.AxisToAxisBeam = New System.Windows.Forms.Label
        Me.DistBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPEBeam1ComboBox = New System.Windows.Forms.ComboBox
        Me.SectinNumberBeam = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.hWPlateBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bFPlateBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox301 = New System.Windows.Forms.GroupBox
        Me.tWboxImBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tWboxIBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFboxIBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.hWboxIBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.bFboxIBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Beam1Section23 = New System.Windows.Forms.PictureBox
        Me.Zoom2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Zoom13NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Zoom12NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Zoom23NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ToolStrip200 = New System.Windows.Forms.ToolStrip
        Me.IPBColumnToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.IPE2ColumnToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IPE3ColumnToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.BOXColumnToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IColumnToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.PlusIColumnToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.Zoom3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox302 = New System.Windows.Forms.GroupBox
        Me.GapXBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.t1TopBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Zoom4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox402 = New System.Windows.Forms.GroupBox
        Me.n1Sbeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1Sbeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2Sbeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.t1Sbeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h2Sbeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1Sbeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ToolStrip400 = New System.Windows.Forms.ToolStrip
        Me.Plate2Beam1ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate1Beam1ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.Plate3Beam1ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GroupBox403 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.b1pBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1pBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.h1pBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.PrintCalculationPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintCalculation = New System.Drawing.Printing.PrintDocument
        Me.CalculationPageSetupDialog = New System.Windows.Forms.PageSetupDialog
        Me.DrawingPageSetupDialog = New System.Windows.Forms.PageSetupDialog
        Me.PrintDraw = New System.Drawing.Printing.PrintDocument
        Me.PrintCalculationDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDrawingDialog = New System.Windows.Forms.PrintDialog
        Me.Zoom5NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.NewToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItemFa1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupCalToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCalPreviewToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCalToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupDrawToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDrawPreviewToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDrawToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypeToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypeIPBToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnType2IPEToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnType3IPEToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderIToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.BeamTypeToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ScaleDrawingToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale1Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale2Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale3Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale4Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale5Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale6Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale8Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale10Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale15Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale20Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemScale25Fa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemGridLineFa = New System.Windows.Forms.ToolStripMenuItem
        Me.DesignCodeToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.AISCToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IRANToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.LRFDToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStripFa = New System.Windows.Forms.MenuStrip
        Me.NewToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintDrawingToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButtonFa1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintCalculationToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButtonFa2 = New System.Windows.Forms.ToolStripButton
        Me.CalcToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButtonFa = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.LeftBeam2ToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam2ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam2ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam2ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam2ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam2ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBColumnToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.IPE2ColumnToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE3ColumnToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxColumnToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IColumnToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PlusIColumnToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MainToolStripFa = New System.Windows.Forms.ToolStrip
        Me.ToolStrip300 = New System.Windows.Forms.ToolStrip
        Me.IPBBeam1ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam1ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IPE2Beam1ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam1ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IBeam1ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.LeftBeam2ToolStripSplitButtonEn = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam2ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam2ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam2ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam2ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam2ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.TabPageB1 = New System.Windows.Forms.TabPage
        Me.TabPageD1 = New System.Windows.Forms.TabPage
        Me.TabPageE1 = New System.Windows.Forms.TabPage
        Me.GroupBox320 = New System.Windows.Forms.GroupBox
        Me.tWPlateBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFPlateBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPBBeam2ComboBox = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.DistBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPEBeam2ComboBox = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.hWPlateBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bFPlateBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox322 = New System.Windows.Forms.GroupBox
        Me.GapXBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox321 = New System.Windows.Forms.GroupBox
        Me.tWboxImBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tWboxIBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFboxIBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.hWboxIBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.bFboxIBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Beam2Section23 = New System.Windows.Forms.PictureBox
        Me.ToolStrip320 = New System.Windows.Forms.ToolStrip
        Me.IPBBeam2ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam2ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IPE2Beam2ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam2ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IBeam2ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.GroupBox340 = New System.Windows.Forms.GroupBox
        Me.tWPlateBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFPlateBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPBBeam3ComboBox = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.DistBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPEBeam3ComboBox = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.hWPlateBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bFPlateBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox342 = New System.Windows.Forms.GroupBox
        Me.GapXBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.GroupBox341 = New System.Windows.Forms.GroupBox
        Me.tWboxImBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tWboxIBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFboxIBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.hWboxIBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.bFboxIBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Beam3Section23 = New System.Windows.Forms.PictureBox
        Me.GroupBox360 = New System.Windows.Forms.GroupBox
        Me.tWPlateBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFPlateBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPBBeam4ComboBox = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.DistBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.IPEBeam4ComboBox = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.hWPlateBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bFPlateBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox362 = New System.Windows.Forms.GroupBox
        Me.GapXBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox361 = New System.Windows.Forms.GroupBox
        Me.tWboxImBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tWboxIBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFboxIBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.hWboxIBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.bFboxIBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Beam4Section23 = New System.Windows.Forms.PictureBox
        Me.ToolStrip340 = New System.Windows.Forms.ToolStrip
        Me.IPBBeam3ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam3ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IPE2Beam3ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam3ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IBeam3ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip360 = New System.Windows.Forms.ToolStrip
        Me.IPBBeam4ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam4ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IPE2Beam4ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam4ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.IBeam4ToolStripButton2En = New System.Windows.Forms.ToolStripButton
        Me.InsertConnectionData2 = New System.Windows.Forms.TabControl
        Me.TabPageB2 = New System.Windows.Forms.TabPage
        Me.TabPageA2 = New System.Windows.Forms.TabPage
        Me.TabPageC2 = New System.Windows.Forms.TabPage
        Me.TabPageD2 = New System.Windows.Forms.TabPage
        Me.ToolStrip500 = New System.Windows.Forms.ToolStrip
        Me.Plate1Beam2ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate3Beam2ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate2Beam2ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Zoom9NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox502 = New System.Windows.Forms.GroupBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.n1Sbeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1Sbeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2Sbeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.t1Sbeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h2Sbeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1Sbeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox503 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.b1pBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1pBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.h1pBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox501 = New System.Windows.Forms.GroupBox
        Me.t1TopBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1TopBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1TopBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.L3TopBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2TopBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2TopBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.LeftConnectionTools = New System.Windows.Forms.PictureBox
        Me.TopBeam3ToolStripSplitButtonEn = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam3ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam3ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam3ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam3ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam3ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomBeam4ToolStripSplitButtonEn = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam4ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam4ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam4ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam4ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam4ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip600 = New System.Windows.Forms.ToolStrip
        Me.Plate1Beam3ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate3Beam3ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate2Beam3ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Zoom10NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox602 = New System.Windows.Forms.GroupBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.n1Sbeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1Sbeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2Sbeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.t1Sbeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h2Sbeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1Sbeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox603 = New System.Windows.Forms.GroupBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.b1pBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1pBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.h1pBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox601 = New System.Windows.Forms.GroupBox
        Me.t1TopBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1TopBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1TopBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.L3TopBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2TopBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2TopBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TopConnectionTools = New System.Windows.Forms.PictureBox
        Me.ToolStrip700 = New System.Windows.Forms.ToolStrip
        Me.Plate1Beam4ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate3Beam4ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate2Beam4ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Zoom11NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox702 = New System.Windows.Forms.GroupBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.n1Sbeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1Sbeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2Sbeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.t1Sbeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h2Sbeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1Sbeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox703 = New System.Windows.Forms.GroupBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.b1pBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1pBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.h1pBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox701 = New System.Windows.Forms.GroupBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.t1TopBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1TopBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1TopBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.L3TopBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2TopBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2TopBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.BottomConnectionTools = New System.Windows.Forms.PictureBox
        Me.Zoom6NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Zoom7NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Zoom8NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.InsertConnectionData3 = New System.Windows.Forms.TabControl
        Me.Option1 = New System.Windows.Forms.TabPage
        Me.miniToolStrip = New System.Windows.Forms.ToolStrip
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Rotate13NumericUpDown180 = New System.Windows.Forms.NumericUpDown
        Me.Rotate12NumericUpDown180 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox504 = New System.Windows.Forms.GroupBox
        Me.t1SCBottomBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBottomBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label108 = New System.Windows.Forms.Label
        Me.bSCBottomBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBottomBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBottomBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.h1SCBottomBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Plate4Beam2ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate4Beam1ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate4Beam3ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate4Beam4ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GroupBox404 = New System.Windows.Forms.GroupBox
        Me.t1SCBottomBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBottomBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label109 = New System.Windows.Forms.Label
        Me.bSCBottomBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBottomBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBottomBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.h1SCBottomBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox604 = New System.Windows.Forms.GroupBox
        Me.t1SCBottomBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBottomBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label123 = New System.Windows.Forms.Label
        Me.bSCBottomBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBottomBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBottomBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.h1SCBottomBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox704 = New System.Windows.Forms.GroupBox
        Me.t1SCBottomBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBottomBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label116 = New System.Windows.Forms.Label
        Me.bSCBottomBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCTopBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBottomBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBottomBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.h1SCBottomBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBottomBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.PrintDrawPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.MenuItemGridLineEn = New System.Windows.Forms.ToolStripMenuItem
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.t1BottomBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1BottomBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1BottomBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L3BottomBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2BottomBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2BottomBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1BottomBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1BottomBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1BottomBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L3BottomBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2BottomBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2BottomBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.t1BottomBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1BottomBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1BottomBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L3BottomBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2BottomBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2BottomBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.t1BottomBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1BottomBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L1BottomBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L3BottomBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.L2BottomBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2BottomBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Plate0Beam2ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate0Beam1ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate0Beam3ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate0Beam4ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.LevelYBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.LevelYBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label161 = New System.Windows.Forms.Label
        Me.LevelYBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label162 = New System.Windows.Forms.Label
        Me.LevelYBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.AngleTopLeftBeam2Button = New System.Windows.Forms.ToolStripButton
        Me.AngleBottomLeftBeam2Button = New System.Windows.Forms.ToolStripButton
        Me.AngleTopRightBeam1Button = New System.Windows.Forms.ToolStripButton
        Me.AngleBottomRightBeam1Button = New System.Windows.Forms.ToolStripButton
        Me.AngleTopRightBeam3Button = New System.Windows.Forms.ToolStripButton
        Me.AngleBottomRightBeam3Button = New System.Windows.Forms.ToolStripButton
        Me.AngleTopLeftBeam4Button = New System.Windows.Forms.ToolStripButton
        Me.AngleBottomLeftBeam4Button = New System.Windows.Forms.ToolStripButton
        Me.GroupBox405 = New System.Windows.Forms.GroupBox
        Me.AngleTopBeam1ComboBox = New System.Windows.Forms.ComboBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.AngleLengthTopBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label171 = New System.Windows.Forms.Label
        Me.GroupBox406 = New System.Windows.Forms.GroupBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.AngleBottomBeam1ComboBox = New System.Windows.Forms.ComboBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.AngleLengthBottomBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox505 = New System.Windows.Forms.GroupBox
        Me.Label168 = New System.Windows.Forms.Label
        Me.AngleTopBeam2ComboBox = New System.Windows.Forms.ComboBox
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.AngleLengthTopBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox506 = New System.Windows.Forms.GroupBox
        Me.Label173 = New System.Windows.Forms.Label
        Me.AngleBottomBeam2ComboBox = New System.Windows.Forms.ComboBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.AngleLengthBottomBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox605 = New System.Windows.Forms.GroupBox
        Me.Label179 = New System.Windows.Forms.Label
        Me.AngleTopBeam3ComboBox = New System.Windows.Forms.ComboBox
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.AngleLengthTopBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox606 = New System.Windows.Forms.GroupBox
        Me.Label182 = New System.Windows.Forms.Label
        Me.AngleBottomBeam3ComboBox = New System.Windows.Forms.ComboBox
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.AngleLengthBottomBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox706 = New System.Windows.Forms.GroupBox
        Me.Label185 = New System.Windows.Forms.Label
        Me.AngleBottomBeam4ComboBox = New System.Windows.Forms.ComboBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.AngleLengthBottomBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox705 = New System.Windows.Forms.GroupBox
        Me.Label188 = New System.Windows.Forms.Label
        Me.AngleTopBeam4ComboBox = New System.Windows.Forms.ComboBox
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.AngleLengthTopBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Plate5Beam2ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate5Beam1ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate5Beam3ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate5Beam4ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GroupBox407 = New System.Windows.Forms.GroupBox
        Me.Label191 = New System.Windows.Forms.Label
        Me.bSCTopBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCTopBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCTopBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.h1SCTopBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox507 = New System.Windows.Forms.GroupBox
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.bSCTopBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCTopBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCTopBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.h1SCTopBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox607 = New System.Windows.Forms.GroupBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.bSCTopBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCTopBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCTopBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.h1SCTopBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox707 = New System.Windows.Forms.GroupBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.bSCTopBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCTopBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCTopBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.h1SCTopBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCTopBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ColumnTypeToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypeIPBToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnType2IPEToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnType3IPEToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnTypePlateGirderBoxToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderIToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.BeamTypeToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftBeam2ToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.RightBeam1ToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.TopBeam3ToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomBeam4ToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.AngleWebBeam2Button = New System.Windows.Forms.ToolStripButton
        Me.AngleWebBeam1Button = New System.Windows.Forms.ToolStripButton
        Me.AngleWebBeam3Button = New System.Windows.Forms.ToolStripButton
        Me.AngleWebBeam4Button = New System.Windows.Forms.ToolStripButton
        Me.GroupBox408 = New System.Windows.Forms.GroupBox
        Me.Label221 = New System.Windows.Forms.Label
        Me.AngleWebBeam1ComboBox = New System.Windows.Forms.ComboBox
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.AngleWebLengthBeam1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox508 = New System.Windows.Forms.GroupBox
        Me.Label224 = New System.Windows.Forms.Label
        Me.AngleWebBeam2ComboBox = New System.Windows.Forms.ComboBox
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.AngleWebLengthBeam2NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox608 = New System.Windows.Forms.GroupBox
        Me.Label230 = New System.Windows.Forms.Label
        Me.AngleWebBeam3ComboBox = New System.Windows.Forms.ComboBox
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.AngleWebLengthBeam3NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox708 = New System.Windows.Forms.GroupBox
        Me.Label227 = New System.Windows.Forms.Label
        Me.AngleWebBeam4ComboBox = New System.Windows.Forms.ComboBox
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.AngleWebLengthBeam4NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Plate6Beam1ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GroupBox409 = New System.Windows.Forms.GroupBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.t1SCBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label235 = New System.Windows.Forms.Label
        Me.bSCBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBeam1RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label236 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.h1SCBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam1LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox509 = New System.Windows.Forms.GroupBox
        Me.Label241 = New System.Windows.Forms.Label
        Me.t1SCBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label242 = New System.Windows.Forms.Label
        Me.bSCBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBeam2RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.h1SCBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam2LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Plate6Beam2ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate6Beam3ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Plate6Beam4ToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GroupBox609 = New System.Windows.Forms.GroupBox
        Me.Label248 = New System.Windows.Forms.Label
        Me.t1SCBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label249 = New System.Windows.Forms.Label
        Me.bSCBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBeam3RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.h1SCBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam3LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox709 = New System.Windows.Forms.GroupBox
        Me.Label255 = New System.Windows.Forms.Label
        Me.t1SCBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.t1SCBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label256 = New System.Windows.Forms.Label
        Me.bSCBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h1SCBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bSCBeam4RightNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.h1SCBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1SCBeam4LeftNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Option2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Plate6Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate6Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate6Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Label233 = New System.Windows.Forms.Label
        Me.Plate6Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleWebBeam4CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleWebBeam3CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleWebBeam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Label220 = New System.Windows.Forms.Label
        Me.AngleWebBeam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate4Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate4Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate4Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate4Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleTopLeftBeam4CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleBottomLeftBeam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate5Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate3Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate2Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate0Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate1Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleTopRightBeam3CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleBottomRightBeam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate5Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate3Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate2Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate0Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate1Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleTopLeftBeam2CheckBox = New System.Windows.Forms.CheckBox
        Me.AngleBottomLeftBeam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate5Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate3Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate2Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate0Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate1Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.AngleTopRightBeam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.AngleBottomRightBeam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.Plate5Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Plate3Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate2Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate0Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Plate1Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BottomBeam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.TopBeam3CheckBox = New System.Windows.Forms.CheckBox
        Me.RightBeam1CheckBox = New System.Windows.Forms.CheckBox
        Me.LeftBeam2CheckBox = New System.Windows.Forms.CheckBox
        Me.Beam4CheckBox = New System.Windows.Forms.CheckBox
        Me.Beam3CheckBox = New System.Windows.Forms.CheckBox
        Me.Beam1CheckBox = New System.Windows.Forms.CheckBox
        Me.Label262 = New System.Windows.Forms.Label
        Me.Beam2CheckBox = New System.Windows.Forms.CheckBox
        Me.RightBeam1CheckBox1 = New System.Windows.Forms.CheckBox
        Me.LeftBeam2CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TopBeam3CheckBox1 = New System.Windows.Forms.CheckBox
        Me.BottomBeam4CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Rotate23NumericUpDown180 = New System.Windows.Forms.NumericUpDown
        Me.ColumnCheckBox = New System.Windows.Forms.CheckBox
        Me.Label263 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.CancelButton1 = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.BottomBeam4ToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam4ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam4ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam4ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam4ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam4ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.TopBeam3ToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam3ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam3ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam3ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam3ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam3ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.RightBeam1ToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBBeam1ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEBeam1ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2Beam1ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxBeam1ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IBeam1ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ويرايشToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.RightBeam1ToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftBeam2ToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomBeam4ToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.TopBeam3ToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.K1 = New System.Windows.Forms.NumericUpDown
        Me.K2 = New System.Windows.Forms.NumericUpDown
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label264 = New System.Windows.Forms.Label
        Me.MenuStripEn.SuspendLayout()
        Me.MainToolStripEn.SuspendLayout()
        Me.InsertConnectionData1.SuspendLayout()
        Me.TabPageG1.SuspendLayout()
        Me.GroupBox500.SuspendLayout()
        Me.TabPageA1.SuspendLayout()
        Me.GroupBox200.SuspendLayout()
        Me.GroupBox201.SuspendLayout()
        Me.TabPageF1.SuspendLayout()
        Me.GroupBox401.SuspendLayout()
        Me.TabPageH1.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.TitelGroupBoxFa.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.TabPageC1.SuspendLayout()
        Me.GroupBox300.SuspendLayout()
        Me.GroupBox301.SuspendLayout()
        Me.ToolStrip200.SuspendLayout()
        Me.GroupBox302.SuspendLayout()
        Me.GroupBox402.SuspendLayout()
        Me.ToolStrip400.SuspendLayout()
        Me.GroupBox403.SuspendLayout()
        Me.MenuStripFa.SuspendLayout()
        Me.MainToolStripFa.SuspendLayout()
        Me.ToolStrip300.SuspendLayout()
        Me.TabPageB1.SuspendLayout()
        Me.TabPageD1.SuspendLayout()
        Me.TabPageE1.SuspendLayout()
        Me.GroupBox320.SuspendLayout()
        Me.GroupBox322.SuspendLayout()
        Me.GroupBox321.SuspendLayout()
        Me.ToolStrip320.SuspendLayout()
        Me.GroupBox340.SuspendLayout()
        Me.GroupBox342.SuspendLayout()
        Me.GroupBox341.SuspendLayout()
        Me.GroupBox360.SuspendLayout()
        Me.GroupBox362.SuspendLayout()
        Me.GroupBox361.SuspendLayout()
        Me.ToolStrip340.SuspendLayout()
        Me.ToolStrip360.SuspendLayout()
        Me.InsertConnectionData2.SuspendLayout()
        Me.TabPageB2.SuspendLayout()
        Me.TabPageA2.SuspendLayout()
        Me.TabPageC2.SuspendLayout()
        Me.TabPageD2.SuspendLayout()
        Me.ToolStrip500.SuspendLayout()
        Me.GroupBox502.SuspendLayout()
        Me.GroupBox503.SuspendLayout()
        Me.GroupBox501.SuspendLayout()
        Me.ToolStrip600.SuspendLayout()
        Me.GroupBox602.SuspendLayout()
        Me.GroupBox603.SuspendLayout()
        Me.GroupBox601.SuspendLayout()
        Me.ToolStrip700.SuspendLayout()
        Me.GroupBox702.SuspendLayout()
        Me.GroupBox703.SuspendLayout()
        Me.GroupBox701.SuspendLayout()
        Me.InsertConnectionData3.SuspendLayout()
        Me.Option1.SuspendLayout()
        Me.miniToolStrip.SuspendLayout()
        Me.GroupBox504.SuspendLayout()
        Me.GroupBox404.SuspendLayout()
        Me.GroupBox604.SuspendLayout()
        Me.GroupBox704.SuspendLayout()
        Me.GroupBox405.SuspendLayout()
        Me.GroupBox406.SuspendLayout()
        Me.GroupBox505.SuspendLayout()
        Me.GroupBox506.SuspendLayout()
        Me.GroupBox605.SuspendLayout()
        Me.GroupBox606.SuspendLayout()
        Me.GroupBox706.SuspendLayout()
        Me.GroupBox705.SuspendLayout()
        Me.GroupBox407.SuspendLayout()
        Me.GroupBox507.SuspendLayout()
        Me.GroupBox607.SuspendLayout()
        Me.GroupBox707.SuspendLayout()
        Me.GroupBox408.SuspendLayout()
        Me.GroupBox508.SuspendLayout()
        Me.GroupBox608.SuspendLayout()
        Me.GroupBox708.SuspendLayout()
        Me.GroupBox409.SuspendLayout()
        Me.GroupBox509.SuspendLayout()
        Me.GroupBox609.SuspendLayout()
        Me.GroupBox709.SuspendLayout()
        Me.Option2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStripEn
        '
        Me.MenuStripEn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditToolStripMenuItem, Me.OptionToolStripMenuItemEn, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStripEn.AllowMerge = False
        Me.MenuStripEn.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripEn.Name = "MenuStripEn"
        Me.MenuStripEn.Size = New System.Drawing.Size(1028, 24)
        Me.MenuStripEn.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItemEn, Me.OpenToolStripMenuItemEn, Me.ToolStripSeparator3, Me.SaveToolStripMenuItemEn, Me.SaveAsToolStripMenuItemEn, Me.ExportToolStripMenuItemEn, Me.ToolStripSeparator6, Me.PageSetupCalToolStripMenuItemEn, Me.PrintCalPreviewToolStripMenuItemEn, Me.PrintCalToolStripMenuItemEn, Me.ToolStripSeparator4, Me.PageSetupDrawToolStripMenuItemEn, Me.PrintDrawPreviewToolStripMenuItemEn, Me.PrintDrawToolStripMenuItemEn, Me.ToolStripSeparator5, Me.ExitToolStripMenuItemEn})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItemEn
        '
        Me.NewToolStripMenuItemEn.Name = "NewToolStripMenuItemEn"
        Me.NewToolStripMenuItemEn.Text = "New"
        '
        'OpenToolStripMenuItemEn
        '
        Me.OpenToolStripMenuItemEn.Name = "OpenToolStripMenuItemEn"
        Me.OpenToolStripMenuItemEn.Text = "&Open"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'SaveToolStripMenuItemEn
        '
        Me.SaveToolStripMenuItemEn.Name = "SaveToolStripMenuItemEn"
        Me.SaveToolStripMenuItemEn.Text = "&Save"
        '
        'SaveAsToolStripMenuItemEn
        '
        Me.SaveAsToolStripMenuItemEn.Name = "SaveAsToolStripMenuItemEn"
        Me.SaveAsToolStripMenuItemEn.Text = "Save &As..."
        '
        'ExportToolStripMenuItemEn
        '
        Me.ExportToolStripMenuItemEn.Name = "ExportToolStripMenuItemEn"
        Me.ExportToolStripMenuItemEn.Text = "Export to AutoCad"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'PageSetupCalToolStripMenuItemEn
        '
        Me.PageSetupCalToolStripMenuItemEn.Name = "PageSetupCalToolStripMenuItemEn"
        Me.PageSetupCalToolStripMenuItemEn.Text = "Calculation Page Setup"
        '
        'PrintCalPreviewToolStripMenuItemEn
        '
        Me.PrintCalPreviewToolStripMenuItemEn.Name = "PrintCalPreviewToolStripMenuItemEn"
        Me.PrintCalPreviewToolStripMenuItemEn.Text = "Calculation Print Preview "
        '
        'PrintCalToolStripMenuItemEn
        '
        Me.PrintCalToolStripMenuItemEn.Name = "PrintCalToolStripMenuItemEn"
        Me.PrintCalToolStripMenuItemEn.Text = "Calculation Print"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'PageSetupDrawToolStripMenuItemEn
        '
        Me.PageSetupDrawToolStripMenuItemEn.Name = "PageSetupDrawToolStripMenuItemEn"
        Me.PageSetupDrawToolStripMenuItemEn.Text = "Draw Page Setup"
        '
        'PrintDrawPreviewToolStripMenuItemEn
        '
        Me.PrintDrawPreviewToolStripMenuItemEn.Name = "PrintDrawPreviewToolStripMenuItemEn"
        Me.PrintDrawPreviewToolStripMenuItemEn.Text = "Draw Print Preview"
        '
        'PrintDrawToolStripMenuItemEn
        '
        Me.PrintDrawToolStripMenuItemEn.Name = "PrintDrawToolStripMenuItemEn"
        Me.PrintDrawToolStripMenuItemEn.Text = "Draw Print"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ExitToolStripMenuItemEn
        '
        Me.ExitToolStripMenuItemEn.Name = "ExitToolStripMenuItemEn"
        Me.ExitToolStripMenuItemEn.Text = "&Exit"
        '
        'OptionToolStripMenuItemEn
        '
        Me.OptionToolStripMenuItemEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnTypeToolStripMenuItemEn, Me.BeamTypeToolStripMenuItemEn, Me.ToolStripMenuItem3, Me.ScaleDrawingToolStripMenuItemEn, Me.MenuItemGridLineEn, Me.DesignCodeToolStripMenuItemEn})
        Me.OptionToolStripMenuItemEn.Name = "OptionToolStripMenuItemEn"
        Me.OptionToolStripMenuItemEn.Text = "Options"
        '
        'ScaleDrawingToolStripMenuItemEn
        '
        Me.ScaleDrawingToolStripMenuItemEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemScale1En, Me.MenuItemScale2En, Me.MenuItemScale3En, Me.MenuItemScale4En, Me.MenuItemScale5En, Me.MenuItemScale6En, Me.MenuItemScale8En, Me.MenuItemScale10En, Me.MenuItemScale15En, Me.MenuItemScale20En, Me.MenuItemScale25En})
        Me.ScaleDrawingToolStripMenuItemEn.Name = "ScaleDrawingToolStripMenuItemEn"
        Me.ScaleDrawingToolStripMenuItemEn.Text = "&Drawing Scale"
        '
        'MenuItemScale1En
        '
        Me.MenuItemScale1En.Name = "MenuItemScale1En"
        Me.MenuItemScale1En.Text = "Drawing Scale                   1/1"
        '
        'MenuItemScale2En
        '
        Me.MenuItemScale2En.Name = "MenuItemScale2En"
        Me.MenuItemScale2En.Text = "Drawing Scale                   1/2"
        '
        'MenuItemScale3En
        '
        Me.MenuItemScale3En.Name = "MenuItemScale3En"
        Me.MenuItemScale3En.Text = "Drawing Scale                   1/3"
        '
        'MenuItemScale4En
        '
        Me.MenuItemScale4En.Name = "MenuItemScale4En"
        Me.MenuItemScale4En.Text = "Drawing Scale                   1/4"
        '
        'MenuItemScale5En
        '
        Me.MenuItemScale5En.Name = "MenuItemScale5En"
        Me.MenuItemScale5En.Text = "Drawing Scale                   1/5"
        '
        'MenuItemScale6En
        '
        Me.MenuItemScale6En.Name = "MenuItemScale6En"
        Me.MenuItemScale6En.Text = "Drawing Scale                   1/6"
        '
        'MenuItemScale8En
        '
        Me.MenuItemScale8En.Name = "MenuItemScale8En"
        Me.MenuItemScale8En.Text = "Drawing Scale                   1/8"
        '
        'MenuItemScale10En
        '
        Me.MenuItemScale10En.Name = "MenuItemScale10En"
        Me.MenuItemScale10En.Text = "Drawing Scale                   1/10"
        '
        'MenuItemScale15En
        '
        Me.MenuItemScale15En.Name = "MenuItemScale15En"
        Me.MenuItemScale15En.Text = "Drawing Scale                   1/15"
        '
        'MenuItemScale20En
        '
        Me.MenuItemScale20En.Name = "MenuItemScale20En"
        Me.MenuItemScale20En.Text = "Drawing Scale                   1/20"
        '
        'MenuItemScale25En
        '
        Me.MenuItemScale25En.Name = "MenuItemScale25En"
        Me.MenuItemScale25En.Text = "Drawing Scale                   1/25"
        '
        'DesignCodeToolStripMenuItemEn
        '
        Me.DesignCodeToolStripMenuItemEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AISCToolStripMenuItemEn, Me.IRANToolStripMenuItemEn, Me.LRFDToolStripMenuItemEn})
        Me.DesignCodeToolStripMenuItemEn.Name = "DesignCodeToolStripMenuItemEn"
        Me.DesignCodeToolStripMenuItemEn.Text = "Design Code"
        '
        'AISCToolStripMenuItemEn
        '
        Me.AISCToolStripMenuItemEn.Name = "AISCToolStripMenuItemEn"
        Me.AISCToolStripMenuItemEn.Text = "American Institute of Steel Construction AISC"
        '
        'IRANToolStripMenuItemEn
        '
        Me.IRANToolStripMenuItemEn.Name = "IRANToolStripMenuItemEn"
        Me.IRANToolStripMenuItemEn.Text = "IRAN Code"
        '
        'LRFDToolStripMenuItemEn
        '
        Me.LRFDToolStripMenuItemEn.Name = "LRFDToolStripMenuItemEn"
        Me.LRFDToolStripMenuItemEn.Text = "Load and Resistance Factor Design (LRFD)"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Text = "&Tools"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItemEn, Me.IndexToolStripMenuItemEn, Me.SearchToolStripMenuItemEn, Me.ToolStripSeparator8, Me.AboutToolStripMenuItemEn})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItemEn
        '
        Me.ContentsToolStripMenuItemEn.Name = "ContentsToolStripMenuItemEn"
        Me.ContentsToolStripMenuItemEn.Text = "&Contents"
        '
        'IndexToolStripMenuItemEn
        '
        Me.IndexToolStripMenuItemEn.Name = "IndexToolStripMenuItemEn"
        Me.IndexToolStripMenuItemEn.Text = "&Index"
        '
        'SearchToolStripMenuItemEn
        '
        Me.SearchToolStripMenuItemEn.Name = "SearchToolStripMenuItemEn"
        Me.SearchToolStripMenuItemEn.Text = "&Search"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'AboutToolStripMenuItemEn
        '
        Me.AboutToolStripMenuItemEn.Name = "AboutToolStripMenuItemEn"
        Me.AboutToolStripMenuItemEn.Text = "About SteelConnections2012"
        '
        'MainToolStripEn
        '
        Me.MainToolStripEn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButtonEn, Me.OpenToolStripButtonEn, Me.SaveToolStripButtonEn, Me.ToolStripSeparator1, Me.PrintDrawingToolStripButtonEn, Me.PrintPreviewToolStripButtonEn1, Me.ToolStripSeparator12, Me.PrintCalculationToolStripButtonEn, Me.PrintPreviewToolStripButtonEn2, Me.CalcToolStripButtonEn, Me.HelpToolStripButtonEn, Me.ToolStripSeparator10, Me.ColumnToolStripSplitButtonEn, Me.RightBeam1ToolStripSplitButtonEn, Me.LeftBeam2ToolStripSplitButtonEn, Me.TopBeam3ToolStripSplitButtonEn, Me.BottomBeam4ToolStripSplitButtonEn})
        Me.MainToolStripEn.Location = New System.Drawing.Point(0, 24)
        Me.MainToolStripEn.Name = "MainToolStripEn"
        Me.MainToolStripEn.Size = New System.Drawing.Size(1028, 25)
        Me.MainToolStripEn.Text = "MainToolStripEn"
        '
        'NewToolStripButtonEn
        '
        Me.NewToolStripButtonEn.Name = "NewToolStripButtonEn"
        Me.NewToolStripButtonEn.Text = "New Project"
        '
        'OpenToolStripButtonEn
        '
        Me.OpenToolStripButtonEn.Name = "OpenToolStripButtonEn"
        Me.OpenToolStripButtonEn.Text = "Open Project"
        '
        'SaveToolStripButtonEn
        '
        Me.SaveToolStripButtonEn.Name = "SaveToolStripButtonEn"
        Me.SaveToolStripButtonEn.Text = "Save Project"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'PrintDrawingToolStripButtonEn
        '
        Me.PrintDrawingToolStripButtonEn.Name = "PrintDrawingToolStripButtonEn"
        Me.PrintDrawingToolStripButtonEn.Text = "Print Drawing"
        '
        'PrintPreviewToolStripButtonEn1
        '
        Me.PrintPreviewToolStripButtonEn1.Name = "PrintPreviewToolStripButtonEn1"
        Me.PrintPreviewToolStripButtonEn1.Text = "Print Drawing Preview"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        'PrintCalculationToolStripButtonEn
        '
        Me.PrintCalculationToolStripButtonEn.Name = "PrintCalculationToolStripButtonEn"
        Me.PrintCalculationToolStripButtonEn.Text = "Print Calculation"
        '
        'PrintPreviewToolStripButtonEn2
        '
        Me.PrintPreviewToolStripButtonEn2.Name = "PrintPreviewToolStripButtonEn2"
        Me.PrintPreviewToolStripButtonEn2.Text = "Print Calculation Preview"
        '
        'CalcToolStripButtonEn
        '
        Me.CalcToolStripButtonEn.Name = "CalcToolStripButtonEn"
        Me.CalcToolStripButtonEn.Text = "Calculator"
        '
        'HelpToolStripButtonEn
        '
        Me.HelpToolStripButtonEn.Name = "HelpToolStripButtonEn"
        Me.HelpToolStripButtonEn.Text = "Help"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'ColumnToolStripSplitButtonEn
        '
        Me.ColumnToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBColumnToolStripButtonEn, Me.ToolStripMenuItem4, Me.IPE2ColumnToolStripButtonEn, Me.IPE3ColumnToolStripButtonEn, Me.ToolStripMenuItem9, Me.BoxColumnToolStripButtonEn, Me.IColumnToolStripButtonEn, Me.PlusIColumnToolStripButtonEn})
        Me.ColumnToolStripSplitButtonEn.Name = "ColumnToolStripSplitButtonEn"
        Me.ColumnToolStripSplitButtonEn.Text = "Select ColumnType"
        '
        'IPBColumnToolStripButtonEn
        '
        Me.IPBColumnToolStripButtonEn.Name = "IPBColumnToolStripButtonEn"
        Me.IPBColumnToolStripButtonEn.Text = "Column Type                    IPB"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'IPE2ColumnToolStripButtonEn
        '
        Me.IPE2ColumnToolStripButtonEn.Name = "IPE2ColumnToolStripButtonEn"
        Me.IPE2ColumnToolStripButtonEn.Text = "Column Type                  2IPE"
        '
        'IPE3ColumnToolStripButtonEn
        '
        Me.IPE3ColumnToolStripButtonEn.Name = "IPE3ColumnToolStripButtonEn"
        Me.IPE3ColumnToolStripButtonEn.Text = "Column Type                  3IPE"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        '
        'BoxColumnToolStripButtonEn
        '
        Me.BoxColumnToolStripButtonEn.Name = "BoxColumnToolStripButtonEn"
        Me.BoxColumnToolStripButtonEn.Text = "Column Type                    PlateGirder Box"
        '
        'IColumnToolStripButtonEn
        '
        Me.IColumnToolStripButtonEn.Name = "IColumnToolStripButtonEn"
        Me.IColumnToolStripButtonEn.Text = "Column Type                    PlateGirder I"
        '
        'PlusIColumnToolStripButtonEn
        '
        Me.PlusIColumnToolStripButtonEn.Name = "PlusIColumnToolStripButtonEn"
        Me.PlusIColumnToolStripButtonEn.Text = "Column Type                    PlateGirder Plus I "
        '
        'ConnectuionPictureBox
        '
        Me.ConnectuionPictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ConnectuionPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConnectuionPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.ConnectuionPictureBox.Name = "ConnectuionPictureBox"
        Me.ConnectuionPictureBox.Size = New System.Drawing.Size(1028, 655)
        '
        'Draw12
        '
        Me.Draw12.BackColor = System.Drawing.Color.AliceBlue
        Me.Draw12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Draw12.Location = New System.Drawing.Point(345, 460)
        Me.Draw12.Name = "Draw12"
        Me.Draw12.Size = New System.Drawing.Size(338, 192)
        '
        'Draw13
        '
        Me.Draw13.BackColor = System.Drawing.Color.AliceBlue
        Me.Draw13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Draw13.Location = New System.Drawing.Point(687, 460)
        Me.Draw13.Name = "Draw13"
        Me.Draw13.Size = New System.Drawing.Size(338, 192)
        '
        'Draw23
        '
        Me.Draw23.BackColor = System.Drawing.Color.AliceBlue
        Me.Draw23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Draw23.Location = New System.Drawing.Point(3, 460)
        Me.Draw23.Name = "Draw23"
        Me.Draw23.Size = New System.Drawing.Size(338, 192)
        '
        'InsertConnectionData1
        '
        Me.InsertConnectionData1.Controls.Add(Me.TabPageA1)
        Me.InsertConnectionData1.Controls.Add(Me.TabPageB1)
        Me.InsertConnectionData1.Controls.Add(Me.TabPageC1)
        Me.InsertConnectionData1.Controls.Add(Me.TabPageD1)
        Me.InsertConnectionData1.Controls.Add(Me.TabPageE1)
        Me.InsertConnectionData1.Controls.Add(Me.TabPageF1)
        Me.InsertConnectionData1.Controls.Add(Me.TabPageG1)
        Me.InsertConnectionData1.Controls.Add(Me.TabPageH1)
        Me.InsertConnectionData1.Location = New System.Drawing.Point(3, 53)
        Me.InsertConnectionData1.Name = "InsertConnectionData1"
        Me.InsertConnectionData1.SelectedIndex = 0
        Me.InsertConnectionData1.Size = New System.Drawing.Size(312, 404)
        '
        'TabPageG1
        '
        Me.TabPageG1.Controls.Add(Me.GroupBox500)
        Me.TabPageG1.Controls.Add(Me.Loading)
        Me.TabPageG1.Controls.Add(Me.Zoom5NumericUpDown)
        Me.TabPageG1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageG1.Name = "TabPageG1"
        Me.TabPageG1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageG1.Text = "Loads"
        Me.TabPageG1.UseVisualStyleBackColor = True
        '
        'GroupBox500
        '
        Me.GroupBox500.Controls.Add(Me.V33_NumericUpDown)
        Me.GroupBox500.Controls.Add(Me.V22_NumericUpDown)
        Me.GroupBox500.Controls.Add(Me.M33_NumericUpDown)
        Me.GroupBox500.Controls.Add(Me.M22_NumericUpDown)
        Me.GroupBox500.Controls.Add(Me.P_NumericUpDown)
        Me.GroupBox500.Controls.Add(Me.Label150)
        Me.GroupBox500.Controls.Add(Me.Label157)
        Me.GroupBox500.Controls.Add(Me.Label159)
        Me.GroupBox500.Controls.Add(Me.PointLoad)
        Me.GroupBox500.Controls.Add(Me.Moment22)
        Me.GroupBox500.Controls.Add(Me.Moment33)
        Me.GroupBox500.Controls.Add(Me.Shear3)
        Me.GroupBox500.Controls.Add(Me.Shear2)
        Me.GroupBox500.Controls.Add(Me.Label151)
        Me.GroupBox500.Controls.Add(Me.Label152)
        Me.GroupBox500.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox500.Name = "GroupBox500"
        Me.GroupBox500.Size = New System.Drawing.Size(290, 138)
        '
        'V33_NumericUpDown
        '
        Me.V33_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.V33_NumericUpDown.Location = New System.Drawing.Point(38, 111)
        Me.V33_NumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.V33_NumericUpDown.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.V33_NumericUpDown.Name = "V33_NumericUpDown"
        Me.V33_NumericUpDown.Size = New System.Drawing.Size(90, 22)
        '
        'V22_NumericUpDown
        '
        Me.V22_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.V22_NumericUpDown.Location = New System.Drawing.Point(38, 86)
        Me.V22_NumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.V22_NumericUpDown.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.V22_NumericUpDown.Name = "V22_NumericUpDown"
        Me.V22_NumericUpDown.Size = New System.Drawing.Size(90, 22)
        '
        'M33_NumericUpDown
        '
        Me.M33_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.M33_NumericUpDown.Location = New System.Drawing.Point(38, 61)
        Me.M33_NumericUpDown.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.M33_NumericUpDown.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        Me.M33_NumericUpDown.Name = "M33_NumericUpDown"
        Me.M33_NumericUpDown.Size = New System.Drawing.Size(110, 22)
        '
        'M22_NumericUpDown
        '
        Me.M22_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.M22_NumericUpDown.Location = New System.Drawing.Point(38, 36)
        Me.M22_NumericUpDown.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.M22_NumericUpDown.Minimum = New Decimal(New Integer() {100000000, 0, 0, -2147483648})
        Me.M22_NumericUpDown.Name = "M22_NumericUpDown"
        Me.M22_NumericUpDown.Size = New System.Drawing.Size(110, 22)
        '
        'P_NumericUpDown
        '
        Me.P_NumericUpDown.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.P_NumericUpDown.Location = New System.Drawing.Point(38, 11)
        Me.P_NumericUpDown.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.P_NumericUpDown.Name = "P_NumericUpDown"
        Me.P_NumericUpDown.Size = New System.Drawing.Size(90, 22)
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(7, 11)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(36, 20)
        Me.Label150.Text = "P  ="
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(7, 86)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(36, 20)
        Me.Label157.Text = "V2="
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(7, 111)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(36, 20)
        Me.Label159.Text = "V3="
        '
        'PointLoad
        '
        Me.PointLoad.Location = New System.Drawing.Point(133, 11)
        Me.PointLoad.Name = "PointLoad"
        Me.PointLoad.Size = New System.Drawing.Size(152, 22)
        Me.PointLoad.Text = "بارمحوری درمرکزستون"
        '
        'Moment22
        '
        Me.Moment22.Location = New System.Drawing.Point(153, 36)
        Me.Moment22.Name = "Moment22"
        Me.Moment22.Size = New System.Drawing.Size(132, 22)
        Me.Moment22.Text = "لنگرحول محور 2-2"
        '
        'Moment33
        '
        Me.Moment33.Location = New System.Drawing.Point(153, 61)
        Me.Moment33.Name = "Moment33"
        Me.Moment33.Size = New System.Drawing.Size(132, 22)
        Me.Moment33.Text = "لنگرحول محور 3-3"
        '
        'Shear3
        '
        Me.Shear3.Location = New System.Drawing.Point(133, 111)
        Me.Shear3.Name = "Shear3"
        Me.Shear3.Size = New System.Drawing.Size(152, 22)
        Me.Shear3.Text = "برش درامتداد محور 3"
        '
        'Shear2
        '
        Me.Shear2.Location = New System.Drawing.Point(133, 86)
        Me.Shear2.Name = "Shear2"
        Me.Shear2.Size = New System.Drawing.Size(152, 22)
        Me.Shear2.Text = "برش درامتداد محور 2"
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(5, 36)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(36, 20)
        Me.Label151.Text = "M2="
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(5, 61)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(36, 20)
        Me.Label152.Text = "M3="
        '
        'Loading
        '
        Me.Loading.BackColor = System.Drawing.Color.Azure
        Me.Loading.Location = New System.Drawing.Point(3, 146)
        Me.Loading.Name = "Loading"
        Me.Loading.Size = New System.Drawing.Size(200, 200)
        '
        'TabPageA1
        '
        Me.TabPageA1.Controls.Add(Me.GroupBox200)
        Me.TabPageA1.Controls.Add(Me.GroupBox201)
        Me.TabPageA1.Controls.Add(Me.ColumnSection23)
        Me.TabPageA1.Controls.Add(Me.Zoom2NumericUpDown)
        Me.TabPageA1.Controls.Add(Me.ToolStrip200)
        Me.TabPageA1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA1.Name = "TabPageA1"
        Me.TabPageA1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageA1.Text = "Column"
        Me.TabPageA1.UseVisualStyleBackColor = True
        '
        'GroupBox200
        '
        Me.GroupBox200.Controls.Add(Me.tWPlateColumnNumericUpDown)
        Me.GroupBox200.Controls.Add(Me.tFPlateColumnNumericUpDown)
        Me.GroupBox200.Controls.Add(Me.ColumnIPBComboBox)
        Me.GroupBox200.Controls.Add(Me.AxisToAxis)
        Me.GroupBox200.Controls.Add(Me.DistColumnNumericUpDown)
        Me.GroupBox200.Controls.Add(Me.ColumnIPEComboBox)
        Me.GroupBox200.Controls.Add(Me.SectinNumber)
        Me.GroupBox200.Controls.Add(Me.widthWeb1)
        Me.GroupBox200.Controls.Add(Me.widthFlange1)
        Me.GroupBox200.Controls.Add(Me.thicknessFlange1)
        Me.GroupBox200.Controls.Add(Me.thicknessWeb1)
        Me.GroupBox200.Controls.Add(Me.hWPlateColumnNumericUpDown)
        Me.GroupBox200.Controls.Add(Me.bFPlateColumnNumericUpDown)
        Me.GroupBox200.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox200.Name = "GroupBox200"
        Me.GroupBox200.Size = New System.Drawing.Size(290, 164)
        '
        'tWPlateColumnNumericUpDown
        '
        Me.tWPlateColumnNumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.tWPlateColumnNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWPlateColumnNumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWPlateColumnNumericUpDown.Name = "tWPlateColumnNumericUpDown"
        Me.tWPlateColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFPlateColumnNumericUpDown
        '
        Me.tFPlateColumnNumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.tFPlateColumnNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFPlateColumnNumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFPlateColumnNumericUpDown.Name = "tFPlateColumnNumericUpDown"
        Me.tFPlateColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'ColumnIPBComboBox
        '
        Me.ColumnIPBComboBox.Items.AddRange(New Object() {"IPB900", "IPB800", "IPB700", "IPB650", "IPB600", "IPB550", "IPB500", "IPB450", "IPB400", "IPB360", "IPB340", "IPB320", "IPB300", "IPB280", "IPB260", "IPB240", "IPB220", "IPB200", "IPB180", "IPB160", "IPB140", "IPB120", "IPB100"})
        Me.ColumnIPBComboBox.Location = New System.Drawing.Point(10, 11)
        Me.ColumnIPBComboBox.Name = "ColumnIPBComboBox"
        Me.ColumnIPBComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'AxisToAxis
        '
        Me.AxisToAxis.Location = New System.Drawing.Point(75, 38)
        Me.AxisToAxis.Name = "AxisToAxis"
        Me.AxisToAxis.Size = New System.Drawing.Size(210, 22)
        Me.AxisToAxis.Text = "فاصله محورتامحور پروفيلها"
        '
        'DistColumnNumericUpDown
        '
        Me.DistColumnNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DistColumnNumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.DistColumnNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.DistColumnNumericUpDown.Name = "DistColumnNumericUpDown"
        Me.DistColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'ColumnIPEComboBox
        '
        Me.ColumnIPEComboBox.Items.AddRange(New Object() {"IPE600", "IPE550", "IPE500", "IPE450", "IPE400", "IPE360", "IPE330", "IPE300", "IPE270", "IPE240", "IPE220", "IPE200", "IPE180", "IPE160", "IPE140", "IPE120", "IPE100", "IPE80"})
        Me.ColumnIPEComboBox.Location = New System.Drawing.Point(10, 11)
        Me.ColumnIPEComboBox.Name = "ColumnIPEComboBox"
        Me.ColumnIPEComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'SectinNumber
        '
        Me.SectinNumber.Location = New System.Drawing.Point(120, 11)
        Me.SectinNumber.Name = "SectinNumber"
        Me.SectinNumber.Size = New System.Drawing.Size(165, 24)
        Me.SectinNumber.Text = "شماره مقطع ستون"
        '
        'widthWeb1
        '
        Me.widthWeb1.Location = New System.Drawing.Point(75, 113)
        Me.widthWeb1.Name = "widthWeb1"
        Me.widthWeb1.Size = New System.Drawing.Size(210, 22)
        Me.widthWeb1.Text = "عرض ورق تقويت درجان ستون"
        '
        'widthFlange1
        '
        Me.widthFlange1.Location = New System.Drawing.Point(75, 63)
        Me.widthFlange1.Name = "widthFlange1"
        Me.widthFlange1.Size = New System.Drawing.Size(210, 22)
        Me.widthFlange1.Text = "عرض ورق تقويت در بال ستون"
        '
        'thicknessFlange1
        '
        Me.thicknessFlange1.Location = New System.Drawing.Point(75, 86)
        Me.thicknessFlange1.Name = "thicknessFlange1"
        Me.thicknessFlange1.Size = New System.Drawing.Size(210, 24)
        Me.thicknessFlange1.Text = "ضخامت ورق تقويت در بال ستون"
        '
        'thicknessWeb1
        '
        Me.thicknessWeb1.Location = New System.Drawing.Point(75, 136)
        Me.thicknessWeb1.Name = "thicknessWeb1"
        Me.thicknessWeb1.Size = New System.Drawing.Size(210, 22)
        Me.thicknessWeb1.Text = "ضخامت ورق تقويت درجان ستون"
        '
        'hWPlateColumnNumericUpDown
        '
        Me.hWPlateColumnNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWPlateColumnNumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.hWPlateColumnNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWPlateColumnNumericUpDown.Name = "hWPlateColumnNumericUpDown"
        Me.hWPlateColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'bFPlateColumnNumericUpDown
        '
        Me.bFPlateColumnNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFPlateColumnNumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.bFPlateColumnNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFPlateColumnNumericUpDown.Name = "bFPlateColumnNumericUpDown"
        Me.bFPlateColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'GroupBox201
        '
        Me.GroupBox201.Controls.Add(Me.tWboxImColumnNumericUpDown)
        Me.GroupBox201.Controls.Add(Me.tWboxIColumnNumericUpDown)
        Me.GroupBox201.Controls.Add(Me.tFboxIColumnNumericUpDown)
        Me.GroupBox201.Controls.Add(Me.thicknessWeb3)
        Me.GroupBox201.Controls.Add(Me.widthWeb2)
        Me.GroupBox201.Controls.Add(Me.thicknessWeb2)
        Me.GroupBox201.Controls.Add(Me.hWboxIColumnNumericUpDown)
        Me.GroupBox201.Controls.Add(Me.widthFlange2)
        Me.GroupBox201.Controls.Add(Me.thicknessFlange2)
        Me.GroupBox201.Controls.Add(Me.bFboxIColumnNumericUpDown)
        Me.GroupBox201.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox201.Name = "GroupBox201"
        Me.GroupBox201.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox201.Visible = False
        '
        'tWboxImColumnNumericUpDown
        '
        Me.tWboxImColumnNumericUpDown.Location = New System.Drawing.Point(10, 111)
        Me.tWboxImColumnNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxImColumnNumericUpDown.Name = "tWboxImColumnNumericUpDown"
        Me.tWboxImColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tWboxIColumnNumericUpDown
        '
        Me.tWboxIColumnNumericUpDown.Location = New System.Drawing.Point(10, 86)
        Me.tWboxIColumnNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxIColumnNumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWboxIColumnNumericUpDown.Name = "tWboxIColumnNumericUpDown"
        Me.tWboxIColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFboxIColumnNumericUpDown
        '
        Me.tFboxIColumnNumericUpDown.Location = New System.Drawing.Point(10, 36)
        Me.tFboxIColumnNumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFboxIColumnNumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFboxIColumnNumericUpDown.Name = "tFboxIColumnNumericUpDown"
        Me.tFboxIColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'thicknessWeb3
        '
        Me.thicknessWeb3.Location = New System.Drawing.Point(75, 109)
        Me.thicknessWeb3.Name = "thicknessWeb3"
        Me.thicknessWeb3.Size = New System.Drawing.Size(210, 22)
        Me.thicknessWeb3.Text = "ضخامت درجان مياني ستون"
        '
        'widthWeb2
        '
        Me.widthWeb2.Location = New System.Drawing.Point(75, 60)
        Me.widthWeb2.Name = "widthWeb2"
        Me.widthWeb2.Size = New System.Drawing.Size(210, 22)
        Me.widthWeb2.Text = "عرض در جان ستون"
        '
        'thicknessWeb2
        '
        Me.thicknessWeb2.Location = New System.Drawing.Point(75, 84)
        Me.thicknessWeb2.Name = "thicknessWeb2"
        Me.thicknessWeb2.Size = New System.Drawing.Size(210, 22)
        Me.thicknessWeb2.Text = "ضخامت درجان بيروني ستون"
        '
        'hWboxIColumnNumericUpDown
        '
        Me.hWboxIColumnNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWboxIColumnNumericUpDown.Location = New System.Drawing.Point(10, 61)
        Me.hWboxIColumnNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWboxIColumnNumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.hWboxIColumnNumericUpDown.Name = "hWboxIColumnNumericUpDown"
        Me.hWboxIColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'widthFlange2
        '
        Me.widthFlange2.Location = New System.Drawing.Point(75, 11)
        Me.widthFlange2.Name = "widthFlange2"
        Me.widthFlange2.Size = New System.Drawing.Size(210, 22)
        Me.widthFlange2.Text = "عرض ورق  در بال ستون"
        '
        'thicknessFlange2
        '
        Me.thicknessFlange2.Location = New System.Drawing.Point(75, 34)
        Me.thicknessFlange2.Name = "thicknessFlange2"
        Me.thicknessFlange2.Size = New System.Drawing.Size(210, 24)
        Me.thicknessFlange2.Text = "ضخامت ورق  در بال ستون"
        '
        'bFboxIColumnNumericUpDown
        '
        Me.bFboxIColumnNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFboxIColumnNumericUpDown.Location = New System.Drawing.Point(10, 11)
        Me.bFboxIColumnNumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFboxIColumnNumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.bFboxIColumnNumericUpDown.Name = "bFboxIColumnNumericUpDown"
        Me.bFboxIColumnNumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'ColumnSection23
        '
        Me.ColumnSection23.BackColor = System.Drawing.Color.Azure
        Me.ColumnSection23.Location = New System.Drawing.Point(3, 200)
        Me.ColumnSection23.Name = "ColumnSection23"
        Me.ColumnSection23.Size = New System.Drawing.Size(200, 150)
        '
        'TabPageF1
        '
        Me.TabPageF1.Controls.Add(Me.Zoom13NumericUpDown)
        Me.TabPageF1.Controls.Add(Me.Zoom12NumericUpDown)
        Me.TabPageF1.Controls.Add(Me.Zoom23NumericUpDown)
        Me.TabPageF1.Controls.Add(Me.Rotate13NumericUpDown180)
        Me.TabPageF1.Controls.Add(Me.Rotate12NumericUpDown180)
        Me.TabPageF1.Controls.Add(Me.Label154)
        Me.TabPageF1.Controls.Add(Me.Label155)
        Me.TabPageF1.Controls.Add(Me.Label156)
        Me.TabPageF1.Controls.Add(Me.Rotate23NumericUpDown180)
        Me.TabPageF1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageF1.Name = "TabPageF1"
        Me.TabPageF1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageF1.Text = "Views"
        Me.TabPageF1.UseVisualStyleBackColor = True
        '
        'GroupBox401
        '
        Me.GroupBox401.Controls.Add(Me.b1TopBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.L1TopBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.mStiffenerThickness)
        Me.GroupBox401.Controls.Add(Me.mStiffenerHeight)
        Me.GroupBox401.Controls.Add(Me.mStiffenerWidth)
        Me.GroupBox401.Controls.Add(Me.mChamferHeight)
        Me.GroupBox401.Controls.Add(Me.mChamferWidth)
        Me.GroupBox401.Controls.Add(Me.L3TopBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.L2TopBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.b2TopBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.t1TopBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.t1BottomBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.b1BottomBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.L1BottomBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.L3BottomBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.L2BottomBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.b2BottomBeam1NumericUpDown)
        Me.GroupBox401.Controls.Add(Me.Label132)
        Me.GroupBox401.Controls.Add(Me.Label133)
        Me.GroupBox401.Controls.Add(Me.Label142)
        Me.GroupBox401.Controls.Add(Me.Label143)
        Me.GroupBox401.Controls.Add(Me.Label144)
        Me.GroupBox401.Controls.Add(Me.Label266)
        Me.GroupBox401.Controls.Add(Me.Label267)
        Me.GroupBox401.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox401.Name = "GroupBox401"
        Me.GroupBox401.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox401.Text = "Plate 0 / Plate 1"
        '
        'Label266
        '
        Me.Label266.Location = New System.Drawing.Point(213, 118)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(75, 20)
        Me.Label266.Text = "b2 Bottom"
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(213, 143)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(75, 20)
        Me.Label267.Text = "t1 Bottom"
        '
        'b1TopBeam1NumericUpDown
        '
        Me.b1TopBeam1NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1TopBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1TopBeam1NumericUpDown.Name = "b1TopBeam1NumericUpDown"
        Me.b1TopBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1TopBeam1NumericUpDown
        '
        Me.L1TopBeam1NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.L1TopBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1TopBeam1NumericUpDown.Name = "L1TopBeam1NumericUpDown"
        Me.L1TopBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'mStiffenerThickness
        '
        Me.mStiffenerThickness.Location = New System.Drawing.Point(68, 18)
        Me.mStiffenerThickness.Name = "mStiffenerThickness"
        Me.mStiffenerThickness.Size = New System.Drawing.Size(75, 20)
        Me.mStiffenerThickness.Text = "L1 Top"
        '
        'mStiffenerHeight
        '
        Me.mStiffenerHeight.Location = New System.Drawing.Point(68, 43)
        Me.mStiffenerHeight.Name = "mStiffenerHeight"
        Me.mStiffenerHeight.Size = New System.Drawing.Size(75, 20)
        Me.mStiffenerHeight.Text = "L2 Top"
        '
        'mStiffenerWidth
        '
        Me.mStiffenerWidth.Location = New System.Drawing.Point(68, 68)
        Me.mStiffenerWidth.Name = "mStiffenerWidth"
        Me.mStiffenerWidth.Size = New System.Drawing.Size(75, 20)
        Me.mStiffenerWidth.Text = "L3 Top"
        '
        'mChamferHeight
        '
        Me.mChamferHeight.Location = New System.Drawing.Point(68, 93)
        Me.mChamferHeight.Name = "mChamferHeight"
        Me.mChamferHeight.Size = New System.Drawing.Size(75, 20)
        Me.mChamferHeight.Text = "b1 Top"
        '
        'mChamferWidth
        '
        Me.mChamferWidth.Location = New System.Drawing.Point(68, 118)
        Me.mChamferWidth.Name = "mChamferWidth"
        Me.mChamferWidth.Size = New System.Drawing.Size(75, 20)
        Me.mChamferWidth.Text = "b2 Top"
        '
        'L3TopBeam1NumericUpDown
        '
        Me.L3TopBeam1NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.L3TopBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3TopBeam1NumericUpDown.Name = "L3TopBeam1NumericUpDown"
        Me.L3TopBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2TopBeam1NumericUpDown
        '
        Me.L2TopBeam1NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.L2TopBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2TopBeam1NumericUpDown.Name = "L2TopBeam1NumericUpDown"
        Me.L2TopBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2TopBeam1NumericUpDown
        '
        Me.b2TopBeam1NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.b2TopBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2TopBeam1NumericUpDown.Name = "b2TopBeam1NumericUpDown"
        Me.b2TopBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'RightConnectionTools
        '
        Me.RightConnectionTools.BackColor = System.Drawing.Color.Azure
        Me.RightConnectionTools.Location = New System.Drawing.Point(3, 240)
        Me.RightConnectionTools.Name = "RightConnectionTools"
        Me.RightConnectionTools.Size = New System.Drawing.Size(200, 120)
        '
        'TabPageH1
        '
        Me.TabPageH1.Controls.Add(Me.GroupBox30)
        Me.TabPageH1.Controls.Add(Me.TitelGroupBoxFa)
        Me.TabPageH1.Controls.Add(Me.GroupBox29)
        Me.TabPageH1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageH1.Name = "TabPageH1"
        Me.TabPageH1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageH1.Text = "مشخصات پروژه"
        Me.TabPageH1.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Location = New System.Drawing.Point(3, 193)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(290, 60)
        '
        'TitelGroupBoxFa
        '
        Me.TitelGroupBoxFa.Controls.Add(Me.MapNumber)
        Me.TitelGroupBoxFa.Controls.Add(Me.nDWG)
        Me.TitelGroupBoxFa.Controls.Add(Me.MapTitel)
        Me.TitelGroupBoxFa.Controls.Add(Me.Titel)
        Me.TitelGroupBoxFa.Controls.Add(Me.Consultant)
        Me.TitelGroupBoxFa.Controls.Add(Me.Consulting)
        Me.TitelGroupBoxFa.Controls.Add(Me.ProjectTitel)
        Me.TitelGroupBoxFa.Controls.Add(Me.Project)
        Me.TitelGroupBoxFa.Location = New System.Drawing.Point(3, 3)
        Me.TitelGroupBoxFa.Name = "TitelGroupBoxFa"
        Me.TitelGroupBoxFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TitelGroupBoxFa.Size = New System.Drawing.Size(290, 120)
        '
        'MapNumber
        '
        Me.MapNumber.Location = New System.Drawing.Point(170, 93)
        Me.MapNumber.Name = "MapNumber"
        Me.MapNumber.Size = New System.Drawing.Size(115, 20)
        Me.MapNumber.Text = "شماره نقشه"
        '
        'nDWG
        '
        Me.nDWG.Location = New System.Drawing.Point(6, 91)
        Me.nDWG.Name = "nDWG"
        Me.nDWG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nDWG.Size = New System.Drawing.Size(160, 20)
        '
        'MapTitel
        '
        Me.MapTitel.Location = New System.Drawing.Point(170, 68)
        Me.MapTitel.Name = "MapTitel"
        Me.MapTitel.Size = New System.Drawing.Size(115, 20)
        Me.MapTitel.Text = "عنوان نقشه"
        '
        'Titel
        '
        Me.Titel.Location = New System.Drawing.Point(6, 66)
        Me.Titel.Name = "Titel"
        Me.Titel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Titel.Size = New System.Drawing.Size(160, 20)
        '
        'Consultant
        '
        Me.Consultant.Location = New System.Drawing.Point(170, 43)
        Me.Consultant.Name = "Consultant"
        Me.Consultant.Size = New System.Drawing.Size(115, 20)
        Me.Consultant.Text = "نام مشاور يا طراح پروژه"
        '
        'Consulting
        '
        Me.Consulting.Location = New System.Drawing.Point(6, 41)
        Me.Consulting.Name = "Consulting"
        Me.Consulting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Consulting.Size = New System.Drawing.Size(160, 20)
        '
        'ProjectTitel
        '
        Me.ProjectTitel.Location = New System.Drawing.Point(170, 18)
        Me.ProjectTitel.Name = "ProjectTitel"
        Me.ProjectTitel.Size = New System.Drawing.Size(115, 20)
        Me.ProjectTitel.Text = "عنوان پروژه"
        '
        'Project
        '
        Me.Project.Location = New System.Drawing.Point(6, 16)
        Me.Project.Name = "Project"
        Me.Project.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Project.Size = New System.Drawing.Size(160, 20)
        '
        'GroupBox29
        '
        Me.GroupBox29.Location = New System.Drawing.Point(3, 128)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(290, 60)
        '
        'RightBeam1ToolStripSplitButtonEn
        '
        Me.RightBeam1ToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam1ToolStripButtonEn, Me.ToolStripSeparator9, Me.IPEBeam1ToolStripButtonEn, Me.IPE2Beam1ToolStripButtonEn, Me.ToolStripSeparator13, Me.BoxBeam1ToolStripButtonEn, Me.IBeam1ToolStripButtonEn})
        Me.RightBeam1ToolStripSplitButtonEn.Name = "RightBeam1ToolStripSplitButtonEn"
        Me.RightBeam1ToolStripSplitButtonEn.Text = "Right Beam 1"
        '
        'IPBBeam1ToolStripButtonEn
        '
        Me.IPBBeam1ToolStripButtonEn.Name = "IPBBeam1ToolStripButtonEn"
        Me.IPBBeam1ToolStripButtonEn.Text = "Beam Type                    IPB"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'IPEBeam1ToolStripButtonEn
        '
        Me.IPEBeam1ToolStripButtonEn.Name = "IPEBeam1ToolStripButtonEn"
        Me.IPEBeam1ToolStripButtonEn.Text = "Beam Type                    IPE"
        '
        'IPE2Beam1ToolStripButtonEn
        '
        Me.IPE2Beam1ToolStripButtonEn.Name = "IPE2Beam1ToolStripButtonEn"
        Me.IPE2Beam1ToolStripButtonEn.Text = "Beam Type                  2IPE"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'BoxBeam1ToolStripButtonEn
        '
        Me.BoxBeam1ToolStripButtonEn.Name = "BoxBeam1ToolStripButtonEn"
        Me.BoxBeam1ToolStripButtonEn.Text = "Beam Type                    PlateGirder Box"
        '
        'IBeam1ToolStripButtonEn
        '
        Me.IBeam1ToolStripButtonEn.Name = "IBeam1ToolStripButtonEn"
        Me.IBeam1ToolStripButtonEn.Text = "Beam Type                    PlateGirder I"
        '
        'TabPageC1
        '
        Me.TabPageC1.Controls.Add(Me.GroupBox300)
        Me.TabPageC1.Controls.Add(Me.GroupBox301)
        Me.TabPageC1.Controls.Add(Me.Beam1Section23)
        Me.TabPageC1.Controls.Add(Me.Zoom3NumericUpDown)
        Me.TabPageC1.Controls.Add(Me.GroupBox302)
        Me.TabPageC1.Controls.Add(Me.ToolStrip300)
        Me.TabPageC1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageC1.Name = "TabPageC1"
        Me.TabPageC1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageC1.Text = "Right beam 1"
        Me.TabPageC1.UseVisualStyleBackColor = True
        '
        'GroupBox300
        '
        Me.GroupBox300.Controls.Add(Me.tWPlateBeam1NumericUpDown)
        Me.GroupBox300.Controls.Add(Me.tFPlateBeam1NumericUpDown)
        Me.GroupBox300.Controls.Add(Me.IPBBeam1ComboBox)
        Me.GroupBox300.Controls.Add(Me.AxisToAxisBeam)
        Me.GroupBox300.Controls.Add(Me.DistBeam1NumericUpDown)
        Me.GroupBox300.Controls.Add(Me.IPEBeam1ComboBox)
        Me.GroupBox300.Controls.Add(Me.SectinNumberBeam)
        Me.GroupBox300.Controls.Add(Me.Label9)
        Me.GroupBox300.Controls.Add(Me.Label10)
        Me.GroupBox300.Controls.Add(Me.Label11)
        Me.GroupBox300.Controls.Add(Me.Label12)
        Me.GroupBox300.Controls.Add(Me.hWPlateBeam1NumericUpDown)
        Me.GroupBox300.Controls.Add(Me.bFPlateBeam1NumericUpDown)
        Me.GroupBox300.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox300.Name = "GroupBox300"
        Me.GroupBox300.Size = New System.Drawing.Size(290, 164)
        '
        'tWPlateBeam1NumericUpDown
        '
        Me.tWPlateBeam1NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.tWPlateBeam1NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWPlateBeam1NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWPlateBeam1NumericUpDown.Name = "tWPlateBeam1NumericUpDown"
        Me.tWPlateBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFPlateBeam1NumericUpDown
        '
        Me.tFPlateBeam1NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.tFPlateBeam1NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFPlateBeam1NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFPlateBeam1NumericUpDown.Name = "tFPlateBeam1NumericUpDown"
        Me.tFPlateBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPBBeam1ComboBox
        '
        Me.IPBBeam1ComboBox.Items.AddRange(New Object() {"IPB900", "IPB800", "IPB700", "IPB650", "IPB600", "IPB550", "IPB500", "IPB450", "IPB400", "IPB360", "IPB340", "IPB320", "IPB300", "IPB280", "IPB260", "IPB240", "IPB220", "IPB200", "IPB180", "IPB160", "IPB140", "IPB120", "IPB100"})
        Me.IPBBeam1ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPBBeam1ComboBox.Name = "IPBBeam1ComboBox"
        Me.IPBBeam1ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'AxisToAxisBeam
        '
        Me.AxisToAxisBeam.Location = New System.Drawing.Point(75, 38)
        Me.AxisToAxisBeam.Name = "AxisToAxisBeam"
        Me.AxisToAxisBeam.Size = New System.Drawing.Size(210, 22)
        Me.AxisToAxisBeam.Text = "فاصله محورتامحور پروفيلها"
        '
        'DistBeam1NumericUpDown
        '
        Me.DistBeam1NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DistBeam1NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.DistBeam1NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.DistBeam1NumericUpDown.Name = "DistBeam1NumericUpDown"
        Me.DistBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPEBeam1ComboBox
        '
        Me.IPEBeam1ComboBox.Items.AddRange(New Object() {"IPE600", "IPE550", "IPE500", "IPE450", "IPE400", "IPE360", "IPE330", "IPE300", "IPE270", "IPE240", "IPE220", "IPE200", "IPE180", "IPE160", "IPE140", "IPE120", "IPE100", "IPE80"})
        Me.IPEBeam1ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPEBeam1ComboBox.Name = "IPEBeam1ComboBox"
        Me.IPEBeam1ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'SectinNumberBeam
        '
        Me.SectinNumberBeam.Location = New System.Drawing.Point(120, 11)
        Me.SectinNumberBeam.Name = "SectinNumberBeam"
        Me.SectinNumberBeam.Size = New System.Drawing.Size(165, 24)
        Me.SectinNumberBeam.Text = "شماره مقطع تیر"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(75, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(210, 22)
        Me.Label9.Text = "عرض ورق تقويت درجان تیر"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(75, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(210, 22)
        Me.Label10.Text = "عرض ورق تقويت در بال تیر"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(75, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(210, 24)
        Me.Label11.Text = "ضخامت ورق تقويت در بال تیر"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(75, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(210, 22)
        Me.Label12.Text = "ضخامت ورق تقويت درجان تیر"
        '
        'hWPlateBeam1NumericUpDown
        '
        Me.hWPlateBeam1NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWPlateBeam1NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.hWPlateBeam1NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWPlateBeam1NumericUpDown.Name = "hWPlateBeam1NumericUpDown"
        Me.hWPlateBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'bFPlateBeam1NumericUpDown
        '
        Me.bFPlateBeam1NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFPlateBeam1NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.bFPlateBeam1NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFPlateBeam1NumericUpDown.Name = "bFPlateBeam1NumericUpDown"
        Me.bFPlateBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'GroupBox301
        '
        Me.GroupBox301.Controls.Add(Me.tWboxImBeam1NumericUpDown)
        Me.GroupBox301.Controls.Add(Me.tWboxIBeam1NumericUpDown)
        Me.GroupBox301.Controls.Add(Me.tFboxIBeam1NumericUpDown)
        Me.GroupBox301.Controls.Add(Me.Label2)
        Me.GroupBox301.Controls.Add(Me.Label3)
        Me.GroupBox301.Controls.Add(Me.Label4)
        Me.GroupBox301.Controls.Add(Me.hWboxIBeam1NumericUpDown)
        Me.GroupBox301.Controls.Add(Me.Label5)
        Me.GroupBox301.Controls.Add(Me.Label6)
        Me.GroupBox301.Controls.Add(Me.bFboxIBeam1NumericUpDown)
        Me.GroupBox301.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox301.Name = "GroupBox301"
        Me.GroupBox301.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox301.Visible = False
        '
        'tWboxImBeam1NumericUpDown
        '
        Me.tWboxImBeam1NumericUpDown.Location = New System.Drawing.Point(10, 111)
        Me.tWboxImBeam1NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxImBeam1NumericUpDown.Name = "tWboxImBeam1NumericUpDown"
        Me.tWboxImBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tWboxIBeam1NumericUpDown
        '
        Me.tWboxIBeam1NumericUpDown.Location = New System.Drawing.Point(10, 86)
        Me.tWboxIBeam1NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxIBeam1NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWboxIBeam1NumericUpDown.Name = "tWboxIBeam1NumericUpDown"
        Me.tWboxIBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFboxIBeam1NumericUpDown
        '
        Me.tFboxIBeam1NumericUpDown.Location = New System.Drawing.Point(10, 36)
        Me.tFboxIBeam1NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFboxIBeam1NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFboxIBeam1NumericUpDown.Name = "tFboxIBeam1NumericUpDown"
        Me.tFboxIBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(75, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 22)
        Me.Label2.Text = "ضخامت درجان مياني تیر"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(75, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 22)
        Me.Label3.Text = "عرض در جان تیر"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(75, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 22)
        Me.Label4.Text = "ضخامت درجان بيروني تیر"
        '
        'hWboxIBeam1NumericUpDown
        '
        Me.hWboxIBeam1NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWboxIBeam1NumericUpDown.Location = New System.Drawing.Point(10, 61)
        Me.hWboxIBeam1NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWboxIBeam1NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.hWboxIBeam1NumericUpDown.Name = "hWboxIBeam1NumericUpDown"
        Me.hWboxIBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(75, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 22)
        Me.Label5.Text = "عرض ورق  در بال تیر"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(75, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(210, 24)
        Me.Label6.Text = "ضخامت ورق  در بال تیر"
        '
        'bFboxIBeam1NumericUpDown
        '
        Me.bFboxIBeam1NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFboxIBeam1NumericUpDown.Location = New System.Drawing.Point(10, 11)
        Me.bFboxIBeam1NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFboxIBeam1NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.bFboxIBeam1NumericUpDown.Name = "bFboxIBeam1NumericUpDown"
        Me.bFboxIBeam1NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Beam1Section23
        '
        Me.Beam1Section23.BackColor = System.Drawing.Color.Azure
        Me.Beam1Section23.Location = New System.Drawing.Point(3, 275)
        Me.Beam1Section23.Name = "Beam1Section23"
        Me.Beam1Section23.Size = New System.Drawing.Size(200, 95)
        '
        'Zoom2NumericUpDown
        '
        Me.Zoom2NumericUpDown.DecimalPlaces = 2
        Me.Zoom2NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom2NumericUpDown.Location = New System.Drawing.Point(210, 200)
        Me.Zoom2NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom2NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom2NumericUpDown.Name = "Zoom2NumericUpDown"
        Me.Zoom2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Zoom13NumericUpDown
        '
        Me.Zoom13NumericUpDown.DecimalPlaces = 2
        Me.Zoom13NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom13NumericUpDown.Location = New System.Drawing.Point(90, 70)
        Me.Zoom13NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom13NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom13NumericUpDown.Name = "Zoom13NumericUpDown"
        Me.Zoom13NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Zoom12NumericUpDown
        '
        Me.Zoom12NumericUpDown.DecimalPlaces = 2
        Me.Zoom12NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom12NumericUpDown.Location = New System.Drawing.Point(90, 40)
        Me.Zoom12NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom12NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom12NumericUpDown.Name = "Zoom12NumericUpDown"
        Me.Zoom12NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Zoom23NumericUpDown
        '
        Me.Zoom23NumericUpDown.DecimalPlaces = 2
        Me.Zoom23NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom23NumericUpDown.Location = New System.Drawing.Point(90, 10)
        Me.Zoom23NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom23NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom23NumericUpDown.Name = "Zoom23NumericUpDown"
        Me.Zoom23NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'ToolStrip200
        '
        Me.ToolStrip200.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBColumnToolStripButton2En, Me.ToolStripSeparator28, Me.IPE2ColumnToolStripButton2En, Me.IPE3ColumnToolStripButton2En, Me.ToolStripSeparator29, Me.BOXColumnToolStripButton2En, Me.IColumnToolStripButton2En, Me.PlusIColumnToolStripButton2En})
        Me.ToolStrip200.Name = "ToolStrip200"
        '
        'IPBColumnToolStripButton2En
        '
        Me.IPBColumnToolStripButton2En.Name = "IPBColumnToolStripButton2En"
        Me.IPBColumnToolStripButton2En.Text = "IPB"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        '
        'IPE2ColumnToolStripButton2En
        '
        Me.IPE2ColumnToolStripButton2En.Name = "IPE2ColumnToolStripButton2En"
        Me.IPE2ColumnToolStripButton2En.Text = "2IPE"
        '
        'IPE3ColumnToolStripButton2En
        '
        Me.IPE3ColumnToolStripButton2En.Name = "IPE3ColumnToolStripButton2En"
        Me.IPE3ColumnToolStripButton2En.Text = "3IPE"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        '
        'BOXColumnToolStripButton2En
        '
        Me.BOXColumnToolStripButton2En.Name = "BOXColumnToolStripButton2En"
        Me.BOXColumnToolStripButton2En.Text = "Box"
        '
        'IColumnToolStripButton2En
        '
        Me.IColumnToolStripButton2En.Name = "IColumnToolStripButton2En"
        Me.IColumnToolStripButton2En.Text = "I"
        '
        'PlusIColumnToolStripButton2En
        '
        Me.PlusIColumnToolStripButton2En.Name = "PlusIColumnToolStripButton2En"
        Me.PlusIColumnToolStripButton2En.Text = "Plus I"
        '
        'Zoom3NumericUpDown
        '
        Me.Zoom3NumericUpDown.DecimalPlaces = 2
        Me.Zoom3NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom3NumericUpDown.Location = New System.Drawing.Point(210, 275)
        Me.Zoom3NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom3NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom3NumericUpDown.Name = "Zoom3NumericUpDown"
        Me.Zoom3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox302
        '
        Me.GroupBox302.Controls.Add(Me.GapXBeam1NumericUpDown)
        Me.GroupBox302.Controls.Add(Me.Label7)
        Me.GroupBox302.Controls.Add(Me.Label160)
        Me.GroupBox302.Controls.Add(Me.LevelYBeam1NumericUpDown)
        Me.GroupBox302.Location = New System.Drawing.Point(3, 200)
        Me.GroupBox302.Name = "GroupBox302"
        Me.GroupBox302.Size = New System.Drawing.Size(290, 74)
        '
        'GapXBeam1NumericUpDown
        '
        Me.GapXBeam1NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.GapXBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.GapXBeam1NumericUpDown.Name = "GapXBeam1NumericUpDown"
        Me.GapXBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(75, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(205, 20)
        Me.Label7.Text = "Gap X"
        '
        't1TopBeam1NumericUpDown
        '
        Me.t1TopBeam1NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1TopBeam1NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1TopBeam1NumericUpDown.Name = "t1TopBeam1NumericUpDown"
        Me.t1TopBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Zoom4NumericUpDown
        '
        Me.Zoom4NumericUpDown.DecimalPlaces = 2
        Me.Zoom4NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom4NumericUpDown.Location = New System.Drawing.Point(210, 240)
        Me.Zoom4NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom4NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom4NumericUpDown.Name = "Zoom4NumericUpDown"
        Me.Zoom4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox402
        '
        Me.GroupBox402.Controls.Add(Me.n1Sbeam1NumericUpDown)
        Me.GroupBox402.Controls.Add(Me.b1Sbeam1NumericUpDown)
        Me.GroupBox402.Controls.Add(Me.b2Sbeam1NumericUpDown)
        Me.GroupBox402.Controls.Add(Me.Label19)
        Me.GroupBox402.Controls.Add(Me.Label20)
        Me.GroupBox402.Controls.Add(Me.Label21)
        Me.GroupBox402.Controls.Add(Me.Label22)
        Me.GroupBox402.Controls.Add(Me.Label23)
        Me.GroupBox402.Controls.Add(Me.t1Sbeam1NumericUpDown)
        Me.GroupBox402.Controls.Add(Me.h2Sbeam1NumericUpDown)
        Me.GroupBox402.Controls.Add(Me.h1Sbeam1NumericUpDown)
        Me.GroupBox402.Controls.Add(Me.Label15)
        Me.GroupBox402.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox402.Name = "GroupBox402"
        Me.GroupBox402.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox402.Text = "Plate 2"
        Me.GroupBox402.Visible = False
        '
        'n1Sbeam1NumericUpDown
        '
        Me.n1Sbeam1NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.n1Sbeam1NumericUpDown.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.n1Sbeam1NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.n1Sbeam1NumericUpDown.Name = "n1Sbeam1NumericUpDown"
        Me.n1Sbeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1Sbeam1NumericUpDown
        '
        Me.b1Sbeam1NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1Sbeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1Sbeam1NumericUpDown.Name = "b1Sbeam1NumericUpDown"
        Me.b1Sbeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b2Sbeam1NumericUpDown
        '
        Me.b2Sbeam1NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.b2Sbeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2Sbeam1NumericUpDown.Name = "b2Sbeam1NumericUpDown"
        Me.b2Sbeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(75, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(205, 20)
        Me.Label19.Text = "b1 S"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(75, 43)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(205, 20)
        Me.Label20.Text = "b2 S"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(75, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(205, 20)
        Me.Label21.Text = "h1 S"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(75, 93)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(205, 20)
        Me.Label22.Text = "h2 S"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(75, 118)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(205, 20)
        Me.Label23.Text = "n1 S"
        '
        't1Sbeam1NumericUpDown
        '
        Me.t1Sbeam1NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1Sbeam1NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1Sbeam1NumericUpDown.Name = "t1Sbeam1NumericUpDown"
        Me.t1Sbeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h2Sbeam1NumericUpDown
        '
        Me.h2Sbeam1NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.h2Sbeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h2Sbeam1NumericUpDown.Name = "h2Sbeam1NumericUpDown"
        Me.h2Sbeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1Sbeam1NumericUpDown
        '
        Me.h1Sbeam1NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1Sbeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1Sbeam1NumericUpDown.Name = "h1Sbeam1NumericUpDown"
        Me.h1Sbeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'ToolStrip400
        '
        Me.ToolStrip400.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Plate0Beam1ToolStripButton, Me.Plate1Beam1ToolStripButton, Me.Plate2Beam1ToolStripButton, Me.Plate3Beam1ToolStripButton, Me.Plate4Beam1ToolStripButton, Me.Plate5Beam1ToolStripButton, Me.Plate6Beam1ToolStripButton, Me.AngleTopRightBeam1Button, Me.AngleBottomRightBeam1Button, Me.AngleWebBeam1Button})
        Me.ToolStrip400.Name = "ToolStrip400"
        '
        'Plate2Beam1ToolStripButton
        '
        Me.Plate2Beam1ToolStripButton.Name = "Plate2Beam1ToolStripButton"
        Me.Plate2Beam1ToolStripButton.Text = "P2"
        '
        'Plate1Beam1ToolStripButton
        '
        Me.Plate1Beam1ToolStripButton.Name = "Plate1Beam1ToolStripButton"
        Me.Plate1Beam1ToolStripButton.Text = "P1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(75, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(205, 20)
        Me.Label15.Text = "t1 S"
        '
        'Plate3Beam1ToolStripButton
        '
        Me.Plate3Beam1ToolStripButton.Name = "Plate3Beam1ToolStripButton"
        Me.Plate3Beam1ToolStripButton.Text = "P3"
        '
        'GroupBox403
        '
        Me.GroupBox403.Controls.Add(Me.Label24)
        Me.GroupBox403.Controls.Add(Me.b1pBeam1NumericUpDown)
        Me.GroupBox403.Controls.Add(Me.t1pBeam1NumericUpDown)
        Me.GroupBox403.Controls.Add(Me.Label26)
        Me.GroupBox403.Controls.Add(Me.Label27)
        Me.GroupBox403.Controls.Add(Me.h1pBeam1NumericUpDown)
        Me.GroupBox403.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox403.Name = "GroupBox403"
        Me.GroupBox403.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox403.Text = "Plate 3"
        Me.GroupBox403.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(75, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(205, 20)
        Me.Label24.Text = "b1p"
        '
        'b1pBeam1NumericUpDown
        '
        Me.b1pBeam1NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1pBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1pBeam1NumericUpDown.Name = "b1pBeam1NumericUpDown"
        Me.b1pBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        't1pBeam1NumericUpDown
        '
        Me.t1pBeam1NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.t1pBeam1NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1pBeam1NumericUpDown.Name = "t1pBeam1NumericUpDown"
        Me.t1pBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(75, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(205, 20)
        Me.Label26.Text = "h1p"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(75, 68)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(205, 20)
        Me.Label27.Text = "t1p"
        '
        'h1pBeam1NumericUpDown
        '
        Me.h1pBeam1NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.h1pBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1pBeam1NumericUpDown.Name = "h1pBeam1NumericUpDown"
        Me.h1pBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'PrintCalculationPreviewDialog
        '
        Me.PrintCalculationPreviewDialog.ClientSize = New System.Drawing.Size(1028, 704)
        Me.PrintCalculationPreviewDialog.Document = Me.PrintCalculation
        Me.PrintCalculationPreviewDialog.Enabled = True
        Me.PrintCalculationPreviewDialog.Name = "PrintCalculationPreviewDialog"
        Me.PrintCalculationPreviewDialog.Text = "Print Calculation preview"
        Me.PrintCalculationPreviewDialog.Visible = False
        '
        'CalculationPageSetupDialog
        '
        Me.CalculationPageSetupDialog.Document = Me.PrintCalculation
        '
        'DrawingPageSetupDialog
        '
        Me.DrawingPageSetupDialog.Document = Me.PrintDraw
        '
        'PrintCalculationDialog
        '
        Me.PrintCalculationDialog.Document = Me.PrintCalculation
        Me.PrintCalculationDialog.UseEXDialog = True
        '
        'PrintDrawingDialog
        '
        Me.PrintDrawingDialog.Document = Me.PrintDraw
        Me.PrintDrawingDialog.UseEXDialog = True
        '
        'Zoom5NumericUpDown
        '
        Me.Zoom5NumericUpDown.DecimalPlaces = 2
        Me.Zoom5NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom5NumericUpDown.Location = New System.Drawing.Point(210, 146)
        Me.Zoom5NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom5NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom5NumericUpDown.Name = "Zoom5NumericUpDown"
        Me.Zoom5NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'NewToolStripMenuItemFa
        '
        Me.NewToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItemFa1, Me.OpenToolStripMenuItemFa, Me.ToolStripSeparator11, Me.SaveToolStripMenuItemFa, Me.SaveAsToolStripMenuItemFa, Me.ExportToolStripMenuItemFa, Me.ToolStripSeparator7, Me.PageSetupCalToolStripMenuItemFa, Me.PrintCalPreviewToolStripMenuItemFa, Me.PrintCalToolStripMenuItemFa, Me.ToolStripSeparator14, Me.PageSetupDrawToolStripMenuItemFa, Me.PrintDrawPreviewToolStripMenuItemFa, Me.PrintDrawToolStripMenuItemFa, Me.ToolStripSeparator15, Me.ExitToolStripMenuItemFa})
        Me.NewToolStripMenuItemFa.Name = "NewToolStripMenuItemFa"
        Me.NewToolStripMenuItemFa.Text = "پرونده"
        '
        'NewToolStripMenuItemFa1
        '
        Me.NewToolStripMenuItemFa1.Name = "NewToolStripMenuItemFa1"
        Me.NewToolStripMenuItemFa1.Text = "پرونده جدید"
        '
        'OpenToolStripMenuItemFa
        '
        Me.OpenToolStripMenuItemFa.Name = "OpenToolStripMenuItemFa"
        Me.OpenToolStripMenuItemFa.Text = "بازکردن پرونده ذخیره شده"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        'SaveToolStripMenuItemFa
        '
        Me.SaveToolStripMenuItemFa.Name = "SaveToolStripMenuItemFa"
        Me.SaveToolStripMenuItemFa.Text = "ذخیره کردن پرونده"
        '
        'SaveAsToolStripMenuItemFa
        '
        Me.SaveAsToolStripMenuItemFa.Name = "SaveAsToolStripMenuItemFa"
        Me.SaveAsToolStripMenuItemFa.Text = "ذخیره کردن پرونده با نام جدید"
        '
        'ExportToolStripMenuItemFa
        '
        Me.ExportToolStripMenuItemFa.Name = "ExportToolStripMenuItemFa"
        Me.ExportToolStripMenuItemFa.Text = "ارسال برای AutoCad  "
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'PageSetupCalToolStripMenuItemFa
        '
        Me.PageSetupCalToolStripMenuItemFa.Name = "PageSetupCalToolStripMenuItemFa"
        Me.PageSetupCalToolStripMenuItemFa.Text = "تنظیم صفحه برای چاپ محاسبات"
        '
        'PrintCalPreviewToolStripMenuItemFa
        '
        Me.PrintCalPreviewToolStripMenuItemFa.Name = "PrintCalPreviewToolStripMenuItemFa"
        Me.PrintCalPreviewToolStripMenuItemFa.Text = "پیش نمایش چاپ محاسبات"
        '
        'PrintCalToolStripMenuItemFa
        '
        Me.PrintCalToolStripMenuItemFa.Name = "PrintCalToolStripMenuItemFa"
        Me.PrintCalToolStripMenuItemFa.Text = "چاپ محاسبات"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        '
        'PageSetupDrawToolStripMenuItemFa
        '
        Me.PageSetupDrawToolStripMenuItemFa.Name = "PageSetupDrawToolStripMenuItemFa"
        Me.PageSetupDrawToolStripMenuItemFa.Text = "تنظیم صفحه برای چاپ نقشه"
        '
        'PrintDrawPreviewToolStripMenuItemFa
        '
        Me.PrintDrawPreviewToolStripMenuItemFa.Name = "PrintDrawPreviewToolStripMenuItemFa"
        Me.PrintDrawPreviewToolStripMenuItemFa.Text = "پیش نمایش چاپ نقشه"
        '
        'PrintDrawToolStripMenuItemFa
        '
        Me.PrintDrawToolStripMenuItemFa.Name = "PrintDrawToolStripMenuItemFa"
        Me.PrintDrawToolStripMenuItemFa.Text = "چاپ نقشه"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        '
        'ExitToolStripMenuItemFa
        '
        Me.ExitToolStripMenuItemFa.Name = "ExitToolStripMenuItemFa"
        Me.ExitToolStripMenuItemFa.Text = "خروج"
        '
        'OptionToolStripMenuItemFa
        '
        Me.OptionToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnTypeToolStripMenuItemFa, Me.ToolStripSeparator19, Me.BeamTypeToolStripMenuItemFa, Me.ToolStripSeparator18, Me.ScaleDrawingToolStripMenuItemFa, Me.MenuItemGridLineFa, Me.ToolStripSeparator20, Me.DesignCodeToolStripMenuItemFa})
        Me.OptionToolStripMenuItemFa.Name = "OptionToolStripMenuItemFa"
        Me.OptionToolStripMenuItemFa.Text = "گزینه ها"
        '
        'ColumnTypeToolStripMenuItemFa
        '
        Me.ColumnTypeToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnTypeIPBToolStripMenuItemFa, Me.ColumnType2IPEToolStripMenuItemFa, Me.ColumnType3IPEToolStripMenuItemFa, Me.ToolStripSeparator17, Me.ColumnTypePlateGirderBoxToolStripMenuItemFa, Me.ColumnTypePlateGirderIToolStripMenuItemFa, Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa})
        Me.ColumnTypeToolStripMenuItemFa.Name = "ColumnTypeToolStripMenuItemFa"
        Me.ColumnTypeToolStripMenuItemFa.Text = "نوع ستون روي بيس پليت"
        '
        'ColumnTypeIPBToolStripMenuItemFa
        '
        Me.ColumnTypeIPBToolStripMenuItemFa.Name = "ColumnTypeIPBToolStripMenuItemFa"
        Me.ColumnTypeIPBToolStripMenuItemFa.Text = "IPB              ستون ازنوع مقاطع نوردشده"
        '
        'ColumnType2IPEToolStripMenuItemFa
        '
        Me.ColumnType2IPEToolStripMenuItemFa.Name = "ColumnType2IPEToolStripMenuItemFa"
        Me.ColumnType2IPEToolStripMenuItemFa.Text = "2IPB            ستون ازنوع مقاطع نوردشده"
        '
        'ColumnType3IPEToolStripMenuItemFa
        '
        Me.ColumnType3IPEToolStripMenuItemFa.Name = "ColumnType3IPEToolStripMenuItemFa"
        Me.ColumnType3IPEToolStripMenuItemFa.Text = "3IPB            ستون ازنوع مقاطع نوردشده"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        '
        'ColumnTypePlateGirderBoxToolStripMenuItemFa
        '
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.Name = "ColumnTypePlateGirderBoxToolStripMenuItemFa"
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa.Text = "Box                         ستون از نوع تیرورق"
        '
        'ColumnTypePlateGirderIToolStripMenuItemFa
        '
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.Name = "ColumnTypePlateGirderIToolStripMenuItemFa"
        Me.ColumnTypePlateGirderIToolStripMenuItemFa.Text = "I                             ستون از نوع تیرورق"
        '
        'ColumnTypePlateGirderPlusIToolStripMenuItemFa
        '
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.Name = "ColumnTypePlateGirderPlusIToolStripMenuItemFa"
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa.Text = "Plus I                      ستون از نوع تیرورق "
        '
        'BeamTypeToolStripMenuItemFa
        '
        Me.BeamTypeToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightBeam1ToolStripMenuItemFa, Me.LeftBeam2ToolStripMenuItemFa, Me.TopBeam3ToolStripMenuItemFa, Me.BottomBeam4ToolStripMenuItemFa})
        Me.BeamTypeToolStripMenuItemFa.Name = "BeamTypeToolStripMenuItemFa"
        Me.BeamTypeToolStripMenuItemFa.Text = "تیرها"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'ScaleDrawingToolStripMenuItemFa
        '
        Me.ScaleDrawingToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemScale1Fa, Me.MenuItemScale2Fa, Me.MenuItemScale3Fa, Me.MenuItemScale4Fa, Me.MenuItemScale5Fa, Me.MenuItemScale6Fa, Me.MenuItemScale8Fa, Me.MenuItemScale10Fa, Me.MenuItemScale15Fa, Me.MenuItemScale20Fa, Me.MenuItemScale25Fa})
        Me.ScaleDrawingToolStripMenuItemFa.Name = "ScaleDrawingToolStripMenuItemFa"
        Me.ScaleDrawingToolStripMenuItemFa.Text = "مقياس نقشه درچاپ"
        '
        'MenuItemScale1Fa
        '
        Me.MenuItemScale1Fa.Name = "MenuItemScale1Fa"
        Me.MenuItemScale1Fa.Text = "1/1                مقیاس نقشه ها"
        '
        'MenuItemScale2Fa
        '
        Me.MenuItemScale2Fa.Name = "MenuItemScale2Fa"
        Me.MenuItemScale2Fa.Text = "1/2                مقیاس نقشه ها"
        '
        'MenuItemScale3Fa
        '
        Me.MenuItemScale3Fa.Name = "MenuItemScale3Fa"
        Me.MenuItemScale3Fa.Text = "1/3                مقیاس نقشه ها"
        '
        'MenuItemScale4Fa
        '
        Me.MenuItemScale4Fa.Name = "MenuItemScale4Fa"
        Me.MenuItemScale4Fa.Text = "1/4                مقیاس نقشه ها"
        '
        'MenuItemScale5Fa
        '
        Me.MenuItemScale5Fa.Name = "MenuItemScale5Fa"
        Me.MenuItemScale5Fa.Text = "1/5                مقیاس نقشه ها"
        '
        'MenuItemScale6Fa
        '
        Me.MenuItemScale6Fa.Name = "MenuItemScale6Fa"
        Me.MenuItemScale6Fa.Text = "1/6                مقیاس نقشه ها"
        '
        'MenuItemScale8Fa
        '
        Me.MenuItemScale8Fa.Name = "MenuItemScale8Fa"
        Me.MenuItemScale8Fa.Text = "1/8                مقیاس نقشه ها"
        '
        'MenuItemScale10Fa
        '
        Me.MenuItemScale10Fa.Name = "MenuItemScale10Fa"
        Me.MenuItemScale10Fa.Text = "1/10              مقیاس نقشه ها"
        '
        'MenuItemScale15Fa
        '
        Me.MenuItemScale15Fa.Name = "MenuItemScale15Fa"
        Me.MenuItemScale15Fa.Text = "1/15              مقیاس نقشه ها"
        '
        'MenuItemScale20Fa
        '
        Me.MenuItemScale20Fa.Name = "MenuItemScale20Fa"
        Me.MenuItemScale20Fa.Text = "1/20              مقیاس نقشه ها"
        '
        'MenuItemScale25Fa
        '
        Me.MenuItemScale25Fa.Name = "MenuItemScale25Fa"
        Me.MenuItemScale25Fa.Text = "1/25              مقیاس نقشه ها"
        '
        'MenuItemGridLineFa
        '
        Me.MenuItemGridLineFa.Name = "MenuItemGridLineFa"
        Me.MenuItemGridLineFa.Text = "خطوط شطرنجي درچاپ"
        '
        'DesignCodeToolStripMenuItemFa
        '
        Me.DesignCodeToolStripMenuItemFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AISCToolStripMenuItemFa, Me.IRANToolStripMenuItemFa, Me.LRFDToolStripMenuItemFa})
        Me.DesignCodeToolStripMenuItemFa.Name = "DesignCodeToolStripMenuItemFa"
        Me.DesignCodeToolStripMenuItemFa.Text = "آیین نامه طرحی"
        '
        'AISCToolStripMenuItemFa
        '
        Me.AISCToolStripMenuItemFa.Name = "AISCToolStripMenuItemFa"
        Me.AISCToolStripMenuItemFa.Text = "طراحی برمبنای آیین نامه                        AISC"
        '
        'IRANToolStripMenuItemFa
        '
        Me.IRANToolStripMenuItemFa.Name = "IRANToolStripMenuItemFa"
        Me.IRANToolStripMenuItemFa.Text = "طراحی برمبنای آیین نامه                        IRAN"
        '
        'LRFDToolStripMenuItemFa
        '
        Me.LRFDToolStripMenuItemFa.Name = "LRFDToolStripMenuItemFa"
        Me.LRFDToolStripMenuItemFa.Text = "طراحي به روش بار و مقاومت ضريبدار    LRFD"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Text = "ابزار"
        '
        'MenuStripFa
        '
        Me.MenuStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItemFa, Me.ويرايشToolStripMenuItem, Me.OptionToolStripMenuItemFa, Me.ToolStripMenuItem44, Me.ToolStripMenuItem36})
        Me.MenuStripFa.AllowMerge = False
        Me.MenuStripFa.Name = "MenuStripFa"
        Me.MenuStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStripFa.Size = New System.Drawing.Size(1028, 24)
        Me.MenuStripFa.Text = "MenuStrip1"
        Me.MenuStripFa.Visible = False
        '
        'NewToolStripButtonFa
        '
        Me.NewToolStripButtonFa.Name = "NewToolStripButtonFa"
        Me.NewToolStripButtonFa.Text = "پروژه جدید"
        '
        'OpenToolStripButtonFa
        '
        Me.OpenToolStripButtonFa.Name = "OpenToolStripButtonFa"
        Me.OpenToolStripButtonFa.Text = "بازکردن پروژه"
        '
        'SaveToolStripButtonFa
        '
        Me.SaveToolStripButtonFa.Name = "SaveToolStripButtonFa"
        Me.SaveToolStripButtonFa.Text = "ذخیره کردن پروژه"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        '
        'PrintDrawingToolStripButtonFa
        '
        Me.PrintDrawingToolStripButtonFa.Name = "PrintDrawingToolStripButtonFa"
        Me.PrintDrawingToolStripButtonFa.Text = "چاپ نقشه کارگاهی"
        '
        'PrintPreviewToolStripButtonFa1
        '
        Me.PrintPreviewToolStripButtonFa1.Name = "PrintPreviewToolStripButtonFa1"
        Me.PrintPreviewToolStripButtonFa1.Text = "پیش نمایش چاپ نقشه کارگاهی"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        '
        'PrintCalculationToolStripButtonFa
        '
        Me.PrintCalculationToolStripButtonFa.Name = "PrintCalculationToolStripButtonFa"
        Me.PrintCalculationToolStripButtonFa.Text = "چاپ محاسبات طراحی"
        '
        'PrintPreviewToolStripButtonFa2
        '
        Me.PrintPreviewToolStripButtonFa2.Name = "PrintPreviewToolStripButtonFa2"
        Me.PrintPreviewToolStripButtonFa2.Text = "پیش نمایش چاپ محاسبات طراحی"
        '
        'CalcToolStripButtonFa
        '
        Me.CalcToolStripButtonFa.Name = "CalcToolStripButtonFa"
        Me.CalcToolStripButtonFa.Text = "ماشین حساب"
        '
        'HelpToolStripButtonFa
        '
        Me.HelpToolStripButtonFa.Name = "HelpToolStripButtonFa"
        Me.HelpToolStripButtonFa.Text = "راهنما"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        '
        'LeftBeam2ToolStripSplitButtonFa
        '
        Me.LeftBeam2ToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam2ToolStripButtonFa, Me.ToolStripSeparator26, Me.IPEBeam2ToolStripButtonFa, Me.IPE2Beam2ToolStripButtonFa, Me.ToolStripSeparator27, Me.BoxBeam2ToolStripButtonFa, Me.IBeam2ToolStripButtonFa})
        Me.LeftBeam2ToolStripSplitButtonFa.Name = "LeftBeam2ToolStripSplitButtonFa"
        Me.LeftBeam2ToolStripSplitButtonFa.Text = "تیر 2 درسمت چپ"
        '
        'IPBBeam2ToolStripButtonFa
        '
        Me.IPBBeam2ToolStripButtonFa.Name = "IPBBeam2ToolStripButtonFa"
        Me.IPBBeam2ToolStripButtonFa.Text = "   IPB           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        '
        'IPEBeam2ToolStripButtonFa
        '
        Me.IPEBeam2ToolStripButtonFa.Name = "IPEBeam2ToolStripButtonFa"
        Me.IPEBeam2ToolStripButtonFa.Text = "   IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'IPE2Beam2ToolStripButtonFa
        '
        Me.IPE2Beam2ToolStripButtonFa.Name = "IPE2Beam2ToolStripButtonFa"
        Me.IPE2Beam2ToolStripButtonFa.Text = " 2IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        '
        'BoxBeam2ToolStripButtonFa
        '
        Me.BoxBeam2ToolStripButtonFa.Name = "BoxBeam2ToolStripButtonFa"
        Me.BoxBeam2ToolStripButtonFa.Text = "   Box                        تیر از نوع تیرورق "
        '
        'IBeam2ToolStripButtonFa
        '
        Me.IBeam2ToolStripButtonFa.Name = "IBeam2ToolStripButtonFa"
        Me.IBeam2ToolStripButtonFa.Text = "   I                             تیر از نوع تیرورق "
        '
        'ColumnToolStripSplitButtonFa
        '
        Me.ColumnToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBColumnToolStripButtonFa, Me.ToolStripSeparator24, Me.IPE2ColumnToolStripButtonFa, Me.IPE3ColumnToolStripButtonFa, Me.ToolStripSeparator25, Me.BoxColumnToolStripButtonFa, Me.IColumnToolStripButtonFa, Me.PlusIColumnToolStripButtonFa})
        Me.ColumnToolStripSplitButtonFa.Name = "ColumnToolStripSplitButtonFa"
        Me.ColumnToolStripSplitButtonFa.Text = "انتخاب نوع مقطع ستون "
        '
        'IPBColumnToolStripButtonFa
        '
        Me.IPBColumnToolStripButtonFa.Name = "IPBColumnToolStripButtonFa"
        Me.IPBColumnToolStripButtonFa.Text = "   IPB           ستون ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        '
        'IPE2ColumnToolStripButtonFa
        '
        Me.IPE2ColumnToolStripButtonFa.Name = "IPE2ColumnToolStripButtonFa"
        Me.IPE2ColumnToolStripButtonFa.Text = " 2IPE           ستون ازنوع مقاطع نوردشده  "
        '
        'IPE3ColumnToolStripButtonFa
        '
        Me.IPE3ColumnToolStripButtonFa.Name = "IPE3ColumnToolStripButtonFa"
        Me.IPE3ColumnToolStripButtonFa.Text = " 3IPE           ستون ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        '
        'BoxColumnToolStripButtonFa
        '
        Me.BoxColumnToolStripButtonFa.Name = "BoxColumnToolStripButtonFa"
        Me.BoxColumnToolStripButtonFa.Text = "   Box                        ستون از نوع تیرورق "
        '
        'IColumnToolStripButtonFa
        '
        Me.IColumnToolStripButtonFa.Name = "IColumnToolStripButtonFa"
        Me.IColumnToolStripButtonFa.Text = "   I                             ستون از نوع تیرورق "
        '
        'PlusIColumnToolStripButtonFa
        '
        Me.PlusIColumnToolStripButtonFa.Name = "PlusIColumnToolStripButtonFa"
        Me.PlusIColumnToolStripButtonFa.Text = "   Plus I                    ستون از نوع تیرورق"
        '
        'MainToolStripFa
        '
        Me.MainToolStripFa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButtonFa, Me.OpenToolStripButtonFa, Me.SaveToolStripButtonFa, Me.ToolStripSeparator21, Me.PrintDrawingToolStripButtonFa, Me.PrintPreviewToolStripButtonFa1, Me.ToolStripSeparator22, Me.PrintCalculationToolStripButtonFa, Me.PrintPreviewToolStripButtonFa2, Me.CalcToolStripButtonFa, Me.HelpToolStripButtonFa, Me.ToolStripSeparator23, Me.ColumnToolStripSplitButtonFa, Me.RightBeam1ToolStripSplitButtonFa, Me.LeftBeam2ToolStripSplitButtonFa, Me.TopBeam3ToolStripSplitButtonFa, Me.BottomBeam4ToolStripSplitButtonFa})
        Me.MainToolStripFa.Name = "MainToolStripFa"
        Me.MainToolStripFa.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MainToolStripFa.Size = New System.Drawing.Size(1028, 25)
        Me.MainToolStripFa.Text = "MainToolStripFa"
        Me.MainToolStripFa.Visible = False
        '
        'ToolStrip300
        '
        Me.ToolStrip300.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam1ToolStripButton2En, Me.ToolStripSeparator30, Me.IPEBeam1ToolStripButton2En, Me.IPE2Beam1ToolStripButton2En, Me.ToolStripSeparator31, Me.BoxBeam1ToolStripButton2En, Me.IBeam1ToolStripButton2En})
        Me.ToolStrip300.Name = "ToolStrip300"
        '
        'IPBBeam1ToolStripButton2En
        '
        Me.IPBBeam1ToolStripButton2En.Name = "IPBBeam1ToolStripButton2En"
        Me.IPBBeam1ToolStripButton2En.Text = "IPB"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        '
        'IPEBeam1ToolStripButton2En
        '
        Me.IPEBeam1ToolStripButton2En.Name = "IPEBeam1ToolStripButton2En"
        Me.IPEBeam1ToolStripButton2En.Text = "IPE"
        '
        'IPE2Beam1ToolStripButton2En
        '
        Me.IPE2Beam1ToolStripButton2En.Name = "IPE2Beam1ToolStripButton2En"
        Me.IPE2Beam1ToolStripButton2En.Text = "2IPE"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        '
        'BoxBeam1ToolStripButton2En
        '
        Me.BoxBeam1ToolStripButton2En.Name = "BoxBeam1ToolStripButton2En"
        Me.BoxBeam1ToolStripButton2En.Text = "Box"
        '
        'IBeam1ToolStripButton2En
        '
        Me.IBeam1ToolStripButton2En.Name = "IBeam1ToolStripButton2En"
        Me.IBeam1ToolStripButton2En.Text = "I"
        '
        'LeftBeam2ToolStripSplitButtonEn
        '
        Me.LeftBeam2ToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam2ToolStripButtonEn, Me.ToolStripSeparator32, Me.IPEBeam2ToolStripButtonEn, Me.IPE2Beam2ToolStripButtonEn, Me.ToolStripSeparator33, Me.BoxBeam2ToolStripButtonEn, Me.IBeam2ToolStripButtonEn})
        Me.LeftBeam2ToolStripSplitButtonEn.Name = "LeftBeam2ToolStripSplitButtonEn"
        Me.LeftBeam2ToolStripSplitButtonEn.Text = "Left Beam 2"
        '
        'IPBBeam2ToolStripButtonEn
        '
        Me.IPBBeam2ToolStripButtonEn.Name = "IPBBeam2ToolStripButtonEn"
        Me.IPBBeam2ToolStripButtonEn.Text = "Beam Type                    IPB"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        '
        'IPEBeam2ToolStripButtonEn
        '
        Me.IPEBeam2ToolStripButtonEn.Name = "IPEBeam2ToolStripButtonEn"
        Me.IPEBeam2ToolStripButtonEn.Text = "Beam Type                    IPE"
        '
        'IPE2Beam2ToolStripButtonEn
        '
        Me.IPE2Beam2ToolStripButtonEn.Name = "IPE2Beam2ToolStripButtonEn"
        Me.IPE2Beam2ToolStripButtonEn.Text = "Beam Type                  2IPE"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        '
        'BoxBeam2ToolStripButtonEn
        '
        Me.BoxBeam2ToolStripButtonEn.Name = "BoxBeam2ToolStripButtonEn"
        Me.BoxBeam2ToolStripButtonEn.Text = "Beam Type                    PlateGirder Box"
        '
        'IBeam2ToolStripButtonEn
        '
        Me.IBeam2ToolStripButtonEn.Name = "IBeam2ToolStripButtonEn"
        Me.IBeam2ToolStripButtonEn.Text = "Beam Type                    PlateGirder I"
        '
        'TabPageB1
        '
        Me.TabPageB1.Controls.Add(Me.GroupBox320)
        Me.TabPageB1.Controls.Add(Me.GroupBox322)
        Me.TabPageB1.Controls.Add(Me.GroupBox321)
        Me.TabPageB1.Controls.Add(Me.Beam2Section23)
        Me.TabPageB1.Controls.Add(Me.ToolStrip320)
        Me.TabPageB1.Controls.Add(Me.Zoom6NumericUpDown)
        Me.TabPageB1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB1.Name = "TabPageB1"
        Me.TabPageB1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageB1.Text = "Left beam 2"
        Me.TabPageB1.UseVisualStyleBackColor = True
        '
        'TabPageD1
        '
        Me.TabPageD1.Controls.Add(Me.GroupBox340)
        Me.TabPageD1.Controls.Add(Me.GroupBox342)
        Me.TabPageD1.Controls.Add(Me.GroupBox341)
        Me.TabPageD1.Controls.Add(Me.Beam3Section23)
        Me.TabPageD1.Controls.Add(Me.ToolStrip340)
        Me.TabPageD1.Controls.Add(Me.Zoom7NumericUpDown)
        Me.TabPageD1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageD1.Name = "TabPageD1"
        Me.TabPageD1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageD1.Text = "Top beam 3"
        Me.TabPageD1.UseVisualStyleBackColor = True
        '
        'TabPageE1
        '
        Me.TabPageE1.Controls.Add(Me.GroupBox360)
        Me.TabPageE1.Controls.Add(Me.GroupBox362)
        Me.TabPageE1.Controls.Add(Me.GroupBox361)
        Me.TabPageE1.Controls.Add(Me.Beam4Section23)
        Me.TabPageE1.Controls.Add(Me.ToolStrip360)
        Me.TabPageE1.Controls.Add(Me.Zoom8NumericUpDown)
        Me.TabPageE1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageE1.Name = "TabPageE1"
        Me.TabPageE1.Size = New System.Drawing.Size(304, 378)
        Me.TabPageE1.Text = "Bottom beam 4"
        Me.TabPageE1.UseVisualStyleBackColor = True
        '
        'GroupBox320
        '
        Me.GroupBox320.Controls.Add(Me.tWPlateBeam2NumericUpDown)
        Me.GroupBox320.Controls.Add(Me.tFPlateBeam2NumericUpDown)
        Me.GroupBox320.Controls.Add(Me.IPBBeam2ComboBox)
        Me.GroupBox320.Controls.Add(Me.Label25)
        Me.GroupBox320.Controls.Add(Me.DistBeam2NumericUpDown)
        Me.GroupBox320.Controls.Add(Me.IPEBeam2ComboBox)
        Me.GroupBox320.Controls.Add(Me.Label28)
        Me.GroupBox320.Controls.Add(Me.Label29)
        Me.GroupBox320.Controls.Add(Me.Label30)
        Me.GroupBox320.Controls.Add(Me.Label31)
        Me.GroupBox320.Controls.Add(Me.Label32)
        Me.GroupBox320.Controls.Add(Me.hWPlateBeam2NumericUpDown)
        Me.GroupBox320.Controls.Add(Me.bFPlateBeam2NumericUpDown)
        Me.GroupBox320.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox320.Name = "GroupBox320"
        Me.GroupBox320.Size = New System.Drawing.Size(290, 164)
        '
        'tWPlateBeam2NumericUpDown
        '
        Me.tWPlateBeam2NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.tWPlateBeam2NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWPlateBeam2NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWPlateBeam2NumericUpDown.Name = "tWPlateBeam2NumericUpDown"
        Me.tWPlateBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFPlateBeam2NumericUpDown
        '
        Me.tFPlateBeam2NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.tFPlateBeam2NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFPlateBeam2NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFPlateBeam2NumericUpDown.Name = "tFPlateBeam2NumericUpDown"
        Me.tFPlateBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPBBeam2ComboBox
        '
        Me.IPBBeam2ComboBox.Items.AddRange(New Object() {"IPB900", "IPB800", "IPB700", "IPB650", "IPB600", "IPB550", "IPB500", "IPB450", "IPB400", "IPB360", "IPB340", "IPB320", "IPB300", "IPB280", "IPB260", "IPB240", "IPB220", "IPB200", "IPB180", "IPB160", "IPB140", "IPB120", "IPB100"})
        Me.IPBBeam2ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPBBeam2ComboBox.Name = "IPBBeam2ComboBox"
        Me.IPBBeam2ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(75, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(210, 22)
        Me.Label25.Text = "فاصله محورتامحور پروفيلها"
        '
        'DistBeam2NumericUpDown
        '
        Me.DistBeam2NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DistBeam2NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.DistBeam2NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.DistBeam2NumericUpDown.Name = "DistBeam2NumericUpDown"
        Me.DistBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPEBeam2ComboBox
        '
        Me.IPEBeam2ComboBox.Items.AddRange(New Object() {"IPE600", "IPE550", "IPE500", "IPE450", "IPE400", "IPE360", "IPE330", "IPE300", "IPE270", "IPE240", "IPE220", "IPE200", "IPE180", "IPE160", "IPE140", "IPE120", "IPE100", "IPE80"})
        Me.IPEBeam2ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPEBeam2ComboBox.Name = "IPEBeam2ComboBox"
        Me.IPEBeam2ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(120, 11)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(165, 24)
        Me.Label28.Text = "شماره مقطع تیر"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(75, 113)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(210, 22)
        Me.Label29.Text = "عرض ورق تقويت درجان تیر"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(75, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(210, 22)
        Me.Label30.Text = "عرض ورق تقويت در بال تیر"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(75, 86)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(210, 24)
        Me.Label31.Text = "ضخامت ورق تقويت در بال تیر"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(75, 136)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(210, 22)
        Me.Label32.Text = "ضخامت ورق تقويت درجان تیر"
        '
        'hWPlateBeam2NumericUpDown
        '
        Me.hWPlateBeam2NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWPlateBeam2NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.hWPlateBeam2NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWPlateBeam2NumericUpDown.Name = "hWPlateBeam2NumericUpDown"
        Me.hWPlateBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'bFPlateBeam2NumericUpDown
        '
        Me.bFPlateBeam2NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFPlateBeam2NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.bFPlateBeam2NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFPlateBeam2NumericUpDown.Name = "bFPlateBeam2NumericUpDown"
        Me.bFPlateBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'GroupBox322
        '
        Me.GroupBox322.Controls.Add(Me.GapXBeam2NumericUpDown)
        Me.GroupBox322.Controls.Add(Me.Label33)
        Me.GroupBox322.Controls.Add(Me.LevelYBeam2NumericUpDown)
        Me.GroupBox322.Controls.Add(Me.Label158)
        Me.GroupBox322.Location = New System.Drawing.Point(3, 200)
        Me.GroupBox322.Name = "GroupBox322"
        Me.GroupBox322.Size = New System.Drawing.Size(290, 74)
        '
        'GapXBeam2NumericUpDown
        '
        Me.GapXBeam2NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.GapXBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.GapXBeam2NumericUpDown.Name = "GapXBeam2NumericUpDown"
        Me.GapXBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(75, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(205, 20)
        Me.Label33.Text = "Gap X"
        '
        'GroupBox321
        '
        Me.GroupBox321.Controls.Add(Me.tWboxImBeam2NumericUpDown)
        Me.GroupBox321.Controls.Add(Me.tWboxIBeam2NumericUpDown)
        Me.GroupBox321.Controls.Add(Me.tFboxIBeam2NumericUpDown)
        Me.GroupBox321.Controls.Add(Me.Label34)
        Me.GroupBox321.Controls.Add(Me.Label35)
        Me.GroupBox321.Controls.Add(Me.Label36)
        Me.GroupBox321.Controls.Add(Me.hWboxIBeam2NumericUpDown)
        Me.GroupBox321.Controls.Add(Me.Label37)
        Me.GroupBox321.Controls.Add(Me.Label38)
        Me.GroupBox321.Controls.Add(Me.bFboxIBeam2NumericUpDown)
        Me.GroupBox321.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox321.Name = "GroupBox321"
        Me.GroupBox321.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox321.Visible = False
        '
        'tWboxImBeam2NumericUpDown
        '
        Me.tWboxImBeam2NumericUpDown.Location = New System.Drawing.Point(10, 111)
        Me.tWboxImBeam2NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxImBeam2NumericUpDown.Name = "tWboxImBeam2NumericUpDown"
        Me.tWboxImBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tWboxIBeam2NumericUpDown
        '
        Me.tWboxIBeam2NumericUpDown.Location = New System.Drawing.Point(10, 86)
        Me.tWboxIBeam2NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxIBeam2NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWboxIBeam2NumericUpDown.Name = "tWboxIBeam2NumericUpDown"
        Me.tWboxIBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFboxIBeam2NumericUpDown
        '
        Me.tFboxIBeam2NumericUpDown.Location = New System.Drawing.Point(10, 36)
        Me.tFboxIBeam2NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFboxIBeam2NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFboxIBeam2NumericUpDown.Name = "tFboxIBeam2NumericUpDown"
        Me.tFboxIBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(75, 109)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(210, 22)
        Me.Label34.Text = "ضخامت درجان مياني تیر"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(75, 60)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(210, 22)
        Me.Label35.Text = "عرض در جان تیر"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(75, 84)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(210, 22)
        Me.Label36.Text = "ضخامت درجان بيروني تیر"
        '
        'hWboxIBeam2NumericUpDown
        '
        Me.hWboxIBeam2NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWboxIBeam2NumericUpDown.Location = New System.Drawing.Point(10, 61)
        Me.hWboxIBeam2NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWboxIBeam2NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.hWboxIBeam2NumericUpDown.Name = "hWboxIBeam2NumericUpDown"
        Me.hWboxIBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(75, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(210, 22)
        Me.Label37.Text = "عرض ورق  در بال تیر"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(75, 34)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(210, 24)
        Me.Label38.Text = "ضخامت ورق  در بال تیر"
        '
        'bFboxIBeam2NumericUpDown
        '
        Me.bFboxIBeam2NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFboxIBeam2NumericUpDown.Location = New System.Drawing.Point(10, 11)
        Me.bFboxIBeam2NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFboxIBeam2NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.bFboxIBeam2NumericUpDown.Name = "bFboxIBeam2NumericUpDown"
        Me.bFboxIBeam2NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Beam2Section23
        '
        Me.Beam2Section23.BackColor = System.Drawing.Color.Azure
        Me.Beam2Section23.Location = New System.Drawing.Point(3, 275)
        Me.Beam2Section23.Name = "Beam2Section23"
        Me.Beam2Section23.Size = New System.Drawing.Size(200, 95)
        '
        'ToolStrip320
        '
        Me.ToolStrip320.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam2ToolStripButton2En, Me.ToolStripSeparator34, Me.IPEBeam2ToolStripButton2En, Me.IPE2Beam2ToolStripButton2En, Me.ToolStripSeparator35, Me.BoxBeam2ToolStripButton2En, Me.IBeam2ToolStripButton2En})
        Me.ToolStrip320.Name = "ToolStrip320"
        '
        'IPBBeam2ToolStripButton2En
        '
        Me.IPBBeam2ToolStripButton2En.Name = "IPBBeam2ToolStripButton2En"
        Me.IPBBeam2ToolStripButton2En.Text = "IPB"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        '
        'IPEBeam2ToolStripButton2En
        '
        Me.IPEBeam2ToolStripButton2En.Name = "IPEBeam2ToolStripButton2En"
        Me.IPEBeam2ToolStripButton2En.Text = "IPE"
        '
        'IPE2Beam2ToolStripButton2En
        '
        Me.IPE2Beam2ToolStripButton2En.Name = "IPE2Beam2ToolStripButton2En"
        Me.IPE2Beam2ToolStripButton2En.Text = "2IPE"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        '
        'BoxBeam2ToolStripButton2En
        '
        Me.BoxBeam2ToolStripButton2En.Name = "BoxBeam2ToolStripButton2En"
        Me.BoxBeam2ToolStripButton2En.Text = "Box"
        '
        'IBeam2ToolStripButton2En
        '
        Me.IBeam2ToolStripButton2En.Name = "IBeam2ToolStripButton2En"
        Me.IBeam2ToolStripButton2En.Text = "I"
        '
        'GroupBox340
        '
        Me.GroupBox340.Controls.Add(Me.tWPlateBeam3NumericUpDown)
        Me.GroupBox340.Controls.Add(Me.tFPlateBeam3NumericUpDown)
        Me.GroupBox340.Controls.Add(Me.IPBBeam3ComboBox)
        Me.GroupBox340.Controls.Add(Me.Label39)
        Me.GroupBox340.Controls.Add(Me.DistBeam3NumericUpDown)
        Me.GroupBox340.Controls.Add(Me.IPEBeam3ComboBox)
        Me.GroupBox340.Controls.Add(Me.Label40)
        Me.GroupBox340.Controls.Add(Me.Label41)
        Me.GroupBox340.Controls.Add(Me.Label42)
        Me.GroupBox340.Controls.Add(Me.Label43)
        Me.GroupBox340.Controls.Add(Me.Label44)
        Me.GroupBox340.Controls.Add(Me.hWPlateBeam3NumericUpDown)
        Me.GroupBox340.Controls.Add(Me.bFPlateBeam3NumericUpDown)
        Me.GroupBox340.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox340.Name = "GroupBox340"
        Me.GroupBox340.Size = New System.Drawing.Size(290, 164)
        '
        'tWPlateBeam3NumericUpDown
        '
        Me.tWPlateBeam3NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.tWPlateBeam3NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWPlateBeam3NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWPlateBeam3NumericUpDown.Name = "tWPlateBeam3NumericUpDown"
        Me.tWPlateBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFPlateBeam3NumericUpDown
        '
        Me.tFPlateBeam3NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.tFPlateBeam3NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFPlateBeam3NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFPlateBeam3NumericUpDown.Name = "tFPlateBeam3NumericUpDown"
        Me.tFPlateBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPBBeam3ComboBox
        '
        Me.IPBBeam3ComboBox.Items.AddRange(New Object() {"IPB900", "IPB800", "IPB700", "IPB650", "IPB600", "IPB550", "IPB500", "IPB450", "IPB400", "IPB360", "IPB340", "IPB320", "IPB300", "IPB280", "IPB260", "IPB240", "IPB220", "IPB200", "IPB180", "IPB160", "IPB140", "IPB120", "IPB100"})
        Me.IPBBeam3ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPBBeam3ComboBox.Name = "IPBBeam3ComboBox"
        Me.IPBBeam3ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(75, 38)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(210, 22)
        Me.Label39.Text = "فاصله محورتامحور پروفيلها"
        '
        'DistBeam3NumericUpDown
        '
        Me.DistBeam3NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DistBeam3NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.DistBeam3NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.DistBeam3NumericUpDown.Name = "DistBeam3NumericUpDown"
        Me.DistBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPEBeam3ComboBox
        '
        Me.IPEBeam3ComboBox.Items.AddRange(New Object() {"IPE600", "IPE550", "IPE500", "IPE450", "IPE400", "IPE360", "IPE330", "IPE300", "IPE270", "IPE240", "IPE220", "IPE200", "IPE180", "IPE160", "IPE140", "IPE120", "IPE100", "IPE80"})
        Me.IPEBeam3ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPEBeam3ComboBox.Name = "IPEBeam3ComboBox"
        Me.IPEBeam3ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(120, 11)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(165, 24)
        Me.Label40.Text = "شماره مقطع تیر"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(75, 113)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(210, 22)
        Me.Label41.Text = "عرض ورق تقويت درجان تیر"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(75, 63)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(210, 22)
        Me.Label42.Text = "عرض ورق تقويت در بال تیر"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(75, 86)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(210, 24)
        Me.Label43.Text = "ضخامت ورق تقويت در بال تیر"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(75, 136)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(210, 22)
        Me.Label44.Text = "ضخامت ورق تقويت درجان تیر"
        '
        'hWPlateBeam3NumericUpDown
        '
        Me.hWPlateBeam3NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWPlateBeam3NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.hWPlateBeam3NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWPlateBeam3NumericUpDown.Name = "hWPlateBeam3NumericUpDown"
        Me.hWPlateBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'bFPlateBeam3NumericUpDown
        '
        Me.bFPlateBeam3NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFPlateBeam3NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.bFPlateBeam3NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFPlateBeam3NumericUpDown.Name = "bFPlateBeam3NumericUpDown"
        Me.bFPlateBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'GroupBox342
        '
        Me.GroupBox342.Controls.Add(Me.GapXBeam3NumericUpDown)
        Me.GroupBox342.Controls.Add(Me.Label45)
        Me.GroupBox342.Controls.Add(Me.Label161)
        Me.GroupBox342.Controls.Add(Me.LevelYBeam3NumericUpDown)
        Me.GroupBox342.Location = New System.Drawing.Point(3, 200)
        Me.GroupBox342.Name = "GroupBox342"
        Me.GroupBox342.Size = New System.Drawing.Size(290, 74)
        '
        'GapXBeam3NumericUpDown
        '
        Me.GapXBeam3NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.GapXBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.GapXBeam3NumericUpDown.Name = "GapXBeam3NumericUpDown"
        Me.GapXBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(75, 18)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(205, 20)
        Me.Label45.Text = "Gap X"
        '
        'GroupBox341
        '
        Me.GroupBox341.Controls.Add(Me.tWboxImBeam3NumericUpDown)
        Me.GroupBox341.Controls.Add(Me.tWboxIBeam3NumericUpDown)
        Me.GroupBox341.Controls.Add(Me.tFboxIBeam3NumericUpDown)
        Me.GroupBox341.Controls.Add(Me.Label46)
        Me.GroupBox341.Controls.Add(Me.Label47)
        Me.GroupBox341.Controls.Add(Me.Label48)
        Me.GroupBox341.Controls.Add(Me.hWboxIBeam3NumericUpDown)
        Me.GroupBox341.Controls.Add(Me.Label49)
        Me.GroupBox341.Controls.Add(Me.Label50)
        Me.GroupBox341.Controls.Add(Me.bFboxIBeam3NumericUpDown)
        Me.GroupBox341.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox341.Name = "GroupBox341"
        Me.GroupBox341.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox341.Visible = False
        '
        'tWboxImBeam3NumericUpDown
        '
        Me.tWboxImBeam3NumericUpDown.Location = New System.Drawing.Point(10, 111)
        Me.tWboxImBeam3NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxImBeam3NumericUpDown.Name = "tWboxImBeam3NumericUpDown"
        Me.tWboxImBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tWboxIBeam3NumericUpDown
        '
        Me.tWboxIBeam3NumericUpDown.Location = New System.Drawing.Point(10, 86)
        Me.tWboxIBeam3NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxIBeam3NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWboxIBeam3NumericUpDown.Name = "tWboxIBeam3NumericUpDown"
        Me.tWboxIBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFboxIBeam3NumericUpDown
        '
        Me.tFboxIBeam3NumericUpDown.Location = New System.Drawing.Point(10, 36)
        Me.tFboxIBeam3NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFboxIBeam3NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFboxIBeam3NumericUpDown.Name = "tFboxIBeam3NumericUpDown"
        Me.tFboxIBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(75, 109)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(210, 22)
        Me.Label46.Text = "ضخامت درجان مياني تیر"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(75, 60)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(210, 22)
        Me.Label47.Text = "عرض در جان تیر"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(75, 84)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(210, 22)
        Me.Label48.Text = "ضخامت درجان بيروني تیر"
        '
        'hWboxIBeam3NumericUpDown
        '
        Me.hWboxIBeam3NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWboxIBeam3NumericUpDown.Location = New System.Drawing.Point(10, 61)
        Me.hWboxIBeam3NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWboxIBeam3NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.hWboxIBeam3NumericUpDown.Name = "hWboxIBeam3NumericUpDown"
        Me.hWboxIBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(75, 11)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(210, 22)
        Me.Label49.Text = "عرض ورق  در بال تیر"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(75, 34)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(210, 24)
        Me.Label50.Text = "ضخامت ورق  در بال تیر"
        '
        'bFboxIBeam3NumericUpDown
        '
        Me.bFboxIBeam3NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFboxIBeam3NumericUpDown.Location = New System.Drawing.Point(10, 11)
        Me.bFboxIBeam3NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFboxIBeam3NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.bFboxIBeam3NumericUpDown.Name = "bFboxIBeam3NumericUpDown"
        Me.bFboxIBeam3NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Beam3Section23
        '
        Me.Beam3Section23.BackColor = System.Drawing.Color.Azure
        Me.Beam3Section23.Location = New System.Drawing.Point(3, 275)
        Me.Beam3Section23.Name = "Beam3Section23"
        Me.Beam3Section23.Size = New System.Drawing.Size(200, 95)
        '
        'GroupBox360
        '
        Me.GroupBox360.Controls.Add(Me.tWPlateBeam4NumericUpDown)
        Me.GroupBox360.Controls.Add(Me.tFPlateBeam4NumericUpDown)
        Me.GroupBox360.Controls.Add(Me.IPBBeam4ComboBox)
        Me.GroupBox360.Controls.Add(Me.Label51)
        Me.GroupBox360.Controls.Add(Me.DistBeam4NumericUpDown)
        Me.GroupBox360.Controls.Add(Me.IPEBeam4ComboBox)
        Me.GroupBox360.Controls.Add(Me.Label52)
        Me.GroupBox360.Controls.Add(Me.Label53)
        Me.GroupBox360.Controls.Add(Me.Label54)
        Me.GroupBox360.Controls.Add(Me.Label55)
        Me.GroupBox360.Controls.Add(Me.Label56)
        Me.GroupBox360.Controls.Add(Me.hWPlateBeam4NumericUpDown)
        Me.GroupBox360.Controls.Add(Me.bFPlateBeam4NumericUpDown)
        Me.GroupBox360.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox360.Name = "GroupBox360"
        Me.GroupBox360.Size = New System.Drawing.Size(290, 164)
        '
        'tWPlateBeam4NumericUpDown
        '
        Me.tWPlateBeam4NumericUpDown.Location = New System.Drawing.Point(10, 138)
        Me.tWPlateBeam4NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWPlateBeam4NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWPlateBeam4NumericUpDown.Name = "tWPlateBeam4NumericUpDown"
        Me.tWPlateBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFPlateBeam4NumericUpDown
        '
        Me.tFPlateBeam4NumericUpDown.Location = New System.Drawing.Point(10, 88)
        Me.tFPlateBeam4NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFPlateBeam4NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFPlateBeam4NumericUpDown.Name = "tFPlateBeam4NumericUpDown"
        Me.tFPlateBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPBBeam4ComboBox
        '
        Me.IPBBeam4ComboBox.Items.AddRange(New Object() {"IPB900", "IPB800", "IPB700", "IPB650", "IPB600", "IPB550", "IPB500", "IPB450", "IPB400", "IPB360", "IPB340", "IPB320", "IPB300", "IPB280", "IPB260", "IPB240", "IPB220", "IPB200", "IPB180", "IPB160", "IPB140", "IPB120", "IPB100"})
        Me.IPBBeam4ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPBBeam4ComboBox.Name = "IPBBeam4ComboBox"
        Me.IPBBeam4ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(75, 38)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(210, 22)
        Me.Label51.Text = "فاصله محورتامحور پروفيلها"
        '
        'DistBeam4NumericUpDown
        '
        Me.DistBeam4NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DistBeam4NumericUpDown.Location = New System.Drawing.Point(10, 38)
        Me.DistBeam4NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.DistBeam4NumericUpDown.Name = "DistBeam4NumericUpDown"
        Me.DistBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'IPEBeam4ComboBox
        '
        Me.IPEBeam4ComboBox.Items.AddRange(New Object() {"IPE600", "IPE550", "IPE500", "IPE450", "IPE400", "IPE360", "IPE330", "IPE300", "IPE270", "IPE240", "IPE220", "IPE200", "IPE180", "IPE160", "IPE140", "IPE120", "IPE100", "IPE80"})
        Me.IPEBeam4ComboBox.Location = New System.Drawing.Point(10, 11)
        Me.IPEBeam4ComboBox.Name = "IPEBeam4ComboBox"
        Me.IPEBeam4ComboBox.Size = New System.Drawing.Size(105, 24)
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(120, 11)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(165, 24)
        Me.Label52.Text = "شماره مقطع تیر"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(75, 113)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(210, 22)
        Me.Label53.Text = "عرض ورق تقويت درجان تیر"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(75, 63)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(210, 22)
        Me.Label54.Text = "عرض ورق تقويت در بال تیر"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(75, 86)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(210, 24)
        Me.Label55.Text = "ضخامت ورق تقويت در بال تیر"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(75, 136)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(210, 22)
        Me.Label56.Text = "ضخامت ورق تقويت درجان تیر"
        '
        'hWPlateBeam4NumericUpDown
        '
        Me.hWPlateBeam4NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWPlateBeam4NumericUpDown.Location = New System.Drawing.Point(10, 113)
        Me.hWPlateBeam4NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWPlateBeam4NumericUpDown.Name = "hWPlateBeam4NumericUpDown"
        Me.hWPlateBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'bFPlateBeam4NumericUpDown
        '
        Me.bFPlateBeam4NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFPlateBeam4NumericUpDown.Location = New System.Drawing.Point(10, 63)
        Me.bFPlateBeam4NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFPlateBeam4NumericUpDown.Name = "bFPlateBeam4NumericUpDown"
        Me.bFPlateBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'GroupBox362
        '
        Me.GroupBox362.Controls.Add(Me.GapXBeam4NumericUpDown)
        Me.GroupBox362.Controls.Add(Me.Label57)
        Me.GroupBox362.Controls.Add(Me.Label162)
        Me.GroupBox362.Controls.Add(Me.LevelYBeam4NumericUpDown)
        Me.GroupBox362.Location = New System.Drawing.Point(3, 200)
        Me.GroupBox362.Name = "GroupBox362"
        Me.GroupBox362.Size = New System.Drawing.Size(290, 74)
        '
        'GapXBeam4NumericUpDown
        '
        Me.GapXBeam4NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.GapXBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.GapXBeam4NumericUpDown.Name = "GapXBeam4NumericUpDown"
        Me.GapXBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(75, 18)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(205, 20)
        Me.Label57.Text = "Gap X"
        '
        'GroupBox361
        '
        Me.GroupBox361.Controls.Add(Me.tWboxImBeam4NumericUpDown)
        Me.GroupBox361.Controls.Add(Me.tWboxIBeam4NumericUpDown)
        Me.GroupBox361.Controls.Add(Me.tFboxIBeam4NumericUpDown)
        Me.GroupBox361.Controls.Add(Me.Label58)
        Me.GroupBox361.Controls.Add(Me.Label59)
        Me.GroupBox361.Controls.Add(Me.Label60)
        Me.GroupBox361.Controls.Add(Me.hWboxIBeam4NumericUpDown)
        Me.GroupBox361.Controls.Add(Me.Label61)
        Me.GroupBox361.Controls.Add(Me.Label62)
        Me.GroupBox361.Controls.Add(Me.bFboxIBeam4NumericUpDown)
        Me.GroupBox361.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox361.Name = "GroupBox361"
        Me.GroupBox361.Size = New System.Drawing.Size(290, 164)
        Me.GroupBox361.Visible = False
        '
        'tWboxImBeam4NumericUpDown
        '
        Me.tWboxImBeam4NumericUpDown.Location = New System.Drawing.Point(10, 111)
        Me.tWboxImBeam4NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxImBeam4NumericUpDown.Name = "tWboxImBeam4NumericUpDown"
        Me.tWboxImBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tWboxIBeam4NumericUpDown
        '
        Me.tWboxIBeam4NumericUpDown.Location = New System.Drawing.Point(10, 86)
        Me.tWboxIBeam4NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tWboxIBeam4NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tWboxIBeam4NumericUpDown.Name = "tWboxIBeam4NumericUpDown"
        Me.tWboxIBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'tFboxIBeam4NumericUpDown
        '
        Me.tFboxIBeam4NumericUpDown.Location = New System.Drawing.Point(10, 36)
        Me.tFboxIBeam4NumericUpDown.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.tFboxIBeam4NumericUpDown.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.tFboxIBeam4NumericUpDown.Name = "tFboxIBeam4NumericUpDown"
        Me.tFboxIBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(75, 109)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(210, 22)
        Me.Label58.Text = "ضخامت درجان مياني تیر"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(75, 60)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(210, 22)
        Me.Label59.Text = "عرض در جان تیر"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(75, 84)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(210, 22)
        Me.Label60.Text = "ضخامت درجان بيروني تیر"
        '
        'hWboxIBeam4NumericUpDown
        '
        Me.hWboxIBeam4NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hWboxIBeam4NumericUpDown.Location = New System.Drawing.Point(10, 61)
        Me.hWboxIBeam4NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.hWboxIBeam4NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.hWboxIBeam4NumericUpDown.Name = "hWboxIBeam4NumericUpDown"
        Me.hWboxIBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(75, 11)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(210, 22)
        Me.Label61.Text = "عرض ورق  در بال تیر"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(75, 34)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(210, 24)
        Me.Label62.Text = "ضخامت ورق  در بال تیر"
        '
        'bFboxIBeam4NumericUpDown
        '
        Me.bFboxIBeam4NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.bFboxIBeam4NumericUpDown.Location = New System.Drawing.Point(10, 11)
        Me.bFboxIBeam4NumericUpDown.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.bFboxIBeam4NumericUpDown.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.bFboxIBeam4NumericUpDown.Name = "bFboxIBeam4NumericUpDown"
        Me.bFboxIBeam4NumericUpDown.Size = New System.Drawing.Size(60, 22)
        '
        'Beam4Section23
        '
        Me.Beam4Section23.BackColor = System.Drawing.Color.Azure
        Me.Beam4Section23.Location = New System.Drawing.Point(3, 275)
        Me.Beam4Section23.Name = "Beam4Section23"
        Me.Beam4Section23.Size = New System.Drawing.Size(200, 95)
        '
        'ToolStrip340
        '
        Me.ToolStrip340.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam3ToolStripButton2En, Me.ToolStripSeparator36, Me.IPEBeam3ToolStripButton2En, Me.IPE2Beam3ToolStripButton2En, Me.ToolStripSeparator37, Me.BoxBeam3ToolStripButton2En, Me.IBeam3ToolStripButton2En})
        Me.ToolStrip340.Name = "ToolStrip340"
        '
        'IPBBeam3ToolStripButton2En
        '
        Me.IPBBeam3ToolStripButton2En.Name = "IPBBeam3ToolStripButton2En"
        Me.IPBBeam3ToolStripButton2En.Text = "IPB"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        '
        'IPEBeam3ToolStripButton2En
        '
        Me.IPEBeam3ToolStripButton2En.Name = "IPEBeam3ToolStripButton2En"
        Me.IPEBeam3ToolStripButton2En.Text = "IPE"
        '
        'IPE2Beam3ToolStripButton2En
        '
        Me.IPE2Beam3ToolStripButton2En.Name = "IPE2Beam3ToolStripButton2En"
        Me.IPE2Beam3ToolStripButton2En.Text = "2IPE"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        '
        'BoxBeam3ToolStripButton2En
        '
        Me.BoxBeam3ToolStripButton2En.Name = "BoxBeam3ToolStripButton2En"
        Me.BoxBeam3ToolStripButton2En.Text = "Box"
        '
        'IBeam3ToolStripButton2En
        '
        Me.IBeam3ToolStripButton2En.Name = "IBeam3ToolStripButton2En"
        Me.IBeam3ToolStripButton2En.Text = "I"
        '
        'ToolStrip360
        '
        Me.ToolStrip360.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam4ToolStripButton2En, Me.ToolStripSeparator38, Me.IPEBeam4ToolStripButton2En, Me.IPE2Beam4ToolStripButton2En, Me.ToolStripSeparator39, Me.BoxBeam4ToolStripButton2En, Me.IBeam4ToolStripButton2En})
        Me.ToolStrip360.Name = "ToolStrip360"
        '
        'IPBBeam4ToolStripButton2En
        '
        Me.IPBBeam4ToolStripButton2En.Name = "IPBBeam4ToolStripButton2En"
        Me.IPBBeam4ToolStripButton2En.Text = "IPB"
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        '
        'IPEBeam4ToolStripButton2En
        '
        Me.IPEBeam4ToolStripButton2En.Name = "IPEBeam4ToolStripButton2En"
        Me.IPEBeam4ToolStripButton2En.Text = "IPE"
        '
        'IPE2Beam4ToolStripButton2En
        '
        Me.IPE2Beam4ToolStripButton2En.Name = "IPE2Beam4ToolStripButton2En"
        Me.IPE2Beam4ToolStripButton2En.Text = "2IPE"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        '
        'BoxBeam4ToolStripButton2En
        '
        Me.BoxBeam4ToolStripButton2En.Name = "BoxBeam4ToolStripButton2En"
        Me.BoxBeam4ToolStripButton2En.Text = "Box"
        '
        'IBeam4ToolStripButton2En
        '
        Me.IBeam4ToolStripButton2En.Name = "IBeam4ToolStripButton2En"
        Me.IBeam4ToolStripButton2En.Text = "I"
        '
        'InsertConnectionData2
        '
        Me.InsertConnectionData2.Controls.Add(Me.TabPageA2)
        Me.InsertConnectionData2.Controls.Add(Me.TabPageB2)
        Me.InsertConnectionData2.Controls.Add(Me.TabPageC2)
        Me.InsertConnectionData2.Controls.Add(Me.TabPageD2)
        Me.InsertConnectionData2.Location = New System.Drawing.Point(318, 53)
        Me.InsertConnectionData2.Multiline = True
        Me.InsertConnectionData2.Name = "InsertConnectionData2"
        Me.InsertConnectionData2.SelectedIndex = 0
        Me.InsertConnectionData2.Size = New System.Drawing.Size(312, 404)
        '
        'TabPageB2
        '
        Me.TabPageB2.Controls.Add(Me.GroupBox401)
        Me.TabPageB2.Controls.Add(Me.RightConnectionTools)
        Me.TabPageB2.Controls.Add(Me.Zoom4NumericUpDown)
        Me.TabPageB2.Controls.Add(Me.GroupBox402)
        Me.TabPageB2.Controls.Add(Me.ToolStrip400)
        Me.TabPageB2.Controls.Add(Me.GroupBox403)
        Me.TabPageB2.Controls.Add(Me.GroupBox404)
        Me.TabPageB2.Controls.Add(Me.GroupBox405)
        Me.TabPageB2.Controls.Add(Me.GroupBox406)
        Me.TabPageB2.Controls.Add(Me.GroupBox407)
        Me.TabPageB2.Controls.Add(Me.GroupBox408)
        Me.TabPageB2.Controls.Add(Me.GroupBox409)
        Me.TabPageB2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageB2.Name = "TabPageB2"
        Me.TabPageB2.Size = New System.Drawing.Size(304, 378)
        Me.TabPageB2.Text = "Beam 1 parts"
        Me.TabPageB2.UseVisualStyleBackColor = True
        '
        'TabPageA2
        '
        Me.TabPageA2.Controls.Add(Me.ToolStrip500)
        Me.TabPageA2.Controls.Add(Me.Zoom9NumericUpDown)
        Me.TabPageA2.Controls.Add(Me.GroupBox502)
        Me.TabPageA2.Controls.Add(Me.GroupBox503)
        Me.TabPageA2.Controls.Add(Me.GroupBox501)
        Me.TabPageA2.Controls.Add(Me.LeftConnectionTools)
        Me.TabPageA2.Controls.Add(Me.GroupBox504)
        Me.TabPageA2.Controls.Add(Me.GroupBox505)
        Me.TabPageA2.Controls.Add(Me.GroupBox506)
        Me.TabPageA2.Controls.Add(Me.GroupBox507)
        Me.TabPageA2.Controls.Add(Me.GroupBox508)
        Me.TabPageA2.Controls.Add(Me.GroupBox509)
        Me.TabPageA2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageA2.Name = "TabPageA2"
        Me.TabPageA2.Size = New System.Drawing.Size(304, 378)
        Me.TabPageA2.Text = "Beam 2 parts"
        Me.TabPageA2.UseVisualStyleBackColor = True
        '
        'TabPageC2
        '
        Me.TabPageC2.Controls.Add(Me.ToolStrip600)
        Me.TabPageC2.Controls.Add(Me.Zoom10NumericUpDown)
        Me.TabPageC2.Controls.Add(Me.GroupBox602)
        Me.TabPageC2.Controls.Add(Me.GroupBox603)
        Me.TabPageC2.Controls.Add(Me.GroupBox601)
        Me.TabPageC2.Controls.Add(Me.TopConnectionTools)
        Me.TabPageC2.Controls.Add(Me.GroupBox604)
        Me.TabPageC2.Controls.Add(Me.GroupBox605)
        Me.TabPageC2.Controls.Add(Me.GroupBox606)
        Me.TabPageC2.Controls.Add(Me.GroupBox607)
        Me.TabPageC2.Controls.Add(Me.GroupBox608)
        Me.TabPageC2.Controls.Add(Me.GroupBox609)
        Me.TabPageC2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageC2.Name = "TabPageC2"
        Me.TabPageC2.Size = New System.Drawing.Size(304, 378)
        Me.TabPageC2.Text = "Beam 3 parts"
        Me.TabPageC2.UseVisualStyleBackColor = True
        '
        'TabPageD2
        '
        Me.TabPageD2.Controls.Add(Me.ToolStrip700)
        Me.TabPageD2.Controls.Add(Me.Zoom11NumericUpDown)
        Me.TabPageD2.Controls.Add(Me.GroupBox702)
        Me.TabPageD2.Controls.Add(Me.GroupBox703)
        Me.TabPageD2.Controls.Add(Me.GroupBox701)
        Me.TabPageD2.Controls.Add(Me.BottomConnectionTools)
        Me.TabPageD2.Controls.Add(Me.GroupBox704)
        Me.TabPageD2.Controls.Add(Me.GroupBox706)
        Me.TabPageD2.Controls.Add(Me.GroupBox705)
        Me.TabPageD2.Controls.Add(Me.GroupBox707)
        Me.TabPageD2.Controls.Add(Me.GroupBox708)
        Me.TabPageD2.Controls.Add(Me.GroupBox709)
        Me.TabPageD2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageD2.Name = "TabPageD2"
        Me.TabPageD2.Size = New System.Drawing.Size(304, 378)
        Me.TabPageD2.Text = "Beam 4 parts"
        Me.TabPageD2.UseVisualStyleBackColor = True
        '
        'ToolStrip500
        '
        Me.ToolStrip500.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Plate0Beam2ToolStripButton, Me.Plate1Beam2ToolStripButton, Me.Plate2Beam2ToolStripButton, Me.Plate3Beam2ToolStripButton, Me.Plate4Beam2ToolStripButton, Me.Plate5Beam2ToolStripButton, Me.Plate6Beam2ToolStripButton, Me.AngleTopLeftBeam2Button, Me.AngleBottomLeftBeam2Button, Me.AngleWebBeam2Button})
        Me.ToolStrip500.Name = "ToolStrip500"
        '
        'Plate1Beam2ToolStripButton
        '
        Me.Plate1Beam2ToolStripButton.Name = "Plate1Beam2ToolStripButton"
        Me.Plate1Beam2ToolStripButton.Text = "P1"
        '
        'Plate3Beam2ToolStripButton
        '
        Me.Plate3Beam2ToolStripButton.Name = "Plate3Beam2ToolStripButton"
        Me.Plate3Beam2ToolStripButton.Text = "P3"
        '
        'Plate2Beam2ToolStripButton
        '
        Me.Plate2Beam2ToolStripButton.Name = "Plate2Beam2ToolStripButton"
        Me.Plate2Beam2ToolStripButton.Text = "P2"
        '
        'Zoom9NumericUpDown
        '
        Me.Zoom9NumericUpDown.DecimalPlaces = 2
        Me.Zoom9NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom9NumericUpDown.Location = New System.Drawing.Point(210, 240)
        Me.Zoom9NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom9NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom9NumericUpDown.Name = "Zoom9NumericUpDown"
        Me.Zoom9NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox502
        '
        Me.GroupBox502.Controls.Add(Me.Label63)
        Me.GroupBox502.Controls.Add(Me.n1Sbeam2NumericUpDown)
        Me.GroupBox502.Controls.Add(Me.b1Sbeam2NumericUpDown)
        Me.GroupBox502.Controls.Add(Me.b2Sbeam2NumericUpDown)
        Me.GroupBox502.Controls.Add(Me.Label64)
        Me.GroupBox502.Controls.Add(Me.Label65)
        Me.GroupBox502.Controls.Add(Me.Label66)
        Me.GroupBox502.Controls.Add(Me.Label67)
        Me.GroupBox502.Controls.Add(Me.Label68)
        Me.GroupBox502.Controls.Add(Me.t1Sbeam2NumericUpDown)
        Me.GroupBox502.Controls.Add(Me.h2Sbeam2NumericUpDown)
        Me.GroupBox502.Controls.Add(Me.h1Sbeam2NumericUpDown)
        Me.GroupBox502.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox502.Name = "GroupBox502"
        Me.GroupBox502.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox502.Text = "Plate 2"
        Me.GroupBox502.Visible = False
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(75, 18)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(205, 20)
        Me.Label63.Text = "b1 S"
        '
        'n1Sbeam2NumericUpDown
        '
        Me.n1Sbeam2NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.n1Sbeam2NumericUpDown.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.n1Sbeam2NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.n1Sbeam2NumericUpDown.Name = "n1Sbeam2NumericUpDown"
        Me.n1Sbeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1Sbeam2NumericUpDown
        '
        Me.b1Sbeam2NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1Sbeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1Sbeam2NumericUpDown.Name = "b1Sbeam2NumericUpDown"
        Me.b1Sbeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b2Sbeam2NumericUpDown
        '
        Me.b2Sbeam2NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.b2Sbeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2Sbeam2NumericUpDown.Name = "b2Sbeam2NumericUpDown"
        Me.b2Sbeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(75, 43)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(205, 20)
        Me.Label64.Text = "b2 S"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(75, 68)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(205, 20)
        Me.Label65.Text = "h1 S"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(75, 93)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(205, 20)
        Me.Label66.Text = "h2 S"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(75, 118)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(205, 20)
        Me.Label67.Text = "n1 S"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(75, 143)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(205, 20)
        Me.Label68.Text = "t1 S"
        '
        't1Sbeam2NumericUpDown
        '
        Me.t1Sbeam2NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1Sbeam2NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1Sbeam2NumericUpDown.Name = "t1Sbeam2NumericUpDown"
        Me.t1Sbeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h2Sbeam2NumericUpDown
        '
        Me.h2Sbeam2NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.h2Sbeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h2Sbeam2NumericUpDown.Name = "h2Sbeam2NumericUpDown"
        Me.h2Sbeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1Sbeam2NumericUpDown
        '
        Me.h1Sbeam2NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1Sbeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1Sbeam2NumericUpDown.Name = "h1Sbeam2NumericUpDown"
        Me.h1Sbeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox503
        '
        Me.GroupBox503.Controls.Add(Me.Label69)
        Me.GroupBox503.Controls.Add(Me.b1pBeam2NumericUpDown)
        Me.GroupBox503.Controls.Add(Me.t1pBeam2NumericUpDown)
        Me.GroupBox503.Controls.Add(Me.Label70)
        Me.GroupBox503.Controls.Add(Me.Label71)
        Me.GroupBox503.Controls.Add(Me.h1pBeam2NumericUpDown)
        Me.GroupBox503.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox503.Name = "GroupBox503"
        Me.GroupBox503.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox503.Text = "Plate 3"
        Me.GroupBox503.Visible = False
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(75, 18)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(205, 20)
        Me.Label69.Text = "b1p"
        '
        'b1pBeam2NumericUpDown
        '
        Me.b1pBeam2NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1pBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1pBeam2NumericUpDown.Name = "b1pBeam2NumericUpDown"
        Me.b1pBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        't1pBeam2NumericUpDown
        '
        Me.t1pBeam2NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.t1pBeam2NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1pBeam2NumericUpDown.Name = "t1pBeam2NumericUpDown"
        Me.t1pBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(75, 43)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(205, 20)
        Me.Label70.Text = "h1p"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(75, 68)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(205, 20)
        Me.Label71.Text = "t1p"
        '
        'h1pBeam2NumericUpDown
        '
        Me.h1pBeam2NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.h1pBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1pBeam2NumericUpDown.Name = "h1pBeam2NumericUpDown"
        Me.h1pBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox501
        '
        Me.GroupBox501.Controls.Add(Me.t1TopBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.b1TopBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.L1TopBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.Label73)
        Me.GroupBox501.Controls.Add(Me.Label74)
        Me.GroupBox501.Controls.Add(Me.Label75)
        Me.GroupBox501.Controls.Add(Me.Label76)
        Me.GroupBox501.Controls.Add(Me.Label77)
        Me.GroupBox501.Controls.Add(Me.L3TopBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.L2TopBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.b2TopBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.Label72)
        Me.GroupBox501.Controls.Add(Me.Label8)
        Me.GroupBox501.Controls.Add(Me.Label87)
        Me.GroupBox501.Controls.Add(Me.Label130)
        Me.GroupBox501.Controls.Add(Me.Label131)
        Me.GroupBox501.Controls.Add(Me.t1BottomBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.b1BottomBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.L1BottomBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.L3BottomBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.L2BottomBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.b2BottomBeam2NumericUpDown)
        Me.GroupBox501.Controls.Add(Me.Label268)
        Me.GroupBox501.Controls.Add(Me.Label269)
        Me.GroupBox501.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox501.Name = "GroupBox501"
        Me.GroupBox501.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox501.Text = "Plate 0 / Plate 1"
        '
        'Label268
        '
        Me.Label268.Location = New System.Drawing.Point(213, 118)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(75, 20)
        Me.Label268.Text = "b2 Bottom"
        '
        'Label269
        '
        Me.Label269.Location = New System.Drawing.Point(213, 143)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(75, 20)
        Me.Label269.Text = "t1 Bottom"
        '
        't1TopBeam2NumericUpDown
        '
        Me.t1TopBeam2NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1TopBeam2NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1TopBeam2NumericUpDown.Name = "t1TopBeam2NumericUpDown"
        Me.t1TopBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1TopBeam2NumericUpDown
        '
        Me.b1TopBeam2NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1TopBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1TopBeam2NumericUpDown.Name = "b1TopBeam2NumericUpDown"
        Me.b1TopBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1TopBeam2NumericUpDown
        '
        Me.L1TopBeam2NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.L1TopBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1TopBeam2NumericUpDown.Name = "L1TopBeam2NumericUpDown"
        Me.L1TopBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(68, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(75, 20)
        Me.Label73.Text = "L1 Top"
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(68, 43)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(75, 20)
        Me.Label74.Text = "L2 Top"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(68, 68)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(75, 20)
        Me.Label75.Text = "L3 Top"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(68, 93)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(75, 20)
        Me.Label76.Text = "b1 Top"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(68, 118)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(75, 20)
        Me.Label77.Text = "b2 Top"
        '
        'L3TopBeam2NumericUpDown
        '
        Me.L3TopBeam2NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.L3TopBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3TopBeam2NumericUpDown.Name = "L3TopBeam2NumericUpDown"
        Me.L3TopBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2TopBeam2NumericUpDown
        '
        Me.L2TopBeam2NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.L2TopBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2TopBeam2NumericUpDown.Name = "L2TopBeam2NumericUpDown"
        Me.L2TopBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2TopBeam2NumericUpDown
        '
        Me.b2TopBeam2NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.b2TopBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2TopBeam2NumericUpDown.Name = "b2TopBeam2NumericUpDown"
        Me.b2TopBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'LeftConnectionTools
        '
        Me.LeftConnectionTools.BackColor = System.Drawing.Color.Azure
        Me.LeftConnectionTools.Location = New System.Drawing.Point(3, 240)
        Me.LeftConnectionTools.Name = "LeftConnectionTools"
        Me.LeftConnectionTools.Size = New System.Drawing.Size(200, 120)
        '
        'TopBeam3ToolStripSplitButtonEn
        '
        Me.TopBeam3ToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam3ToolStripButtonEn, Me.ToolStripSeparator40, Me.IPEBeam3ToolStripButtonEn, Me.IPE2Beam3ToolStripButtonEn, Me.ToolStripSeparator41, Me.BoxBeam3ToolStripButtonEn, Me.IBeam3ToolStripButtonEn})
        Me.TopBeam3ToolStripSplitButtonEn.Name = "TopBeam3ToolStripSplitButtonEn"
        Me.TopBeam3ToolStripSplitButtonEn.Text = "Top Beam 3"
        '
        'IPBBeam3ToolStripButtonEn
        '
        Me.IPBBeam3ToolStripButtonEn.Name = "IPBBeam3ToolStripButtonEn"
        Me.IPBBeam3ToolStripButtonEn.Text = "Beam Type                    IPB"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        '
        'IPEBeam3ToolStripButtonEn
        '
        Me.IPEBeam3ToolStripButtonEn.Name = "IPEBeam3ToolStripButtonEn"
        Me.IPEBeam3ToolStripButtonEn.Text = "Beam Type                    IPE"
        '
        'IPE2Beam3ToolStripButtonEn
        '
        Me.IPE2Beam3ToolStripButtonEn.Name = "IPE2Beam3ToolStripButtonEn"
        Me.IPE2Beam3ToolStripButtonEn.Text = "Beam Type                  2IPE"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        '
        'BoxBeam3ToolStripButtonEn
        '
        Me.BoxBeam3ToolStripButtonEn.Name = "BoxBeam3ToolStripButtonEn"
        Me.BoxBeam3ToolStripButtonEn.Text = "Beam Type                    PlateGirder Box"
        '
        'IBeam3ToolStripButtonEn
        '
        Me.IBeam3ToolStripButtonEn.Name = "IBeam3ToolStripButtonEn"
        Me.IBeam3ToolStripButtonEn.Text = "Beam Type                    PlateGirder I"
        '
        'BottomBeam4ToolStripSplitButtonEn
        '
        Me.BottomBeam4ToolStripSplitButtonEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam4ToolStripButtonEn, Me.ToolStripSeparator42, Me.IPEBeam4ToolStripButtonEn, Me.IPE2Beam4ToolStripButtonEn, Me.ToolStripSeparator43, Me.BoxBeam4ToolStripButtonEn, Me.IBeam4ToolStripButtonEn})
        Me.BottomBeam4ToolStripSplitButtonEn.Name = "BottomBeam4ToolStripSplitButtonEn"
        Me.BottomBeam4ToolStripSplitButtonEn.Text = "Bottom Beam 4"
        '
        'IPBBeam4ToolStripButtonEn
        '
        Me.IPBBeam4ToolStripButtonEn.Name = "IPBBeam4ToolStripButtonEn"
        Me.IPBBeam4ToolStripButtonEn.Text = "Beam Type                    IPB"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        '
        'IPEBeam4ToolStripButtonEn
        '
        Me.IPEBeam4ToolStripButtonEn.Name = "IPEBeam4ToolStripButtonEn"
        Me.IPEBeam4ToolStripButtonEn.Text = "Beam Type                    IPE"
        '
        'IPE2Beam4ToolStripButtonEn
        '
        Me.IPE2Beam4ToolStripButtonEn.Name = "IPE2Beam4ToolStripButtonEn"
        Me.IPE2Beam4ToolStripButtonEn.Text = "Beam Type                  2IPE"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        '
        'BoxBeam4ToolStripButtonEn
        '
        Me.BoxBeam4ToolStripButtonEn.Name = "BoxBeam4ToolStripButtonEn"
        Me.BoxBeam4ToolStripButtonEn.Text = "Beam Type                    PlateGirder Box"
        '
        'IBeam4ToolStripButtonEn
        '
        Me.IBeam4ToolStripButtonEn.Name = "IBeam4ToolStripButtonEn"
        Me.IBeam4ToolStripButtonEn.Text = "Beam Type                    PlateGirder I"
        '
        'ToolStrip600
        '
        Me.ToolStrip600.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Plate0Beam3ToolStripButton, Me.Plate1Beam3ToolStripButton, Me.Plate2Beam3ToolStripButton, Me.Plate3Beam3ToolStripButton, Me.Plate4Beam3ToolStripButton, Me.Plate5Beam3ToolStripButton, Me.Plate6Beam3ToolStripButton, Me.AngleTopRightBeam3Button, Me.AngleBottomRightBeam3Button, Me.AngleWebBeam3Button})
        Me.ToolStrip600.Name = "ToolStrip600"
        '
        'Plate1Beam3ToolStripButton
        '
        Me.Plate1Beam3ToolStripButton.Name = "Plate1Beam3ToolStripButton"
        Me.Plate1Beam3ToolStripButton.Text = "P1"
        '
        'Plate3Beam3ToolStripButton
        '
        Me.Plate3Beam3ToolStripButton.Name = "Plate3Beam3ToolStripButton"
        Me.Plate3Beam3ToolStripButton.Text = "P3"
        '
        'Plate2Beam3ToolStripButton
        '
        Me.Plate2Beam3ToolStripButton.Name = "Plate2Beam3ToolStripButton"
        Me.Plate2Beam3ToolStripButton.Text = "P2"
        '
        'Zoom10NumericUpDown
        '
        Me.Zoom10NumericUpDown.DecimalPlaces = 2
        Me.Zoom10NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom10NumericUpDown.Location = New System.Drawing.Point(210, 240)
        Me.Zoom10NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom10NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom10NumericUpDown.Name = "Zoom10NumericUpDown"
        Me.Zoom10NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox602
        '
        Me.GroupBox602.Controls.Add(Me.Label78)
        Me.GroupBox602.Controls.Add(Me.n1Sbeam3NumericUpDown)
        Me.GroupBox602.Controls.Add(Me.b1Sbeam3NumericUpDown)
        Me.GroupBox602.Controls.Add(Me.b2Sbeam3NumericUpDown)
        Me.GroupBox602.Controls.Add(Me.Label79)
        Me.GroupBox602.Controls.Add(Me.Label80)
        Me.GroupBox602.Controls.Add(Me.Label81)
        Me.GroupBox602.Controls.Add(Me.Label82)
        Me.GroupBox602.Controls.Add(Me.Label83)
        Me.GroupBox602.Controls.Add(Me.t1Sbeam3NumericUpDown)
        Me.GroupBox602.Controls.Add(Me.h2Sbeam3NumericUpDown)
        Me.GroupBox602.Controls.Add(Me.h1Sbeam3NumericUpDown)
        Me.GroupBox602.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox602.Name = "GroupBox602"
        Me.GroupBox602.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox602.Text = "Plate 2"
        Me.GroupBox602.Visible = False
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(75, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(205, 20)
        Me.Label78.Text = "b1 S"
        '
        'n1Sbeam3NumericUpDown
        '
        Me.n1Sbeam3NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.n1Sbeam3NumericUpDown.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.n1Sbeam3NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.n1Sbeam3NumericUpDown.Name = "n1Sbeam3NumericUpDown"
        Me.n1Sbeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1Sbeam3NumericUpDown
        '
        Me.b1Sbeam3NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1Sbeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1Sbeam3NumericUpDown.Name = "b1Sbeam3NumericUpDown"
        Me.b1Sbeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b2Sbeam3NumericUpDown
        '
        Me.b2Sbeam3NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.b2Sbeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2Sbeam3NumericUpDown.Name = "b2Sbeam3NumericUpDown"
        Me.b2Sbeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(75, 43)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(205, 20)
        Me.Label79.Text = "b2 S"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(75, 68)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(205, 20)
        Me.Label80.Text = "h1 S"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(75, 93)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(205, 20)
        Me.Label81.Text = "h2 S"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(75, 118)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(205, 20)
        Me.Label82.Text = "n1 S"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(75, 143)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(205, 20)
        Me.Label83.Text = "t1 S"
        '
        't1Sbeam3NumericUpDown
        '
        Me.t1Sbeam3NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1Sbeam3NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1Sbeam3NumericUpDown.Name = "t1Sbeam3NumericUpDown"
        Me.t1Sbeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h2Sbeam3NumericUpDown
        '
        Me.h2Sbeam3NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.h2Sbeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h2Sbeam3NumericUpDown.Name = "h2Sbeam3NumericUpDown"
        Me.h2Sbeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1Sbeam3NumericUpDown
        '
        Me.h1Sbeam3NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1Sbeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1Sbeam3NumericUpDown.Name = "h1Sbeam3NumericUpDown"
        Me.h1Sbeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox603
        '
        Me.GroupBox603.Controls.Add(Me.Label84)
        Me.GroupBox603.Controls.Add(Me.b1pBeam3NumericUpDown)
        Me.GroupBox603.Controls.Add(Me.t1pBeam3NumericUpDown)
        Me.GroupBox603.Controls.Add(Me.Label85)
        Me.GroupBox603.Controls.Add(Me.Label86)
        Me.GroupBox603.Controls.Add(Me.h1pBeam3NumericUpDown)
        Me.GroupBox603.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox603.Name = "GroupBox603"
        Me.GroupBox603.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox603.Text = "Plate 3"
        Me.GroupBox603.Visible = False
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(75, 18)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(205, 20)
        Me.Label84.Text = "b1p"
        '
        'b1pBeam3NumericUpDown
        '
        Me.b1pBeam3NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1pBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1pBeam3NumericUpDown.Name = "b1pBeam3NumericUpDown"
        Me.b1pBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        't1pBeam3NumericUpDown
        '
        Me.t1pBeam3NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.t1pBeam3NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1pBeam3NumericUpDown.Name = "t1pBeam3NumericUpDown"
        Me.t1pBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(75, 43)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(205, 20)
        Me.Label85.Text = "h1p"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(75, 68)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(205, 20)
        Me.Label86.Text = "t1p"
        '
        'h1pBeam3NumericUpDown
        '
        Me.h1pBeam3NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.h1pBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1pBeam3NumericUpDown.Name = "h1pBeam3NumericUpDown"
        Me.h1pBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox601
        '
        Me.GroupBox601.Controls.Add(Me.t1TopBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.b1TopBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.L1TopBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.Label88)
        Me.GroupBox601.Controls.Add(Me.Label89)
        Me.GroupBox601.Controls.Add(Me.Label90)
        Me.GroupBox601.Controls.Add(Me.Label91)
        Me.GroupBox601.Controls.Add(Me.Label92)
        Me.GroupBox601.Controls.Add(Me.L3TopBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.L2TopBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.b2TopBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.t1BottomBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.b1BottomBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.L1BottomBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.L3BottomBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.L2BottomBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.b2BottomBeam3NumericUpDown)
        Me.GroupBox601.Controls.Add(Me.Label134)
        Me.GroupBox601.Controls.Add(Me.Label135)
        Me.GroupBox601.Controls.Add(Me.Label145)
        Me.GroupBox601.Controls.Add(Me.Label149)
        Me.GroupBox601.Controls.Add(Me.Label148)
        Me.GroupBox601.Controls.Add(Me.Label270)
        Me.GroupBox601.Controls.Add(Me.Label271)
        Me.GroupBox601.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox601.Name = "GroupBox601"
        Me.GroupBox601.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox601.Text = "Plate 0 / Plate 1"
        '
        'Label270
        '
        Me.Label270.Location = New System.Drawing.Point(213, 118)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(75, 20)
        Me.Label270.Text = "b2 Bottom"
        '
        'Label271
        '
        Me.Label271.Location = New System.Drawing.Point(213, 143)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(75, 20)
        Me.Label271.Text = "t1 Bottom"
        '
        't1TopBeam3NumericUpDown
        '
        Me.t1TopBeam3NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1TopBeam3NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1TopBeam3NumericUpDown.Name = "t1TopBeam3NumericUpDown"
        Me.t1TopBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1TopBeam3NumericUpDown
        '
        Me.b1TopBeam3NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1TopBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1TopBeam3NumericUpDown.Name = "b1TopBeam3NumericUpDown"
        Me.b1TopBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1TopBeam3NumericUpDown
        '
        Me.L1TopBeam3NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.L1TopBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1TopBeam3NumericUpDown.Name = "L1TopBeam3NumericUpDown"
        Me.L1TopBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(68, 18)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(75, 20)
        Me.Label88.Text = "L1 Top"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(68, 43)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(75, 20)
        Me.Label89.Text = "L2 Top"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(68, 68)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(75, 20)
        Me.Label90.Text = "L3 Top"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(68, 93)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(75, 20)
        Me.Label91.Text = "b1 Top"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(68, 118)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(75, 20)
        Me.Label92.Text = "b2 Top"
        '
        'L3TopBeam3NumericUpDown
        '
        Me.L3TopBeam3NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.L3TopBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3TopBeam3NumericUpDown.Name = "L3TopBeam3NumericUpDown"
        Me.L3TopBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2TopBeam3NumericUpDown
        '
        Me.L2TopBeam3NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.L2TopBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2TopBeam3NumericUpDown.Name = "L2TopBeam3NumericUpDown"
        Me.L2TopBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2TopBeam3NumericUpDown
        '
        Me.b2TopBeam3NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.b2TopBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2TopBeam3NumericUpDown.Name = "b2TopBeam3NumericUpDown"
        Me.b2TopBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'TopConnectionTools
        '
        Me.TopConnectionTools.BackColor = System.Drawing.Color.Azure
        Me.TopConnectionTools.Location = New System.Drawing.Point(3, 240)
        Me.TopConnectionTools.Name = "TopConnectionTools"
        Me.TopConnectionTools.Size = New System.Drawing.Size(200, 120)
        '
        'ToolStrip700
        '
        Me.ToolStrip700.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Plate0Beam4ToolStripButton, Me.Plate1Beam4ToolStripButton, Me.Plate2Beam4ToolStripButton, Me.Plate3Beam4ToolStripButton, Me.Plate4Beam4ToolStripButton, Me.Plate5Beam4ToolStripButton, Me.Plate6Beam4ToolStripButton, Me.AngleTopLeftBeam4Button, Me.AngleBottomLeftBeam4Button, Me.AngleWebBeam4Button})
        Me.ToolStrip700.Name = "ToolStrip700"
        '
        'Plate1Beam4ToolStripButton
        '
        Me.Plate1Beam4ToolStripButton.Name = "Plate1Beam4ToolStripButton"
        Me.Plate1Beam4ToolStripButton.Text = "P1"
        '
        'Plate3Beam4ToolStripButton
        '
        Me.Plate3Beam4ToolStripButton.Name = "Plate3Beam4ToolStripButton"
        Me.Plate3Beam4ToolStripButton.Text = "P3"
        '
        'Plate2Beam4ToolStripButton
        '
        Me.Plate2Beam4ToolStripButton.Name = "Plate2Beam4ToolStripButton"
        Me.Plate2Beam4ToolStripButton.Text = "P2"
        '
        'Zoom11NumericUpDown
        '
        Me.Zoom11NumericUpDown.DecimalPlaces = 2
        Me.Zoom11NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom11NumericUpDown.Location = New System.Drawing.Point(210, 240)
        Me.Zoom11NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom11NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom11NumericUpDown.Name = "Zoom11NumericUpDown"
        Me.Zoom11NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox702
        '
        Me.GroupBox702.Controls.Add(Me.Label93)
        Me.GroupBox702.Controls.Add(Me.n1Sbeam4NumericUpDown)
        Me.GroupBox702.Controls.Add(Me.b1Sbeam4NumericUpDown)
        Me.GroupBox702.Controls.Add(Me.b2Sbeam4NumericUpDown)
        Me.GroupBox702.Controls.Add(Me.Label94)
        Me.GroupBox702.Controls.Add(Me.Label95)
        Me.GroupBox702.Controls.Add(Me.Label96)
        Me.GroupBox702.Controls.Add(Me.Label97)
        Me.GroupBox702.Controls.Add(Me.Label98)
        Me.GroupBox702.Controls.Add(Me.t1Sbeam4NumericUpDown)
        Me.GroupBox702.Controls.Add(Me.h2Sbeam4NumericUpDown)
        Me.GroupBox702.Controls.Add(Me.h1Sbeam4NumericUpDown)
        Me.GroupBox702.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox702.Name = "GroupBox702"
        Me.GroupBox702.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox702.Text = "Plate 2"
        Me.GroupBox702.Visible = False
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(75, 18)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(205, 20)
        Me.Label93.Text = "b1 S"
        '
        'n1Sbeam4NumericUpDown
        '
        Me.n1Sbeam4NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.n1Sbeam4NumericUpDown.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.n1Sbeam4NumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.n1Sbeam4NumericUpDown.Name = "n1Sbeam4NumericUpDown"
        Me.n1Sbeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1Sbeam4NumericUpDown
        '
        Me.b1Sbeam4NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1Sbeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1Sbeam4NumericUpDown.Name = "b1Sbeam4NumericUpDown"
        Me.b1Sbeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b2Sbeam4NumericUpDown
        '
        Me.b2Sbeam4NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.b2Sbeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2Sbeam4NumericUpDown.Name = "b2Sbeam4NumericUpDown"
        Me.b2Sbeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(75, 43)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(205, 20)
        Me.Label94.Text = "b2 S"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(75, 68)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(205, 20)
        Me.Label95.Text = "h1 S"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(75, 93)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(205, 20)
        Me.Label96.Text = "h2 S"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(75, 118)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(205, 20)
        Me.Label97.Text = "n1 S"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(75, 143)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(205, 20)
        Me.Label98.Text = "t1 S"
        '
        't1Sbeam4NumericUpDown
        '
        Me.t1Sbeam4NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1Sbeam4NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1Sbeam4NumericUpDown.Name = "t1Sbeam4NumericUpDown"
        Me.t1Sbeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h2Sbeam4NumericUpDown
        '
        Me.h2Sbeam4NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.h2Sbeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h2Sbeam4NumericUpDown.Name = "h2Sbeam4NumericUpDown"
        Me.h2Sbeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1Sbeam4NumericUpDown
        '
        Me.h1Sbeam4NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1Sbeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1Sbeam4NumericUpDown.Name = "h1Sbeam4NumericUpDown"
        Me.h1Sbeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox703
        '
        Me.GroupBox703.Controls.Add(Me.Label99)
        Me.GroupBox703.Controls.Add(Me.b1pBeam4NumericUpDown)
        Me.GroupBox703.Controls.Add(Me.t1pBeam4NumericUpDown)
        Me.GroupBox703.Controls.Add(Me.Label100)
        Me.GroupBox703.Controls.Add(Me.Label101)
        Me.GroupBox703.Controls.Add(Me.h1pBeam4NumericUpDown)
        Me.GroupBox703.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox703.Name = "GroupBox703"
        Me.GroupBox703.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox703.Text = "Plate 3"
        Me.GroupBox703.Visible = False
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(75, 18)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(205, 20)
        Me.Label99.Text = "b1p"
        '
        'b1pBeam4NumericUpDown
        '
        Me.b1pBeam4NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1pBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1pBeam4NumericUpDown.Name = "b1pBeam4NumericUpDown"
        Me.b1pBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        't1pBeam4NumericUpDown
        '
        Me.t1pBeam4NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.t1pBeam4NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1pBeam4NumericUpDown.Name = "t1pBeam4NumericUpDown"
        Me.t1pBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(75, 43)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(205, 20)
        Me.Label100.Text = "h1p"
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(75, 68)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(205, 20)
        Me.Label101.Text = "t1p"
        '
        'h1pBeam4NumericUpDown
        '
        Me.h1pBeam4NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.h1pBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1pBeam4NumericUpDown.Name = "h1pBeam4NumericUpDown"
        Me.h1pBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox701
        '
        Me.GroupBox701.Controls.Add(Me.Label102)
        Me.GroupBox701.Controls.Add(Me.t1TopBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.b1TopBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.L1TopBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.Label103)
        Me.GroupBox701.Controls.Add(Me.Label104)
        Me.GroupBox701.Controls.Add(Me.Label105)
        Me.GroupBox701.Controls.Add(Me.Label106)
        Me.GroupBox701.Controls.Add(Me.Label107)
        Me.GroupBox701.Controls.Add(Me.L3TopBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.L2TopBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.b2TopBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.t1BottomBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.b1BottomBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.L1BottomBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.L3BottomBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.L2BottomBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.b2BottomBeam4NumericUpDown)
        Me.GroupBox701.Controls.Add(Me.Label136)
        Me.GroupBox701.Controls.Add(Me.Label137)
        Me.GroupBox701.Controls.Add(Me.Label147)
        Me.GroupBox701.Controls.Add(Me.Label146)
        Me.GroupBox701.Controls.Add(Me.Label153)
        Me.GroupBox701.Controls.Add(Me.Label272)
        Me.GroupBox701.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox701.Name = "GroupBox701"
        Me.GroupBox701.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox701.Text = "Plate 0 / Plate 1"
        '
        'Label272
        '
        Me.Label272.Location = New System.Drawing.Point(213, 143)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(75, 20)
        Me.Label272.Text = "t1 Bottom"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(68, 18)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(75, 20)
        Me.Label102.Text = "L1 Top"
        '
        't1TopBeam4NumericUpDown
        '
        Me.t1TopBeam4NumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.t1TopBeam4NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1TopBeam4NumericUpDown.Name = "t1TopBeam4NumericUpDown"
        Me.t1TopBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1TopBeam4NumericUpDown
        '
        Me.b1TopBeam4NumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1TopBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1TopBeam4NumericUpDown.Name = "b1TopBeam4NumericUpDown"
        Me.b1TopBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1TopBeam4NumericUpDown
        '
        Me.L1TopBeam4NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.L1TopBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1TopBeam4NumericUpDown.Name = "L1TopBeam4NumericUpDown"
        Me.L1TopBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(68, 43)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(75, 20)
        Me.Label103.Text = "L2 Top"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(68, 68)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(75, 20)
        Me.Label104.Text = "L3 Top"
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(68, 93)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(75, 20)
        Me.Label105.Text = "b1 Top"
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(68, 118)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(75, 20)
        Me.Label106.Text = "b2 Top"
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(68, 143)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(75, 20)
        Me.Label107.Text = "t1 Top"
        '
        'L3TopBeam4NumericUpDown
        '
        Me.L3TopBeam4NumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.L3TopBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3TopBeam4NumericUpDown.Name = "L3TopBeam4NumericUpDown"
        Me.L3TopBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2TopBeam4NumericUpDown
        '
        Me.L2TopBeam4NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.L2TopBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2TopBeam4NumericUpDown.Name = "L2TopBeam4NumericUpDown"
        Me.L2TopBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2TopBeam4NumericUpDown
        '
        Me.b2TopBeam4NumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.b2TopBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2TopBeam4NumericUpDown.Name = "b2TopBeam4NumericUpDown"
        Me.b2TopBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'BottomConnectionTools
        '
        Me.BottomConnectionTools.BackColor = System.Drawing.Color.Azure
        Me.BottomConnectionTools.Location = New System.Drawing.Point(3, 240)
        Me.BottomConnectionTools.Name = "BottomConnectionTools"
        Me.BottomConnectionTools.Size = New System.Drawing.Size(200, 120)
        '
        'Zoom6NumericUpDown
        '
        Me.Zoom6NumericUpDown.DecimalPlaces = 2
        Me.Zoom6NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom6NumericUpDown.Location = New System.Drawing.Point(210, 275)
        Me.Zoom6NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom6NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom6NumericUpDown.Name = "Zoom6NumericUpDown"
        Me.Zoom6NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Zoom7NumericUpDown
        '
        Me.Zoom7NumericUpDown.DecimalPlaces = 2
        Me.Zoom7NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom7NumericUpDown.Location = New System.Drawing.Point(210, 275)
        Me.Zoom7NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom7NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom7NumericUpDown.Name = "Zoom7NumericUpDown"
        Me.Zoom7NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Zoom8NumericUpDown
        '
        Me.Zoom8NumericUpDown.DecimalPlaces = 2
        Me.Zoom8NumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom8NumericUpDown.Location = New System.Drawing.Point(210, 275)
        Me.Zoom8NumericUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Zoom8NumericUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Zoom8NumericUpDown.Name = "Zoom8NumericUpDown"
        Me.Zoom8NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'InsertConnectionData3
        '
        Me.InsertConnectionData3.Controls.Add(Me.Option1)
        Me.InsertConnectionData3.Controls.Add(Me.Option2)
        Me.InsertConnectionData3.Location = New System.Drawing.Point(633, 53)
        Me.InsertConnectionData3.Multiline = True
        Me.InsertConnectionData3.Name = "InsertConnectionData3"
        Me.InsertConnectionData3.SelectedIndex = 0
        Me.InsertConnectionData3.Size = New System.Drawing.Size(392, 404)
        '
        'Option1
        '
        Me.Option1.Controls.Add(Me.miniToolStrip)
        Me.Option1.Controls.Add(Me.GroupBox3)
        Me.Option1.Location = New System.Drawing.Point(4, 22)
        Me.Option1.Name = "Option1"
        Me.Option1.Size = New System.Drawing.Size(384, 378)
        Me.Option1.Text = "Drawing"
        Me.Option1.UseVisualStyleBackColor = True
        '
        'miniToolStrip
        '
        Me.miniToolStrip.Name = "miniToolStrip"
        Me.miniToolStrip.Visible = False
        '
        'Rotate13NumericUpDown180
        '
        Me.Rotate13NumericUpDown180.Increment = New Decimal(New Integer() {180, 0, 0, 0})
        Me.Rotate13NumericUpDown180.Location = New System.Drawing.Point(160, 70)
        Me.Rotate13NumericUpDown180.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.Rotate13NumericUpDown180.Name = "Rotate13NumericUpDown180"
        Me.Rotate13NumericUpDown180.Size = New System.Drawing.Size(60, 20)
        '
        'Rotate12NumericUpDown180
        '
        Me.Rotate12NumericUpDown180.Increment = New Decimal(New Integer() {180, 0, 0, 0})
        Me.Rotate12NumericUpDown180.Location = New System.Drawing.Point(160, 40)
        Me.Rotate12NumericUpDown180.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.Rotate12NumericUpDown180.Name = "Rotate12NumericUpDown180"
        Me.Rotate12NumericUpDown180.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox504
        '
        Me.GroupBox504.Controls.Add(Me.t1SCBottomBeam2RightNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.t1SCBottomBeam2LeftNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.Label108)
        Me.GroupBox504.Controls.Add(Me.bSCBottomBeam2LeftNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.t1SCTopBeam2RightNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.t1SCTopBeam2LeftNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.h1SCBottomBeam2RightNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.b1SCBottomBeam2RightNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.bSCBottomBeam2RightNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.Label1)
        Me.GroupBox504.Controls.Add(Me.Label13)
        Me.GroupBox504.Controls.Add(Me.Label14)
        Me.GroupBox504.Controls.Add(Me.Label16)
        Me.GroupBox504.Controls.Add(Me.Label17)
        Me.GroupBox504.Controls.Add(Me.Label18)
        Me.GroupBox504.Controls.Add(Me.h1SCBottomBeam2LeftNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.b1SCBottomBeam2LeftNumericUpDown)
        Me.GroupBox504.Controls.Add(Me.Label281)
        Me.GroupBox504.Controls.Add(Me.Label282)
        Me.GroupBox504.Controls.Add(Me.Label283)
        Me.GroupBox504.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox504.Name = "GroupBox504"
        Me.GroupBox504.Size = New System.Drawing.Size(290, 162)
        Me.GroupBox504.Text = "Plate 4"
        Me.GroupBox504.Visible = False
        '
        'Label281
        '
        Me.Label281.Location = New System.Drawing.Point(213, 74)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(75, 28)
        Me.Label281.Text = "h1 SC Bottom Right"
        '
        'Label282
        '
        Me.Label282.Location = New System.Drawing.Point(213, 102)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(75, 28)
        Me.Label282.Text = "t1 SC Bottom Right"
        '
        'Label283
        '
        Me.Label283.Location = New System.Drawing.Point(213, 130)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(75, 28)
        Me.Label283.Text = "t1 SC Top Right"
        '
        't1SCBottomBeam2RightNumericUpDown
        '
        Me.t1SCBottomBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 100)
        Me.t1SCBottomBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam2RightNumericUpDown.Name = "t1SCBottomBeam2RightNumericUpDown"
        Me.t1SCBottomBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBottomBeam2LeftNumericUpDown
        '
        Me.t1SCBottomBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 100)
        Me.t1SCBottomBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam2LeftNumericUpDown.Name = "t1SCBottomBeam2LeftNumericUpDown"
        Me.t1SCBottomBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(68, 18)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(75, 28)
        Me.Label108.Text = "b1 SC Bottom Left"
        '
        'bSCBottomBeam2LeftNumericUpDown
        '
        Me.bSCBottomBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 44)
        Me.bSCBottomBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam2LeftNumericUpDown.Name = "bSCBottomBeam2LeftNumericUpDown"
        Me.bSCBottomBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam2RightNumericUpDown
        '
        Me.t1SCTopBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 128)
        Me.t1SCTopBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam2RightNumericUpDown.Name = "t1SCTopBeam2RightNumericUpDown"
        Me.t1SCTopBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam2LeftNumericUpDown
        '
        Me.t1SCTopBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 128)
        Me.t1SCTopBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam2LeftNumericUpDown.Name = "t1SCTopBeam2LeftNumericUpDown"
        Me.t1SCTopBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBottomBeam2RightNumericUpDown
        '
        Me.h1SCBottomBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 72)
        Me.h1SCBottomBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam2RightNumericUpDown.Name = "h1SCBottomBeam2RightNumericUpDown"
        Me.h1SCBottomBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam2RightNumericUpDown
        '
        Me.b1SCBottomBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBottomBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam2RightNumericUpDown.Name = "b1SCBottomBeam2RightNumericUpDown"
        Me.b1SCBottomBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBottomBeam2RightNumericUpDown
        '
        Me.bSCBottomBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 44)
        Me.bSCBottomBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam2RightNumericUpDown.Name = "bSCBottomBeam2RightNumericUpDown"
        Me.bSCBottomBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(68, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 28)
        Me.Label1.Text = "b SC Bottom Left"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(68, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 28)
        Me.Label13.Text = "h1 SC Bottom Left"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(68, 102)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 28)
        Me.Label14.Text = "t1 SC Bottom Left"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(68, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 28)
        Me.Label16.Text = "t1 SC Top Left"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(213, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 28)
        Me.Label17.Text = "b1 SC Bottom Right"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(213, 46)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 28)
        Me.Label18.Text = "b SC Bottom Right"
        '
        'h1SCBottomBeam2LeftNumericUpDown
        '
        Me.h1SCBottomBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 72)
        Me.h1SCBottomBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam2LeftNumericUpDown.Name = "h1SCBottomBeam2LeftNumericUpDown"
        Me.h1SCBottomBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam2LeftNumericUpDown
        '
        Me.b1SCBottomBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBottomBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam2LeftNumericUpDown.Name = "b1SCBottomBeam2LeftNumericUpDown"
        Me.b1SCBottomBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Plate4Beam2ToolStripButton
        '
        Me.Plate4Beam2ToolStripButton.Name = "Plate4Beam2ToolStripButton"
        Me.Plate4Beam2ToolStripButton.Text = "P4"
        '
        'Plate4Beam1ToolStripButton
        '
        Me.Plate4Beam1ToolStripButton.Name = "Plate4Beam1ToolStripButton"
        Me.Plate4Beam1ToolStripButton.Text = "P4"
        '
        'Plate4Beam3ToolStripButton
        '
        Me.Plate4Beam3ToolStripButton.Name = "Plate4Beam3ToolStripButton"
        Me.Plate4Beam3ToolStripButton.Text = "P4"
        '
        'Plate4Beam4ToolStripButton
        '
        Me.Plate4Beam4ToolStripButton.Name = "Plate4Beam4ToolStripButton"
        Me.Plate4Beam4ToolStripButton.Text = "P4"
        '
        'GroupBox404
        '
        Me.GroupBox404.Controls.Add(Me.t1SCBottomBeam1RightNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.t1SCBottomBeam1LeftNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.Label109)
        Me.GroupBox404.Controls.Add(Me.bSCBottomBeam1LeftNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.t1SCTopBeam1RightNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.t1SCTopBeam1LeftNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.h1SCBottomBeam1RightNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.b1SCBottomBeam1RightNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.bSCBottomBeam1RightNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.Label110)
        Me.GroupBox404.Controls.Add(Me.Label111)
        Me.GroupBox404.Controls.Add(Me.Label113)
        Me.GroupBox404.Controls.Add(Me.Label114)
        Me.GroupBox404.Controls.Add(Me.Label115)
        Me.GroupBox404.Controls.Add(Me.h1SCBottomBeam1LeftNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.b1SCBottomBeam1LeftNumericUpDown)
        Me.GroupBox404.Controls.Add(Me.Label277)
        Me.GroupBox404.Controls.Add(Me.Label278)
        Me.GroupBox404.Controls.Add(Me.Label279)
        Me.GroupBox404.Controls.Add(Me.Label280)
        Me.GroupBox404.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox404.Name = "GroupBox404"
        Me.GroupBox404.Size = New System.Drawing.Size(290, 162)
        Me.GroupBox404.Text = "Plate 4"
        Me.GroupBox404.Visible = False
        '
        'Label277
        '
        Me.Label277.Location = New System.Drawing.Point(213, 46)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(75, 28)
        Me.Label277.Text = "b SC Bottom Right"
        '
        'Label278
        '
        Me.Label278.Location = New System.Drawing.Point(213, 74)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(75, 28)
        Me.Label278.Text = "h1 SC Bottom Right"
        '
        'Label279
        '
        Me.Label279.Location = New System.Drawing.Point(213, 102)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(75, 28)
        Me.Label279.Text = "t1 SC Bottom Right"
        '
        'Label280
        '
        Me.Label280.Location = New System.Drawing.Point(213, 130)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(75, 28)
        Me.Label280.Text = "t1 SC Top Right"
        '
        't1SCBottomBeam1RightNumericUpDown
        '
        Me.t1SCBottomBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 100)
        Me.t1SCBottomBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam1RightNumericUpDown.Name = "t1SCBottomBeam1RightNumericUpDown"
        Me.t1SCBottomBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBottomBeam1LeftNumericUpDown
        '
        Me.t1SCBottomBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 100)
        Me.t1SCBottomBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam1LeftNumericUpDown.Name = "t1SCBottomBeam1LeftNumericUpDown"
        Me.t1SCBottomBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(68, 18)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(75, 28)
        Me.Label109.Text = "b1 SC Bottom Left"
        '
        'bSCBottomBeam1LeftNumericUpDown
        '
        Me.bSCBottomBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 44)
        Me.bSCBottomBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam1LeftNumericUpDown.Name = "bSCBottomBeam1LeftNumericUpDown"
        Me.bSCBottomBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam1RightNumericUpDown
        '
        Me.t1SCTopBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 128)
        Me.t1SCTopBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam1RightNumericUpDown.Name = "t1SCTopBeam1RightNumericUpDown"
        Me.t1SCTopBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam1LeftNumericUpDown
        '
        Me.t1SCTopBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 128)
        Me.t1SCTopBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam1LeftNumericUpDown.Name = "t1SCTopBeam1LeftNumericUpDown"
        Me.t1SCTopBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBottomBeam1RightNumericUpDown
        '
        Me.h1SCBottomBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 72)
        Me.h1SCBottomBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam1RightNumericUpDown.Name = "h1SCBottomBeam1RightNumericUpDown"
        Me.h1SCBottomBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam1RightNumericUpDown
        '
        Me.b1SCBottomBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBottomBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam1RightNumericUpDown.Name = "b1SCBottomBeam1RightNumericUpDown"
        Me.b1SCBottomBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBottomBeam1RightNumericUpDown
        '
        Me.bSCBottomBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 44)
        Me.bSCBottomBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam1RightNumericUpDown.Name = "bSCBottomBeam1RightNumericUpDown"
        Me.bSCBottomBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(68, 46)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(75, 28)
        Me.Label110.Text = "b SC Bottom Left"
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(68, 74)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(75, 28)
        Me.Label111.Text = "h1 SC Bottom Left"
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(68, 102)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(75, 28)
        Me.Label113.Text = "t1 SC Bottom Left"
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(68, 130)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(75, 28)
        Me.Label114.Text = "t1 SC Top Left"
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(213, 18)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(75, 28)
        Me.Label115.Text = "b1 SC Bottom Right"
        '
        'h1SCBottomBeam1LeftNumericUpDown
        '
        Me.h1SCBottomBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 72)
        Me.h1SCBottomBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam1LeftNumericUpDown.Name = "h1SCBottomBeam1LeftNumericUpDown"
        Me.h1SCBottomBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam1LeftNumericUpDown
        '
        Me.b1SCBottomBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBottomBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam1LeftNumericUpDown.Name = "b1SCBottomBeam1LeftNumericUpDown"
        Me.b1SCBottomBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'GroupBox604
        '
        Me.GroupBox604.Controls.Add(Me.t1SCBottomBeam3RightNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.t1SCBottomBeam3LeftNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.Label123)
        Me.GroupBox604.Controls.Add(Me.bSCBottomBeam3LeftNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.t1SCTopBeam3RightNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.t1SCTopBeam3LeftNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.h1SCBottomBeam3RightNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.b1SCBottomBeam3RightNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.bSCBottomBeam3RightNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.Label124)
        Me.GroupBox604.Controls.Add(Me.Label125)
        Me.GroupBox604.Controls.Add(Me.Label126)
        Me.GroupBox604.Controls.Add(Me.Label127)
        Me.GroupBox604.Controls.Add(Me.Label128)
        Me.GroupBox604.Controls.Add(Me.Label129)
        Me.GroupBox604.Controls.Add(Me.h1SCBottomBeam3LeftNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.b1SCBottomBeam3LeftNumericUpDown)
        Me.GroupBox604.Controls.Add(Me.Label284)
        Me.GroupBox604.Controls.Add(Me.Label285)
        Me.GroupBox604.Controls.Add(Me.Label286)
        Me.GroupBox604.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox604.Name = "GroupBox604"
        Me.GroupBox604.Size = New System.Drawing.Size(290, 162)
        Me.GroupBox604.Text = "Plate 4"
        Me.GroupBox604.Visible = False
        '
        'Label284
        '
        Me.Label284.Location = New System.Drawing.Point(213, 74)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(75, 28)
        Me.Label284.Text = "h1 SC Bottom Right"
        '
        'Label285
        '
        Me.Label285.Location = New System.Drawing.Point(213, 102)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(75, 28)
        Me.Label285.Text = "t1 SC Bottom Right"
        '
        'Label286
        '
        Me.Label286.Location = New System.Drawing.Point(213, 130)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(75, 28)
        Me.Label286.Text = "t1 SC Top Right"
        '
        't1SCBottomBeam3RightNumericUpDown
        '
        Me.t1SCBottomBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 100)
        Me.t1SCBottomBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam3RightNumericUpDown.Name = "t1SCBottomBeam3RightNumericUpDown"
        Me.t1SCBottomBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBottomBeam3LeftNumericUpDown
        '
        Me.t1SCBottomBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 100)
        Me.t1SCBottomBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam3LeftNumericUpDown.Name = "t1SCBottomBeam3LeftNumericUpDown"
        Me.t1SCBottomBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(68, 18)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(75, 28)
        Me.Label123.Text = "b1 SC Bottom Left"
        '
        'bSCBottomBeam3LeftNumericUpDown
        '
        Me.bSCBottomBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 44)
        Me.bSCBottomBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam3LeftNumericUpDown.Name = "bSCBottomBeam3LeftNumericUpDown"
        Me.bSCBottomBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam3RightNumericUpDown
        '
        Me.t1SCTopBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 128)
        Me.t1SCTopBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam3RightNumericUpDown.Name = "t1SCTopBeam3RightNumericUpDown"
        Me.t1SCTopBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam3LeftNumericUpDown
        '
        Me.t1SCTopBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 128)
        Me.t1SCTopBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam3LeftNumericUpDown.Name = "t1SCTopBeam3LeftNumericUpDown"
        Me.t1SCTopBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBottomBeam3RightNumericUpDown
        '
        Me.h1SCBottomBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 72)
        Me.h1SCBottomBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam3RightNumericUpDown.Name = "h1SCBottomBeam3RightNumericUpDown"
        Me.h1SCBottomBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam3RightNumericUpDown
        '
        Me.b1SCBottomBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBottomBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam3RightNumericUpDown.Name = "b1SCBottomBeam3RightNumericUpDown"
        Me.b1SCBottomBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBottomBeam3RightNumericUpDown
        '
        Me.bSCBottomBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 44)
        Me.bSCBottomBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam3RightNumericUpDown.Name = "bSCBottomBeam3RightNumericUpDown"
        Me.bSCBottomBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(68, 46)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(75, 28)
        Me.Label124.Text = "b SC Bottom Left"
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(68, 74)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(75, 28)
        Me.Label125.Text = "h1 SC Bottom Left"
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(68, 102)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(75, 28)
        Me.Label126.Text = "t1 SC Bottom Left"
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(68, 130)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(75, 28)
        Me.Label127.Text = "t1 SC Top Left"
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(213, 18)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(75, 28)
        Me.Label128.Text = "b1 SC Bottom Right"
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(213, 46)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(75, 28)
        Me.Label129.Text = "b SC Bottom Right"
        '
        'h1SCBottomBeam3LeftNumericUpDown
        '
        Me.h1SCBottomBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 72)
        Me.h1SCBottomBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam3LeftNumericUpDown.Name = "h1SCBottomBeam3LeftNumericUpDown"
        Me.h1SCBottomBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam3LeftNumericUpDown
        '
        Me.b1SCBottomBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBottomBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam3LeftNumericUpDown.Name = "b1SCBottomBeam3LeftNumericUpDown"
        Me.b1SCBottomBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'GroupBox704
        '
        Me.GroupBox704.Controls.Add(Me.t1SCBottomBeam4RightNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.t1SCBottomBeam4LeftNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.Label116)
        Me.GroupBox704.Controls.Add(Me.bSCBottomBeam4LeftNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.t1SCTopBeam4RightNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.t1SCTopBeam4LeftNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.h1SCBottomBeam4RightNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.b1SCBottomBeam4RightNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.bSCBottomBeam4RightNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.Label117)
        Me.GroupBox704.Controls.Add(Me.Label118)
        Me.GroupBox704.Controls.Add(Me.Label119)
        Me.GroupBox704.Controls.Add(Me.Label120)
        Me.GroupBox704.Controls.Add(Me.Label121)
        Me.GroupBox704.Controls.Add(Me.Label122)
        Me.GroupBox704.Controls.Add(Me.h1SCBottomBeam4LeftNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.b1SCBottomBeam4LeftNumericUpDown)
        Me.GroupBox704.Controls.Add(Me.Label287)
        Me.GroupBox704.Controls.Add(Me.Label288)
        Me.GroupBox704.Controls.Add(Me.Label289)
        Me.GroupBox704.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox704.Name = "GroupBox704"
        Me.GroupBox704.Size = New System.Drawing.Size(290, 162)
        Me.GroupBox704.Text = "Plate 4"
        Me.GroupBox704.Visible = False
        '
        'Label287
        '
        Me.Label287.Location = New System.Drawing.Point(213, 74)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(75, 28)
        Me.Label287.Text = "h1 SC Bottom Right"
        '
        'Label288
        '
        Me.Label288.Location = New System.Drawing.Point(213, 102)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(75, 28)
        Me.Label288.Text = "t1 SC Bottom Right"
        '
        'Label289
        '
        Me.Label289.Location = New System.Drawing.Point(213, 130)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(75, 28)
        Me.Label289.Text = "t1 SC Top Right"
        '
        't1SCBottomBeam4RightNumericUpDown
        '
        Me.t1SCBottomBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 100)
        Me.t1SCBottomBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam4RightNumericUpDown.Name = "t1SCBottomBeam4RightNumericUpDown"
        Me.t1SCBottomBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBottomBeam4LeftNumericUpDown
        '
        Me.t1SCBottomBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 100)
        Me.t1SCBottomBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBottomBeam4LeftNumericUpDown.Name = "t1SCBottomBeam4LeftNumericUpDown"
        Me.t1SCBottomBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(68, 18)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(75, 28)
        Me.Label116.Text = "b1 SC Bottom Left"
        '
        'bSCBottomBeam4LeftNumericUpDown
        '
        Me.bSCBottomBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 44)
        Me.bSCBottomBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam4LeftNumericUpDown.Name = "bSCBottomBeam4LeftNumericUpDown"
        Me.bSCBottomBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam4RightNumericUpDown
        '
        Me.t1SCTopBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 128)
        Me.t1SCTopBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam4RightNumericUpDown.Name = "t1SCTopBeam4RightNumericUpDown"
        Me.t1SCTopBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCTopBeam4LeftNumericUpDown
        '
        Me.t1SCTopBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 128)
        Me.t1SCTopBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCTopBeam4LeftNumericUpDown.Name = "t1SCTopBeam4LeftNumericUpDown"
        Me.t1SCTopBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBottomBeam4RightNumericUpDown
        '
        Me.h1SCBottomBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 72)
        Me.h1SCBottomBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam4RightNumericUpDown.Name = "h1SCBottomBeam4RightNumericUpDown"
        Me.h1SCBottomBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam4RightNumericUpDown
        '
        Me.b1SCBottomBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBottomBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam4RightNumericUpDown.Name = "b1SCBottomBeam4RightNumericUpDown"
        Me.b1SCBottomBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBottomBeam4RightNumericUpDown
        '
        Me.bSCBottomBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 44)
        Me.bSCBottomBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBottomBeam4RightNumericUpDown.Name = "bSCBottomBeam4RightNumericUpDown"
        Me.bSCBottomBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(68, 46)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(75, 28)
        Me.Label117.Text = "b SC Bottom Left"
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(68, 74)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(75, 28)
        Me.Label118.Text = "h1 SC Bottom Left"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(68, 102)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(75, 28)
        Me.Label119.Text = "t1 SC Bottom Left"
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(68, 130)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(75, 28)
        Me.Label120.Text = "t1 SC Top Left"
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(213, 18)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(75, 28)
        Me.Label121.Text = "b1 SC Bottom Right"
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(213, 46)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(75, 28)
        Me.Label122.Text = "b SC Bottom Right"
        '
        'h1SCBottomBeam4LeftNumericUpDown
        '
        Me.h1SCBottomBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 72)
        Me.h1SCBottomBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBottomBeam4LeftNumericUpDown.Name = "h1SCBottomBeam4LeftNumericUpDown"
        Me.h1SCBottomBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBottomBeam4LeftNumericUpDown
        '
        Me.b1SCBottomBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBottomBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBottomBeam4LeftNumericUpDown.Name = "b1SCBottomBeam4LeftNumericUpDown"
        Me.b1SCBottomBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'PrintDrawPreviewDialog
        '
        Me.PrintDrawPreviewDialog.ClientSize = New System.Drawing.Size(1028, 704)
        Me.PrintDrawPreviewDialog.Document = Me.PrintDraw
        Me.PrintDrawPreviewDialog.Enabled = True
        Me.PrintDrawPreviewDialog.Name = "PrintDrawPreviewDialog"
        Me.PrintDrawPreviewDialog.Text = "Print Drawing preview"
        Me.PrintDrawPreviewDialog.Visible = False
        '
        'MenuItemGridLineEn
        '
        Me.MenuItemGridLineEn.Name = "MenuItemGridLineEn"
        Me.MenuItemGridLineEn.Text = "Drawing Grid Line"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(68, 143)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(75, 20)
        Me.Label72.Text = "t1 Top"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(213, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 20)
        Me.Label8.Text = "L1 Bottom"
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(213, 43)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(75, 20)
        Me.Label87.Text = "L2 Bottom"
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(213, 68)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(75, 20)
        Me.Label130.Text = "L3 Bottom"
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(213, 93)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(75, 20)
        Me.Label131.Text = "b1 Bottom"
        '
        't1BottomBeam2NumericUpDown
        '
        Me.t1BottomBeam2NumericUpDown.Location = New System.Drawing.Point(155, 141)
        Me.t1BottomBeam2NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1BottomBeam2NumericUpDown.Name = "t1BottomBeam2NumericUpDown"
        Me.t1BottomBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1BottomBeam2NumericUpDown
        '
        Me.b1BottomBeam2NumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.b1BottomBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1BottomBeam2NumericUpDown.Name = "b1BottomBeam2NumericUpDown"
        Me.b1BottomBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1BottomBeam2NumericUpDown
        '
        Me.L1BottomBeam2NumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.L1BottomBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1BottomBeam2NumericUpDown.Name = "L1BottomBeam2NumericUpDown"
        Me.L1BottomBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L3BottomBeam2NumericUpDown
        '
        Me.L3BottomBeam2NumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.L3BottomBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3BottomBeam2NumericUpDown.Name = "L3BottomBeam2NumericUpDown"
        Me.L3BottomBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2BottomBeam2NumericUpDown
        '
        Me.L2BottomBeam2NumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.L2BottomBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2BottomBeam2NumericUpDown.Name = "L2BottomBeam2NumericUpDown"
        Me.L2BottomBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2BottomBeam2NumericUpDown
        '
        Me.b2BottomBeam2NumericUpDown.Location = New System.Drawing.Point(155, 116)
        Me.b2BottomBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2BottomBeam2NumericUpDown.Name = "b2BottomBeam2NumericUpDown"
        Me.b2BottomBeam2NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1BottomBeam1NumericUpDown
        '
        Me.t1BottomBeam1NumericUpDown.Location = New System.Drawing.Point(155, 141)
        Me.t1BottomBeam1NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1BottomBeam1NumericUpDown.Name = "t1BottomBeam1NumericUpDown"
        Me.t1BottomBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1BottomBeam1NumericUpDown
        '
        Me.b1BottomBeam1NumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.b1BottomBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1BottomBeam1NumericUpDown.Name = "b1BottomBeam1NumericUpDown"
        Me.b1BottomBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1BottomBeam1NumericUpDown
        '
        Me.L1BottomBeam1NumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.L1BottomBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1BottomBeam1NumericUpDown.Name = "L1BottomBeam1NumericUpDown"
        Me.L1BottomBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L3BottomBeam1NumericUpDown
        '
        Me.L3BottomBeam1NumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.L3BottomBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3BottomBeam1NumericUpDown.Name = "L3BottomBeam1NumericUpDown"
        Me.L3BottomBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2BottomBeam1NumericUpDown
        '
        Me.L2BottomBeam1NumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.L2BottomBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2BottomBeam1NumericUpDown.Name = "L2BottomBeam1NumericUpDown"
        Me.L2BottomBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2BottomBeam1NumericUpDown
        '
        Me.b2BottomBeam1NumericUpDown.Location = New System.Drawing.Point(155, 116)
        Me.b2BottomBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2BottomBeam1NumericUpDown.Name = "b2BottomBeam1NumericUpDown"
        Me.b2BottomBeam1NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(68, 143)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(75, 20)
        Me.Label132.Text = "t1 Top"
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(213, 18)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(75, 20)
        Me.Label133.Text = "L1 Bottom"
        '
        't1BottomBeam3NumericUpDown
        '
        Me.t1BottomBeam3NumericUpDown.Location = New System.Drawing.Point(155, 141)
        Me.t1BottomBeam3NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1BottomBeam3NumericUpDown.Name = "t1BottomBeam3NumericUpDown"
        Me.t1BottomBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1BottomBeam3NumericUpDown
        '
        Me.b1BottomBeam3NumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.b1BottomBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1BottomBeam3NumericUpDown.Name = "b1BottomBeam3NumericUpDown"
        Me.b1BottomBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1BottomBeam3NumericUpDown
        '
        Me.L1BottomBeam3NumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.L1BottomBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1BottomBeam3NumericUpDown.Name = "L1BottomBeam3NumericUpDown"
        Me.L1BottomBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L3BottomBeam3NumericUpDown
        '
        Me.L3BottomBeam3NumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.L3BottomBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3BottomBeam3NumericUpDown.Name = "L3BottomBeam3NumericUpDown"
        Me.L3BottomBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2BottomBeam3NumericUpDown
        '
        Me.L2BottomBeam3NumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.L2BottomBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2BottomBeam3NumericUpDown.Name = "L2BottomBeam3NumericUpDown"
        Me.L2BottomBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2BottomBeam3NumericUpDown
        '
        Me.b2BottomBeam3NumericUpDown.Location = New System.Drawing.Point(155, 116)
        Me.b2BottomBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2BottomBeam3NumericUpDown.Name = "b2BottomBeam3NumericUpDown"
        Me.b2BottomBeam3NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(68, 143)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(75, 20)
        Me.Label134.Text = "t1 Top"
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(213, 18)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(75, 20)
        Me.Label135.Text = "L1 Bottom"
        '
        't1BottomBeam4NumericUpDown
        '
        Me.t1BottomBeam4NumericUpDown.Location = New System.Drawing.Point(155, 141)
        Me.t1BottomBeam4NumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1BottomBeam4NumericUpDown.Name = "t1BottomBeam4NumericUpDown"
        Me.t1BottomBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1BottomBeam4NumericUpDown
        '
        Me.b1BottomBeam4NumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.b1BottomBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1BottomBeam4NumericUpDown.Name = "b1BottomBeam4NumericUpDown"
        Me.b1BottomBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L1BottomBeam4NumericUpDown
        '
        Me.L1BottomBeam4NumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.L1BottomBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L1BottomBeam4NumericUpDown.Name = "L1BottomBeam4NumericUpDown"
        Me.L1BottomBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L3BottomBeam4NumericUpDown
        '
        Me.L3BottomBeam4NumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.L3BottomBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L3BottomBeam4NumericUpDown.Name = "L3BottomBeam4NumericUpDown"
        Me.L3BottomBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'L2BottomBeam4NumericUpDown
        '
        Me.L2BottomBeam4NumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.L2BottomBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.L2BottomBeam4NumericUpDown.Name = "L2BottomBeam4NumericUpDown"
        Me.L2BottomBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b2BottomBeam4NumericUpDown
        '
        Me.b2BottomBeam4NumericUpDown.Location = New System.Drawing.Point(155, 116)
        Me.b2BottomBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b2BottomBeam4NumericUpDown.Name = "b2BottomBeam4NumericUpDown"
        Me.b2BottomBeam4NumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(213, 18)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(75, 20)
        Me.Label136.Text = "L1 Bottom"
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(213, 43)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(75, 20)
        Me.Label137.Text = "L2 Bottom"
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(213, 43)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(75, 20)
        Me.Label142.Text = "L2 Bottom"
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(213, 68)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(75, 20)
        Me.Label143.Text = "L3 Bottom"
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(213, 93)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(75, 20)
        Me.Label144.Text = "b1 Bottom"
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(213, 43)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(75, 20)
        Me.Label145.Text = "L2 Bottom"
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(213, 68)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(75, 20)
        Me.Label149.Text = "L3 Bottom"
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(213, 93)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(75, 20)
        Me.Label148.Text = "b1 Bottom"
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(213, 68)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(75, 20)
        Me.Label147.Text = "L3 Bottom"
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(213, 93)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(75, 20)
        Me.Label146.Text = "b1 Bottom"
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(213, 118)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(75, 20)
        Me.Label153.Text = "b2 Bottom"
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(6, 12)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(80, 20)
        Me.Label154.Text = "View 23"
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(6, 42)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(80, 20)
        Me.Label155.Text = "View 12"
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(6, 72)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(80, 20)
        Me.Label156.Text = "View 13"
        '
        'Plate0Beam2ToolStripButton
        '
        Me.Plate0Beam2ToolStripButton.Name = "Plate0Beam2ToolStripButton"
        Me.Plate0Beam2ToolStripButton.Text = "P0"
        '
        'Plate0Beam1ToolStripButton
        '
        Me.Plate0Beam1ToolStripButton.Name = "Plate0Beam1ToolStripButton"
        Me.Plate0Beam1ToolStripButton.Text = "P0"
        '
        'Plate0Beam3ToolStripButton
        '
        Me.Plate0Beam3ToolStripButton.Name = "Plate0Beam3ToolStripButton"
        Me.Plate0Beam3ToolStripButton.Text = "P0"
        '
        'Plate0Beam4ToolStripButton
        '
        Me.Plate0Beam4ToolStripButton.Name = "Plate0Beam4ToolStripButton"
        Me.Plate0Beam4ToolStripButton.Text = "P0"
        '
        'LevelYBeam2NumericUpDown
        '
        Me.LevelYBeam2NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.LevelYBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.LevelYBeam2NumericUpDown.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.LevelYBeam2NumericUpDown.Name = "LevelYBeam2NumericUpDown"
        Me.LevelYBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(75, 43)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(205, 20)
        Me.Label158.Text = "Level Y"
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(75, 43)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(205, 20)
        Me.Label160.Text = "Level Y"
        '
        'LevelYBeam1NumericUpDown
        '
        Me.LevelYBeam1NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.LevelYBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.LevelYBeam1NumericUpDown.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.LevelYBeam1NumericUpDown.Name = "LevelYBeam1NumericUpDown"
        Me.LevelYBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(75, 43)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(205, 20)
        Me.Label161.Text = "Level Y"
        '
        'LevelYBeam3NumericUpDown
        '
        Me.LevelYBeam3NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.LevelYBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.LevelYBeam3NumericUpDown.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.LevelYBeam3NumericUpDown.Name = "LevelYBeam3NumericUpDown"
        Me.LevelYBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(75, 43)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(205, 20)
        Me.Label162.Text = "Level Y"
        '
        'LevelYBeam4NumericUpDown
        '
        Me.LevelYBeam4NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.LevelYBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.LevelYBeam4NumericUpDown.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.LevelYBeam4NumericUpDown.Name = "LevelYBeam4NumericUpDown"
        Me.LevelYBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'AngleTopLeftBeam2Button
        '
        Me.AngleTopLeftBeam2Button.Name = "AngleTopLeftBeam2Button"
        Me.AngleTopLeftBeam2Button.Text = "Top L"
        '
        'AngleBottomLeftBeam2Button
        '
        Me.AngleBottomLeftBeam2Button.Name = "AngleBottomLeftBeam2Button"
        Me.AngleBottomLeftBeam2Button.Text = "Bottom L"
        '
        'AngleTopRightBeam1Button
        '
        Me.AngleTopRightBeam1Button.Name = "AngleTopRightBeam1Button"
        Me.AngleTopRightBeam1Button.Text = "Top L"
        '
        'AngleBottomRightBeam1Button
        '
        Me.AngleBottomRightBeam1Button.Name = "AngleBottomRightBeam1Button"
        Me.AngleBottomRightBeam1Button.Text = "Bottom L"
        '
        'AngleTopRightBeam3Button
        '
        Me.AngleTopRightBeam3Button.Name = "AngleTopRightBeam3Button"
        Me.AngleTopRightBeam3Button.Text = "Top L"
        '
        'AngleBottomRightBeam3Button
        '
        Me.AngleBottomRightBeam3Button.Name = "AngleBottomRightBeam3Button"
        Me.AngleBottomRightBeam3Button.Text = "Bottom L"
        '
        'AngleTopLeftBeam4Button
        '
        Me.AngleTopLeftBeam4Button.Name = "AngleTopLeftBeam4Button"
        Me.AngleTopLeftBeam4Button.Text = "Top L"
        '
        'AngleBottomLeftBeam4Button
        '
        Me.AngleBottomLeftBeam4Button.Name = "AngleBottomLeftBeam4Button"
        Me.AngleBottomLeftBeam4Button.Text = "Bottom L"
        '
        'GroupBox405
        '
        Me.GroupBox405.Controls.Add(Me.AngleTopBeam1ComboBox)
        Me.GroupBox405.Controls.Add(Me.Label167)
        Me.GroupBox405.Controls.Add(Me.Label170)
        Me.GroupBox405.Controls.Add(Me.AngleLengthTopBeam1NumericUpDown)
        Me.GroupBox405.Controls.Add(Me.Label171)
        Me.GroupBox405.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox405.Name = "GroupBox405"
        Me.GroupBox405.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox405.Text = "Top angle"
        Me.GroupBox405.Visible = False
        '
        'AngleTopBeam1ComboBox
        '
        Me.AngleTopBeam1ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleTopBeam1ComboBox.Location = New System.Drawing.Point(10, 41)
        Me.AngleTopBeam1ComboBox.Name = "AngleTopBeam1ComboBox"
        Me.AngleTopBeam1ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label167
        '
        Me.Label167.Location = New System.Drawing.Point(75, 18)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(205, 20)
        Me.Label167.Text = "Angle Length Top"
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(75, 43)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(205, 20)
        Me.Label170.Text = "Angle Top"
        '
        'AngleLengthTopBeam1NumericUpDown
        '
        Me.AngleLengthTopBeam1NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.AngleLengthTopBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthTopBeam1NumericUpDown.Name = "AngleLengthTopBeam1NumericUpDown"
        Me.AngleLengthTopBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(75, 68)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(205, 20)
        Me.Label171.Text = ""
        '
        'GroupBox406
        '
        Me.GroupBox406.Controls.Add(Me.Label174)
        Me.GroupBox406.Controls.Add(Me.AngleBottomBeam1ComboBox)
        Me.GroupBox406.Controls.Add(Me.Label175)
        Me.GroupBox406.Controls.Add(Me.Label178)
        Me.GroupBox406.Controls.Add(Me.AngleLengthBottomBeam1NumericUpDown)
        Me.GroupBox406.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox406.Name = "GroupBox406"
        Me.GroupBox406.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox406.Text = "Bottom angle"
        Me.GroupBox406.Visible = False
        '
        'Label174
        '
        Me.Label174.Location = New System.Drawing.Point(75, 18)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(205, 20)
        Me.Label174.Text = "Angle Bottom"
        '
        'AngleBottomBeam1ComboBox
        '
        Me.AngleBottomBeam1ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleBottomBeam1ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleBottomBeam1ComboBox.Name = "AngleBottomBeam1ComboBox"
        Me.AngleBottomBeam1ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label175
        '
        Me.Label175.Location = New System.Drawing.Point(75, 43)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(205, 20)
        Me.Label175.Text = "Angle Length Bottom"
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(75, 68)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(205, 20)
        Me.Label178.Text = ""
        '
        'AngleLengthBottomBeam1NumericUpDown
        '
        Me.AngleLengthBottomBeam1NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleLengthBottomBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthBottomBeam1NumericUpDown.Name = "AngleLengthBottomBeam1NumericUpDown"
        Me.AngleLengthBottomBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox505
        '
        Me.GroupBox505.Controls.Add(Me.Label168)
        Me.GroupBox505.Controls.Add(Me.AngleTopBeam2ComboBox)
        Me.GroupBox505.Controls.Add(Me.Label169)
        Me.GroupBox505.Controls.Add(Me.Label172)
        Me.GroupBox505.Controls.Add(Me.AngleLengthTopBeam2NumericUpDown)
        Me.GroupBox505.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox505.Name = "GroupBox505"
        Me.GroupBox505.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox505.Text = "Top angle"
        Me.GroupBox505.Visible = False
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(75, 18)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(205, 20)
        Me.Label168.Text = "Angle Length Top"
        '
        'AngleTopBeam2ComboBox
        '
        Me.AngleTopBeam2ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleTopBeam2ComboBox.Location = New System.Drawing.Point(10, 41)
        Me.AngleTopBeam2ComboBox.Name = "AngleTopBeam2ComboBox"
        Me.AngleTopBeam2ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(75, 43)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(205, 20)
        Me.Label169.Text = "Angle Top"
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(75, 68)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(205, 20)
        Me.Label172.Text = ""
        '
        'AngleLengthTopBeam2NumericUpDown
        '
        Me.AngleLengthTopBeam2NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.AngleLengthTopBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthTopBeam2NumericUpDown.Name = "AngleLengthTopBeam2NumericUpDown"
        Me.AngleLengthTopBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox506
        '
        Me.GroupBox506.Controls.Add(Me.Label173)
        Me.GroupBox506.Controls.Add(Me.AngleBottomBeam2ComboBox)
        Me.GroupBox506.Controls.Add(Me.Label176)
        Me.GroupBox506.Controls.Add(Me.Label177)
        Me.GroupBox506.Controls.Add(Me.AngleLengthBottomBeam2NumericUpDown)
        Me.GroupBox506.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox506.Name = "GroupBox506"
        Me.GroupBox506.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox506.Text = "Bottom angle"
        Me.GroupBox506.Visible = False
        '
        'Label173
        '
        Me.Label173.Location = New System.Drawing.Point(75, 18)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(205, 20)
        Me.Label173.Text = "Angle Bottom"
        '
        'AngleBottomBeam2ComboBox
        '
        Me.AngleBottomBeam2ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleBottomBeam2ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleBottomBeam2ComboBox.Name = "AngleBottomBeam2ComboBox"
        Me.AngleBottomBeam2ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(75, 43)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(205, 20)
        Me.Label176.Text = "Angle Length Bottom"
        '
        'Label177
        '
        Me.Label177.Location = New System.Drawing.Point(75, 68)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(205, 20)
        Me.Label177.Text = ""
        '
        'AngleLengthBottomBeam2NumericUpDown
        '
        Me.AngleLengthBottomBeam2NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleLengthBottomBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthBottomBeam2NumericUpDown.Name = "AngleLengthBottomBeam2NumericUpDown"
        Me.AngleLengthBottomBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox605
        '
        Me.GroupBox605.Controls.Add(Me.Label179)
        Me.GroupBox605.Controls.Add(Me.AngleTopBeam3ComboBox)
        Me.GroupBox605.Controls.Add(Me.Label180)
        Me.GroupBox605.Controls.Add(Me.Label181)
        Me.GroupBox605.Controls.Add(Me.AngleLengthTopBeam3NumericUpDown)
        Me.GroupBox605.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox605.Name = "GroupBox605"
        Me.GroupBox605.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox605.Text = "Top angle"
        Me.GroupBox605.Visible = False
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(75, 18)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(205, 20)
        Me.Label179.Text = "Angle Length Top"
        '
        'AngleTopBeam3ComboBox
        '
        Me.AngleTopBeam3ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleTopBeam3ComboBox.Location = New System.Drawing.Point(10, 41)
        Me.AngleTopBeam3ComboBox.Name = "AngleTopBeam3ComboBox"
        Me.AngleTopBeam3ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(75, 43)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(205, 20)
        Me.Label180.Text = "Angle Top"
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(75, 68)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(205, 20)
        Me.Label181.Text = ""
        '
        'AngleLengthTopBeam3NumericUpDown
        '
        Me.AngleLengthTopBeam3NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.AngleLengthTopBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthTopBeam3NumericUpDown.Name = "AngleLengthTopBeam3NumericUpDown"
        Me.AngleLengthTopBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox606
        '
        Me.GroupBox606.Controls.Add(Me.Label182)
        Me.GroupBox606.Controls.Add(Me.AngleBottomBeam3ComboBox)
        Me.GroupBox606.Controls.Add(Me.Label183)
        Me.GroupBox606.Controls.Add(Me.Label184)
        Me.GroupBox606.Controls.Add(Me.AngleLengthBottomBeam3NumericUpDown)
        Me.GroupBox606.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox606.Name = "GroupBox606"
        Me.GroupBox606.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox606.Text = "Bottom angle"
        Me.GroupBox606.Visible = False
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(75, 18)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(205, 20)
        Me.Label182.Text = "Angle Bottom"
        '
        'AngleBottomBeam3ComboBox
        '
        Me.AngleBottomBeam3ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleBottomBeam3ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleBottomBeam3ComboBox.Name = "AngleBottomBeam3ComboBox"
        Me.AngleBottomBeam3ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label183
        '
        Me.Label183.Location = New System.Drawing.Point(75, 43)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(205, 20)
        Me.Label183.Text = "Angle Length Bottom"
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(75, 68)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(205, 20)
        Me.Label184.Text = ""
        '
        'AngleLengthBottomBeam3NumericUpDown
        '
        Me.AngleLengthBottomBeam3NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleLengthBottomBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthBottomBeam3NumericUpDown.Name = "AngleLengthBottomBeam3NumericUpDown"
        Me.AngleLengthBottomBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox706
        '
        Me.GroupBox706.Controls.Add(Me.Label185)
        Me.GroupBox706.Controls.Add(Me.AngleBottomBeam4ComboBox)
        Me.GroupBox706.Controls.Add(Me.Label186)
        Me.GroupBox706.Controls.Add(Me.Label187)
        Me.GroupBox706.Controls.Add(Me.AngleLengthBottomBeam4NumericUpDown)
        Me.GroupBox706.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox706.Name = "GroupBox706"
        Me.GroupBox706.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox706.Text = "Bottom angle"
        Me.GroupBox706.Visible = False
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(75, 18)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(205, 20)
        Me.Label185.Text = "Angle Bottom"
        '
        'AngleBottomBeam4ComboBox
        '
        Me.AngleBottomBeam4ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleBottomBeam4ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleBottomBeam4ComboBox.Name = "AngleBottomBeam4ComboBox"
        Me.AngleBottomBeam4ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(75, 43)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(205, 20)
        Me.Label186.Text = "Angle Length Bottom"
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(75, 68)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(205, 20)
        Me.Label187.Text = ""
        '
        'AngleLengthBottomBeam4NumericUpDown
        '
        Me.AngleLengthBottomBeam4NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleLengthBottomBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthBottomBeam4NumericUpDown.Name = "AngleLengthBottomBeam4NumericUpDown"
        Me.AngleLengthBottomBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox705
        '
        Me.GroupBox705.Controls.Add(Me.Label188)
        Me.GroupBox705.Controls.Add(Me.AngleTopBeam4ComboBox)
        Me.GroupBox705.Controls.Add(Me.Label189)
        Me.GroupBox705.Controls.Add(Me.Label190)
        Me.GroupBox705.Controls.Add(Me.AngleLengthTopBeam4NumericUpDown)
        Me.GroupBox705.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox705.Name = "GroupBox705"
        Me.GroupBox705.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox705.Text = "Top angle"
        Me.GroupBox705.Visible = False
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(75, 18)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(205, 20)
        Me.Label188.Text = "Angle Length Top"
        '
        'AngleTopBeam4ComboBox
        '
        Me.AngleTopBeam4ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleTopBeam4ComboBox.Location = New System.Drawing.Point(10, 41)
        Me.AngleTopBeam4ComboBox.Name = "AngleTopBeam4ComboBox"
        Me.AngleTopBeam4ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(75, 43)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(205, 20)
        Me.Label189.Text = "Angle Top"
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(75, 68)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(205, 20)
        Me.Label190.Text = ""
        '
        'AngleLengthTopBeam4NumericUpDown
        '
        Me.AngleLengthTopBeam4NumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.AngleLengthTopBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleLengthTopBeam4NumericUpDown.Name = "AngleLengthTopBeam4NumericUpDown"
        Me.AngleLengthTopBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Plate5Beam2ToolStripButton
        '
        Me.Plate5Beam2ToolStripButton.Name = "Plate5Beam2ToolStripButton"
        Me.Plate5Beam2ToolStripButton.Text = "P5"
        '
        'Plate5Beam1ToolStripButton
        '
        Me.Plate5Beam1ToolStripButton.Name = "Plate5Beam1ToolStripButton"
        Me.Plate5Beam1ToolStripButton.Text = "P5"
        '
        'Plate5Beam3ToolStripButton
        '
        Me.Plate5Beam3ToolStripButton.Name = "Plate5Beam3ToolStripButton"
        Me.Plate5Beam3ToolStripButton.Text = "P5"
        '
        'Plate5Beam4ToolStripButton
        '
        Me.Plate5Beam4ToolStripButton.Name = "Plate5Beam4ToolStripButton"
        Me.Plate5Beam4ToolStripButton.Text = "P5"
        '
        'GroupBox407
        '
        Me.GroupBox407.Controls.Add(Me.Label191)
        Me.GroupBox407.Controls.Add(Me.bSCTopBeam1LeftNumericUpDown)
        Me.GroupBox407.Controls.Add(Me.h1SCTopBeam1RightNumericUpDown)
        Me.GroupBox407.Controls.Add(Me.b1SCTopBeam1RightNumericUpDown)
        Me.GroupBox407.Controls.Add(Me.bSCTopBeam1RightNumericUpDown)
        Me.GroupBox407.Controls.Add(Me.Label193)
        Me.GroupBox407.Controls.Add(Me.Label194)
        Me.GroupBox407.Controls.Add(Me.Label195)
        Me.GroupBox407.Controls.Add(Me.Label196)
        Me.GroupBox407.Controls.Add(Me.Label197)
        Me.GroupBox407.Controls.Add(Me.Label198)
        Me.GroupBox407.Controls.Add(Me.h1SCTopBeam1LeftNumericUpDown)
        Me.GroupBox407.Controls.Add(Me.b1SCTopBeam1LeftNumericUpDown)
        Me.GroupBox407.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox407.Name = "GroupBox407"
        Me.GroupBox407.Size = New System.Drawing.Size(290, 199)
        Me.GroupBox407.Text = "Plate 5"
        Me.GroupBox407.Visible = False
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(75, 18)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(205, 20)
        Me.Label191.Text = "b1 SC Top Left"
        '
        'bSCTopBeam1LeftNumericUpDown
        '
        Me.bSCTopBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCTopBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam1LeftNumericUpDown.Name = "bSCTopBeam1LeftNumericUpDown"
        Me.bSCTopBeam1LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1SCTopBeam1RightNumericUpDown
        '
        Me.h1SCTopBeam1RightNumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.h1SCTopBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam1RightNumericUpDown.Name = "h1SCTopBeam1RightNumericUpDown"
        Me.h1SCTopBeam1RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam1RightNumericUpDown
        '
        Me.b1SCTopBeam1RightNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1SCTopBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam1RightNumericUpDown.Name = "b1SCTopBeam1RightNumericUpDown"
        Me.b1SCTopBeam1RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'bSCTopBeam1RightNumericUpDown
        '
        Me.bSCTopBeam1RightNumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.bSCTopBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam1RightNumericUpDown.Name = "bSCTopBeam1RightNumericUpDown"
        Me.bSCTopBeam1RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(75, 43)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(205, 20)
        Me.Label193.Text = "b SC Top Left"
        '
        'Label194
        '
        Me.Label194.Location = New System.Drawing.Point(75, 68)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(205, 20)
        Me.Label194.Text = "h1 SC Top Left"
        '
        'Label195
        '
        Me.Label195.Location = New System.Drawing.Point(75, 93)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(205, 20)
        Me.Label195.Text = "b1 SC Top Right"
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(75, 118)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(205, 20)
        Me.Label196.Text = "b SC Top Right"
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(75, 143)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(205, 20)
        Me.Label197.Text = "h1 SC Top Right"
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(75, 168)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(205, 20)
        Me.Label198.Text = ""
        '
        'h1SCTopBeam1LeftNumericUpDown
        '
        Me.h1SCTopBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCTopBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam1LeftNumericUpDown.Name = "h1SCTopBeam1LeftNumericUpDown"
        Me.h1SCTopBeam1LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam1LeftNumericUpDown
        '
        Me.b1SCTopBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCTopBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam1LeftNumericUpDown.Name = "b1SCTopBeam1LeftNumericUpDown"
        Me.b1SCTopBeam1LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox507
        '
        Me.GroupBox507.Controls.Add(Me.Label192)
        Me.GroupBox507.Controls.Add(Me.Label112)
        Me.GroupBox507.Controls.Add(Me.bSCTopBeam2LeftNumericUpDown)
        Me.GroupBox507.Controls.Add(Me.h1SCTopBeam2RightNumericUpDown)
        Me.GroupBox507.Controls.Add(Me.b1SCTopBeam2RightNumericUpDown)
        Me.GroupBox507.Controls.Add(Me.bSCTopBeam2RightNumericUpDown)
        Me.GroupBox507.Controls.Add(Me.Label199)
        Me.GroupBox507.Controls.Add(Me.Label200)
        Me.GroupBox507.Controls.Add(Me.Label202)
        Me.GroupBox507.Controls.Add(Me.Label203)
        Me.GroupBox507.Controls.Add(Me.Label204)
        Me.GroupBox507.Controls.Add(Me.h1SCTopBeam2LeftNumericUpDown)
        Me.GroupBox507.Controls.Add(Me.b1SCTopBeam2LeftNumericUpDown)
        Me.GroupBox507.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox507.Name = "GroupBox507"
        Me.GroupBox507.Size = New System.Drawing.Size(290, 199)
        Me.GroupBox507.Text = "Plate 5"
        Me.GroupBox507.Visible = False
        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(75, 18)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(205, 20)
        Me.Label192.Text = "b1 SC Top Left"
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(75, 43)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(205, 20)
        Me.Label112.Text = "b SC Top Left"
        '
        'bSCTopBeam2LeftNumericUpDown
        '
        Me.bSCTopBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCTopBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam2LeftNumericUpDown.Name = "bSCTopBeam2LeftNumericUpDown"
        Me.bSCTopBeam2LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1SCTopBeam2RightNumericUpDown
        '
        Me.h1SCTopBeam2RightNumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.h1SCTopBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam2RightNumericUpDown.Name = "h1SCTopBeam2RightNumericUpDown"
        Me.h1SCTopBeam2RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam2RightNumericUpDown
        '
        Me.b1SCTopBeam2RightNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1SCTopBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam2RightNumericUpDown.Name = "b1SCTopBeam2RightNumericUpDown"
        Me.b1SCTopBeam2RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'bSCTopBeam2RightNumericUpDown
        '
        Me.bSCTopBeam2RightNumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.bSCTopBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam2RightNumericUpDown.Name = "bSCTopBeam2RightNumericUpDown"
        Me.bSCTopBeam2RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(75, 68)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(205, 20)
        Me.Label199.Text = "h1 SC Top Left"
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(75, 93)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(205, 20)
        Me.Label200.Text = "b1 SC Top Right"
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(75, 118)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(205, 20)
        Me.Label202.Text = "b SC Top Right"
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(75, 143)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(205, 20)
        Me.Label203.Text = "h1 SC Top Right"
        '
        'Label204
        '
        Me.Label204.Location = New System.Drawing.Point(75, 168)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(205, 20)
        Me.Label204.Text = ""
        '
        'h1SCTopBeam2LeftNumericUpDown
        '
        Me.h1SCTopBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCTopBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam2LeftNumericUpDown.Name = "h1SCTopBeam2LeftNumericUpDown"
        Me.h1SCTopBeam2LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam2LeftNumericUpDown
        '
        Me.b1SCTopBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCTopBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam2LeftNumericUpDown.Name = "b1SCTopBeam2LeftNumericUpDown"
        Me.b1SCTopBeam2LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox607
        '
        Me.GroupBox607.Controls.Add(Me.Label201)
        Me.GroupBox607.Controls.Add(Me.bSCTopBeam3LeftNumericUpDown)
        Me.GroupBox607.Controls.Add(Me.h1SCTopBeam3RightNumericUpDown)
        Me.GroupBox607.Controls.Add(Me.b1SCTopBeam3RightNumericUpDown)
        Me.GroupBox607.Controls.Add(Me.bSCTopBeam3RightNumericUpDown)
        Me.GroupBox607.Controls.Add(Me.Label206)
        Me.GroupBox607.Controls.Add(Me.Label207)
        Me.GroupBox607.Controls.Add(Me.Label209)
        Me.GroupBox607.Controls.Add(Me.Label210)
        Me.GroupBox607.Controls.Add(Me.Label211)
        Me.GroupBox607.Controls.Add(Me.h1SCTopBeam3LeftNumericUpDown)
        Me.GroupBox607.Controls.Add(Me.b1SCTopBeam3LeftNumericUpDown)
        Me.GroupBox607.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox607.Name = "GroupBox607"
        Me.GroupBox607.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox607.Text = "Plate 5"
        Me.GroupBox607.Visible = False
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(75, 18)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(205, 20)
        Me.Label201.Text = "b1 SC Top Left"
        '
        'bSCTopBeam3LeftNumericUpDown
        '
        Me.bSCTopBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCTopBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam3LeftNumericUpDown.Name = "bSCTopBeam3LeftNumericUpDown"
        Me.bSCTopBeam3LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1SCTopBeam3RightNumericUpDown
        '
        Me.h1SCTopBeam3RightNumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.h1SCTopBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam3RightNumericUpDown.Name = "h1SCTopBeam3RightNumericUpDown"
        Me.h1SCTopBeam3RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam3RightNumericUpDown
        '
        Me.b1SCTopBeam3RightNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1SCTopBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam3RightNumericUpDown.Name = "b1SCTopBeam3RightNumericUpDown"
        Me.b1SCTopBeam3RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'bSCTopBeam3RightNumericUpDown
        '
        Me.bSCTopBeam3RightNumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.bSCTopBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam3RightNumericUpDown.Name = "bSCTopBeam3RightNumericUpDown"
        Me.bSCTopBeam3RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label206
        '
        Me.Label206.Location = New System.Drawing.Point(75, 43)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(205, 20)
        Me.Label206.Text = "b SC Top Left"
        '
        'Label207
        '
        Me.Label207.Location = New System.Drawing.Point(75, 68)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(205, 20)
        Me.Label207.Text = "h1 SC Top Left"
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(75, 93)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(205, 20)
        Me.Label209.Text = "b1 SC Top Right"
        '
        'Label210
        '
        Me.Label210.Location = New System.Drawing.Point(75, 118)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(205, 20)
        Me.Label210.Text = "b SC Top Right"
        '
        'Label211
        '
        Me.Label211.Location = New System.Drawing.Point(75, 143)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(205, 20)
        Me.Label211.Text = "h1 SC Top Right"
        '
        'h1SCTopBeam3LeftNumericUpDown
        '
        Me.h1SCTopBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCTopBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam3LeftNumericUpDown.Name = "h1SCTopBeam3LeftNumericUpDown"
        Me.h1SCTopBeam3LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam3LeftNumericUpDown
        '
        Me.b1SCTopBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCTopBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam3LeftNumericUpDown.Name = "b1SCTopBeam3LeftNumericUpDown"
        Me.b1SCTopBeam3LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox707
        '
        Me.GroupBox707.Controls.Add(Me.Label212)
        Me.GroupBox707.Controls.Add(Me.bSCTopBeam4LeftNumericUpDown)
        Me.GroupBox707.Controls.Add(Me.h1SCTopBeam4RightNumericUpDown)
        Me.GroupBox707.Controls.Add(Me.b1SCTopBeam4RightNumericUpDown)
        Me.GroupBox707.Controls.Add(Me.bSCTopBeam4RightNumericUpDown)
        Me.GroupBox707.Controls.Add(Me.Label214)
        Me.GroupBox707.Controls.Add(Me.Label215)
        Me.GroupBox707.Controls.Add(Me.Label217)
        Me.GroupBox707.Controls.Add(Me.Label218)
        Me.GroupBox707.Controls.Add(Me.Label219)
        Me.GroupBox707.Controls.Add(Me.h1SCTopBeam4LeftNumericUpDown)
        Me.GroupBox707.Controls.Add(Me.b1SCTopBeam4LeftNumericUpDown)
        Me.GroupBox707.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox707.Name = "GroupBox707"
        Me.GroupBox707.Size = New System.Drawing.Size(290, 174)
        Me.GroupBox707.Text = "Plate 5"
        Me.GroupBox707.Visible = False
        '
        'Label212
        '
        Me.Label212.Location = New System.Drawing.Point(75, 18)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(205, 20)
        Me.Label212.Text = "b1 SC Top Left"
        '
        'bSCTopBeam4LeftNumericUpDown
        '
        Me.bSCTopBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCTopBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam4LeftNumericUpDown.Name = "bSCTopBeam4LeftNumericUpDown"
        Me.bSCTopBeam4LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'h1SCTopBeam4RightNumericUpDown
        '
        Me.h1SCTopBeam4RightNumericUpDown.Location = New System.Drawing.Point(10, 141)
        Me.h1SCTopBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam4RightNumericUpDown.Name = "h1SCTopBeam4RightNumericUpDown"
        Me.h1SCTopBeam4RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam4RightNumericUpDown
        '
        Me.b1SCTopBeam4RightNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.b1SCTopBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam4RightNumericUpDown.Name = "b1SCTopBeam4RightNumericUpDown"
        Me.b1SCTopBeam4RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'bSCTopBeam4RightNumericUpDown
        '
        Me.bSCTopBeam4RightNumericUpDown.Location = New System.Drawing.Point(10, 116)
        Me.bSCTopBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCTopBeam4RightNumericUpDown.Name = "bSCTopBeam4RightNumericUpDown"
        Me.bSCTopBeam4RightNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(75, 43)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(205, 20)
        Me.Label214.Text = "b SC Top Left"
        '
        'Label215
        '
        Me.Label215.Location = New System.Drawing.Point(75, 68)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(205, 20)
        Me.Label215.Text = "h1 SC Top Left"
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(75, 93)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(205, 20)
        Me.Label217.Text = "b1 SC Top Right"
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(75, 118)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(205, 20)
        Me.Label218.Text = "b SC Top Right"
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(75, 143)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(205, 20)
        Me.Label219.Text = "h1 SC Top Right"
        '
        'h1SCTopBeam4LeftNumericUpDown
        '
        Me.h1SCTopBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCTopBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCTopBeam4LeftNumericUpDown.Name = "h1SCTopBeam4LeftNumericUpDown"
        Me.h1SCTopBeam4LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'b1SCTopBeam4LeftNumericUpDown
        '
        Me.b1SCTopBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCTopBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCTopBeam4LeftNumericUpDown.Name = "b1SCTopBeam4LeftNumericUpDown"
        Me.b1SCTopBeam4LeftNumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'ColumnTypeToolStripMenuItemEn
        '
        Me.ColumnTypeToolStripMenuItemEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnTypeIPBToolStripMenuItemEn, Me.ToolStripMenuItem1, Me.ColumnType2IPEToolStripMenuItemEn, Me.ColumnType3IPEToolStripMenuItemEn, Me.ToolStripMenuItem2, Me.ColumnTypePlateGirderBoxToolStripMenuItemEn, Me.ColumnTypePlateGirderIToolStripMenuItemEn, Me.ColumnTypePlateGirderPlusIToolStripMenuItemEn})
        Me.ColumnTypeToolStripMenuItemEn.Name = "ColumnTypeToolStripMenuItemEn"
        Me.ColumnTypeToolStripMenuItemEn.Text = "Column Type"
        '
        'ColumnTypeIPBToolStripMenuItemEn
        '
        Me.ColumnTypeIPBToolStripMenuItemEn.Name = "ColumnTypeIPBToolStripMenuItemEn"
        Me.ColumnTypeIPBToolStripMenuItemEn.Text = "Column Type           IPB"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'ColumnType2IPEToolStripMenuItemEn
        '
        Me.ColumnType2IPEToolStripMenuItemEn.Name = "ColumnType2IPEToolStripMenuItemEn"
        Me.ColumnType2IPEToolStripMenuItemEn.Text = "Column Type         2IPE"
        '
        'ColumnType3IPEToolStripMenuItemEn
        '
        Me.ColumnType3IPEToolStripMenuItemEn.Name = "ColumnType3IPEToolStripMenuItemEn"
        Me.ColumnType3IPEToolStripMenuItemEn.Text = "Column Type         3IPE"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'ColumnTypePlateGirderBoxToolStripMenuItemEn
        '
        Me.ColumnTypePlateGirderBoxToolStripMenuItemEn.Name = "ColumnTypePlateGirderBoxToolStripMenuItemEn"
        Me.ColumnTypePlateGirderBoxToolStripMenuItemEn.Text = "Column Type           PlateGirder Box"
        '
        'ColumnTypePlateGirderIToolStripMenuItemEn
        '
        Me.ColumnTypePlateGirderIToolStripMenuItemEn.Name = "ColumnTypePlateGirderIToolStripMenuItemEn"
        Me.ColumnTypePlateGirderIToolStripMenuItemEn.Text = "Column Type           PlateGirder I"
        '
        'ColumnTypePlateGirderPlusIToolStripMenuItemEn
        '
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemEn.Name = "ColumnTypePlateGirderPlusIToolStripMenuItemEn"
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemEn.Text = "Column Type           PlateGirder Plus I "
        '
        'BeamTypeToolStripMenuItemEn
        '
        Me.BeamTypeToolStripMenuItemEn.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightBeam1ToolStripMenuItemEn, Me.LeftBeam2ToolStripMenuItemEn, Me.TopBeam3ToolStripMenuItemEn, Me.BottomBeam4ToolStripMenuItemEn})
        Me.BeamTypeToolStripMenuItemEn.Name = "BeamTypeToolStripMenuItemEn"
        Me.BeamTypeToolStripMenuItemEn.Text = "Beams"
        '
        'LeftBeam2ToolStripMenuItemEn
        '
        Me.LeftBeam2ToolStripMenuItemEn.Name = "LeftBeam2ToolStripMenuItemEn"
        Me.LeftBeam2ToolStripMenuItemEn.Text = "Left Beam 2"
        '
        'RightBeam1ToolStripMenuItemEn
        '
        Me.RightBeam1ToolStripMenuItemEn.Name = "RightBeam1ToolStripMenuItemEn"
        Me.RightBeam1ToolStripMenuItemEn.Text = "Right Beam 1"
        '
        'TopBeam3ToolStripMenuItemEn
        '
        Me.TopBeam3ToolStripMenuItemEn.Name = "TopBeam3ToolStripMenuItemEn"
        Me.TopBeam3ToolStripMenuItemEn.Text = "Top Beam 3"
        '
        'BottomBeam4ToolStripMenuItemEn
        '
        Me.BottomBeam4ToolStripMenuItemEn.Name = "BottomBeam4ToolStripMenuItemEn"
        Me.BottomBeam4ToolStripMenuItemEn.Text = "Bottom Beam 4"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'AngleWebBeam2Button
        '
        Me.AngleWebBeam2Button.Name = "AngleWebBeam2Button"
        Me.AngleWebBeam2Button.Text = "Web L"
        '
        'AngleWebBeam1Button
        '
        Me.AngleWebBeam1Button.Name = "AngleWebBeam1Button"
        Me.AngleWebBeam1Button.Text = "Web L"
        '
        'AngleWebBeam3Button
        '
        Me.AngleWebBeam3Button.Name = "AngleWebBeam3Button"
        Me.AngleWebBeam3Button.Text = "Web L"
        '
        'AngleWebBeam4Button
        '
        Me.AngleWebBeam4Button.Name = "AngleWebBeam4Button"
        Me.AngleWebBeam4Button.Text = "Web L"
        '
        'GroupBox408
        '
        Me.GroupBox408.Controls.Add(Me.Label221)
        Me.GroupBox408.Controls.Add(Me.AngleWebBeam1ComboBox)
        Me.GroupBox408.Controls.Add(Me.Label222)
        Me.GroupBox408.Controls.Add(Me.Label223)
        Me.GroupBox408.Controls.Add(Me.AngleWebLengthBeam1NumericUpDown)
        Me.GroupBox408.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox408.Name = "GroupBox408"
        Me.GroupBox408.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox408.Text = "Web angle"
        Me.GroupBox408.Visible = False
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(75, 18)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(205, 20)
        Me.Label221.Text = "Angle Web"
        '
        'AngleWebBeam1ComboBox
        '
        Me.AngleWebBeam1ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleWebBeam1ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleWebBeam1ComboBox.Name = "AngleWebBeam1ComboBox"
        Me.AngleWebBeam1ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(75, 43)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(205, 20)
        Me.Label222.Text = "Angle Web Length"
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(75, 68)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(205, 20)
        Me.Label223.Text = ""
        '
        'AngleWebLengthBeam1NumericUpDown
        '
        Me.AngleWebLengthBeam1NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleWebLengthBeam1NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleWebLengthBeam1NumericUpDown.Name = "AngleWebLengthBeam1NumericUpDown"
        Me.AngleWebLengthBeam1NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox508
        '
        Me.GroupBox508.Controls.Add(Me.Label224)
        Me.GroupBox508.Controls.Add(Me.AngleWebBeam2ComboBox)
        Me.GroupBox508.Controls.Add(Me.Label225)
        Me.GroupBox508.Controls.Add(Me.Label226)
        Me.GroupBox508.Controls.Add(Me.AngleWebLengthBeam2NumericUpDown)
        Me.GroupBox508.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox508.Name = "GroupBox508"
        Me.GroupBox508.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox508.Text = "Web angle"
        Me.GroupBox508.Visible = False
        '
        'Label224
        '
        Me.Label224.Location = New System.Drawing.Point(75, 18)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(205, 20)
        Me.Label224.Text = "Angle Web"
        '
        'AngleWebBeam2ComboBox
        '
        Me.AngleWebBeam2ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleWebBeam2ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleWebBeam2ComboBox.Name = "AngleWebBeam2ComboBox"
        Me.AngleWebBeam2ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label225
        '
        Me.Label225.Location = New System.Drawing.Point(75, 43)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(205, 20)
        Me.Label225.Text = "Angle Web Length"
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(75, 68)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(205, 20)
        Me.Label226.Text = ""
        '
        'AngleWebLengthBeam2NumericUpDown
        '
        Me.AngleWebLengthBeam2NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleWebLengthBeam2NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleWebLengthBeam2NumericUpDown.Name = "AngleWebLengthBeam2NumericUpDown"
        Me.AngleWebLengthBeam2NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox608
        '
        Me.GroupBox608.Controls.Add(Me.Label230)
        Me.GroupBox608.Controls.Add(Me.AngleWebBeam3ComboBox)
        Me.GroupBox608.Controls.Add(Me.Label231)
        Me.GroupBox608.Controls.Add(Me.Label232)
        Me.GroupBox608.Controls.Add(Me.AngleWebLengthBeam3NumericUpDown)
        Me.GroupBox608.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox608.Name = "GroupBox608"
        Me.GroupBox608.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox608.Text = "Web angle"
        Me.GroupBox608.Visible = False
        '
        'Label230
        '
        Me.Label230.Location = New System.Drawing.Point(75, 18)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(205, 20)
        Me.Label230.Text = "Angle Web"
        '
        'AngleWebBeam3ComboBox
        '
        Me.AngleWebBeam3ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleWebBeam3ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleWebBeam3ComboBox.Name = "AngleWebBeam3ComboBox"
        Me.AngleWebBeam3ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(75, 43)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(205, 20)
        Me.Label231.Text = "Angle Web Length"
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(75, 68)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(205, 20)
        Me.Label232.Text = ""
        '
        'AngleWebLengthBeam3NumericUpDown
        '
        Me.AngleWebLengthBeam3NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleWebLengthBeam3NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleWebLengthBeam3NumericUpDown.Name = "AngleWebLengthBeam3NumericUpDown"
        Me.AngleWebLengthBeam3NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'GroupBox708
        '
        Me.GroupBox708.Controls.Add(Me.Label227)
        Me.GroupBox708.Controls.Add(Me.AngleWebBeam4ComboBox)
        Me.GroupBox708.Controls.Add(Me.Label228)
        Me.GroupBox708.Controls.Add(Me.Label229)
        Me.GroupBox708.Controls.Add(Me.AngleWebLengthBeam4NumericUpDown)
        Me.GroupBox708.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox708.Name = "GroupBox708"
        Me.GroupBox708.Size = New System.Drawing.Size(290, 99)
        Me.GroupBox708.Text = "Web angle"
        Me.GroupBox708.Visible = False
        '
        'Label227
        '
        Me.Label227.Location = New System.Drawing.Point(75, 18)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(205, 20)
        Me.Label227.Text = "Angle Web"
        '
        'AngleWebBeam4ComboBox
        '
        Me.AngleWebBeam4ComboBox.Items.AddRange(New Object() {"L200x20", "L150x15", "L120x12", "L100x10", "L80x8", "L60x6", "L40x4"})
        Me.AngleWebBeam4ComboBox.Location = New System.Drawing.Point(10, 16)
        Me.AngleWebBeam4ComboBox.Name = "AngleWebBeam4ComboBox"
        Me.AngleWebBeam4ComboBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(75, 43)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(205, 20)
        Me.Label228.Text = "Angle Web Length"
        '
        'Label229
        '
        Me.Label229.Location = New System.Drawing.Point(75, 68)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(205, 20)
        Me.Label229.Text = ""
        '
        'AngleWebLengthBeam4NumericUpDown
        '
        Me.AngleWebLengthBeam4NumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.AngleWebLengthBeam4NumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.AngleWebLengthBeam4NumericUpDown.Name = "AngleWebLengthBeam4NumericUpDown"
        Me.AngleWebLengthBeam4NumericUpDown.Size = New System.Drawing.Size(60, 20)
        '
        'Plate6Beam1ToolStripButton
        '
        Me.Plate6Beam1ToolStripButton.Name = "Plate6Beam1ToolStripButton"
        Me.Plate6Beam1ToolStripButton.Text = "P6"
        '
        'GroupBox409
        '
        Me.GroupBox409.Controls.Add(Me.Label234)
        Me.GroupBox409.Controls.Add(Me.t1SCBeam1RightNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.t1SCBeam1LeftNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.Label235)
        Me.GroupBox409.Controls.Add(Me.bSCBeam1LeftNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.h1SCBeam1RightNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.b1SCBeam1RightNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.bSCBeam1RightNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.Label236)
        Me.GroupBox409.Controls.Add(Me.Label237)
        Me.GroupBox409.Controls.Add(Me.Label238)
        Me.GroupBox409.Controls.Add(Me.Label239)
        Me.GroupBox409.Controls.Add(Me.Label240)
        Me.GroupBox409.Controls.Add(Me.h1SCBeam1LeftNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.b1SCBeam1LeftNumericUpDown)
        Me.GroupBox409.Controls.Add(Me.Label273)
        Me.GroupBox409.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox409.Name = "GroupBox409"
        Me.GroupBox409.Size = New System.Drawing.Size(290, 124)
        Me.GroupBox409.Text = "Plate 6"
        Me.GroupBox409.Visible = False
        '
        'Label273
        '
        Me.Label273.Location = New System.Drawing.Point(213, 93)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(75, 20)
        Me.Label273.Text = "t1 SC Right"
        '
        'Label234
        '
        Me.Label234.Location = New System.Drawing.Point(68, 18)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(75, 20)
        Me.Label234.Text = "b1 SC Left"
        '
        't1SCBeam1RightNumericUpDown
        '
        Me.t1SCBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.t1SCBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam1RightNumericUpDown.Name = "t1SCBeam1RightNumericUpDown"
        Me.t1SCBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBeam1LeftNumericUpDown
        '
        Me.t1SCBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.t1SCBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam1LeftNumericUpDown.Name = "t1SCBeam1LeftNumericUpDown"
        Me.t1SCBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(68, 43)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(75, 20)
        Me.Label235.Text = "b SC Left"
        '
        'bSCBeam1LeftNumericUpDown
        '
        Me.bSCBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam1LeftNumericUpDown.Name = "bSCBeam1LeftNumericUpDown"
        Me.bSCBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBeam1RightNumericUpDown
        '
        Me.h1SCBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.h1SCBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam1RightNumericUpDown.Name = "h1SCBeam1RightNumericUpDown"
        Me.h1SCBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam1RightNumericUpDown
        '
        Me.b1SCBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam1RightNumericUpDown.Name = "b1SCBeam1RightNumericUpDown"
        Me.b1SCBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBeam1RightNumericUpDown
        '
        Me.bSCBeam1RightNumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.bSCBeam1RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam1RightNumericUpDown.Name = "bSCBeam1RightNumericUpDown"
        Me.bSCBeam1RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(68, 68)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(75, 20)
        Me.Label236.Text = "h1 SC Left"
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(68, 93)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(75, 20)
        Me.Label237.Text = "t1 SC Left"
        '
        'Label238
        '
        Me.Label238.Location = New System.Drawing.Point(213, 18)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(75, 20)
        Me.Label238.Text = "b1 SC Right"
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(213, 43)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(75, 20)
        Me.Label239.Text = "b SC Right"
        '
        'Label240
        '
        Me.Label240.Location = New System.Drawing.Point(213, 68)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(75, 20)
        Me.Label240.Text = "h1 SC Right"
        '
        'h1SCBeam1LeftNumericUpDown
        '
        Me.h1SCBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam1LeftNumericUpDown.Name = "h1SCBeam1LeftNumericUpDown"
        Me.h1SCBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam1LeftNumericUpDown
        '
        Me.b1SCBeam1LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBeam1LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam1LeftNumericUpDown.Name = "b1SCBeam1LeftNumericUpDown"
        Me.b1SCBeam1LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'GroupBox509
        '
        Me.GroupBox509.Controls.Add(Me.Label241)
        Me.GroupBox509.Controls.Add(Me.t1SCBeam2RightNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.t1SCBeam2LeftNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.Label242)
        Me.GroupBox509.Controls.Add(Me.bSCBeam2LeftNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.h1SCBeam2RightNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.b1SCBeam2RightNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.bSCBeam2RightNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.Label243)
        Me.GroupBox509.Controls.Add(Me.Label244)
        Me.GroupBox509.Controls.Add(Me.Label245)
        Me.GroupBox509.Controls.Add(Me.Label246)
        Me.GroupBox509.Controls.Add(Me.Label247)
        Me.GroupBox509.Controls.Add(Me.h1SCBeam2LeftNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.b1SCBeam2LeftNumericUpDown)
        Me.GroupBox509.Controls.Add(Me.Label274)
        Me.GroupBox509.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox509.Name = "GroupBox509"
        Me.GroupBox509.Size = New System.Drawing.Size(290, 124)
        Me.GroupBox509.Text = "Plate 6"
        Me.GroupBox509.Visible = False
        '
        'Label274
        '
        Me.Label274.Location = New System.Drawing.Point(213, 93)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(75, 20)
        Me.Label274.Text = "t1 SC Right"
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(68, 18)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(75, 20)
        Me.Label241.Text = "b1 SC Left"
        '
        't1SCBeam2RightNumericUpDown
        '
        Me.t1SCBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.t1SCBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam2RightNumericUpDown.Name = "t1SCBeam2RightNumericUpDown"
        Me.t1SCBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBeam2LeftNumericUpDown
        '
        Me.t1SCBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.t1SCBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam2LeftNumericUpDown.Name = "t1SCBeam2LeftNumericUpDown"
        Me.t1SCBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(68, 43)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(75, 20)
        Me.Label242.Text = "b SC Left"
        '
        'bSCBeam2LeftNumericUpDown
        '
        Me.bSCBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam2LeftNumericUpDown.Name = "bSCBeam2LeftNumericUpDown"
        Me.bSCBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBeam2RightNumericUpDown
        '
        Me.h1SCBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.h1SCBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam2RightNumericUpDown.Name = "h1SCBeam2RightNumericUpDown"
        Me.h1SCBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam2RightNumericUpDown
        '
        Me.b1SCBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam2RightNumericUpDown.Name = "b1SCBeam2RightNumericUpDown"
        Me.b1SCBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBeam2RightNumericUpDown
        '
        Me.bSCBeam2RightNumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.bSCBeam2RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam2RightNumericUpDown.Name = "bSCBeam2RightNumericUpDown"
        Me.bSCBeam2RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(68, 68)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(75, 20)
        Me.Label243.Text = "h1 SC Left"
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(68, 93)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(75, 20)
        Me.Label244.Text = "t1 SC Left"
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(213, 18)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(75, 20)
        Me.Label245.Text = "b1 SC Right"
        '
        'Label246
        '
        Me.Label246.Location = New System.Drawing.Point(213, 43)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(75, 20)
        Me.Label246.Text = "b SC Right"
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(213, 68)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(75, 20)
        Me.Label247.Text = "h1 SC Right"
        '
        'h1SCBeam2LeftNumericUpDown
        '
        Me.h1SCBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam2LeftNumericUpDown.Name = "h1SCBeam2LeftNumericUpDown"
        Me.h1SCBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam2LeftNumericUpDown
        '
        Me.b1SCBeam2LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBeam2LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam2LeftNumericUpDown.Name = "b1SCBeam2LeftNumericUpDown"
        Me.b1SCBeam2LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Plate6Beam2ToolStripButton
        '
        Me.Plate6Beam2ToolStripButton.Name = "Plate6Beam2ToolStripButton"
        Me.Plate6Beam2ToolStripButton.Text = "P6"
        '
        'Plate6Beam3ToolStripButton
        '
        Me.Plate6Beam3ToolStripButton.Name = "Plate6Beam3ToolStripButton"
        Me.Plate6Beam3ToolStripButton.Text = "P6"
        '
        'Plate6Beam4ToolStripButton
        '
        Me.Plate6Beam4ToolStripButton.Name = "Plate6Beam4ToolStripButton"
        Me.Plate6Beam4ToolStripButton.Text = "P6"
        '
        'GroupBox609
        '
        Me.GroupBox609.Controls.Add(Me.Label248)
        Me.GroupBox609.Controls.Add(Me.t1SCBeam3RightNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.t1SCBeam3LeftNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.Label249)
        Me.GroupBox609.Controls.Add(Me.bSCBeam3LeftNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.h1SCBeam3RightNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.b1SCBeam3RightNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.bSCBeam3RightNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.Label250)
        Me.GroupBox609.Controls.Add(Me.Label251)
        Me.GroupBox609.Controls.Add(Me.Label252)
        Me.GroupBox609.Controls.Add(Me.Label253)
        Me.GroupBox609.Controls.Add(Me.Label254)
        Me.GroupBox609.Controls.Add(Me.h1SCBeam3LeftNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.b1SCBeam3LeftNumericUpDown)
        Me.GroupBox609.Controls.Add(Me.Label275)
        Me.GroupBox609.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox609.Name = "GroupBox609"
        Me.GroupBox609.Size = New System.Drawing.Size(290, 124)
        Me.GroupBox609.Text = "Plate 6"
        Me.GroupBox609.Visible = False
        '
        'Label275
        '
        Me.Label275.Location = New System.Drawing.Point(213, 93)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(75, 20)
        Me.Label275.Text = "t1 SC Right"
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(68, 18)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(75, 20)
        Me.Label248.Text = "b1 SC Left"
        '
        't1SCBeam3RightNumericUpDown
        '
        Me.t1SCBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.t1SCBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam3RightNumericUpDown.Name = "t1SCBeam3RightNumericUpDown"
        Me.t1SCBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBeam3LeftNumericUpDown
        '
        Me.t1SCBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.t1SCBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam3LeftNumericUpDown.Name = "t1SCBeam3LeftNumericUpDown"
        Me.t1SCBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(68, 43)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(75, 20)
        Me.Label249.Text = "b SC Left"
        '
        'bSCBeam3LeftNumericUpDown
        '
        Me.bSCBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam3LeftNumericUpDown.Name = "bSCBeam3LeftNumericUpDown"
        Me.bSCBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBeam3RightNumericUpDown
        '
        Me.h1SCBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.h1SCBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam3RightNumericUpDown.Name = "h1SCBeam3RightNumericUpDown"
        Me.h1SCBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam3RightNumericUpDown
        '
        Me.b1SCBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam3RightNumericUpDown.Name = "b1SCBeam3RightNumericUpDown"
        Me.b1SCBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBeam3RightNumericUpDown
        '
        Me.bSCBeam3RightNumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.bSCBeam3RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam3RightNumericUpDown.Name = "bSCBeam3RightNumericUpDown"
        Me.bSCBeam3RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(68, 68)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(75, 20)
        Me.Label250.Text = "h1 SC Left"
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(68, 93)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(75, 20)
        Me.Label251.Text = "t1 SC Left"
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(213, 18)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(75, 20)
        Me.Label252.Text = "b1 SC Right"
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(213, 43)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(75, 20)
        Me.Label253.Text = "b SC Right"
        '
        'Label254
        '
        Me.Label254.Location = New System.Drawing.Point(213, 68)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(75, 20)
        Me.Label254.Text = "h1 SC Right"
        '
        'h1SCBeam3LeftNumericUpDown
        '
        Me.h1SCBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam3LeftNumericUpDown.Name = "h1SCBeam3LeftNumericUpDown"
        Me.h1SCBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam3LeftNumericUpDown
        '
        Me.b1SCBeam3LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBeam3LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam3LeftNumericUpDown.Name = "b1SCBeam3LeftNumericUpDown"
        Me.b1SCBeam3LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'GroupBox709
        '
        Me.GroupBox709.Controls.Add(Me.Label255)
        Me.GroupBox709.Controls.Add(Me.t1SCBeam4RightNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.t1SCBeam4LeftNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.Label256)
        Me.GroupBox709.Controls.Add(Me.bSCBeam4LeftNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.h1SCBeam4RightNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.b1SCBeam4RightNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.bSCBeam4RightNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.Label257)
        Me.GroupBox709.Controls.Add(Me.Label258)
        Me.GroupBox709.Controls.Add(Me.Label259)
        Me.GroupBox709.Controls.Add(Me.Label260)
        Me.GroupBox709.Controls.Add(Me.Label261)
        Me.GroupBox709.Controls.Add(Me.h1SCBeam4LeftNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.b1SCBeam4LeftNumericUpDown)
        Me.GroupBox709.Controls.Add(Me.Label276)
        Me.GroupBox709.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox709.Name = "GroupBox709"
        Me.GroupBox709.Size = New System.Drawing.Size(290, 124)
        Me.GroupBox709.Text = "Plate 6"
        Me.GroupBox709.Visible = False
        '
        'Label276
        '
        Me.Label276.Location = New System.Drawing.Point(213, 93)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(75, 20)
        Me.Label276.Text = "t1 SC Right"
        '
        'Label255
        '
        Me.Label255.Location = New System.Drawing.Point(68, 18)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(75, 20)
        Me.Label255.Text = "b1 SC Left"
        '
        't1SCBeam4RightNumericUpDown
        '
        Me.t1SCBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 91)
        Me.t1SCBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam4RightNumericUpDown.Name = "t1SCBeam4RightNumericUpDown"
        Me.t1SCBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        't1SCBeam4LeftNumericUpDown
        '
        Me.t1SCBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 91)
        Me.t1SCBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.t1SCBeam4LeftNumericUpDown.Name = "t1SCBeam4LeftNumericUpDown"
        Me.t1SCBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label256
        '
        Me.Label256.Location = New System.Drawing.Point(68, 43)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(75, 20)
        Me.Label256.Text = "b SC Left"
        '
        'bSCBeam4LeftNumericUpDown
        '
        Me.bSCBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 41)
        Me.bSCBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam4LeftNumericUpDown.Name = "bSCBeam4LeftNumericUpDown"
        Me.bSCBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'h1SCBeam4RightNumericUpDown
        '
        Me.h1SCBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 66)
        Me.h1SCBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam4RightNumericUpDown.Name = "h1SCBeam4RightNumericUpDown"
        Me.h1SCBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam4RightNumericUpDown
        '
        Me.b1SCBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 16)
        Me.b1SCBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam4RightNumericUpDown.Name = "b1SCBeam4RightNumericUpDown"
        Me.b1SCBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'bSCBeam4RightNumericUpDown
        '
        Me.bSCBeam4RightNumericUpDown.Location = New System.Drawing.Point(155, 41)
        Me.bSCBeam4RightNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.bSCBeam4RightNumericUpDown.Name = "bSCBeam4RightNumericUpDown"
        Me.bSCBeam4RightNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(68, 68)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(75, 20)
        Me.Label257.Text = "h1 SC Left"
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(68, 93)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(75, 20)
        Me.Label258.Text = "t1 SC Left"
        '
        'Label259
        '
        Me.Label259.Location = New System.Drawing.Point(213, 18)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(75, 20)
        Me.Label259.Text = "b1 SC Right"
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(213, 43)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(75, 20)
        Me.Label260.Text = "b SC Right"
        '
        'Label261
        '
        Me.Label261.Location = New System.Drawing.Point(213, 68)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(75, 20)
        Me.Label261.Text = "h1 SC Right"
        '
        'h1SCBeam4LeftNumericUpDown
        '
        Me.h1SCBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 66)
        Me.h1SCBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.h1SCBeam4LeftNumericUpDown.Name = "h1SCBeam4LeftNumericUpDown"
        Me.h1SCBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'b1SCBeam4LeftNumericUpDown
        '
        Me.b1SCBeam4LeftNumericUpDown.Location = New System.Drawing.Point(10, 16)
        Me.b1SCBeam4LeftNumericUpDown.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.b1SCBeam4LeftNumericUpDown.Name = "b1SCBeam4LeftNumericUpDown"
        Me.b1SCBeam4LeftNumericUpDown.Size = New System.Drawing.Size(55, 20)
        '
        'Option2
        '
        Me.Option2.Controls.Add(Me.GroupBox2)
        Me.Option2.Controls.Add(Me.GroupBox1)
        Me.Option2.Controls.Add(Me.CancelButton1)
        Me.Option2.Controls.Add(Me.AddButton)
        Me.Option2.Location = New System.Drawing.Point(4, 22)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(384, 378)
        Me.Option2.Text = "Parts"
        Me.Option2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Plate6Beam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate6Beam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate6Beam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label233)
        Me.GroupBox2.Controls.Add(Me.Plate6Beam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleWebBeam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleWebBeam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleWebBeam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label220)
        Me.GroupBox2.Controls.Add(Me.AngleWebBeam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate4Beam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate4Beam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate4Beam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate4Beam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleTopLeftBeam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleBottomLeftBeam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate5Beam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate3Beam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate2Beam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate0Beam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate1Beam4CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleTopRightBeam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleBottomRightBeam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate5Beam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate3Beam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate2Beam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate0Beam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate1Beam3CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleTopLeftBeam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.AngleBottomLeftBeam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate5Beam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate3Beam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate2Beam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate0Beam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate1Beam2CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label166)
        Me.GroupBox2.Controls.Add(Me.AngleTopRightBeam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label165)
        Me.GroupBox2.Controls.Add(Me.AngleBottomRightBeam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label164)
        Me.GroupBox2.Controls.Add(Me.Plate5Beam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Label163)
        Me.GroupBox2.Controls.Add(Me.Label141)
        Me.GroupBox2.Controls.Add(Me.Label140)
        Me.GroupBox2.Controls.Add(Me.Label139)
        Me.GroupBox2.Controls.Add(Me.Label138)
        Me.GroupBox2.Controls.Add(Me.Plate3Beam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate2Beam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate0Beam1CheckBox)
        Me.GroupBox2.Controls.Add(Me.Plate1Beam1CheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 226)
        Me.GroupBox2.Text = "Parts of beams 1 2 3 4"
        '
        'Plate6Beam4CheckBox
        '
        Me.Plate6Beam4CheckBox.Location = New System.Drawing.Point(219, 142)
        Me.Plate6Beam4CheckBox.Name = "Plate6Beam4CheckBox"
        Me.Plate6Beam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate6Beam3CheckBox
        '
        Me.Plate6Beam3CheckBox.Location = New System.Drawing.Point(186, 142)
        Me.Plate6Beam3CheckBox.Name = "Plate6Beam3CheckBox"
        Me.Plate6Beam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate6Beam2CheckBox
        '
        Me.Plate6Beam2CheckBox.Location = New System.Drawing.Point(153, 142)
        Me.Plate6Beam2CheckBox.Name = "Plate6Beam2CheckBox"
        Me.Plate6Beam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(6, 143)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(110, 18)
        Me.Label233.Text = "Plate 6"
        '
        'Plate6Beam1CheckBox
        '
        Me.Plate6Beam1CheckBox.Location = New System.Drawing.Point(120, 142)
        Me.Plate6Beam1CheckBox.Name = "Plate6Beam1CheckBox"
        Me.Plate6Beam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleWebBeam4CheckBox
        '
        Me.AngleWebBeam4CheckBox.Location = New System.Drawing.Point(219, 205)
        Me.AngleWebBeam4CheckBox.Name = "AngleWebBeam4CheckBox"
        Me.AngleWebBeam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleWebBeam3CheckBox
        '
        Me.AngleWebBeam3CheckBox.Location = New System.Drawing.Point(186, 205)
        Me.AngleWebBeam3CheckBox.Name = "AngleWebBeam3CheckBox"
        Me.AngleWebBeam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleWebBeam2CheckBox
        '
        Me.AngleWebBeam2CheckBox.Location = New System.Drawing.Point(153, 205)
        Me.AngleWebBeam2CheckBox.Name = "AngleWebBeam2CheckBox"
        Me.AngleWebBeam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Label220
        '
        Me.Label220.Location = New System.Drawing.Point(6, 206)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(110, 18)
        Me.Label220.Text = "Web angle"
        '
        'AngleWebBeam1CheckBox
        '
        Me.AngleWebBeam1CheckBox.Location = New System.Drawing.Point(120, 205)
        Me.AngleWebBeam1CheckBox.Name = "AngleWebBeam1CheckBox"
        Me.AngleWebBeam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate4Beam4CheckBox
        '
        Me.Plate4Beam4CheckBox.Location = New System.Drawing.Point(219, 100)
        Me.Plate4Beam4CheckBox.Name = "Plate4Beam4CheckBox"
        Me.Plate4Beam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate4Beam3CheckBox
        '
        Me.Plate4Beam3CheckBox.Location = New System.Drawing.Point(186, 100)
        Me.Plate4Beam3CheckBox.Name = "Plate4Beam3CheckBox"
        Me.Plate4Beam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate4Beam2CheckBox
        '
        Me.Plate4Beam2CheckBox.Location = New System.Drawing.Point(153, 100)
        Me.Plate4Beam2CheckBox.Name = "Plate4Beam2CheckBox"
        Me.Plate4Beam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate4Beam1CheckBox
        '
        Me.Plate4Beam1CheckBox.Location = New System.Drawing.Point(120, 100)
        Me.Plate4Beam1CheckBox.Name = "Plate4Beam1CheckBox"
        Me.Plate4Beam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleTopLeftBeam4CheckBox
        '
        Me.AngleTopLeftBeam4CheckBox.Location = New System.Drawing.Point(219, 163)
        Me.AngleTopLeftBeam4CheckBox.Name = "AngleTopLeftBeam4CheckBox"
        Me.AngleTopLeftBeam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleBottomLeftBeam4CheckBox
        '
        Me.AngleBottomLeftBeam4CheckBox.Location = New System.Drawing.Point(219, 184)
        Me.AngleBottomLeftBeam4CheckBox.Name = "AngleBottomLeftBeam4CheckBox"
        Me.AngleBottomLeftBeam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate5Beam4CheckBox
        '
        Me.Plate5Beam4CheckBox.Location = New System.Drawing.Point(219, 121)
        Me.Plate5Beam4CheckBox.Name = "Plate5Beam4CheckBox"
        Me.Plate5Beam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate3Beam4CheckBox
        '
        Me.Plate3Beam4CheckBox.Location = New System.Drawing.Point(219, 79)
        Me.Plate3Beam4CheckBox.Name = "Plate3Beam4CheckBox"
        Me.Plate3Beam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate2Beam4CheckBox
        '
        Me.Plate2Beam4CheckBox.Location = New System.Drawing.Point(219, 58)
        Me.Plate2Beam4CheckBox.Name = "Plate2Beam4CheckBox"
        Me.Plate2Beam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate0Beam4CheckBox
        '
        Me.Plate0Beam4CheckBox.Location = New System.Drawing.Point(219, 16)
        Me.Plate0Beam4CheckBox.Name = "Plate0Beam4CheckBox"
        Me.Plate0Beam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate1Beam4CheckBox
        '
        Me.Plate1Beam4CheckBox.Location = New System.Drawing.Point(219, 37)
        Me.Plate1Beam4CheckBox.Name = "Plate1Beam4CheckBox"
        Me.Plate1Beam4CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleTopRightBeam3CheckBox
        '
        Me.AngleTopRightBeam3CheckBox.Location = New System.Drawing.Point(186, 163)
        Me.AngleTopRightBeam3CheckBox.Name = "AngleTopRightBeam3CheckBox"
        Me.AngleTopRightBeam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleBottomRightBeam3CheckBox
        '
        Me.AngleBottomRightBeam3CheckBox.Location = New System.Drawing.Point(186, 184)
        Me.AngleBottomRightBeam3CheckBox.Name = "AngleBottomRightBeam3CheckBox"
        Me.AngleBottomRightBeam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate5Beam3CheckBox
        '
        Me.Plate5Beam3CheckBox.Location = New System.Drawing.Point(186, 121)
        Me.Plate5Beam3CheckBox.Name = "Plate5Beam3CheckBox"
        Me.Plate5Beam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate3Beam3CheckBox
        '
        Me.Plate3Beam3CheckBox.Location = New System.Drawing.Point(186, 79)
        Me.Plate3Beam3CheckBox.Name = "Plate3Beam3CheckBox"
        Me.Plate3Beam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate2Beam3CheckBox
        '
        Me.Plate2Beam3CheckBox.Location = New System.Drawing.Point(186, 58)
        Me.Plate2Beam3CheckBox.Name = "Plate2Beam3CheckBox"
        Me.Plate2Beam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate0Beam3CheckBox
        '
        Me.Plate0Beam3CheckBox.Location = New System.Drawing.Point(186, 16)
        Me.Plate0Beam3CheckBox.Name = "Plate0Beam3CheckBox"
        Me.Plate0Beam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate1Beam3CheckBox
        '
        Me.Plate1Beam3CheckBox.Location = New System.Drawing.Point(186, 37)
        Me.Plate1Beam3CheckBox.Name = "Plate1Beam3CheckBox"
        Me.Plate1Beam3CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleTopLeftBeam2CheckBox
        '
        Me.AngleTopLeftBeam2CheckBox.Location = New System.Drawing.Point(153, 163)
        Me.AngleTopLeftBeam2CheckBox.Name = "AngleTopLeftBeam2CheckBox"
        Me.AngleTopLeftBeam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'AngleBottomLeftBeam2CheckBox
        '
        Me.AngleBottomLeftBeam2CheckBox.Location = New System.Drawing.Point(153, 184)
        Me.AngleBottomLeftBeam2CheckBox.Name = "AngleBottomLeftBeam2CheckBox"
        Me.AngleBottomLeftBeam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate5Beam2CheckBox
        '
        Me.Plate5Beam2CheckBox.Location = New System.Drawing.Point(153, 121)
        Me.Plate5Beam2CheckBox.Name = "Plate5Beam2CheckBox"
        Me.Plate5Beam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate3Beam2CheckBox
        '
        Me.Plate3Beam2CheckBox.Location = New System.Drawing.Point(153, 79)
        Me.Plate3Beam2CheckBox.Name = "Plate3Beam2CheckBox"
        Me.Plate3Beam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate2Beam2CheckBox
        '
        Me.Plate2Beam2CheckBox.Location = New System.Drawing.Point(153, 58)
        Me.Plate2Beam2CheckBox.Name = "Plate2Beam2CheckBox"
        Me.Plate2Beam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate0Beam2CheckBox
        '
        Me.Plate0Beam2CheckBox.Location = New System.Drawing.Point(153, 16)
        Me.Plate0Beam2CheckBox.Name = "Plate0Beam2CheckBox"
        Me.Plate0Beam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate1Beam2CheckBox
        '
        Me.Plate1Beam2CheckBox.Location = New System.Drawing.Point(153, 37)
        Me.Plate1Beam2CheckBox.Name = "Plate1Beam2CheckBox"
        Me.Plate1Beam2CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Label166
        '
        Me.Label166.Location = New System.Drawing.Point(6, 164)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(110, 18)
        Me.Label166.Text = "Top angle"
        '
        'AngleTopRightBeam1CheckBox
        '
        Me.AngleTopRightBeam1CheckBox.Location = New System.Drawing.Point(120, 163)
        Me.AngleTopRightBeam1CheckBox.Name = "AngleTopRightBeam1CheckBox"
        Me.AngleTopRightBeam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(6, 185)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(110, 18)
        Me.Label165.Text = "Bottom angle"
        '
        'AngleBottomRightBeam1CheckBox
        '
        Me.AngleBottomRightBeam1CheckBox.Location = New System.Drawing.Point(120, 184)
        Me.AngleBottomRightBeam1CheckBox.Name = "AngleBottomRightBeam1CheckBox"
        Me.AngleBottomRightBeam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(6, 122)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(110, 18)
        Me.Label164.Text = "Plate 5"
        '
        'Plate5Beam1CheckBox
        '
        Me.Plate5Beam1CheckBox.Location = New System.Drawing.Point(120, 121)
        Me.Plate5Beam1CheckBox.Name = "Plate5Beam1CheckBox"
        Me.Plate5Beam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(6, 101)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(110, 18)
        Me.Label163.Text = "Plate 4"
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(6, 80)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(110, 18)
        Me.Label141.Text = "Plate 3"
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(6, 59)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(110, 18)
        Me.Label140.Text = "Plate 2"
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(6, 17)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(110, 18)
        Me.Label139.Text = "Plate 0"
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(6, 38)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(110, 18)
        Me.Label138.Text = "Plate 1"
        '
        'Plate3Beam1CheckBox
        '
        Me.Plate3Beam1CheckBox.Location = New System.Drawing.Point(120, 79)
        Me.Plate3Beam1CheckBox.Name = "Plate3Beam1CheckBox"
        Me.Plate3Beam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate2Beam1CheckBox
        '
        Me.Plate2Beam1CheckBox.Location = New System.Drawing.Point(120, 58)
        Me.Plate2Beam1CheckBox.Name = "Plate2Beam1CheckBox"
        Me.Plate2Beam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate0Beam1CheckBox
        '
        Me.Plate0Beam1CheckBox.Location = New System.Drawing.Point(120, 16)
        Me.Plate0Beam1CheckBox.Name = "Plate0Beam1CheckBox"
        Me.Plate0Beam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'Plate1Beam1CheckBox
        '
        Me.Plate1Beam1CheckBox.Location = New System.Drawing.Point(120, 37)
        Me.Plate1Beam1CheckBox.Name = "Plate1Beam1CheckBox"
        Me.Plate1Beam1CheckBox.Size = New System.Drawing.Size(30, 18)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BottomBeam4CheckBox)
        Me.GroupBox1.Controls.Add(Me.Label216)
        Me.GroupBox1.Controls.Add(Me.Label213)
        Me.GroupBox1.Controls.Add(Me.Label208)
        Me.GroupBox1.Controls.Add(Me.Label205)
        Me.GroupBox1.Controls.Add(Me.TopBeam3CheckBox)
        Me.GroupBox1.Controls.Add(Me.RightBeam1CheckBox)
        Me.GroupBox1.Controls.Add(Me.LeftBeam2CheckBox)
        Me.GroupBox1.Controls.Add(Me.Beam4CheckBox)
        Me.GroupBox1.Controls.Add(Me.Beam3CheckBox)
        Me.GroupBox1.Controls.Add(Me.Beam1CheckBox)
        Me.GroupBox1.Controls.Add(Me.Label262)
        Me.GroupBox1.Controls.Add(Me.Beam2CheckBox)
        Me.GroupBox1.Controls.Add(Me.RightBeam1CheckBox1)
        Me.GroupBox1.Controls.Add(Me.LeftBeam2CheckBox1)
        Me.GroupBox1.Controls.Add(Me.TopBeam3CheckBox1)
        Me.GroupBox1.Controls.Add(Me.BottomBeam4CheckBox1)
        Me.GroupBox1.Controls.Add(Me.ColumnCheckBox)
        Me.GroupBox1.Controls.Add(Me.Label263)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(345, 145)
        Me.GroupBox1.Text = "Beams"
        '
        'BottomBeam4CheckBox
        '
        Me.BottomBeam4CheckBox.Location = New System.Drawing.Point(276, 40)
        Me.BottomBeam4CheckBox.Name = "BottomBeam4CheckBox"
        Me.BottomBeam4CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(276, 16)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(60, 20)
        Me.Label216.Text = "Beam 4"
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(214, 16)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(60, 20)
        Me.Label213.Text = "Beam 3"
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(152, 16)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(60, 20)
        Me.Label208.Text = "Beam 2"
        '
        'Label205
        '
        Me.Label205.Location = New System.Drawing.Point(90, 16)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(60, 20)
        Me.Label205.Text = "Beam 1"
        '
        'TopBeam3CheckBox
        '
        Me.TopBeam3CheckBox.Location = New System.Drawing.Point(214, 40)
        Me.TopBeam3CheckBox.Name = "TopBeam3CheckBox"
        Me.TopBeam3CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'RightBeam1CheckBox
        '
        Me.RightBeam1CheckBox.Location = New System.Drawing.Point(90, 40)
        Me.RightBeam1CheckBox.Name = "RightBeam1CheckBox"
        Me.RightBeam1CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'LeftBeam2CheckBox
        '
        Me.LeftBeam2CheckBox.Location = New System.Drawing.Point(152, 40)
        Me.LeftBeam2CheckBox.Name = "LeftBeam2CheckBox"
        Me.LeftBeam2CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'Beam4CheckBox
        '
        Me.Beam4CheckBox.Location = New System.Drawing.Point(276, 65)
        Me.Beam4CheckBox.Name = "Beam4CheckBox"
        Me.Beam4CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'Beam3CheckBox
        '
        Me.Beam3CheckBox.Location = New System.Drawing.Point(214, 65)
        Me.Beam3CheckBox.Name = "Beam3CheckBox"
        Me.Beam3CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'Beam1CheckBox
        '
        Me.Beam1CheckBox.Location = New System.Drawing.Point(90, 65)
        Me.Beam1CheckBox.Name = "Beam1CheckBox"
        Me.Beam1CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'Label262
        '
        Me.Label262.Location = New System.Drawing.Point(6, 42)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(80, 20)
        Me.Label262.Text = "On"
        '
        'Beam2CheckBox
        '
        Me.Beam2CheckBox.Location = New System.Drawing.Point(152, 65)
        Me.Beam2CheckBox.Name = "Beam2CheckBox"
        Me.Beam2CheckBox.Size = New System.Drawing.Size(60, 20)
        '
        'RightBeam1CheckBox1
        '
        Me.RightBeam1CheckBox1.Location = New System.Drawing.Point(90, 90)
        Me.RightBeam1CheckBox1.Name = "RightBeam1CheckBox1"
        Me.RightBeam1CheckBox1.Size = New System.Drawing.Size(60, 20)
        Me.RightBeam1CheckBox1.Text = "Select"
        '
        'LeftBeam2CheckBox1
        '
        Me.LeftBeam2CheckBox1.Location = New System.Drawing.Point(152, 90)
        Me.LeftBeam2CheckBox1.Name = "LeftBeam2CheckBox1"
        Me.LeftBeam2CheckBox1.Size = New System.Drawing.Size(60, 20)
        Me.LeftBeam2CheckBox1.Text = "Select"
        '
        'TopBeam3CheckBox1
        '
        Me.TopBeam3CheckBox1.Location = New System.Drawing.Point(214, 90)
        Me.TopBeam3CheckBox1.Name = "TopBeam3CheckBox1"
        Me.TopBeam3CheckBox1.Size = New System.Drawing.Size(60, 20)
        Me.TopBeam3CheckBox1.Text = "Select"
        '
        'BottomBeam4CheckBox1
        '
        Me.BottomBeam4CheckBox1.Location = New System.Drawing.Point(276, 90)
        Me.BottomBeam4CheckBox1.Name = "BottomBeam4CheckBox1"
        Me.BottomBeam4CheckBox1.Size = New System.Drawing.Size(60, 20)
        Me.BottomBeam4CheckBox1.Text = "Select"
        '
        'Rotate23NumericUpDown180
        '
        Me.Rotate23NumericUpDown180.Increment = New Decimal(New Integer() {180, 0, 0, 0})
        Me.Rotate23NumericUpDown180.Location = New System.Drawing.Point(160, 10)
        Me.Rotate23NumericUpDown180.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.Rotate23NumericUpDown180.Name = "Rotate23NumericUpDown180"
        Me.Rotate23NumericUpDown180.Size = New System.Drawing.Size(60, 20)
        '
        'ColumnCheckBox
        '
        Me.ColumnCheckBox.Location = New System.Drawing.Point(90, 115)
        Me.ColumnCheckBox.Name = "ColumnCheckBox"
        Me.ColumnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.ColumnCheckBox.Text = "Column"
        '
        'Label263
        '
        Me.Label263.Location = New System.Drawing.Point(6, 67)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(80, 20)
        Me.Label263.Text = "Beam drawn"
        '
        'CancelButton1
        '
        Me.CancelButton1.Location = New System.Drawing.Point(269, 188)
        Me.CancelButton1.Name = "CancelButton1"
        Me.CancelButton1.Size = New System.Drawing.Size(100, 25)
        Me.CancelButton1.Text = "Remove parts"
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(269, 157)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(100, 25)
        Me.AddButton.Text = "Add parts"
        '
        'BottomBeam4ToolStripSplitButtonFa
        '
        Me.BottomBeam4ToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam4ToolStripButtonFa, Me.ToolStripSeparator47, Me.IPEBeam4ToolStripButtonFa, Me.IPE2Beam4ToolStripButtonFa, Me.ToolStripSeparator48, Me.BoxBeam4ToolStripButtonFa, Me.IBeam4ToolStripButtonFa})
        Me.BottomBeam4ToolStripSplitButtonFa.Name = "BottomBeam4ToolStripSplitButtonFa"
        Me.BottomBeam4ToolStripSplitButtonFa.Text = "تیر 4 درقسمت پایین"
        '
        'IPBBeam4ToolStripButtonFa
        '
        Me.IPBBeam4ToolStripButtonFa.Name = "IPBBeam4ToolStripButtonFa"
        Me.IPBBeam4ToolStripButtonFa.Text = "   IPB           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        '
        'IPEBeam4ToolStripButtonFa
        '
        Me.IPEBeam4ToolStripButtonFa.Name = "IPEBeam4ToolStripButtonFa"
        Me.IPEBeam4ToolStripButtonFa.Text = "   IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'IPE2Beam4ToolStripButtonFa
        '
        Me.IPE2Beam4ToolStripButtonFa.Name = "IPE2Beam4ToolStripButtonFa"
        Me.IPE2Beam4ToolStripButtonFa.Text = " 2IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        '
        'BoxBeam4ToolStripButtonFa
        '
        Me.BoxBeam4ToolStripButtonFa.Name = "BoxBeam4ToolStripButtonFa"
        Me.BoxBeam4ToolStripButtonFa.Text = "   Box                        تیر از نوع تیرورق "
        '
        'IBeam4ToolStripButtonFa
        '
        Me.IBeam4ToolStripButtonFa.Name = "IBeam4ToolStripButtonFa"
        Me.IBeam4ToolStripButtonFa.Text = "   I                             تیر از نوع تیرورق "
        '
        'TopBeam3ToolStripSplitButtonFa
        '
        Me.TopBeam3ToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam3ToolStripButtonFa, Me.ToolStripSeparator45, Me.IPEBeam3ToolStripButtonFa, Me.IPE2Beam3ToolStripButtonFa, Me.ToolStripSeparator46, Me.BoxBeam3ToolStripButtonFa, Me.IBeam3ToolStripButtonFa})
        Me.TopBeam3ToolStripSplitButtonFa.Name = "TopBeam3ToolStripSplitButtonFa"
        Me.TopBeam3ToolStripSplitButtonFa.Text = "تیر 3 درقسمت بالا"
        '
        'IPBBeam3ToolStripButtonFa
        '
        Me.IPBBeam3ToolStripButtonFa.Name = "IPBBeam3ToolStripButtonFa"
        Me.IPBBeam3ToolStripButtonFa.Text = "   IPB           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        '
        'IPEBeam3ToolStripButtonFa
        '
        Me.IPEBeam3ToolStripButtonFa.Name = "IPEBeam3ToolStripButtonFa"
        Me.IPEBeam3ToolStripButtonFa.Text = "   IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'IPE2Beam3ToolStripButtonFa
        '
        Me.IPE2Beam3ToolStripButtonFa.Name = "IPE2Beam3ToolStripButtonFa"
        Me.IPE2Beam3ToolStripButtonFa.Text = " 2IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        '
        'BoxBeam3ToolStripButtonFa
        '
        Me.BoxBeam3ToolStripButtonFa.Name = "BoxBeam3ToolStripButtonFa"
        Me.BoxBeam3ToolStripButtonFa.Text = "   Box                        تیر از نوع تیرورق "
        '
        'IBeam3ToolStripButtonFa
        '
        Me.IBeam3ToolStripButtonFa.Name = "IBeam3ToolStripButtonFa"
        Me.IBeam3ToolStripButtonFa.Text = "   I                             تیر از نوع تیرورق "
        '
        'RightBeam1ToolStripSplitButtonFa
        '
        Me.RightBeam1ToolStripSplitButtonFa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPBBeam1ToolStripButtonFa, Me.ToolStripSeparator2, Me.IPEBeam1ToolStripButtonFa, Me.IPE2Beam1ToolStripButtonFa, Me.ToolStripSeparator44, Me.BoxBeam1ToolStripButtonFa, Me.IBeam1ToolStripButtonFa})
        Me.RightBeam1ToolStripSplitButtonFa.Name = "RightBeam1ToolStripSplitButtonFa"
        Me.RightBeam1ToolStripSplitButtonFa.Text = "تیر 1 درسمت راست"
        '
        'IPBBeam1ToolStripButtonFa
        '
        Me.IPBBeam1ToolStripButtonFa.Name = "IPBBeam1ToolStripButtonFa"
        Me.IPBBeam1ToolStripButtonFa.Text = "   IPB           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'IPEBeam1ToolStripButtonFa
        '
        Me.IPEBeam1ToolStripButtonFa.Name = "IPEBeam1ToolStripButtonFa"
        Me.IPEBeam1ToolStripButtonFa.Text = "   IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'IPE2Beam1ToolStripButtonFa
        '
        Me.IPE2Beam1ToolStripButtonFa.Name = "IPE2Beam1ToolStripButtonFa"
        Me.IPE2Beam1ToolStripButtonFa.Text = " 2IPE           تیر ازنوع مقاطع نوردشده  "
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        '
        'BoxBeam1ToolStripButtonFa
        '
        Me.BoxBeam1ToolStripButtonFa.Name = "BoxBeam1ToolStripButtonFa"
        Me.BoxBeam1ToolStripButtonFa.Text = "   Box                        تیر از نوع تیرورق "
        '
        'IBeam1ToolStripButtonFa
        '
        Me.IBeam1ToolStripButtonFa.Name = "IBeam1ToolStripButtonFa"
        Me.IBeam1ToolStripButtonFa.Text = "   I                             تیر از نوع تیرورق "
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "None24-1.ico")
        Me.ImageList.Images.SetKeyName(1, "check.ico")
        Me.ImageList.Images.SetKeyName(2, "Delete128-1.ico")
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ويرايشToolStripMenuItem
        '
        Me.ويرايشToolStripMenuItem.Name = "ويرايشToolStripMenuItem"
        Me.ويرايشToolStripMenuItem.Text = "ويرايش"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripSeparator16, Me.AboutToolStripMenuItemFa})
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Text = "راهنما"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Text = "ضمائم"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Text = "فهرست"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Text = "جستجو"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'AboutToolStripMenuItemFa
        '
        Me.AboutToolStripMenuItemFa.Name = "AboutToolStripMenuItemFa"
        Me.AboutToolStripMenuItemFa.Text = "بیشتر بدانیم درباره  SteelConnections2010"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'RightBeam1ToolStripMenuItemFa
        '
        Me.RightBeam1ToolStripMenuItemFa.Name = "RightBeam1ToolStripMenuItemFa"
        Me.RightBeam1ToolStripMenuItemFa.Text = "تیر 1 درسمت راست"
        '
        'LeftBeam2ToolStripMenuItemFa
        '
        Me.LeftBeam2ToolStripMenuItemFa.Name = "LeftBeam2ToolStripMenuItemFa"
        Me.LeftBeam2ToolStripMenuItemFa.Text = "تیر 2 درسمت چپ"
        '
        'BottomBeam4ToolStripMenuItemFa
        '
        Me.BottomBeam4ToolStripMenuItemFa.Name = "BottomBeam4ToolStripMenuItemFa"
        Me.BottomBeam4ToolStripMenuItemFa.Text = "تیر 4 درقسمت پایین"
        '
        'TopBeam3ToolStripMenuItemFa
        '
        Me.TopBeam3ToolStripMenuItemFa.Name = "TopBeam3ToolStripMenuItemFa"
        Me.TopBeam3ToolStripMenuItemFa.Text = "تیر 3 درقسمت بالا"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.K1)
        Me.GroupBox3.Controls.Add(Me.K2)
        Me.GroupBox3.Controls.Add(Me.Label265)
        Me.GroupBox3.Controls.Add(Me.Label264)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 74)
        Me.GroupBox3.Text = "Drawing lengths"
        '
        'K1
        '
        Me.K1.Location = New System.Drawing.Point(10, 16)
        Me.K1.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.K1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.K1.Name = "K1"
        Me.K1.Size = New System.Drawing.Size(60, 20)
        '
        'K2
        '
        Me.K2.Location = New System.Drawing.Point(10, 41)
        Me.K2.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.K2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.K2.Name = "K2"
        Me.K2.Size = New System.Drawing.Size(60, 20)
        '
        'Label265
        '
        Me.Label265.Location = New System.Drawing.Point(75, 18)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(205, 20)
        Me.Label265.Text = "K1 beam length (1/10)"
        '
        'Label264
        '
        Me.Label264.Location = New System.Drawing.Point(75, 43)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(205, 20)
        Me.Label264.Text = "K2 column length (1/10)"
        '
        'BeamColumnConnection14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 655)
        Me.Controls.Add(Me.MainToolStripFa)
        Me.Controls.Add(Me.MenuStripFa)
        Me.Controls.Add(Me.MainToolStripEn)
        Me.Controls.Add(Me.MenuStripEn)
        Me.Controls.Add(Me.InsertConnectionData1)
        Me.Controls.Add(Me.InsertConnectionData2)
        Me.Controls.Add(Me.InsertConnectionData3)
        Me.Controls.Add(Me.Draw12)
        Me.Controls.Add(Me.Draw13)
        Me.Controls.Add(Me.Draw23)
        Me.Controls.Add(Me.ConnectuionPictureBox)
        Me.Name = "BeamColumnConnection14"
        Me.Text = "BeamColumnConnection14"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Option2.ResumeLayout(False)
        Me.GroupBox709.ResumeLayout(False)
        Me.GroupBox709.PerformLayout()
        Me.GroupBox609.ResumeLayout(False)
        Me.GroupBox609.PerformLayout()
        Me.GroupBox509.ResumeLayout(False)
        Me.GroupBox509.PerformLayout()
        Me.GroupBox409.ResumeLayout(False)
        Me.GroupBox409.PerformLayout()
        Me.GroupBox708.ResumeLayout(False)
        Me.GroupBox708.PerformLayout()
        Me.GroupBox608.ResumeLayout(False)
        Me.GroupBox608.PerformLayout()
        Me.GroupBox508.ResumeLayout(False)
        Me.GroupBox508.PerformLayout()
        Me.GroupBox408.ResumeLayout(False)
        Me.GroupBox408.PerformLayout()
        Me.GroupBox707.ResumeLayout(False)
        Me.GroupBox707.PerformLayout()
        Me.GroupBox607.ResumeLayout(False)
        Me.GroupBox607.PerformLayout()
        Me.GroupBox507.ResumeLayout(False)
        Me.GroupBox507.PerformLayout()
        Me.GroupBox407.ResumeLayout(False)
        Me.GroupBox407.PerformLayout()
        Me.GroupBox705.ResumeLayout(False)
        Me.GroupBox705.PerformLayout()
        Me.GroupBox706.ResumeLayout(False)
        Me.GroupBox706.PerformLayout()
        Me.GroupBox606.ResumeLayout(False)
        Me.GroupBox606.PerformLayout()
        Me.GroupBox605.ResumeLayout(False)
        Me.GroupBox605.PerformLayout()
        Me.GroupBox506.ResumeLayout(False)
        Me.GroupBox506.PerformLayout()
        Me.GroupBox505.ResumeLayout(False)
        Me.GroupBox505.PerformLayout()
        Me.GroupBox406.ResumeLayout(False)
        Me.GroupBox406.PerformLayout()
        Me.GroupBox405.ResumeLayout(False)
        Me.GroupBox405.PerformLayout()
        Me.GroupBox704.ResumeLayout(False)
        Me.GroupBox704.PerformLayout()
        Me.GroupBox604.ResumeLayout(False)
        Me.GroupBox604.PerformLayout()
        Me.GroupBox404.ResumeLayout(False)
        Me.GroupBox404.PerformLayout()
        Me.GroupBox504.ResumeLayout(False)
        Me.GroupBox504.PerformLayout()
        Me.miniToolStrip.ResumeLayout(False)
        Me.miniToolStrip.PerformLayout()
        Me.Option1.ResumeLayout(False)
        Me.InsertConnectionData3.ResumeLayout(False)
        Me.GroupBox701.ResumeLayout(False)
        Me.GroupBox701.PerformLayout()
        Me.GroupBox703.ResumeLayout(False)
        Me.GroupBox703.PerformLayout()
        Me.GroupBox702.ResumeLayout(False)
        Me.GroupBox702.PerformLayout()
        Me.ToolStrip700.ResumeLayout(False)
        Me.ToolStrip700.PerformLayout()
        Me.GroupBox601.ResumeLayout(False)
        Me.GroupBox601.PerformLayout()
        Me.GroupBox603.ResumeLayout(False)
        Me.GroupBox603.PerformLayout()
        Me.GroupBox602.ResumeLayout(False)
        Me.GroupBox602.PerformLayout()
        Me.ToolStrip600.ResumeLayout(False)
        Me.ToolStrip600.PerformLayout()
        Me.GroupBox501.ResumeLayout(False)
        Me.GroupBox501.PerformLayout()
        Me.GroupBox503.ResumeLayout(False)
        Me.GroupBox503.PerformLayout()
        Me.GroupBox502.ResumeLayout(False)
        Me.GroupBox502.PerformLayout()
        Me.ToolStrip500.ResumeLayout(False)
        Me.ToolStrip500.PerformLayout()
        Me.TabPageD2.ResumeLayout(False)
        Me.TabPageC2.ResumeLayout(False)
        Me.TabPageA2.ResumeLayout(False)
        Me.TabPageB2.ResumeLayout(False)
        Me.InsertConnectionData2.ResumeLayout(False)
        Me.ToolStrip360.ResumeLayout(False)
        Me.ToolStrip360.PerformLayout()
        Me.ToolStrip340.ResumeLayout(False)
        Me.ToolStrip340.PerformLayout()
        Me.GroupBox361.ResumeLayout(False)
        Me.GroupBox361.PerformLayout()
        Me.GroupBox362.ResumeLayout(False)
        Me.GroupBox362.PerformLayout()
        Me.GroupBox360.ResumeLayout(False)
        Me.GroupBox360.PerformLayout()
        Me.GroupBox341.ResumeLayout(False)
        Me.GroupBox341.PerformLayout()
        Me.GroupBox342.ResumeLayout(False)
        Me.GroupBox342.PerformLayout()
        Me.GroupBox340.ResumeLayout(False)
        Me.GroupBox340.PerformLayout()
        Me.ToolStrip320.ResumeLayout(False)
        Me.ToolStrip320.PerformLayout()
        Me.GroupBox321.ResumeLayout(False)
        Me.GroupBox321.PerformLayout()
        Me.GroupBox322.ResumeLayout(False)
        Me.GroupBox322.PerformLayout()
        Me.GroupBox320.ResumeLayout(False)
        Me.GroupBox320.PerformLayout()
        Me.TabPageE1.ResumeLayout(False)
        Me.TabPageD1.ResumeLayout(False)
        Me.TabPageB1.ResumeLayout(False)
        Me.ToolStrip300.ResumeLayout(False)
        Me.ToolStrip300.PerformLayout()
        Me.MainToolStripFa.ResumeLayout(False)
        Me.MainToolStripFa.PerformLayout()
        Me.MenuStripFa.ResumeLayout(False)
        Me.MenuStripFa.PerformLayout()
        Me.GroupBox403.ResumeLayout(False)
        Me.GroupBox403.PerformLayout()
        Me.ToolStrip400.ResumeLayout(False)
        Me.ToolStrip400.PerformLayout()
        Me.GroupBox402.ResumeLayout(False)
        Me.GroupBox402.PerformLayout()
        Me.GroupBox302.ResumeLayout(False)
        Me.GroupBox302.PerformLayout()
        Me.ToolStrip200.ResumeLayout(False)
        Me.ToolStrip200.PerformLayout()
        Me.GroupBox301.ResumeLayout(False)
        Me.GroupBox301.PerformLayout()
        Me.GroupBox300.ResumeLayout(False)
        Me.GroupBox300.PerformLayout()
        Me.TabPageC1.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.TitelGroupBoxFa.ResumeLayout(False)
        Me.TitelGroupBoxFa.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.TabPageH1.ResumeLayout(False)
        Me.GroupBox401.ResumeLayout(False)
        Me.GroupBox401.PerformLayout()
        Me.TabPageF1.ResumeLayout(False)
        Me.GroupBox201.ResumeLayout(False)
        Me.GroupBox201.PerformLayout()
        Me.GroupBox200.ResumeLayout(False)
        Me.GroupBox200.PerformLayout()
        Me.TabPageA1.ResumeLayout(False)
        Me.GroupBox500.ResumeLayout(False)
        Me.GroupBox500.PerformLayout()
        Me.TabPageG1.ResumeLayout(False)
        Me.InsertConnectionData1.ResumeLayout(False)
        Me.MainToolStripEn.ResumeLayout(False)
        Me.MainToolStripEn.PerformLayout()
        Me.MenuStripEn.ResumeLayout(False)
        Me.MenuStripEn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStripEn As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupCalToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCalPreviewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCalToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupDrawToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawPreviewToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScaleDrawingToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale1En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale2En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale3En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale4En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale5En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale6En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale8En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale10En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale15En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale20En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale25En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignCodeToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AISCToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRANToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LRFDToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItemEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStripEn As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButtonEn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label

End Class

Partial Class BasePlate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BasePlatePictureBox = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.InsertMaterialData = New System.Windows.Forms.TabControl
        Me.TabPageY = New System.Windows.Forms.TabPage
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.St52CheckBox = New System.Windows.Forms.CheckBox
        Me.St37CheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.ResistanceSteel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.FyLabel1 = New System.Windows.Forms.Label
        Me.FuLabel2 = New System.Windows.Forms.Label
        Me.FcLabel6 = New System.Windows.Forms.Label
        Me.FcLabel4 = New System.Windows.Forms.Label
        Me.FcLabel5 = New System.Windows.Forms.Label
        Me.ResistanceConcrete2 = New System.Windows.Forms.Label
        Me.MatrialButton = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TabPageX = New System.Windows.Forms.TabPage
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Area1Label3 = New System.Windows.Forms.Label
        Me.FcLabel3 = New System.Windows.Forms.Label
        Me.FcLabel1 = New System.Windows.Forms.Label
        Me.Area1Label1 = New System.Windows.Forms.Label
        Me.FcLabel2 = New System.Windows.Forms.Label
        Me.Area1Label2 = New System.Windows.Forms.Label
        Me.Area2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Area2Label1 = New System.Windows.Forms.Label
        Me.ResistanceConcrete1 = New System.Windows.Forms.Label
        Me.FoundationArea = New System.Windows.Forms.Label
        Me.BaesPlateArea = New System.Windows.Forms.Label
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.SeismicEffect = New System.Windows.Forms.CheckBox
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.Draw13 = New System.Windows.Forms.PictureBox
        Me.Draw23 = New System.Windows.Forms.PictureBox
        Me.BasePlateDataPanel = New System.Windows.Forms.Panel
        Me.InsertBasePlateData = New System.Windows.Forms.TabControl
        Me.TabPageA = New System.Windows.Forms.TabPage
        Me.StressPlateButtonA23 = New System.Windows.Forms.Button
        Me.StressPlateButtonA13 = New System.Windows.Forms.Button
        Me.StressPlateButtonA12 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.bPlateCheckedPicture = New System.Windows.Forms.PictureBox
        Me.dPlateCheckedPicture = New System.Windows.Forms.PictureBox
        Me.tPlateNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tPlateCheckedPicture = New System.Windows.Forms.PictureBox
        Me.dPlateNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bPlateNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bPlateLabel1 = New System.Windows.Forms.Label
        Me.bPlateLabel2 = New System.Windows.Forms.Label
        Me.dPlateLabel1 = New System.Windows.Forms.Label
        Me.dPlateLabel2 = New System.Windows.Forms.Label
        Me.tPlateLabel1 = New System.Windows.Forms.Label
        Me.tPlateLabel2 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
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
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Weight13 = New System.Windows.Forms.Label
        Me.Weight1 = New System.Windows.Forms.Label
        Me.Weight11 = New System.Windows.Forms.Label
        Me.BasePlate23a = New System.Windows.Forms.PictureBox
        Me.TabPageB = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.ColumnLocation2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ColLocation3 = New System.Windows.Forms.Label
        Me.ColumnLocation3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.ColLocation2 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.tWPlateNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFPlateNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Column_IPB_ComboBox = New System.Windows.Forms.ComboBox
        Me.AxisToAxis = New System.Windows.Forms.Label
        Me.DistNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Column_IPE_ComboBox = New System.Windows.Forms.ComboBox
        Me.SectinNumber = New System.Windows.Forms.Label
        Me.widthWeb1 = New System.Windows.Forms.Label
        Me.widthFlange1 = New System.Windows.Forms.Label
        Me.thicknessFlange1 = New System.Windows.Forms.Label
        Me.thicknessWeb1 = New System.Windows.Forms.Label
        Me.hWPlate_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bFPlate_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.StressPlateButtonB13 = New System.Windows.Forms.Button
        Me.StressPlateButtonB23 = New System.Windows.Forms.Button
        Me.StressPlateButtonB12 = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.tWboxImNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tWboxINumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tFboxINumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.thicknessWeb3 = New System.Windows.Forms.Label
        Me.widthWeb2 = New System.Windows.Forms.Label
        Me.thicknessWeb2 = New System.Windows.Forms.Label
        Me.hWboxI_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.widthFlange2 = New System.Windows.Forms.Label
        Me.thicknessFlange2 = New System.Windows.Forms.Label
        Me.bFboxINumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.BasePlate23b = New System.Windows.Forms.PictureBox
        Me.TabPageC = New System.Windows.Forms.TabPage
        Me.StressStiffner2Button2 = New System.Windows.Forms.Button
        Me.StressStiffner2Button1 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.bs2_NumericUpDownL = New System.Windows.Forms.NumericUpDown
        Me.ts2NumericUpDownR = New System.Windows.Forms.NumericUpDown
        Me.ts2NumericUpDownL = New System.Windows.Forms.NumericUpDown
        Me.h2s2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2s2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.hs2_NumericUpDownR = New System.Windows.Forms.NumericUpDown
        Me.bs2_NumericUpDownR = New System.Windows.Forms.NumericUpDown
        Me.mStiffenerRight = New System.Windows.Forms.Label
        Me.mStiffenerLeft = New System.Windows.Forms.Label
        Me.mStiffenerThickness = New System.Windows.Forms.Label
        Me.mStiffenerHeight = New System.Windows.Forms.Label
        Me.mStiffenerWidth = New System.Windows.Forms.Label
        Me.mChamferHeight = New System.Windows.Forms.Label
        Me.mChamferWidth = New System.Windows.Forms.Label
        Me.h1s2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1s2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.hs2_NumericUpDownL = New System.Windows.Forms.NumericUpDown
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Weight23 = New System.Windows.Forms.Label
        Me.Weight2 = New System.Windows.Forms.Label
        Me.Weight21 = New System.Windows.Forms.Label
        Me.Stiffness2 = New System.Windows.Forms.PictureBox
        Me.TabPageD = New System.Windows.Forms.TabPage
        Me.Stiffness3 = New System.Windows.Forms.PictureBox
        Me.StressStiffner3Button2 = New System.Windows.Forms.Button
        Me.StressStiffner3Button1 = New System.Windows.Forms.Button
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.tp2s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tp1s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h2s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.hp2s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bp2s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.sStiffenerRight1 = New System.Windows.Forms.Label
        Me.sStiffenerLeft1 = New System.Windows.Forms.Label
        Me.sStiffenerThickness1 = New System.Windows.Forms.Label
        Me.sStiffenerHeight1 = New System.Windows.Forms.Label
        Me.sStiffenerWidth1 = New System.Windows.Forms.Label
        Me.sChamferHeight1 = New System.Windows.Forms.Label
        Me.sChamferWidth1 = New System.Windows.Forms.Label
        Me.h1s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.hp1s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bp1s3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Weight34 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Weight5 = New System.Windows.Forms.Label
        Me.Weight4 = New System.Windows.Forms.Label
        Me.Weight33 = New System.Windows.Forms.Label
        Me.Weight31 = New System.Windows.Forms.Label
        Me.EndStiffnerButton = New System.Windows.Forms.Button
        Me.StiffnerLeftButton = New System.Windows.Forms.Button
        Me.StiffnerRightButton = New System.Windows.Forms.Button
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.tp2s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.tp1s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.h2s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b2s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.hp2s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bp2s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.sStiffenerRight2 = New System.Windows.Forms.Label
        Me.sStiffenerLeft2 = New System.Windows.Forms.Label
        Me.sStiffenerThickness2 = New System.Windows.Forms.Label
        Me.sStiffenerHeight2 = New System.Windows.Forms.Label
        Me.sStiffenerWidth2 = New System.Windows.Forms.Label
        Me.sChamferHeight2 = New System.Windows.Forms.Label
        Me.sChamferWidth2 = New System.Windows.Forms.Label
        Me.h1s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.b1s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.hp1s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.bp1s3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.Weight3 = New System.Windows.Forms.Label
        Me.Weight332 = New System.Windows.Forms.Label
        Me.Weight312 = New System.Windows.Forms.Label
        Me.TabPageE = New System.Windows.Forms.TabPage
        Me.HolePictureBox = New System.Windows.Forms.PictureBox
        Me.yAncerBoltHoleButton = New System.Windows.Forms.Button
        Me.AncerBoltGroupBox = New System.Windows.Forms.GroupBox
        Me.dTorNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.lnTorLable = New System.Windows.Forms.Label
        Me.ln_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.dTorLable = New System.Windows.Forms.Label
        Me.AncerBoltTypeGroupBox = New System.Windows.Forms.GroupBox
        Me.AncerType3 = New System.Windows.Forms.RadioButton
        Me.AncerType2 = New System.Windows.Forms.RadioButton
        Me.AncerType1 = New System.Windows.Forms.RadioButton
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.xAncerBoltHoleButton = New System.Windows.Forms.Button
        Me.xAncerBoltButton = New System.Windows.Forms.Button
        Me.yAncerBoltButton = New System.Windows.Forms.Button
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.xHoleCheckBox = New System.Windows.Forms.CheckBox
        Me.nYholeCheckedPicture = New System.Windows.Forms.PictureBox
        Me.yDistBoltLeft = New System.Windows.Forms.Label
        Me.dyT_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Y0304NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Y0203NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Y0102NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Y0405NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.yDist45 = New System.Windows.Forms.Label
        Me.yDist34 = New System.Windows.Forms.Label
        Me.yDist23 = New System.Windows.Forms.Label
        Me.yDist12 = New System.Windows.Forms.Label
        Me.dyTB_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.dyB_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.nYholeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.yDistDupleBolt = New System.Windows.Forms.Label
        Me.yDistBoltRight = New System.Windows.Forms.Label
        Me.yNholeLabel = New System.Windows.Forms.Label
        Me.xHoleGroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.yHoleCheckBox = New System.Windows.Forms.CheckBox
        Me.nXholeCheckedPicture = New System.Windows.Forms.PictureBox
        Me.xDistBoltLeft = New System.Windows.Forms.Label
        Me.dxL_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.X0405NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xDist45 = New System.Windows.Forms.Label
        Me.X0304NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xDist34 = New System.Windows.Forms.Label
        Me.X0203NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xDist23 = New System.Windows.Forms.Label
        Me.X0102NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xDist12 = New System.Windows.Forms.Label
        Me.xDistDupleBolt = New System.Windows.Forms.Label
        Me.dxLR_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.nXholeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xDistBoltRight = New System.Windows.Forms.Label
        Me.xNholeLabel = New System.Windows.Forms.Label
        Me.dxR_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TabPageF = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.br1t_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.LBrasingHeight = New System.Windows.Forms.Label
        Me.LBrasingWidth = New System.Windows.Forms.Label
        Me.yFrame1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xFrame1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.LTopChamferHeight = New System.Windows.Forms.Label
        Me.LTopChamferWidth = New System.Windows.Forms.Label
        Me.LPBrasingThickness = New System.Windows.Forms.Label
        Me.LPBrasingHeight = New System.Windows.Forms.Label
        Me.LPBrasingWidth = New System.Windows.Forms.Label
        Me.LBotChamferHeight = New System.Windows.Forms.Label
        Me.LBotChamferWidth = New System.Windows.Forms.Label
        Me.br1h2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br1b2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br1h1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br1b1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br1h_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br1b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.Weight53 = New System.Windows.Forms.Label
        Me.Weight6 = New System.Windows.Forms.Label
        Me.Weight51 = New System.Windows.Forms.Label
        Me.BracingLeft = New System.Windows.Forms.PictureBox
        Me.TabPageG = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.br2t_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.RBrasingHeight = New System.Windows.Forms.Label
        Me.RBrasingWidth = New System.Windows.Forms.Label
        Me.yFrame2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xFrame2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.RTopChamferHeight = New System.Windows.Forms.Label
        Me.RTopChamferWidth = New System.Windows.Forms.Label
        Me.RPBrasingThickness = New System.Windows.Forms.Label
        Me.RPBrasingHeight = New System.Windows.Forms.Label
        Me.RPBrasingWidth = New System.Windows.Forms.Label
        Me.RBotChamferHeight = New System.Windows.Forms.Label
        Me.RBotChamferWidth = New System.Windows.Forms.Label
        Me.br2h2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br2b2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br2h1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br2b1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br2h_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br2b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.Weight63 = New System.Windows.Forms.Label
        Me.Weight7 = New System.Windows.Forms.Label
        Me.Weight61 = New System.Windows.Forms.Label
        Me.BracingRight = New System.Windows.Forms.PictureBox
        Me.TabPageH = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.br3t_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TBrasingHeight = New System.Windows.Forms.Label
        Me.TBrasingWidth = New System.Windows.Forms.Label
        Me.TTopChamferHeight = New System.Windows.Forms.Label
        Me.TTopChamferWidth = New System.Windows.Forms.Label
        Me.TPBrasingThickness = New System.Windows.Forms.Label
        Me.TPBrasingHeight = New System.Windows.Forms.Label
        Me.TPBrasingWidth = New System.Windows.Forms.Label
        Me.TBotChamferHeight = New System.Windows.Forms.Label
        Me.TBotChamferWidth = New System.Windows.Forms.Label
        Me.yFrame3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xFrame3_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br3h2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br3b2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br3h1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br3b1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br3h_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br3b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.Weight73 = New System.Windows.Forms.Label
        Me.Weight8 = New System.Windows.Forms.Label
        Me.Weight71 = New System.Windows.Forms.Label
        Me.BracingTop = New System.Windows.Forms.PictureBox
        Me.TabPageI = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.br4t_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.BBrasingHeight = New System.Windows.Forms.Label
        Me.BBrasingWidth = New System.Windows.Forms.Label
        Me.BTopChamferHeight = New System.Windows.Forms.Label
        Me.BTopChamferWidth = New System.Windows.Forms.Label
        Me.BPBrasingThickness = New System.Windows.Forms.Label
        Me.BPBrasingHeight = New System.Windows.Forms.Label
        Me.BPBrasingWidth = New System.Windows.Forms.Label
        Me.BBotChamferHeight = New System.Windows.Forms.Label
        Me.BBotChamferWidth = New System.Windows.Forms.Label
        Me.yFrame4_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.xFrame4_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br4h2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br4b2_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br4h1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br4b1_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br4h_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.br4b_NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.Weight83 = New System.Windows.Forms.Label
        Me.Weight9 = New System.Windows.Forms.Label
        Me.Weight81 = New System.Windows.Forms.Label
        Me.BracingBottom = New System.Windows.Forms.PictureBox
        Me.TabPageJ = New System.Windows.Forms.TabPage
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
        Me.Draw12 = New System.Windows.Forms.PictureBox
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
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypeToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypeIPBToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnTypeIPEToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnType2IPEToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnType3IPEToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnTypePlateGirderBoxToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderIToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.StiffnerPlateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainStiffnerToolStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondaryStiffnerToolStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftAndRigthStiffnerToolStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.TopAndBottomStiffnerToolStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BracingPlateToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingLeftEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingRightEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingTopEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingBottomEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBGuideLineEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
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
        Me.MenuItemGridLineEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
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
        Me.IPBToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE3ToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.IToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.PlusIToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.StiffnerToolStripSplitButtonEn = New System.Windows.Forms.ToolStripSplitButton
        Me.MainStiffnerToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondaryStiffnerToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftAndRigthStiffnerToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.TopAndBottomStiffnerToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.BracingPToolStripSplitButtonEn = New System.Windows.Forms.ToolStripSplitButton
        Me.LeftBracingToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.RightBracingToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.TopBracingToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomBracingToolStripButtonEn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStripFa = New System.Windows.Forms.MenuStrip
        Me.NewToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItemFa1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupCalToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCalPreviewToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintCalToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.PageSetupDrawToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDrawPreviewToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDrawToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ويرايشToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypeToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypeIPBToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnTypeIPEToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnType2IPEToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnType3IPEToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ColumnTypePlateGirderBoxToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderIToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ColumnTypePlateGirderPlusIToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.MainStiffnerToolStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondaryStiffnerToolStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftAndRigthStiffnerToolStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.TopAndBottomStiffnerToolStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.BracingPlateToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingLeftFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingRightFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingTopFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBracingBottomFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemBGuideLineFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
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
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.DesignCodeToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.AISCToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IRANToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.LRFDToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItemFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStripFa = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItemFa1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitContextMenuStripFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTipEn = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.PrintCalculationPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintCalculation = New System.Drawing.Printing.PrintDocument
        Me.DrawingPageSetupDialog = New System.Windows.Forms.PageSetupDialog
        Me.PrintDraw = New System.Drawing.Printing.PrintDocument
        Me.PrintCalculationDialog = New System.Windows.Forms.PrintDialog
        Me.ToolTipFa = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDrawingDialog = New System.Windows.Forms.PrintDialog
        Me.CalculationPageSetupDialog = New System.Windows.Forms.PageSetupDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ContextMenuStripEn = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItemEn1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitContextMenuStripEn = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDrawPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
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
        Me.ColumnToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.IPBToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.IPEToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE2ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IPE3ToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.BoxToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.IToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.PlusIToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.StiffnerToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.MainStiffnerToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondaryStiffnerToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.LeftAndRigthStiffnerToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.TopAndBottomStiffnerToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.BracingPToolStripSplitButtonFa = New System.Windows.Forms.ToolStripSplitButton
        Me.LeftBracingToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.RightBracingToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.TopBracingToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomBracingToolStripButtonFa = New System.Windows.Forms.ToolStripMenuItem
        Me.MainToolStripFa = New System.Windows.Forms.ToolStrip
        CType(Me.BasePlatePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.InsertMaterialData.SuspendLayout()
        Me.TabPageY.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.TabPageX.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        CType(Me.Area2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        CType(Me.Draw13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Draw23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BasePlateDataPanel.SuspendLayout()
        Me.InsertBasePlateData.SuspendLayout()
        Me.TabPageA.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.bPlateCheckedPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dPlateCheckedPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tPlateNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tPlateCheckedPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dPlateNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bPlateNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.V33_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V22_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M33_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M22_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        CType(Me.BasePlate23a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageB.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.ColumnLocation2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColumnLocation3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.tWPlateNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tFPlateNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hWPlate_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bFPlate_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.tWboxImNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tWboxINumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tFboxINumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hWboxI_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bFboxINumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasePlate23b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageC.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.bs2_NumericUpDownL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts2NumericUpDownR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts2NumericUpDownL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.h2s2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b2s2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hs2_NumericUpDownR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs2_NumericUpDownR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.h1s2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b1s2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hs2_NumericUpDownL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.Stiffness2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageD.SuspendLayout()
        CType(Me.Stiffness3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox40.SuspendLayout()
        CType(Me.tp2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tp1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.h2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hp2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bp2s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.h1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hp1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bp1s3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        CType(Me.tp2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tp1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.h2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hp2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bp2s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.h1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hp1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bp1s3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox48.SuspendLayout()
        Me.TabPageE.SuspendLayout()
        CType(Me.HolePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AncerBoltGroupBox.SuspendLayout()
        CType(Me.dTorNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ln_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AncerBoltTypeGroupBox.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.nYholeCheckedPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dyT_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.Y0304NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y0203NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y0102NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Y0405NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dyTB_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dyB_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nYholeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xHoleGroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.nXholeCheckedPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dxL_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.X0405NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X0304NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X0203NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.X0102NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dxLR_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nXholeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dxR_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageF.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.br1t_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yFrame1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xFrame1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br1h2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br1b2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br1h1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br1b1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br1h_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br1b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox51.SuspendLayout()
        CType(Me.BracingLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageG.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.br2t_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yFrame2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xFrame2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br2h2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br2b2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br2h1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br2b1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br2h_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br2b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox41.SuspendLayout()
        CType(Me.BracingRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageH.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.br3t_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yFrame3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xFrame3_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br3h2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br3b2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br3h1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br3b1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br3h_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br3b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        CType(Me.BracingTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageI.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.br4t_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yFrame4_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xFrame4_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br4h2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br4b2_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br4h1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br4b1_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br4h_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.br4b_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        CType(Me.BracingBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageJ.SuspendLayout()
        Me.TitelGroupBoxFa.SuspendLayout()
        CType(Me.Draw12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStripEn.SuspendLayout()
        Me.MainToolStripEn.SuspendLayout()
        Me.MenuStripFa.SuspendLayout()
        Me.ContextMenuStripFa.SuspendLayout()
        Me.ContextMenuStripEn.SuspendLayout()
        Me.MainToolStripFa.SuspendLayout()
        Me.SuspendLayout()
        '
        'BasePlatePictureBox
        '
        Me.BasePlatePictureBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BasePlatePictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BasePlatePictureBox.Location = New System.Drawing.Point(0, 0)
        Me.BasePlatePictureBox.Name = "BasePlatePictureBox"
        Me.BasePlatePictureBox.Size = New System.Drawing.Size(1027, 683)
        Me.BasePlatePictureBox.TabIndex = 70
        Me.BasePlatePictureBox.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.InsertMaterialData)
        Me.Panel1.Location = New System.Drawing.Point(690, 414)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(327, 230)
        Me.Panel1.TabIndex = 75
        '
        'InsertMaterialData
        '
        Me.InsertMaterialData.Controls.Add(Me.TabPageY)
        Me.InsertMaterialData.Controls.Add(Me.TabPageX)
        Me.InsertMaterialData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsertMaterialData.Location = New System.Drawing.Point(5, 5)
        Me.InsertMaterialData.Name = "InsertMaterialData"
        Me.InsertMaterialData.SelectedIndex = 0
        Me.InsertMaterialData.Size = New System.Drawing.Size(317, 220)
        Me.InsertMaterialData.TabIndex = 0
        '
        'TabPageY
        '
        Me.TabPageY.Controls.Add(Me.GroupBox45)
        Me.TabPageY.Controls.Add(Me.GroupBox35)
        Me.TabPageY.Controls.Add(Me.GroupBox5)
        Me.TabPageY.Location = New System.Drawing.Point(4, 22)
        Me.TabPageY.Name = "TabPageY"
        Me.TabPageY.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageY.Size = New System.Drawing.Size(309, 194)
        Me.TabPageY.TabIndex = 1
        Me.TabPageY.Text = "مشخصات مکانیکی مصالح"
        Me.TabPageY.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox45.Controls.Add(Me.St52CheckBox)
        Me.GroupBox45.Controls.Add(Me.St37CheckBox)
        Me.GroupBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.Color.Black
        Me.GroupBox45.Location = New System.Drawing.Point(3, -1)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox45.Size = New System.Drawing.Size(301, 60)
        Me.GroupBox45.TabIndex = 49
        Me.GroupBox45.TabStop = False
        '
        'St52CheckBox
        '
        Me.St52CheckBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.St52CheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.St52CheckBox.Location = New System.Drawing.Point(43, 36)
        Call InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

End Class

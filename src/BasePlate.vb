' Declares the controls of the BasePlate form together with a large block of public instance
' fields that the class's code shares as working state. The fields hold drawing geometry, scales,
' Graphics surfaces, print margins, paper choices, loads and intermediate results. Every control
' sits in a Friend WithEvents field, so any method of the class can bind to its events with a
' Handles clause. Because nothing here is Shared, each open BasePlate form keeps its own copy of
' every value. Until assigned, numeric fields are 0, Strings are Nothing and arrays are Nothing.
Imports System.Drawing.Printing
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a different control to a WithEvents field detaches the Handles-bound handlers from
    ''' the old control and attaches them to the new one. Replacing a control at run time therefore
    ''' keeps its event wiring.
    ''' </summary>
    Friend WithEvents xFrame3_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br3h2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br3b2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br3h1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br3b1_NumericUpDown As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal. Converting it to one of the Single fields below keeps only
    ''' about seven significant digits, so 1234.5678 becomes 1234.568.
    ''' </summary>
    Friend WithEvents br3h_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br3b_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents Weight73 As System.Windows.Forms.Label
    Friend WithEvents Weight8 As System.Windows.Forms.Label
    Friend WithEvents Weight71 As System.Windows.Forms.Label
    Friend WithEvents BracingTop As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageI As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents br4t_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents BBrasingHeight As System.Windows.Forms.Label
    Friend WithEvents BBrasingWidth As System.Windows.Forms.Label
    Friend WithEvents BTopChamferHeight As System.Windows.Forms.Label
    Friend WithEvents BTopChamferWidth As System.Windows.Forms.Label
    Friend WithEvents BPBrasingThickness As System.Windows.Forms.Label
    Friend WithEvents BPBrasingHeight As System.Windows.Forms.Label
    Friend WithEvents BPBrasingWidth As System.Windows.Forms.Label
    Friend WithEvents BBotChamferHeight As System.Windows.Forms.Label
    Friend WithEvents BBotChamferWidth As System.Windows.Forms.Label
    Friend WithEvents yFrame4_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents xFrame4_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br4h2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br4b2_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br4h1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br4b1_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br4h_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents br4b_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents Weight83 As System.Windows.Forms.Label
    Friend WithEvents Weight9 As System.Windows.Forms.Label
    Friend WithEvents Weight81 As System.Windows.Forms.Label
    Friend WithEvents BracingBottom As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageJ As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents TitelGroupBoxFa As System.Windows.Forms.GroupBox
    Friend WithEvents MapNumber As System.Windows.Forms.Label
    Friend WithEvents nDWG As System.Windows.Forms.TextBox
    Friend WithEvents MapTitel As System.Windows.Forms.Label
    Friend WithEvents Titel As System.Windows.Forms.TextBox
    Friend WithEvents Consultant As System.Windows.Forms.Label
    Friend WithEvents Consulting As System.Windows.Forms.TextBox
    Friend WithEvents ProjectTitel As System.Windows.Forms.Label
    Friend WithEvents Project As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Draw12 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemScale2Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale5Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale10Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale20Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale25Fa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemGridLineFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesignCodeToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AISCToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IRANToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LRFDToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The two context menus, this one and ContextMenuStripEn, each declare the same eight entries:
    ''' New, Open, a separator, Save, Save As, Export, a separator and Exit. An item added to one
    ''' menu does not appear in the other.
    ''' </summary>
    Friend WithEvents ContextMenuStripFa As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItemFa1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitContextMenuStripFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    ''' <summary>
    ''' There are two separate ToolTip components, and tip text is set per ToolTip, so one control
    ''' can carry a different tip in each of them.
    ''' </summary>
    Friend WithEvents ToolTipEn As System.Windows.Forms.ToolTip
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintCalculationPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' PrintCalculation and PrintDraw are two independent PrintDocument objects, each with its own
    ''' DefaultPageSettings. The separate Cal and Draw margin, orientation and paper fields below
    ''' follow the same split.
    ''' </summary>
    Friend WithEvents PrintCalculation As System.Drawing.Printing.PrintDocument
    Friend WithEvents DrawingPageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDraw As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintCalculationDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolTipFa As System.Windows.Forms.ToolTip
    Friend WithEvents PrintDrawingDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents CalculationPageSetupDialog As System.Windows.Forms.PageSetupDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ContextMenuStripEn As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator54 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItemEn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitContextMenuStripEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDrawPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents MenuItemScale3En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale4En As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemScale15En As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite its name, this field is typed as a ToolStripMenuItem, not a ToolStripButton, so its
    ''' members and events are those of a menu item.
    ''' </summary>
    Friend WithEvents BottomBracingToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStripFa As System.Windows.Forms.ToolStrip
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Visual Basic allows Unicode letters in identifiers, so this field name is valid as written
    ''' and must be referenced with exactly these characters.
    ''' </summary>
    Friend WithEvents ويرايشToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator

#Region "Variables Declaration"
    #Region "Defining Variables as Temporary Objects"
    ''' <summary>
    ''' These three fields are typed As Object, so they can hold any value, a control included.
    ''' Calling a member on one needs either a cast or late binding, and late binding resolves the
    ''' member only at run time, so a misspelt member name fails then rather than at compile time.
    ''' </summary>
    Public mkhControl As Object
    Public mkhControl2 As Object
    Public brLocation As Object
#End Region
    #Region " Variables "

    ''' <summary>
    ''' Every numeric field in this region is a Single. Integers are exact only up to 16,777,216,
    ''' and fractions such as 0.1 are stored approximately, so an = comparison between two computed
    ''' values can fail even when the arithmetic says they are equal.
    ''' </summary>
    Public dist2 As Single
    Public dist3 As Single
    Public dist12 As Single
    Public dist13 As Single

    Public bPlate As Single
    Public dPlate As Single
    Public tPlate As Single

    Public xBp23 As Single
    Public yBp23 As Single
    Public xBPlate23 As Single
    Public yBPlate23 As Single
    Public CmBp23 As Single
    Public CnBp23 As Single
    Public xBp12 As Single
    Public yBp12 As Single
    Public xBPlate12 As Single
    Public yBPlate12 As Single
    Public CmBp12 As Single
    Public CnBp12 As Single
    Public xBp13 As Single
    Public yBp13 As Single
    Public xBPlate13 As Single
    Public yBPlate13 As Single
    Public CmBp13 As Single
    Public CnBp13 As Single

    Public xCa As Single
    Public yCa As Single
    Public xCal As Single
    Public yCal As Single
    Public CmCal As Single
    Public CnCal As Single

    Public Xs As Single
    Public Ys As Single

    Public xS3 As Single
    Public yS3 As Single
    Public xStiff3 As Single
    Public yStiff3 As Single
    Public CmS3 As Single
    Public CnS3 As Single
    Public xS2 As Single
    Public yS2 As Single
    Public xStiff2 As Single
    Public yStiff2 As Single
    Public CmS2 As Single
    Public CnS2 As Single
    Public xS1 As Single
    Public yS1 As Single
    Public xStiff1 As Single
    Public yStiff1 As Single
    Public CmS1 As Single
    Public CnS1 As Single

    Public dHole As Single
    Public dTor As Single
    Public nXhole As Single
    Public nYhole As Single
    Public dxL As Single
    Public dxR As Single
    Public dxLR As Single
    Public dyT As Single
    Public dyB As Single
    Public dyTB As Single

    Public bp1s3 As Single
    Public hp1s3 As Single
    Public tp1s3 As Single
    Public b1s3 As Single
    Public h1s3 As Single

    Public bs3l As Single
    Public bs2t As Single

    Public bp2s3 As Single
    Public hp2s3 As Single
    Public tp2s3 As Single
    Public b2s3 As Single
    Public h2s3 As Single

    Public bs3r As Single
    Public bs2b As Single

    Public bp1s3b As Single
    Public hp1s3b As Single
    Public b1s3b As Single
    Public h1s3b As Single
    Public tp1s3b As Single

    Public bp2s3b As Single
    Public hp2s3b As Single
    Public b2s3b As Single
    Public h2s3b As Single
    Public tp2s3b As Single

    '----------------------Left Brasing----------------'
    Public br1b As Single
    Public br1h As Single
    Public br1t As Single
    Public br1b1 As Single
    Public br1h1 As Single
    Public br1b2 As Single
    Public br1h2 As Single

    Public xFrame1 As Single
    Public yFrame1 As Single
    Public xBracing1 As Single
    Public yBracing1 As Single
    Public xBr1 As Single
    Public yBr1 As Single
    Public CmBr1 As Single
    Public CnBr1 As Single

    '---------------------Right Brasing---------------'
    Public br2b As Single
    Public br2h As Single
    Public br2t As Single
    Public br2b1 As Single
    Public br2h1 As Single
    Public br2b2 As Single
    Public br2h2 As Single

    Public xFrame2 As Single
    Public yFrame2 As Single
    Public xBracing2 As Single
    Public yBracing2 As Single
    Public xBr2 As Single
    Public yBr2 As Single
    Public CmBr2 As Single
    Public CnBr2 As Single

    '-------------------Top Brasing------------------'
    Public br3b As Single
    Public br3h As Single
    Public br3t As Single
    Public br3b1 As Single
    Public br3h1 As Single
    Public br3b2 As Single
    Public br3h2 As Single

    Public xFrame3 As Single
    Public yFrame3 As Single
    Public xBracing3 As Single
    Public yBracing3 As Single
    Public xBr3 As Single
    Public yBr3 As Single
    Public CmBr3 As Single
    Public CnBr3 As Single

    '-----------------Bottom Brasing ----------------'
    Public br4b As Single
    Public br4h As Single
    Public br4t As Single
    Public br4b1 As Single
    Public br4h1 As Single
    Public br4b2 As Single
    Public br4h2 As Single

    Public xFrame4 As Single
    Public yFrame4 As Single
    Public xBracing4 As Single
    Public yBracing4 As Single
    Public xBr4 As Single
    Public yBr4 As Single
    Public CmBr4 As Single
    Public CnBr4 As Single

    Public yPanel1 As Single

    '--------------General-----------------'
    Public DrawWidth As Single
    Public xC As Single
    Public yC As Single
    ''' <summary>
    ''' These scales are kept as Strings, unlike the Single DrawScale fields below. Converting them
    ''' with CSng or Single.Parse follows the current culture, so a comma or a dot as the decimal
    ''' separator can change the result or make the conversion fail.
    ''' </summary>
    Public DwgScale As String
    Public DrawingScale As String
    Public ColumnType As String
    Public ExportBasePlateName As String
    Public CSerialNumber As String

    Public StartPointDrawX As Single
    Public StartPointDrawY As Single

    Public DrawScale23 As Single
    Public DrawScale12 As Single
    Public DrawScale13 As Single
    Public BasePlateScale23 As Single
    Public HolePictureBoxScale23 As Single
    Public AncerBoltScale23 As Single


    ''' <summary>
    ''' A Graphics object wraps a GDI+ handle. One taken from PaintEventArgs is usable only during
    ''' that paint event, while one from CreateGraphics holds its handle until Dispose is called. A
    ''' Graphics kept in a field outlives the call that produced it, so whether it is still usable
    ''' depends on where it came from.
    ''' </summary>
    Public DrawGrp23 As Graphics
    Public DrawGrp12 As Graphics
    Public DrawGrp13 As Graphics
    Public BasePlateGrp23 As Graphics
    Public HolePictureBoxGrp23 As Graphics
    Public AncerBoltGrp23 As Graphics


    Public HoleStartPointX As Single
    Public HoleStartPointY As Single
    Public AncerBoltPointX As Single
    Public AncerBoltPointY As Single


    ''' <summary>
    ''' PageSettings.Margins reports each margin as an Integer in hundredths of an inch. A Single
    ''' holds any such value exactly, for example 100 for one inch or 50 for half an inch.
    ''' </summary>
    Public CalMarginsLeft As Single
    Public CalMarginsRight As Single
    Public CalMarginsTop As Single
    Public CalMarginsBottom As Single
    ''' <summary>
    ''' PageSettings.Landscape is a Boolean. Converting it with CSng gives -1 for True and 0 for
    ''' False, because Visual Basic converts True to -1.
    ''' </summary>
    Public CalOrientation As Single

    Public DrawMarginsLeft As Single
    Public DrawMarginsRight As Single
    Public DrawMarginsTop As Single
    Public DrawMarginsBottom As Single
    Public DrawOrientation As Single

    ''' <summary>
    ''' When a Single is passed where an Integer index is expected, Visual Basic rounds it half to
    ''' even: 2.5 becomes 2 and 3.5 becomes 4. Only whole values therefore select the item that was
    ''' meant. The same rule applies to tIndex, tIndex1 and nIndex.
    ''' </summary>
    Public DrawPaperIndex As Single
    Public CalPaperIndex As Single

    Public DrawPaperKindIndex As Single
    Public CalPaperKindIndex As Single

    Public DrawPaperName As String
    Public CalPaperName As String

    Public DesignCode As String

    Public P As Single
    Public Ft As Single
    Public fp1 As Single
    Public Fp2 As Single
    Public Fp3 As Single
    Public Fp4 As Single
    Public Fp5 As Single
    Public M22 As Single
    Public M33 As Single
    Public V22 As Single
    Public V33 As Single

    Public Vtotal As Single

    Public Area1 As Single
    Public Area2 As Single
    Public StressFactor As Single

    Public iC As Single
    Public b As Single
    Public d As Single
    Public d1 As Single
    Public n1 As Single
    Public n2 As Single
    Public n As Single
    Public m1 As Single
    Public m2 As Single
    Public m As Single
    Public tPl As Single
    Public t40 As Single
    Public t1 As Single
    Public t2 As Single
    Public t3 As Single
    Public t4 As Single
    Public FyPlate As Single

    Public t2a As Single
    Public t2b As Single
    Public c1 As Single
    Public c2 As Single
    Public c As Single
    Public d40 As Single

    Public a1 As Single
    Public a2 As Single
    Public a3 As Single
    Public a As Single
    Public aMax As Single
    Public dMin As Single

    Public tf1 As Single
    Public dw1 As Single

    Public ab1a As Single
    Public ab1b As Single
    Public ab2 As Single
    Public ab3 As Single
    Public ab4 As Single
    Public ad3 As Single
    Public ad13 As Single
    Public ad23 As Single
    Public t11 As Single
    Public t13 As Single
    Public t13a As Single
    Public t13b As Single

    Public t23 As Single

    ''' <summary>
    ''' Each array declared without bounds stays Nothing until it is created with ReDim or assigned.
    ''' Reading an element before then throws a NullReferenceException, and ReDim without Preserve
    ''' discards any elements already stored.
    ''' </summary>
    Public aa() As Single
    Public bb() As Single
    Public cc() As Single
    Public dd() As Single

    ''' <summary>
    ''' Arrays are reference types. A variable copied from one of these fields shares its elements,
    ''' so changing an element through the variable changes the field's contents, while assigning a
    ''' new array to the variable leaves the field untouched.
    ''' </summary>
    Public aaa() As Single
    Public ddd() As Single
    Public add() As Single

    Public aamin() As Single
    Public aamax() As Single

    ''' <summary>
    ''' After ReDim, the elements of a String array are Nothing, so calling a String method such as
    ''' Length or Trim on an element that was never set throws a NullReferenceException.
    ''' </summary>
    Public aj() As String
    Public bj() As String
    Public cj() As String
    Public dj() As String
    Public aaj() As String
    Public ddj() As String

    Public txt1() As String
    Public txt2() As String
    Public txt As String
    Public e22 As Single
    Public e2 As Single
    Public e33 As Single
    Public fpmax As Single
    Public fpmin As Single

    Public xfp As Single

    Public ad() As Single

    ''' <summary>
    ''' The parts' weights in Kg (Weights) and tWeight their sum. Sums kept in a Single lose small
    ''' terms once the total is large. For example, adding 0.001 to 100000 leaves 100000, because the
    ''' spacing between Single values at that size is 0.0078125; below 16384 Kg it is under 0.001 Kg.
    ''' </summary>
    Public Weight() As Single
    Public tWeight As Single
    ''' <summary>
    ''' NumberTor and nTor are Singles. Any whole number up to 16,777,216 is stored exactly, so
    ''' comparing such a value with = against a whole literal such as 4 is reliable.
    ''' </summary>
    Public NumberTor As Single

    Public t33() As Single
    Public tIndex As Single
    Public tIndex1 As Single

    Public SS3 As Single
    Public SS2 As Single

    Public Lr As Single
    Public R As Single
    Public Lp As Single

    Public Rt As Single
    Public Dt As Single
    Public ln As Single

    ''' <summary>
    ''' Visual Basic names are case-insensitive. A local variable or parameter spelled t inside any
    ''' method of this class hides this field, which must then be reached as Me.T, and the same
    ''' holds for the other short names in this region.
    ''' </summary>
    Public T As Single
    Public K1 As Single
    Public K2 As Single
    Public K3 As Single
    Public As1 As Single
    Public Ast1 As Single
    Public Ab As Single
    Public Ld As Single
    Public nTor As Single
    Public g1 As Single

    Public Ix As Single
    Public Ixx2 As Single
    Public Ixx2t As Single
    Public Ixx2b As Single
    Public Ixx3l As Single
    Public Ixx3r As Single

    Public Yx As Single
    Public Cx As Single
    Public Sx As Single
    Public Sx2 As Single
    Public Sx2t As Single
    Public Sx2b As Single
    Public Sx3l As Single
    Public Sx3r As Single
    Public FyMojaz As Single
    Public Ma2 As Single
    Public f2 As Single
    Public Yvar2 As Single

    Public Ma2t As Single
    Public Ma2b As Single
    Public Ma3l As Single
    Public Ma3r As Single
    Public f2t As Single
    Public f2b As Single
    Public f3l As Single
    Public f3r As Single
    Public Yvar2t As Single
    Public Yvar2b As Single
    Public Yvar3l As Single
    Public Yvar3r As Single

    Public xLevel13 As Single
    Public xLevel12 As Single
    Public Dist1 As Single

    ''' <summary>
    ''' These mode fields are Singles. Whole values such as 1 and 2 are stored exactly, so testing a
    ''' mode with = against a whole number gives the expected result as long as only whole numbers
    ''' are assigned.
    ''' </summary>
    Public AncerMode As Single
    Public AncerMode1 As Single
    Public StiffnerMode As Single
    Public ModeS2 As Single
    Public ModeS3 As Single
    Public ModeBp13 As Single
    Public ModeBp12 As Single

    Public AncerType As Single

    ''' <summary>
    ''' nXn and nYn are two-dimensional. ReDim Preserve can resize only the last dimension, so
    ''' growing the first dimension needs a fresh array and an explicit copy, or the stored values
    ''' are lost.
    ''' </summary>
    Public nXn(,) As Single
    Public nYn(,) As Single

    Public nIndex As Single

    ''' <summary>
    ''' Unlike the Public fields around it, f is Private, so it cannot be reached from outside
    ''' BasePlate. As an Integer it starts at 0.
    ''' </summary>
    Private f As Integer

#End Region

#End Region

End Class

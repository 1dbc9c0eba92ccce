' Declares the controls and shared state of a Windows Forms form class. The controls are buttons,
' three split buttons whose menu items list section choices for a beam position, menu items for
' beam positions 1 to 4, a group box and two numeric inputs. The state is grouped by the suffixes
' 12, 13 and 23, each with a scale, a Graphics surface, X and Y offsets and a zoom factor. Further
' fields hold print margins, orientation and paper choices under Cal and Draw prefixes. All of
' these are Public or Friend, so code outside the class can read or change them. None is
' initialised here, so numbers start at zero, and strings and Graphics objects start at Nothing.
Imports System.Drawing.Printing
Imports System.Math
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this class attach to these controls through Handles clauses.
    ''' Assigning a new control to one of these fields moves those handlers over to it.
    ''' </summary>
    Friend WithEvents CancelButton1 As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents BottomBeam4ToolStripSplitButtonFa As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents IPBBeam4ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IPEBeam4ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPE2Beam4ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator48 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BoxBeam4ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IBeam4ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopBeam3ToolStripSplitButtonFa As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents IPBBeam3ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator45 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IPEBeam3ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPE2Beam3ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BoxBeam3ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IBeam3ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightBeam1ToolStripSplitButtonFa As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents IPBBeam1ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IPEBeam1ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPE2Beam1ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator44 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BoxBeam1ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IBeam1ToolStripButtonFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ويرايشToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RightBeam1ToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftBeam2ToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomBeam4ToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopBeam3ToolStripMenuItemFa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents K1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents K2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both names share one As clause, so both are Single. The same holds for the three DrawScale
    ''' fields on the next line.
    ''' </summary>
    Public mkhControl1, mkhControl2 As Single
    Public DrawScale23, DrawScale12, DrawScale13 As Single
    Public DrawingScale As Single
    Public LoadingScale As Single
    '
    Public DrawGrp23 As Drawing.Graphics
    Public DrawGrp12 As Drawing.Graphics
    Public DrawGrp13 As Drawing.Graphics
    Public LoadingGrp As Drawing.Graphics
    ''' <summary>
    ''' Assigning a Single to these Integer offsets rounds to the nearest whole number, with ties
    ''' going to the even value. For example, 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public dX12 As Integer
    Public dY12 As Integer
    Public dX13 As Integer
    Public dY13 As Integer
    Public dX23 As Integer
    Public dY23 As Integer

    Public Lxx As Integer
    Public Lyy As Integer

    Public LColumn As Integer
    Public DesignCode As String
    Public DwgScale As String
    Public MeName As String
    Public ColumnType As String

    ''' <summary>
    ''' Every zoom factor starts at 0, so a scale multiplied by a zoom that was never assigned gives
    ''' 0.
    ''' </summary>
    Public Zoom02 As Single
    Public Zoom03 As Single
    Public Zoom04 As Single
    Public Zoom05 As Single
    Public Zoom06 As Single
    Public Zoom07 As Single
    Public Zoom08 As Single
    Public Zoom09 As Single
    Public Zoom10 As Single
    Public Zoom11 As Single
    Public Zoom12 As Single
    Public Zoom13 As Single
    Public Zoom23 As Single


    ''' <summary>
    ''' The Cal and Draw fields mirror each other, so each print setting can be kept separately for
    ''' the two outputs.
    ''' </summary>
    Public CalMarginsLeft As Single
    Public CalMarginsRight As Single
    Public CalMarginsTop As Single
    Public CalMarginsBottom As Single
    Public CalOrientation As Single
    Public DrawMarginsLeft As Single
    Public DrawMarginsRight As Single
    Public DrawMarginsTop As Single
    Public DrawMarginsBottom As Single
    Public DrawOrientation As Single
    ''' <summary>
    ''' Paper and kind indexes and orientation are stored as Single. Whole numbers up to 16,777,216
    ''' fit in a Single exactly, so converting back to Integer returns the same index.
    ''' </summary>
    Public DrawPaperIndex As Single
    Public CalPaperIndex As Single
    Public DrawPaperKindIndex As Single
    Public CalPaperKindIndex As Single
    Public DrawPaperName As String
    Public CalPaperName As String
    Public ExportConnectionName As String
End Class

' Holds state and helpers shared by the whole program: drawing pens, brushes and fonts created
' once at start-up; global arrays and strings that forms read and write; a blocking progress-bar
' animation; routines that rewrite captions, menus and layout for Farsi or US English; and
' routines that load one row of section dimensions into module fields. The language routines read
' ProgramLanguage, and for window titles BasePlateName or ConnectionName, so those must be set
' before TextLanguage or a per-form routine runs. TextLanguage picks the per-form routine from
' ProgramIndex. IPBData, IPEData and LData return nothing: each overwrites shared fields that the
' caller reads afterwards, so a later call replaces the earlier row. Because these members sit in
' a Module, every form sees one copy of each.
Imports System.Math

Module MainModule

    Public MainIcon As System.Drawing.Icon

    ''' <summary>
    ''' PenW has no type, so it holds a boxed Integer 1. Each pen below copies this width when it is
    ''' built during module start-up. Assigning a new value to PenW later leaves every existing pen
    ''' at width 1 unless the pens are rebuilt.
    ''' </summary>
    Public PenW = 1
    ''' <summary>
    ''' Twenty shared pens in a fixed colour order: 01 White, 02 Beige, 03 Black, 04 Red and so on
    ''' up to 20 SteelBlue. BrushNN below uses the same colour as PenNN, so a pen and its brush pair
    ''' up by number. All are created once and shared, so any property a caller changes on one is
    ''' seen by every other user.
    ''' </summary>
    Public Pen01 As New System.Drawing.Pen(System.Drawing.Color.White, PenW)
    Public Pen02 As New System.Drawing.Pen(System.Drawing.Color.Beige, PenW)
    Public Pen03 As New System.Drawing.Pen(System.Drawing.Color.Black, PenW)
    Public Pen04 As New System.Drawing.Pen(System.Drawing.Color.Red, PenW)
    Public Pen05 As New System.Drawing.Pen(System.Drawing.Color.Yellow, PenW)
    Public Pen06 As New System.Drawing.Pen(System.Drawing.Color.Gainsboro, PenW)
    Public Pen07 As New System.Drawing.Pen(System.Drawing.Color.Green, PenW)
    Public Pen08 As New System.Drawing.Pen(System.Drawing.Color.Blue, PenW)
    Public Pen09 As New System.Drawing.Pen(System.Drawing.Color.SkyBlue, PenW)
    Public Pen10 As New System.Drawing.Pen(System.Drawing.Color.Lime, PenW)
    Public Pen11 As New System.Drawing.Pen(System.Drawing.Color.LightGreen, PenW)
    Public Pen12 As New System.Drawing.Pen(System.Drawing.Color.LawnGreen, PenW)
    Public Pen13 As New System.Drawing.Pen(System.Drawing.Color.OrangeRed, PenW)
    Public Pen14 As New System.Drawing.Pen(System.Drawing.Color.AliceBlue, PenW)
    Public Pen15 As New System.Drawing.Pen(System.Drawing.Color.WhiteSmoke, PenW)
    Public Pen16 As New System.Drawing.Pen(System.Drawing.Color.Brown, PenW)
    Public Pen17 As New System.Drawing.Pen(System.Drawing.Color.Wheat, PenW)
    Public Pen18 As New System.Drawing.Pen(System.Drawing.Color.RosyBrown, PenW)
    Public Pen19 As New System.Drawing.Pen(System.Drawing.Color.LightGray, PenW)
    Public Pen20 As New System.Drawing.Pen(System.Drawing.Color.SteelBlue, PenW)

    ''' <summary>
    ''' Brush01–Brush20 repeat the PenNN colour list one for one. For example, Brush13 and Pen13 are
    ''' both OrangeRed, which lets a shape be filled and outlined with matching colours by picking
    ''' the same number.
    ''' </summary>
    Public Brush01 As New System.Drawing.SolidBrush(System.Drawing.Color.White)
    Public Brush02 As New System.Drawing.SolidBrush(System.Drawing.Color.Beige)
    Public Brush03 As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
    Public Brush04 As New System.Drawing.SolidBrush(System.Drawing.Color.Red)
    Public Brush05 As New System.Drawing.SolidBrush(System.Drawing.Color.Yellow)
    Public Brush06 As New System.Drawing.SolidBrush(System.Drawing.Color.Gainsboro)
    Public Brush07 As New System.Drawing.SolidBrush(System.Drawing.Color.Green)
    Public Brush08 As New System.Drawing.SolidBrush(System.Drawing.Color.Blue)
    Public Brush09 As New System.Drawing.SolidBrush(System.Drawing.Color.SkyBlue)
    Public Brush10 As New System.Drawing.SolidBrush(System.Drawing.Color.Lime)
    Public Brush11 As New System.Drawing.SolidBrush(System.Drawing.Color.LightGreen)
    Public Brush12 As New System.Drawing.SolidBrush(System.Drawing.Color.LawnGreen)
    Public Brush13 As New System.Drawing.SolidBrush(System.Drawing.Color.OrangeRed)
    Public Brush14 As New System.Drawing.SolidBrush(System.Drawing.Color.AliceBlue)
    Public Brush15 As New System.Drawing.SolidBrush(System.Drawing.Color.WhiteSmoke)
    Public Brush16 As New System.Drawing.SolidBrush(System.Drawing.Color.Brown)
    Public Brush17 As New System.Drawing.SolidBrush(System.Drawing.Color.Wheat)
    Public Brush18 As New System.Drawing.SolidBrush(System.Drawing.Color.RosyBrown)
    Public Brush19 As New System.Drawing.SolidBrush(System.Drawing.Color.LightGray)
    Public Brush20 As New System.Drawing.SolidBrush(System.Drawing.Color.SteelBlue)

    ''' <summary>
    ''' These pens share colours with Pen03, Pen08 and Pen18 but are separate objects. Changing a
    ''' property on one of them, such as its dash style, therefore leaves the matching PenNN as it
    ''' is.
    ''' </summary>
    Public DoshPen03 As New System.Drawing.Pen(System.Drawing.Color.Black, PenW)
    Public DoshPen08 As New System.Drawing.Pen(System.Drawing.Color.Blue, PenW)
    Public DoshPen18 As New System.Drawing.Pen(System.Drawing.Color.RosyBrown, PenW)

    ''' <summary>
    ''' A fourth separate pen, Red like Pen04, built at the same width. Style changes made to it do
    ''' not reach Pen04.
    ''' </summary>
    Public DoshDotPen04 As New System.Drawing.Pen(System.Drawing.Color.Red, PenW)

    ''' <summary>
    ''' Three shared fonts in one family at 10 pt regular, 10 pt bold and 15 pt bold. Like the pens,
    ''' they are built once when the module loads and are never disposed in this module.
    ''' </summary>
    Public oFont0 As New System.Drawing.Font("Microsoft Sans Seri", 10, System.Drawing.FontStyle.Regular)
    Public oFont1 As New System.Drawing.Font("Microsoft Sans Seri", 10, System.Drawing.FontStyle.Bold)
    Public oFont2 As New System.Drawing.Font("Microsoft Sans Seri", 15, System.Drawing.FontStyle.Bold)

    ''' <summary>
    ''' oFont3 and oFont4 have identical settings but are separate objects, so replacing or changing
    ''' one does not touch the other.
    ''' </summary>
    Public oFont3 As New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)
    Public oFont4 As New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)

    ''' <summary>
    ''' VB array bounds are inclusive, so MainText holds six strings, indexes 0 to 5. All start as
    ''' Nothing.
    ''' </summary>
    Public MainText(5) As String
    ''' <summary>
    ''' Indexes 0 to 400 are available. The language routines below fill slot 100 for the main form,
    ''' and slots 130, 131 and 200–203 for whichever design form was localised last. Slots never
    ''' written read back as Nothing.
    ''' </summary>
    Public LanguageText(400) As String
    ''' <summary>
    ''' All three are Strings even though TextLanguage compares ProgramIndex with numbers. VB
    ''' converts the string to a number for each comparison, so a value that is not numeric makes
    ''' the comparison throw. The language routines compare ProgramLanguage exactly against "Farsi"
    ''' and "English (United States)"; any other spelling or casing changes nothing.
    ''' </summary>
    Public ProgramIndex, ProgramLanguage, ProgramCode As String
    ''' <summary>
    ''' BankData and Control have no element type, so both hold Objects. Each has 3001 slots,
    ''' indexes 0 to 3000.
    ''' </summary>
    Public BankData(3000)
    Public Control(3000)

    ''' <summary>
    ''' Ndata equals the upper bound used for BankData and Control. Loops from 0 to Ndata stay
    ''' inside both arrays.
    ''' </summary>
    Public Ndata As Integer = 3000
    ''' <summary>
    ''' These names are joined into the window title and the save tooltip at the moment
    ''' BasePlateTextLanguage or SteelConnection011TextLanguage runs. After changing a name, call
    ''' the routine again or the title keeps the old name.
    ''' </summary>
    Public BasePlateName, ConnectionName As String
    Public FileName As String

    Public Number1, Number2, Number3 As String
    Public MySystemDirectory, MyHelpDirectory As String
    '' Material Properties
    Public Fy As Double
    Public Fu As Double
    Public Es As Double
    Public Fc As Double
    Public Ec As Double

    Public RClass, CClass As String

    Public h2 As Double
    Public h3 As Double
    '' Profile dimension'
    Public hIPB As Single
    Public bIPB As Single
    Public sIPB As Single
    Public tIPB As Single
    Public rIPB As Single

    ''' <summary>
    ''' IPEData writes these the same way, from its own table and with its own index range.
    ''' </summary>
    Public hIPE As Single
    Public bIPE As Single
    Public sIPE As Single
    Public tIPE As Single
    Public rIPE As Single


    ''' <summary>
    ''' Animates Main.MainProgressBar in n/40 steps, sleeping SleepSpeed milliseconds before each
    ''' step, and then empties the bar. Both parameters are untyped, so they arrive as Objects and
    ''' are converted by late binding. Sleep blocks whichever thread calls this for the whole run.
    ''' For example, n = 2000 with SleepSpeed = 20 gives 50 steps and about 1000 ms of waiting.
    ''' </summary>
    Public Sub ProgressBar(ByVal n, ByVal SleepSpeed)
        ' n is rescaled in place and the result is a Double. For example, 2000 becomes 50 and 4000
        ' becomes 100.
        n = n / 40
        ' Maximum is an Integer, so a fractional n/40 is rounded when it is stored. The loop below
        ' stops at the last whole number not above n/40, so Value never goes past this Maximum.
        Main.MainProgressBar.Maximum = n

        ' When n/40 is below 1, for example n = 0, the loop body never runs. The bar is then just
        ' set back to 0.
        For i = 1 To n
            ' The pause comes before each Value update, so the first step only appears after one
            ' SleepSpeed delay.
            Threading.Thread.Sleep(SleepSpeed)
            Main.MainProgressBar.Value = i
        Next
        ' Resetting to 0 leaves an empty bar once the run ends, whatever Maximum was.
        Main.MainProgressBar.Value = 0
    End Sub

    ''' <summary>
    ''' Sends the language switch to the routine for the active design form. Index 0 goes to the
    ''' main form, 1 to BasePlate and 3 to BeamColumnConnection14. Index 2 and any other number
    ''' change nothing. MatrialLanguage is never reached from here and has to be called on its own.
    ''' </summary>
    Public Sub TextLanguage()
        ' Each test is a separate If, so all four comparisons run even after one matches. Each
        ' converts the ProgramIndex string to a number again.
        If ProgramIndex = 0 Then Call MainTextLanguage()
        If ProgramIndex = 1 Then Call BasePlateTextLanguage()
        ' This branch is empty, so ProgramIndex 2 leaves every form's text as it was.
        If ProgramIndex = 2 Then
        End If
        If ProgramIndex = 3 Then Call SteelConnection011TextLanguage()
    End Sub

    ''' <summary>
    ''' Switches MainForm's toolbar, menu strip and context menu between the Farsi and English sets,
    ''' and sets the right-to-left flags on controls of Main. It then shows the title stored in
    ''' LanguageText(100) in Main's status label.
    ''' </summary>
    Public Sub MainTextLanguage()
        With MainForm
            ' In the Farsi branch the Farsi strips are shown and the English ones hidden. Both
            ' Farsi strips are then docked to the top, which the English branch does not do for
            ' its own strips.
            If ProgramLanguage = "Farsi" Then
                .MainToolStripEn.Visible = False
                .MainToolStripFa.Visible = True
                .MainToolStripFa.Dock = DockStyle.Top
                .MenuStripEn.Visible = False
                .MenuStripFa.Visible = True
                ' The form's context menu is replaced by the Farsi one, so a right-click opens the
                ' menu that matches the chosen language.
                .ContextMenuStrip = MainForm.ContextMenuStripFa
                .MenuStripFa.Dock = DockStyle.Top
                LanguageText(100) = "طراحی سازه های بتنی و فولادی"

                ' Only the status strip and progress bar are mirrored for Farsi. The two language
                ' menu items stay RightToLeft.No in both branches, so they read the same whichever
                ' language is active.
                Main.StatusStrip.RightToLeft = RightToLeft.Yes
                Main.EnglishToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.FarsiToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.MainProgressBar.RightToLeft = Windows.Forms.RightToLeft.Yes
            End If

            ' This block mirrors the Farsi one with the English strips visible and right-to-left
            ' turned off. A ProgramLanguage that matches neither string leaves every control as it
            ' was.
            If ProgramLanguage = "English (United States)" Then
                .MainToolStripEn.Visible = True
                .MainToolStripFa.Visible = False
                .MenuStripEn.Visible = True
                .MenuStripFa.Visible = False
                .ContextMenuStrip = MainForm.ContextMenuStripEn
                LanguageText(100) = "Design of Steel and Concrete Structure"

                Main.StatusStrip.RightToLeft = RightToLeft.No
                Main.EnglishToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.FarsiToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.MainProgressBar.RightToLeft = Windows.Forms.RightToLeft.No

            End If
        End With

        ' This runs whatever the language. If neither branch matched, the label shows whatever
        ' LanguageText(100) held before, which is Nothing, shown as empty text, if this is the
        ' first call.
        Main.MainStatusLabe.Text = LanguageText(100)
    End Sub

    ''' <summary>
    ''' Puts Farsi or English text on the Matrial form's group boxes, title, tab texts, status label
    ''' and buttons, and sets the ClassC2 and ClassR2 strings on that form. It is not called from
    ''' TextLanguage, so the code that opens Matrial has to call it.
    ''' </summary>
    Public Sub MatrialLanguage()
        With Matrial
            ' Farsi turns right-to-left on for both group boxes and the status strip, so the
            ' controls inside them and the status text flow from the right.
            If ProgramLanguage = "Farsi" Then
                .ConcreteGroupBox.RightToLeft = Windows.Forms.RightToLeft.Yes
                .ConcreteGroupBox.Text = "مشخصات بتن"
                .SteelGroupBox.RightToLeft = Windows.Forms.RightToLeft.Yes
                .SteelGroupBox.Text = "مشخصات میل مهارها"
                .Text = "مشخصات مکانیکی مصالح"
                .Steel.Text = "مشخصات میل مهارها"
                .Concrete.Text = "مشخصات بتن"
                .ToolStripStatusLabel1.Text = "مشخصات بتن و میل مهارها"
                .OkButtom.Text = "قبول تغییرات"
                .CancelButtom.Text = "رد تغییرات"
                ' The Farsi strings begin with the colon and the English ones end with it, so the
                ' colon sits where each reading direction expects it.
                .ClassC2 = " : بتن از گروه"
                .ClassR2 = " : میل مهارهااز گروه"
                .StatusStrip.RightToLeft = Windows.Forms.RightToLeft.Yes
            End If
            ' Same controls as the Farsi block with English text and right-to-left off. Any other
            ' ProgramLanguage leaves the form untouched.
            If ProgramLanguage = "English (United States)" Then
                .ConcreteGroupBox.RightToLeft = Windows.Forms.RightToLeft.No
                .ConcreteGroupBox.Text = "Concrete Profile"
                .SteelGroupBox.RightToLeft = Windows.Forms.RightToLeft.No
                .SteelGroupBox.Text = "AnchorBolt Profile"
                .Text = "Mechanic of materials"
                .Steel.Text = "AnchorBolt Profile"
                .Concrete.Text = "Concrete Profile"
                .ToolStripStatusLabel1.Text = "AnchorBolt and Concrete Profile"
                .OkButtom.Text = "Accept changes"
                .CancelButtom.Text = "Reject changes"
                .ClassC2 = "Concrete Class : "
                .ClassR2 = "AnchorBolt Class : "
                .StatusStrip.RightToLeft = Windows.Forms.RightToLeft.No
            End If
        End With
    End Sub

    ''' <summary>
    ''' Localises the whole BasePlate form. Each With block below handles one group of controls:
    ''' toolbars and menus, shared message texts, tab pages, and then each tab's labels and buttons.
    ''' Every block tests ProgramLanguage on its own, so a value matching neither string changes
    ''' only the title, tooltip and status label written at the end.
    ''' </summary>
    Public Sub BasePlateTextLanguage()
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .MainToolStripEn.Visible = False
                .MainToolStripFa.Visible = True
                .MenuStripEn.Visible = False
                .MenuStripFa.Visible = True
                ' Besides the strips, BasePlate swaps its context menu and turns on only the
                ' tooltip component for the active language. Leaving both tooltip components
                ' active would show tooltips in both languages.
                .ContextMenuStrip = BasePlate.ContextMenuStripFa
                .ToolTipEn.Active = False
                .ToolTipFa.Active = True
                .MainToolStripFa.Dock = DockStyle.Top
                .MenuStripFa.Dock = DockStyle.Top

                ' These Main settings are the same ones MainTextLanguage applies, so the main
                ' window's status strip follows the language of the design form.
                Main.StatusStrip.RightToLeft = RightToLeft.Yes
                Main.EnglishToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.FarsiToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.MainProgressBar.RightToLeft = Windows.Forms.RightToLeft.Yes

            End If

            ' The English branch also docks its own strips to the top, unlike the English branch
            ' in MainTextLanguage.
            If ProgramLanguage = "English (United States)" Then
                .MainToolStripEn.Visible = True
                .MainToolStripFa.Visible = False
                .MenuStripEn.Visible = True
                .MenuStripFa.Visible = False
                .ContextMenuStrip = BasePlate.ContextMenuStripEn
                .ToolTipEn.Active = True
                .ToolTipFa.Active = False
                .MainToolStripEn.Dock = DockStyle.Top
                .MenuStripEn.Dock = DockStyle.Top

                Main.StatusStrip.RightToLeft = RightToLeft.No
                Main.EnglishToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.FarsiToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.MainProgressBar.RightToLeft = Windows.Forms.RightToLeft.No
            End If
        End With

        ' Slots 130 and 131 feed the title and save tooltip at the end of this routine. Slots
        ' 200–203 hold message and caption texts that no code in this module reads.
        ' SteelConnection011TextLanguage writes the same slots, so they hold the texts of
        ' whichever routine ran last.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                LanguageText(130) = "طراحی صفحات پای ستون"
                ' The project name is joined in now, so the tooltip text is fixed until this
                ' routine runs again. The Farsi text puts the name in front of the phrase and the
                ' English text puts it after.
                LanguageText(131) = BasePlateName & " ذخیره کردن پروژه"
                LanguageText(200) = "تغييرات داده شده درطراجي صفحه ستون ذخيره نشده است.آيا تغييرات ذخيره شود ؟"
                LanguageText(201) = "طراح صفحه ستون"
                LanguageText(202) = "شما مجازبه استفاده از برنامه طراجي صفحه ستون نیستید آیا مایل هستیداز نسخه ی نمایشی برنامه دیدن نمایید ؟"
                LanguageText(203) = "آیا شما علاقمندیداز نسخه اصلی برنامه طراجي صفحه ستون استفاده نمائید ؟"
            End If

            If ProgramLanguage = "English (United States)" Then
                LanguageText(130) = "Design of Column BasePlate"
                LanguageText(131) = "Save Project " & BasePlateName
                LanguageText(200) = "Do you want to save the changes to BasePlate program ?"
                LanguageText(201) = "BasePlate Designer"
                LanguageText(202) = "You are not using the BasePlate program. Are you interested in using the Demo program ?"
                LanguageText(203) = "Are you interested in using the BasePlate program ?"
            End If
        End With

        ' Renames the twelve tab pages, A to J plus X and Y. The English and Farsi lists follow
        ' the same tab order.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                ' Tab Page
                .TabPageA.Text = "ابعادوبارواردبرصفحه ستون"
                .TabPageB.Text = "وضعیت استقرار ستون"
                .TabPageC.Text = "سخت کننده های اصلی"
                .TabPageD.Text = "سخت کننده های فرعي"
                .TabPageE.Text = "ميلگردهاي مهاري"
                .TabPageF.Text = "ورق بادبند درسمت چپ"
                .TabPageG.Text = "ورق بادبند درسمت راست "
                .TabPageH.Text = "ورق بادبنددرقسمت بالا"
                .TabPageI.Text = "ورق بادبنددرقسمت پايين"
                .TabPageJ.Text = "مشخصات پروژه"
                .TabPageX.Text = "تنش مجاز تماسی"
                .TabPageY.Text = "مشخصات مکانیکی مصالح"
            End If
            If ProgramLanguage = "English (United States)" Then
                .TabPageA.Text = "BasePlate Dimension & Load"
                .TabPageB.Text = "Column Location & Type"
                .TabPageC.Text = "Main Stiffener"
                .TabPageD.Text = "Secondary Stiffner"
                .TabPageE.Text = "Anchor Bolt & Hole"
                .TabPageF.Text = "Left Bracing Plate"
                .TabPageG.Text = "Right Bracing Plate"
                .TabPageH.Text = "Top Bracing Plate"
                .TabPageI.Text = "Bottom Bracing Plate"
                .TabPageJ.Text = "Project Specification"
                .TabPageX.Text = "Allowable stress"
                .TabPageY.Text = "Mechanical specificstion"
            End If
        End With

        ' Labels and buttons of tab A. Each label's RightToLeft is No under Farsi and Yes under
        ' English, the opposite of the status-strip setting. The same pattern repeats in every
        ' label block below.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                ' Base plate
                .bPlateLabel1.RightToLeft = Windows.Forms.RightToLeft.No
                .bPlateLabel1.Text = "عرض صفحه ستون درجهت 2"
                .bPlateLabel2.RightToLeft = Windows.Forms.RightToLeft.No
                .bPlateLabel2.Text = "عرض صفحه درجهت 2 کافی نیست"
                .dPlateLabel1.RightToLeft = Windows.Forms.RightToLeft.No
                .dPlateLabel1.Text = "طول   صفحه ستون درجهت 3"
                .dPlateLabel2.RightToLeft = Windows.Forms.RightToLeft.No
                .dPlateLabel2.Text = "طول   صفحه درجهت 3 کافی نیست"
                .tPlateLabel1.RightToLeft = Windows.Forms.RightToLeft.No
                .tPlateLabel1.Text = "ضخامت صفحه ستون"
                .tPlateLabel2.RightToLeft = Windows.Forms.RightToLeft.No
                .tPlateLabel2.Text = "ضخامت صفحه ستون کافی نیست"
                .PointLoad.RightToLeft = Windows.Forms.RightToLeft.No
                .PointLoad.Text = "بارمحوری درمرکزستون"
                .Moment22.RightToLeft = Windows.Forms.RightToLeft.No
                .Moment22.Text = "لنگرحول محور 2-2"
                .Moment33.RightToLeft = Windows.Forms.RightToLeft.No
                .Moment33.Text = "لنگرحول محور 3-3"
                .Shear2.RightToLeft = Windows.Forms.RightToLeft.No
                .Shear2.Text = "برش درامتداد محور 2"
                .Shear3.RightToLeft = Windows.Forms.RightToLeft.No
                .Shear3.Text = "برش درامتداد محور 3"
                .Weight13.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight13.Text = "وزن صفحه ستون"
                'Buttom
                .StressPlateButtonA13.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای13"
                .StressPlateButtonA23.Text = "ابعادوضخامت صفحه ستون درنمای23"
                .StressPlateButtonA12.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای12"
            End If

            ' English set for tab A, with the same labels and buttons as the Farsi block in the
            ' same order.
            If ProgramLanguage = "English (United States)" Then
                .bPlateLabel1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .bPlateLabel1.Text = "BasePlate width   at axis 2"
                .bPlateLabel2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .bPlateLabel2.Text = "BasePlate width   is not enough"
                .dPlateLabel1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .dPlateLabel1.Text = "BasePlate height at axis 3"
                .dPlateLabel2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .dPlateLabel2.Text = "BasePlate height is not enough"
                .tPlateLabel1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .tPlateLabel1.Text = "BasePlate Thickness"
                .tPlateLabel2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .tPlateLabel2.Text = "Thickness is not enough"
                .PointLoad.RightToLeft = Windows.Forms.RightToLeft.Yes
                .PointLoad.Text = "Axial  force at axis 1"
                .Moment22.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Moment22.Text = "Moment at axis 2-2"
                .Moment33.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Moment33.Text = "Moment at axis 3-3"
                .Shear2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Shear2.Text = "Shear force at axis 2"
                .Shear3.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Shear3.Text = "Shear force at axis 3"
                .Weight13.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight13.Text = "BasePlate Weight"
                'Buttom
                .StressPlateButtonA13.Text = "Stress between the foundation and BP at view13"
                .StressPlateButtonA23.Text = "Dimensions and thickness of the BP view23"
                .StressPlateButtonA12.Text = "Stress between the foundation and BP at view12"
            End If
        End With

        ' Labels and buttons of tab B, which covers column location, section number and the
        ' strengthening plates on the flanges and web.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .ColLocation2.RightToLeft = Windows.Forms.RightToLeft.No
                .ColLocation2.Text = "محل ستون  درجهت محور 2"
                .ColLocation3.RightToLeft = Windows.Forms.RightToLeft.No
                .ColLocation3.Text = "محل ستون  درجهت محور 3"
                .SectinNumber.RightToLeft = Windows.Forms.RightToLeft.No
                .SectinNumber.Text = "شماره مقطع ستون"
                .AxisToAxis.RightToLeft = Windows.Forms.RightToLeft.No
                .AxisToAxis.Text = "فاصله محورتامحور پروفيلها"
                .widthFlange1.RightToLeft = Windows.Forms.RightToLeft.No
                .widthFlange1.Text = "عرض ورق تقويت در بال ستون"
                .thicknessFlange1.RightToLeft = Windows.Forms.RightToLeft.No
                .thicknessFlange1.Text = "ضخامت ورق تقويت در بال ستون"
                .widthWeb1.RightToLeft = Windows.Forms.RightToLeft.No
                .widthWeb1.Text = "عرض ورق تقويت درجان ستون"
                .thicknessWeb1.RightToLeft = Windows.Forms.RightToLeft.No
                .thicknessWeb1.Text = "ضخامت ورق تقويت درجان ستون"
                .widthFlange2.RightToLeft = Windows.Forms.RightToLeft.No
                .widthFlange2.Text = "عرض ورق  در بال ستون"
                .thicknessFlange2.RightToLeft = Windows.Forms.RightToLeft.No
                .thicknessFlange2.Text = "ضخامت ورق  در بال ستون"
                .widthWeb2.RightToLeft = Windows.Forms.RightToLeft.No
                .widthWeb2.Text = "عرض در جان ستون"
                .thicknessWeb2.RightToLeft = Windows.Forms.RightToLeft.No
                .thicknessWeb2.Text = "ضخامت درجان بيروني ستون"
                .thicknessWeb3.RightToLeft = Windows.Forms.RightToLeft.No
                .thicknessWeb3.Text = "ضخامت درجان مياني ستون"
                'Buttom
                .StressPlateButtonB13.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای13"
                .StressPlateButtonB23.Text = "وضعیت استقرار ستون درنمای23"
                .StressPlateButtonB12.Text = "تنش تماسی بین شالوده وصفحه ستون درنمای12"
            End If
            ' English set for tab B, same controls as the Farsi block above.
            If ProgramLanguage = "English (United States)" Then
                .ColLocation2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .ColLocation2.Text = "Column location for axis 2"
                .ColLocation3.RightToLeft = Windows.Forms.RightToLeft.Yes
                .ColLocation3.Text = "Column location for axis 3"
                .SectinNumber.RightToLeft = Windows.Forms.RightToLeft.Yes
                .SectinNumber.Text = "Number of column section"
                .AxisToAxis.RightToLeft = Windows.Forms.RightToLeft.Yes
                .AxisToAxis.Text = "Distance for axis to axis"
                .widthFlange1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .widthFlange1.Text = "Flange width for strengthen Plate"
                .thicknessFlange1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .thicknessFlange1.Text = "Flange thickn... for strengthen Plate"
                .widthWeb1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .widthWeb1.Text = "Web width for strengthen Plate"
                .thicknessWeb1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .thicknessWeb1.Text = "Web thickness for strengthen Plate"
                .widthFlange2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .widthFlange2.Text = "Plate width in the column flange"
                .thicknessFlange2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .thicknessFlange2.Text = "Plate thickness in the column flange"
                .widthWeb2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .widthWeb2.Text = "Plate width in the column web"
                .thicknessWeb2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .thicknessWeb2.Text = "Plate thickness in the outer web"
                .thicknessWeb3.RightToLeft = Windows.Forms.RightToLeft.Yes
                .thicknessWeb3.Text = "Plate thickness in the middle web"
                'Buttom
                .StressPlateButtonB13.Text = "Stress between the foundation and BP at view13"
                .StressPlateButtonB23.Text = "Status column establishment in the view23"
                .StressPlateButtonB12.Text = "Stress between the foundation and BP at view12"
            End If
        End With

        ' Labels and buttons of tab C. The Left and Right texts get no RightToLeft change; the
        ' other labels follow the usual No-for-Farsi, Yes-for-English pattern.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .mStiffenerLeft.Text = "چپ"
                .mStiffenerRight.Text = "راست"
                .mStiffenerWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .mStiffenerWidth.Text = "عرض ورق سخت کننده"
                .mStiffenerHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .mStiffenerHeight.Text = "ارتفاع ورق سخت کننده"
                .mStiffenerThickness.RightToLeft = Windows.Forms.RightToLeft.No
                .mStiffenerThickness.Text = "ضخامت ورق سخت کننده"
                .mChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .mChamferWidth.Text = "عرض پخي گوشه"
                .mChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .mChamferHeight.Text = "ارتفاع پخي گوشه"
                .Weight23.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight23.Text = "وزن سخت کننده اصلی"
                'Buttom
                .StressStiffner2Button1.Text = "ابعادوضخامت ورق درنمای13"
                .StressStiffner2Button2.Text = "محاسبه کفایت ابعادوضخامت ورق سخت کننده"
            End If

            ' English set for tab C.
            If ProgramLanguage = "English (United States)" Then
                .mStiffenerLeft.Text = "Left"
                .mStiffenerRight.Text = "Right"
                .mStiffenerWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .mStiffenerWidth.Text = "Stiffener Width"
                .mStiffenerHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .mStiffenerHeight.Text = "Stiffener Height"
                .mStiffenerThickness.RightToLeft = Windows.Forms.RightToLeft.Yes
                .mStiffenerThickness.Text = "Stiffener Thickness"
                .mChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .mChamferWidth.Text = "Chamfer Width"
                .mChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .mChamferHeight.Text = "Chamfer Height"
                .Weight23.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight23.Text = "Main Stiffener Weight"
                'Buttom
                .StressStiffner2Button1.Text = "Dimensions and thickness in the view 13"
                .StressStiffner2Button2.Text = "Adequate size and thickness Stiffeners"
            End If
        End With

        ' Tab D has two copies of each secondary-stiffener label, numbered 1 and 2, and both
        ' copies get the same text.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .sStiffenerLeft1.Text = "چپ"
                ' The second Left and Right texts are copied from the first ones just set, so
                ' changing the word on the first control changes both.
                .sStiffenerLeft2.Text = .sStiffenerLeft1.Text
                .sStiffenerRight1.Text = "راست"
                .sStiffenerRight2.Text = .sStiffenerRight1.Text
                .sStiffenerWidth1.RightToLeft = Windows.Forms.RightToLeft.No
                .sStiffenerWidth1.Text = "عرض ورق سخت کننده"
                .sStiffenerWidth2.RightToLeft = Windows.Forms.RightToLeft.No
                .sStiffenerWidth2.Text = "عرض ورق سخت کننده"
                .sStiffenerHeight1.RightToLeft = Windows.Forms.RightToLeft.No
                .sStiffenerHeight1.Text = "ارتفاع ورق سخت کننده"
                .sStiffenerHeight2.RightToLeft = Windows.Forms.RightToLeft.No
                .sStiffenerHeight2.Text = "ارتفاع ورق سخت کننده"
                .sStiffenerThickness1.RightToLeft = Windows.Forms.RightToLeft.No
                .sStiffenerThickness1.Text = "ضخامت ورق سخت کننده"
                .sStiffenerThickness2.RightToLeft = Windows.Forms.RightToLeft.No
                .sStiffenerThickness2.Text = "ضخامت ورق سخت کننده"
                .sChamferWidth1.RightToLeft = Windows.Forms.RightToLeft.No
                .sChamferWidth1.Text = "عرض پخي گوشه"
                .sChamferWidth2.RightToLeft = Windows.Forms.RightToLeft.No
                .sChamferWidth2.Text = "عرض پخي گوشه"
                .sChamferHeight1.RightToLeft = Windows.Forms.RightToLeft.No
                .sChamferHeight1.Text = "ارتفاع پخي گوشه"
                .sChamferHeight2.RightToLeft = Windows.Forms.RightToLeft.No
                .sChamferHeight2.Text = "ارتفاع پخي گوشه"
                ' Weight33, Weight34 and Weight332 label three separate weight results on this
                ' tab: left, right and end.
                .Weight33.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight33.Text = "وزن سخت کننده فرعي چپ"
                .Weight34.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight34.Text = "وزن سخت کننده فرعي راست"
                .Weight332.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight332.Text = "وزن سخت کننده انتهايي"
                'Buttom
                .EndStiffnerButton.Text = "سخت کنندهای فرعی دردو انتها"
                .StiffnerLeftButton.Text = "سخت کننده فرعی درسمت چپ"
                .StiffnerRightButton.Text = "سخت کننده فرعی درسمت راست"
                .StressStiffner3Button1.Text = "ابعادوضخامت ورق درنمای12"
                .StressStiffner3Button2.Text = "محاسبه کفایت ابعادوضخامت ورق سخت کننده"
            End If

            ' English set for tab D, built the same way, with sStiffenerLeft2 and sStiffenerRight2
            ' copied from their first copies.
            If ProgramLanguage = "English (United States)" Then
                .sStiffenerLeft1.Text = "Left"
                .sStiffenerLeft2.Text = .sStiffenerLeft1.Text
                .sStiffenerRight1.Text = "Right"
                .sStiffenerRight2.Text = .sStiffenerRight1.Text
                .sStiffenerWidth1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sStiffenerWidth1.Text = "Stiffener Width"
                .sStiffenerWidth2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sStiffenerWidth2.Text = "Stiffener Width"
                .sStiffenerHeight1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sStiffenerHeight1.Text = "Stiffener Height"
                .sStiffenerHeight2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sStiffenerHeight2.Text = "Stiffener Height"
                .sStiffenerThickness1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sStiffenerThickness1.Text = "Stiffener Thickness"
                .sStiffenerThickness2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sStiffenerThickness2.Text = "Stiffener Thickness"
                .sChamferWidth1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sChamferWidth1.Text = "Chamfer Width"
                .sChamferWidth2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sChamferWidth2.Text = "Chamfer Width"
                .sChamferHeight1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sChamferHeight1.Text = "Chamfer Height"
                .sChamferHeight2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .sChamferHeight2.Text = "Chamfer Height"
                .Weight33.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight33.Text = "Left S.Stiffener Weight"
                .Weight34.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight34.Text = "Right S.Stiffener Weight"
                .Weight332.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight332.Text = "Secondary Stiffener Weight"
                'Buttom
                .EndStiffnerButton.Text = "Secondary Stiffeners at the two end"
                .StiffnerLeftButton.Text = "Secondary Stiffeners at the left side"
                .StiffnerRightButton.Text = "Secondary Stiffeners at the Right side"
                .StressStiffner3Button1.Text = "Dimensions and thickness in the view 12"
                .StressStiffner3Button2.Text = "Adequate size and thickness Stiffeners"
            End If
        End With

        ' Tab E labels, in three groups: bolt rows along x, bolt rows along y, and the bolt
        ' itself. Row spacing labels run from 1–2 up to 4–5, which gives room for at most five
        ' rows in each direction.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                'X-Axsis
                .xNholeLabel.RightToLeft = Windows.Forms.RightToLeft.No
                .xNholeLabel.Text = "تعدادرديف قائم ميلگردها"
                .xDistBoltLeft.RightToLeft = Windows.Forms.RightToLeft.No
                .xDistBoltLeft.Text = "فاصله مرکزبولت تالبه چپ"
                .xDist12.RightToLeft = Windows.Forms.RightToLeft.No
                .xDist12.Text = "فاصله ردیف 1 با 2"
                .xDist23.RightToLeft = Windows.Forms.RightToLeft.No
                .xDist23.Text = "فاصله ردیف 2 با 3"
                .xDist34.RightToLeft = Windows.Forms.RightToLeft.No
                .xDist34.Text = "فاصله ردیف 3 با 4"
                .xDist45.RightToLeft = Windows.Forms.RightToLeft.No
                .xDist45.Text = "فاصله ردیف 4 با 5"
                .xDistBoltRight.RightToLeft = Windows.Forms.RightToLeft.No
                .xDistBoltRight.Text = "فاصله مرکزبولت تالبه راست"
                .xDistDupleBolt.RightToLeft = Windows.Forms.RightToLeft.No
                .xDistDupleBolt.Text = "فاصله ردیف دوبل چپ وراست"
                .xHoleCheckBox.RightToLeft = Windows.Forms.RightToLeft.No
                .xHoleCheckBox.Text = "ردیف های افقی انتهایی بصورت  دوبل"
                'Y-Axsis
                .yNholeLabel.RightToLeft = Windows.Forms.RightToLeft.No
                .yNholeLabel.Text = "تعدادرديف افقي ميلگردها"
                .yDistBoltLeft.RightToLeft = Windows.Forms.RightToLeft.No
                .yDistBoltLeft.Text = "فاصله مرکزبولت تالبه بالا"
                .yDist12.RightToLeft = Windows.Forms.RightToLeft.No
                .yDist12.Text = "فاصله ردیف 1 با 2"
                .yDist23.RightToLeft = Windows.Forms.RightToLeft.No
                .yDist23.Text = "فاصله ردیف 2 با 3"
                .yDist34.RightToLeft = Windows.Forms.RightToLeft.No
                .yDist34.Text = "فاصله ردیف 3 با 4"
                .yDist45.RightToLeft = Windows.Forms.RightToLeft.No
                .yDist45.Text = "فاصله ردیف 4 با 5"
                .yDistBoltRight.RightToLeft = Windows.Forms.RightToLeft.No
                .yDistBoltRight.Text = "فاصله مرکزبولت تالبه پايين"
                .yDistDupleBolt.RightToLeft = Windows.Forms.RightToLeft.No
                .yDistDupleBolt.Text = "فاصله ردیف دوبل بالا وپايين"
                .yHoleCheckBox.RightToLeft = Windows.Forms.RightToLeft.No
                .yHoleCheckBox.Text = "ردیف های قائم انتهایی بصورت  دوبل"
                'AnchorBolt
                .dTorLable.RightToLeft = Windows.Forms.RightToLeft.No
                .dTorLable.Text = "قطرميلگردهاي مهاري"
                .lnTorLable.RightToLeft = Windows.Forms.RightToLeft.No
                .lnTorLable.Text = "طول ناحیه دنده شده"
                .AncerType1.RightToLeft = Windows.Forms.RightToLeft.No
                .AncerType1.Text = "میل مهار مستقیم"
                .AncerType2.RightToLeft = Windows.Forms.RightToLeft.No
                .AncerType2.Text = "میل مهار بازاویه خم 180 درجه"
                .AncerType3.RightToLeft = Windows.Forms.RightToLeft.No
                .AncerType3.Text = "میل مهار بازاویه خم 90 درجه"
                'Buttom
                .xAncerBoltHoleButton.Text = "فواصل ردیفهای افقی در میلگردهای مهاری"
                .yAncerBoltHoleButton.Text = "فواصل ردیفهای قائم در میلگردهای مهاری"
                .xAncerBoltButton.Text = "تعیین اندازه وفرم میلگردهای مهاری"
                .yAncerBoltButton.Text = "محل استقرار میل مهارها"
            End If

            ' English set for tab E, with the same three groups in the same order.
            If ProgramLanguage = "English (United States)" Then
                'X-Axsis
                .xNholeLabel.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xNholeLabel.Text = "Number of vertical row"
                .xDistBoltLeft.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xDistBoltLeft.Text = "Distance for Bolts to left edge"
                .xDist12.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xDist12.Text = "Space for row 1 to row 2"
                .xDist23.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xDist23.Text = "Space for row 2 to row 3"
                .xDist34.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xDist34.Text = "Space for row 3 to row 4"
                .xDist45.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xDist45.Text = "Space for row 4 to row 5"
                .xDistBoltRight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xDistBoltRight.Text = "Distance for Bolts to right edge"
                .xDistDupleBolt.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xDistDupleBolt.Text = "Distance for double rows"
                .xHoleCheckBox.RightToLeft = Windows.Forms.RightToLeft.Yes
                .xHoleCheckBox.Text = "End horizontal rows as a double"
                'Y-Axsis
                .yNholeLabel.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yNholeLabel.Text = "Number of horizontal row"
                .yDistBoltLeft.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yDistBoltLeft.Text = "Distance for Bolts to top edge"
                .yDist12.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yDist12.Text = "Space for row 1 to row 2"
                .yDist23.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yDist23.Text = "Space for row 2 to row 3"
                .yDist34.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yDist34.Text = "Space for row 3 to row 4"
                .yDist45.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yDist45.Text = "Space for row 4 to row 5"
                .yDistBoltRight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yDistBoltRight.Text = "Distance for Bolts to bottom edge"
                .yDistDupleBolt.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yDistDupleBolt.Text = "Distance for double rows"
                .yHoleCheckBox.RightToLeft = Windows.Forms.RightToLeft.Yes
                .yHoleCheckBox.Text = "End vertical rows as a double"
                'AnchorBolt
                .dTorLable.RightToLeft = Windows.Forms.RightToLeft.Yes
                .dTorLable.Text = "AnchorBolt diameter"
                .lnTorLable.RightToLeft = Windows.Forms.RightToLeft.Yes
                .lnTorLable.Text = "Distance for gear area"
                .AncerType1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .AncerType1.Text = " Straight AnchorBolt"
                .AncerType2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .AncerType2.Text = "AnchorBolt with angle bend 180 degrees"
                .AncerType3.RightToLeft = Windows.Forms.RightToLeft.Yes
                .AncerType3.Text = "AnchorBolt with angle bend 90 degrees"
                'Buttom
                .xAncerBoltHoleButton.Text = "Distance for horizontal rows"
                .yAncerBoltHoleButton.Text = "Distance for vertical rows"
                .xAncerBoltButton.Text = "Determine the size and form for AnchorBolt"
                .yAncerBoltButton.Text = "AnchorBolt settlement"
            End If
        End With

        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .LPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .LPBrasingWidth.Text = "عرض  ورق اتصال بادبندبه ستون"
                .LPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .LPBrasingHeight.Text = "ارتفاع ورق اتصال بادبندبه ستون"
                .LPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.No
                .LPBrasingThickness.Text = "ضخامت ورق بادبندي"
                .LTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .LTopChamferWidth.Text = "عرض پخي  گوشه چپ بالا"
                .LTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .LTopChamferHeight.Text = "ارتفاع پخي گوشه چپ بالا"
                .LBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .LBotChamferWidth.Text = "عرض  پخي گوشه چپ پايين"
                .LBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .LBotChamferHeight.Text = "ارتفاع پخي گوشه چپ پايين"
                .LBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .LBrasingWidth.Text = "عرض دهانه مهاربندی شده"
                .LBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .LBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
                .Weight53.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight53.Text = "وزن ورق بادبنددرسمت چپ"
            End If

            If ProgramLanguage = "English (United States)" Then
                .LPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LPBrasingWidth.Text = "Width  of Bracing Plate"
                .LPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LPBrasingHeight.Text = "Height of Bracing Plate"
                .LPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LPBrasingThickness.Text = "Thickness of Bracing Plate"
                .LTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LTopChamferWidth.Text = "Top Chamfer  Width"
                .LTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LTopChamferHeight.Text = "Top Chamfer Height"
                .LBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LBotChamferWidth.Text = "Bottom Chamfer  Width"
                .LBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LBotChamferHeight.Text = "Bottom Chamfer Height"
                .LBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LBrasingWidth.Text = "Width  of opening for bracing"
                .LBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .LBrasingHeight.Text = "Height of opening for bracing"
                .Weight53.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight53.Text = "Bracing Plate Weight"
            End If
        End With

        ' Tab G labels for the right bracing plate, with the same label texts as tab F except the
        ' corner sides and the weight caption.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .RPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .RPBrasingWidth.Text = "عرض  ورق اتصال بادبندبه ستون"
                .RPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .RPBrasingHeight.Text = "ارتفاع ورق اتصال بادبندبه ستون"
                .RPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.No
                .RPBrasingThickness.Text = "ضخامت ورق بادبندي"
                .RTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .RTopChamferWidth.Text = "عرض پخي  گوشه راست بالا"
                .RTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .RTopChamferHeight.Text = "ارتفاع پخي گوشه راست بالا"
                .RBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .RBotChamferWidth.Text = "عرض  پخي گوشه راست پايين"
                .RBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .RBotChamferHeight.Text = "ارتفاع پخي گوشه راست پايين"
                .RBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .RBrasingWidth.Text = "عرض دهانه مهاربندی شده"
                .RBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .RBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
                .Weight63.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight63.Text = "وزن ورق بادبنددرسمت راست"
            End If

            If ProgramLanguage = "English (United States)" Then
                .RPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RPBrasingWidth.Text = "Width  of Bracing Plate"
                .RPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RPBrasingHeight.Text = "Height of Bracing Plate"
                .RPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RPBrasingThickness.Text = "Thickness of Bracing Plate"
                .RTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RTopChamferWidth.Text = "Top Chamfer  Width"
                .RTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RTopChamferHeight.Text = "Top Chamfer Height"
                .RBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RBotChamferWidth.Text = "Bottom Chamfer  Width"
                .RBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RBotChamferHeight.Text = "Bottom Chamfer Height"
                .RBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RBrasingWidth.Text = "Width  of opening for bracing"
                .RBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .RBrasingHeight.Text = "Height of opening for bracing"
                .Weight63.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight63.Text = "Bracing Plate Weight"
            End If
        End With

        ' Tab H labels for the top bracing plate, following the tab F layout.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .TPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .TPBrasingWidth.Text = "عرض  ورق اتصال بادبندبه ستون"
                .TPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .TPBrasingHeight.Text = "ارتفاع ورق اتصال بادبندبه ستون"
                .TPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.No
                .TPBrasingThickness.Text = "ضخامت ورق بادبندي"
                .TTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .TTopChamferWidth.Text = "عرض پخي  گوشه چپ بالا"
                .TTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .TTopChamferHeight.Text = "ارتفاع پخي گوشه چپ بالا"
                .TBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .TBotChamferWidth.Text = "عرض  پخي گوشه چپ پايين"
                .TBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .TBotChamferHeight.Text = "ارتفاع پخي گوشه چپ پايين"
                .TBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .TBrasingWidth.Text = "عرض دهانه مهاربندی شده"
                .TBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .TBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
                .Weight73.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight73.Text = "وزن ورق بادبنددرسمت بالا"
            End If

            If ProgramLanguage = "English (United States)" Then
                .TPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TPBrasingWidth.Text = "Width  of Bracing Plate"
                .TPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TPBrasingHeight.Text = "Height of Bracing Plate"
                .TPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TPBrasingThickness.Text = "Thickness of Bracing Plate"
                .TTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TTopChamferWidth.Text = "Top Chamfer  Width"
                .TTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TTopChamferHeight.Text = "Top Chamfer Height"
                .TBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TBotChamferWidth.Text = "Bottom Chamfer  Width"
                .TBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TBotChamferHeight.Text = "Bottom Chamfer Height"
                .TBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TBrasingWidth.Text = "Width  of opening for bracing"
                .TBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .TBrasingHeight.Text = "Height of opening for bracing"
                .Weight73.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight73.Text = "Bracing Plate Weight"
            End If
        End With

        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .BPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .BPBrasingWidth.Text = "عرض  ورق اتصال بادبندبه ستون"
                .BPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .BPBrasingHeight.Text = "ارتفاع ورق اتصال بادبندبه ستون"
                .BPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.No
                .BPBrasingThickness.Text = "ضخامت ورق بادبندي"
                .BTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .BTopChamferWidth.Text = "عرض پخي  گوشه راست بالا"
                .BTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .BTopChamferHeight.Text = "ارتفاع پخي گوشه راست بالا"
                .BBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .BBotChamferWidth.Text = "عرض  پخي گوشه راست پايين"
                .BBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .BBotChamferHeight.Text = "ارتفاع پخي گوشه راست پايين"
                .BBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.No
                .BBrasingWidth.Text = "عرض دهانه مهاربندی شده"
                .BBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.No
                .BBrasingHeight.Text = "ارتفاع دهانه مهاربندی شده"
                .Weight83.RightToLeft = Windows.Forms.RightToLeft.No
                .Weight83.Text = "وزن ورق بادبنددرسمت پایین"
            End If

            If ProgramLanguage = "English (United States)" Then
                .BPBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BPBrasingWidth.Text = "Width  of Bracing Plate"
                .BPBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BPBrasingHeight.Text = "Height of Bracing Plate"
                .BPBrasingThickness.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BPBrasingThickness.Text = "Thickness of Bracing Plate"
                .BTopChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BTopChamferWidth.Text = "Top Chamfer  Width"
                .BTopChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BTopChamferHeight.Text = "Top Chamfer Height"
                .BBotChamferWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BBotChamferWidth.Text = "Bottom Chamfer  Width"
                .BBotChamferHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BBotChamferHeight.Text = "Bottom Chamfer Height"
                .BBrasingWidth.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BBrasingWidth.Text = "Width  of opening for bracing"
                .BBrasingHeight.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BBrasingHeight.Text = "Height of opening for bracing"
                .Weight83.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Weight83.Text = "Bracing Plate Weight"
            End If
        End With

        ' Tab J swaps the columns as well as the text. Under Farsi the captions move to x = 300
        ' and the value fields to x = 10. Under English the captions sit at x = 10 and the fields
        ' at x = 185.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                'Top Project
                Dim nLoc0 As New System.Drawing.Point(300, 13)
                Dim nLoc1 As New System.Drawing.Point(300, 38)
                Dim nLoc2 As New System.Drawing.Point(300, 63)
                Dim nLoc3 As New System.Drawing.Point(300, 88)

                .ProjectTitel.RightToLeft = Windows.Forms.RightToLeft.No
                .ProjectTitel.Text = "عنوان پروژه"
                .ProjectTitel.Location = nLoc0

                .Consultant.RightToLeft = Windows.Forms.RightToLeft.No
                .Consultant.Text = "نام مشاور يا طراح پروژه"
                .Consultant.Location = nLoc1

                .MapTitel.RightToLeft = Windows.Forms.RightToLeft.No
                .MapTitel.Text = "عنوان نقشه"
                .MapTitel.Location = nLoc2

                .MapNumber.RightToLeft = Windows.Forms.RightToLeft.No
                .MapNumber.Text = "شماره نقشه"
                .MapNumber.Location = nLoc3

                'Top Project Info
                Dim nT0 As New System.Drawing.Point(10, 13)
                Dim nT1 As New System.Drawing.Point(10, 38)
                Dim nT2 As New System.Drawing.Point(10, 63)
                Dim nT3 As New System.Drawing.Point(10, 88)
                .Project.Location = nT0
                .Consulting.Location = nT1
                .Titel.Location = nT2
                .nDWG.Location = nT3
            End If

            If ProgramLanguage = "English (United States)" Then
                'Top Project
                Dim nLoc0 As New System.Drawing.Point(10, 13)
                Dim nLoc1 As New System.Drawing.Point(10, 38)
                Dim nLoc2 As New System.Drawing.Point(10, 63)
                Dim nLoc3 As New System.Drawing.Point(10, 88)

                .ProjectTitel.RightToLeft = Windows.Forms.RightToLeft.Yes
                .ProjectTitel.Text = "Project titel"
                .ProjectTitel.Location = nLoc0

                .Consultant.RightToLeft = Windows.Forms.RightToLeft.Yes
                .Consultant.Text = "Name or design consultant"
                .Consultant.Location = nLoc1

                .MapTitel.RightToLeft = Windows.Forms.RightToLeft.Yes
                .MapTitel.Text = "Map titel"
                .MapTitel.Location = nLoc2

                .MapNumber.RightToLeft = Windows.Forms.RightToLeft.Yes
                .MapNumber.Text = "Map number"
                .MapNumber.Location = nLoc3

                'Top Project Info
                Dim nT0 As New System.Drawing.Point(185, 13)
                Dim nT1 As New System.Drawing.Point(185, 38)
                Dim nT2 As New System.Drawing.Point(185, 63)
                Dim nT3 As New System.Drawing.Point(185, 88)

                .Project.Location = nT0
                .Consulting.Location = nT1
                .Titel.Location = nT2
                .nDWG.Location = nT3
            End If
        End With

        ' Tab X labels for the plate area, foundation area, concrete resistance and seismic
        ' effect.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .BaesPlateArea.RightToLeft = Windows.Forms.RightToLeft.No
                .BaesPlateArea.Text = "سطح ورق صفحه ستون"
                .FoundationArea.RightToLeft = Windows.Forms.RightToLeft.No
                .FoundationArea.Text = "سطح شالوده"
                .ResistanceConcrete1.RightToLeft = Windows.Forms.RightToLeft.No
                .ResistanceConcrete1.Text = "مقاومت فشاری بتن"
                .SeismicEffect.RightToLeft = Windows.Forms.RightToLeft.No
                .SeismicEffect.Text = "اثربارهای جانبی درتنش تماسی مجاز "
            End If

            If ProgramLanguage = "English (United States)" Then
                .BaesPlateArea.RightToLeft = Windows.Forms.RightToLeft.Yes
                .BaesPlateArea.Text = "BasePlate Area"
                .FoundationArea.RightToLeft = Windows.Forms.RightToLeft.Yes
                .FoundationArea.Text = "Foundation Area"
                .ResistanceConcrete1.RightToLeft = Windows.Forms.RightToLeft.Yes
                .ResistanceConcrete1.Text = "Concrete Resistance"
                .SeismicEffect.RightToLeft = Windows.Forms.RightToLeft.Yes
                .SeismicEffect.Text = "Seismic Effect to allowable stress"
            End If
        End With

        ' Tab Y labels. The two steel grade check boxes carry their yield-stress figures only as
        ' fixed caption text; this routine reads no value from them.
        With BasePlate
            If ProgramLanguage = "Farsi" Then
                .St37CheckBox.RightToLeft = Windows.Forms.RightToLeft.No
                .St37CheckBox.Text = "با تنش جاری شدن 2400 St37 فولاد"
                .St52CheckBox.RightToLeft = Windows.Forms.RightToLeft.No
                .St52CheckBox.Text = "با تنش جاری شدن 3600 St52 فولاد"
                ' This button gets only text here; the Matrial form's own texts come from
                ' MatrialLanguage.
                .MatrialButton.Text = "مشخصات مصالح بتن و میل مهارها"
                .ResistanceConcrete2.RightToLeft = Windows.Forms.RightToLeft.No
                .ResistanceConcrete2.Text = " مقاومت فشاری بتن درپی"
                .ResistanceSteel.RightToLeft = Windows.Forms.RightToLeft.No
                .ResistanceSteel.Text = "حد مقاومت نهايي فولاد"
            End If

            If ProgramLanguage = "English (United States)" Then
                .St37CheckBox.RightToLeft = Windows.Forms.RightToLeft.Yes
                .St37CheckBox.Text = "Stell St37 by yield stress 2400 "
                .St52CheckBox.RightToLeft = Windows.Forms.RightToLeft.Yes
                .St52CheckBox.Text = "Stell St52 by yield stress 3600 "
                .MatrialButton.Text = "Concrete and AnchorBolt specification"
                .ResistanceConcrete2.RightToLeft = Windows.Forms.RightToLeft.Yes
                .ResistanceConcrete2.Text = "Concrete Resistance"
                .ResistanceSteel.RightToLeft = Windows.Forms.RightToLeft.Yes
                .ResistanceSteel.Text = "Anchor bolt Resistance"
            End If
        End With

        ' Runs whatever the language. The title joins LanguageText(130) with the current
        ' BasePlateName, so the window shows the project name in square brackets after the
        ' language title.
        BasePlate.Text = LanguageText(130) & " - [ " & BasePlateName & " ]"
        ' Only the English toolbar's save button gets this tooltip. No Farsi save button is
        ' changed in this routine.
        BasePlate.SaveToolStripButtonEn.ToolTipText = LanguageText(131)
        ' The main window's status label takes the design form's title, replacing the one
        ' MainTextLanguage set.
        Main.MainStatusLabe.Text = LanguageText(130)
    End Sub

    ''' <summary>
    ''' Localises BeamColumnConnection14 with the same pattern as BasePlateTextLanguage, but it sets
    ''' only the strips, the Main flags and the shared message texts. It does not touch a context
    ''' menu or tooltip components, and it does not dock the English strips.
    ''' </summary>
    Public Sub SteelConnection011TextLanguage()
        With BeamColumnConnection14
            If ProgramLanguage = "Farsi" Then
                .MainToolStripEn.Visible = False
                .MainToolStripFa.Visible = True
                .MainToolStripFa.Dock = DockStyle.Top
                .MenuStripEn.Visible = False
                .MenuStripFa.Visible = True
                .MenuStripFa.Dock = DockStyle.Top
                Main.StatusStrip.RightToLeft = RightToLeft.Yes
                Main.EnglishToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.FarsiToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.MainProgressBar.RightToLeft = Windows.Forms.RightToLeft.Yes
            End If
            ' English branch; it sets visibility only, with no Dock change.
            If ProgramLanguage = "English (United States)" Then
                .MainToolStripEn.Visible = True
                .MainToolStripFa.Visible = False
                .MenuStripEn.Visible = True
                .MenuStripFa.Visible = False
                Main.StatusStrip.RightToLeft = RightToLeft.No
                Main.EnglishToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.FarsiToolStripMenuItem.RightToLeft = Windows.Forms.RightToLeft.No
                Main.MainProgressBar.RightToLeft = Windows.Forms.RightToLeft.No
            End If
        End With

        With BeamColumnConnection14
            If ProgramLanguage = "Farsi" Then
                ' These are the same LanguageText slots the base-plate routine fills, now with
                ' connection texts. Whichever routine ran last decides what slots 130, 131 and
                ' 200–203 contain.
                LanguageText(130) = "طراحی اتصالات برای سازه های فلزی"
                LanguageText(131) = ConnectionName & " ذخیره کردن پروژه"
                LanguageText(200) = "تغييرات داده شده درطراجي اتصالات ذخيره نشده است.آيا تغييرات ذخيره شود ؟"
                LanguageText(201) = "طراح اتصالات"
                LanguageText(202) = "شما مجازبه استفاده از برنامه طراجي اتصالات نیستید آیا مایل هستیداز نسخه ی نمایشی برنامه دیدن نمایید ؟"
                LanguageText(203) = "آیا شما علاقمندیداز نسخه اصلی برنامه طراجي اتصالات استفاده نمائید ؟"
            End If
            If ProgramLanguage = "English (United States)" Then
                LanguageText(130) = "Design of Connections for Steel Structures"
                LanguageText(131) = "Save Project " & ConnectionName
                LanguageText(200) = "Do you want to save the changes to Connection program ?"
                LanguageText(201) = "Connection Designer"
                LanguageText(202) = "You are not using the Connection program. Are you interested in using the Demo program ?"
                LanguageText(203) = "Are you interested in using the main program ?"
            End If
        End With

        ' Same title pattern as the base-plate form, using ConnectionName, so that name must be
        ' set before this routine runs.
        BeamColumnConnection14.Text = LanguageText(130) & " - [ " & ConnectionName & " ]"
        BeamColumnConnection14.SaveToolStripButtonEn.ToolTipText = LanguageText(131)
        ' As in the base-plate routine, the main status label takes this form's title.
        Main.MainStatusLabe.Text = LanguageText(130)
    End Sub

    ''' <summary>
    ''' Loads one IPB row into hIPB, bIPB, sIPB, tIPB and rIPB. Index runs from 0, the largest
    ''' section with hIPB = 900, up to 22, the smallest with hIPB = 100, so a larger index means a
    ''' smaller section. Every test is a separate If, so all 23 run. Any index outside 0–22 leaves
    ''' the five fields as they were. Index is untyped, so a numeric string such as "12" also
    ''' matches by late binding.
    ''' </summary>
    Public Sub IPBData(ByVal Index)
        ' Worked example: IPBData(22) gives hIPB 100, bIPB 100, sIPB 6, tIPB 10 and rIPB 12.
        If Index = 22 Then
            hIPB = 100.0
            bIPB = 100.0
            sIPB = 6.0
            tIPB = 10.0
            rIPB = 12.0
        End If

        If Index = 21 Then
            hIPB = 120.0
            bIPB = 120.0
            sIPB = 6.5
            tIPB = 11.0
            rIPB = 12.0
        End If

        If Index = 20 Then
            hIPB = 140.0
            bIPB = 140.0
            sIPB = 7.0
            tIPB = 12.0
            rIPB = 12.0
        End If

        If Index = 19 Then
            hIPB = 160.0
            bIPB = 160.0
            sIPB = 8.0
            tIPB = 13.0
            rIPB = 15.0
        End If

        If Index = 18 Then
            hIPB = 180.0
            bIPB = 180.0
            sIPB = 8.5
            tIPB = 14.0
            rIPB = 15.0
        End If

        If Index = 17 Then
            hIPB = 200.0
            bIPB = 200.0
            sIPB = 9.0
            tIPB = 15.0
            rIPB = 18.0
        End If

        If Index = 16 Then
            hIPB = 220.0
            bIPB = 220.0
            sIPB = 9.5
            tIPB = 16.0
            rIPB = 18.0
        End If

        If Index = 15 Then
            hIPB = 240.0
            bIPB = 240.0
            sIPB = 10.0
            tIPB = 17.0
            rIPB = 21.0
        End If

        If Index = 14 Then
            hIPB = 260.0
            bIPB = 260.0
            sIPB = 10.0
            tIPB = 17.5
            rIPB = 24.0
        End If

        If Index = 13 Then
            hIPB = 280.0
            bIPB = 280.0
            sIPB = 10.5
            tIPB = 18.0
            rIPB = 24.0
        End If

        If Index = 12 Then
            hIPB = 300.0
            bIPB = 300.0
            sIPB = 11.0
            tIPB = 19.0
            rIPB = 27.0
        End If

        ' From this row down to index 0, bIPB stays at 300 while hIPB keeps growing. From index 22
        ' to index 12, hIPB and bIPB are equal.
        If Index = 11 Then
            hIPB = 320.0
            bIPB = 300.0
            sIPB = 11.5
            tIPB = 20.5
            rIPB = 27.0
        End If

        If Index = 10 Then
            hIPB = 340.0
            bIPB = 300.0
            sIPB = 12.0
            tIPB = 21.5
            rIPB = 27.0
        End If

        If Index = 9 Then
            hIPB = 360.0
            bIPB = 300.0
            sIPB = 12.5
            tIPB = 22.5
            rIPB = 27.0
        End If

        If Index = 8 Then
            hIPB = 400.0
            bIPB = 300.0
            sIPB = 13.5
            tIPB = 24.0
            rIPB = 27.0
        End If

        If Index = 7 Then
            hIPB = 450.0
            bIPB = 300.0
            sIPB = 14.0
            tIPB = 26.0
            rIPB = 27.0
        End If

        If Index = 6 Then
            hIPB = 500.0
            bIPB = 300.0
            sIPB = 14.5
            tIPB = 28.0
            rIPB = 27.0
        End If

        If Index = 5 Then
            hIPB = 550.0
            bIPB = 300.0
            sIPB = 15.0
            tIPB = 29.0
            rIPB = 27.0
        End If

        If Index = 4 Then
            hIPB = 600.0
            bIPB = 300.0
            sIPB = 15.5
            tIPB = 30.0
            rIPB = 27.0
        End If

        If Index = 3 Then
            hIPB = 650.0
            bIPB = 300.0
            sIPB = 16.0
            tIPB = 31.0
            rIPB = 27.0
        End If

        If Index = 2 Then
            hIPB = 700.0
            bIPB = 300.0
            sIPB = 17.0
            tIPB = 32.0
            rIPB = 27.0
        End If

        If Index = 1 Then
            hIPB = 800.0
            bIPB = 300.0
            sIPB = 17.5
            tIPB = 33.0
            rIPB = 30.0
        End If

        ' Index 0 is the largest IPB row: 900 by 300, with sIPB 18.5, tIPB 35 and rIPB 30.
        If Index = 0 Then
            hIPB = 900.0
            bIPB = 300.0
            sIPB = 18.5
            tIPB = 35.0
            rIPB = 30.0
        End If

    End Sub

    ''' <summary>
    ''' Loads one IPE row into hIPE, bIPE, sIPE, tIPE and rIPE, using the same reversed order as
    ''' IPBData. Index 0 gives hIPE = 600 and index 17 gives hIPE = 80. An index outside 0–17 leaves
    ''' the fields unchanged. For example, IPEData(9) gives 240, 120, 6.2, 9.8 and 15.
    ''' </summary>
    Public Sub IPEData(ByVal Index)

        ' Smallest IPE row. From here up to index 11, bIPE is a little over half of hIPE, and at
        ' index 11 it is exactly half (200 and 100).
        If Index = 17 Then
            hIPE = 80.0
            bIPE = 46.0
            sIPE = 3.8
            tIPE = 5.2
            rIPE = 5.0
        End If

        If Index = 16 Then
            hIPE = 100.0
            bIPE = 55.0
            sIPE = 4.1
            tIPE = 5.7
            rIPE = 7.0
        End If

        If Index = 15 Then
            hIPE = 120.0
            bIPE = 64.0
            sIPE = 4.4
            tIPE = 6.3
            rIPE = 7.0
        End If

        If Index = 14 Then
            hIPE = 140.0
            bIPE = 73.0
            sIPE = 4.7
            tIPE = 6.9
            rIPE = 7.0
        End If

        If Index = 13 Then
            hIPE = 160.0
            bIPE = 82.0
            sIPE = 5.0
            tIPE = 7.4
            rIPE = 9.0
        End If

        If Index = 12 Then
            hIPE = 180.0
            bIPE = 91.0
            sIPE = 5.3
            tIPE = 8.0
            rIPE = 9.0
        End If

        If Index = 11 Then
            hIPE = 200.0
            bIPE = 100.0
            sIPE = 5.6
            tIPE = 8.5
            rIPE = 12.0
        End If

        If Index = 10 Then
            hIPE = 220.0
            bIPE = 110.0
            sIPE = 5.9
            tIPE = 9.2
            rIPE = 12.0
        End If

        If Index = 9 Then
            hIPE = 240.0
            bIPE = 120.0
            sIPE = 6.2
            tIPE = 9.8
            rIPE = 15.0
        End If

        If Index = 8 Then
            hIPE = 270.0
            bIPE = 135.0
            sIPE = 6.6
            tIPE = 10.2
            rIPE = 15.0
        End If

        If Index = 7 Then
            hIPE = 300.0
            bIPE = 150.0
            sIPE = 7.1
            tIPE = 10.7
            rIPE = 15.0
        End If

        If Index = 6 Then
            hIPE = 330.0
            bIPE = 160.0
            sIPE = 7.5
            tIPE = 11.5
            rIPE = 18.0
        End If

        If Index = 5 Then
            hIPE = 360.0
            bIPE = 170.0
            sIPE = 8.0
            tIPE = 12.7
            rIPE = 18.0
        End If

        If Index = 4 Then
            hIPE = 400.0
            bIPE = 180.0
            sIPE = 8.6
            tIPE = 13.5
            rIPE = 21.0
        End If

        If Index = 3 Then
            hIPE = 450.0
            bIPE = 190.0
            sIPE = 9.4
            tIPE = 14.6
            rIPE = 21.0
        End If

        If Index = 2 Then
            hIPE = 500.0
            bIPE = 200.0
            sIPE = 10.2
            tIPE = 16.0
            rIPE = 21.0
        End If

        If Index = 1 Then
            hIPE = 550.0
            bIPE = 210.0
            sIPE = 11.1
            tIPE = 17.2
            rIPE = 24.0
        End If

        ' Index 0 is the largest IPE row at 600 by 220.
        If Index = 0 Then
            hIPE = 600.0
            bIPE = 220.0
            sIPE = 12.0
            tIPE = 19.0
            rIPE = 24.0
        End If

    End Sub

    ''' <summary>
    ''' Loads one row for an L section into a1L, s1L, r1L, r2L and e1L. Index 0 gives a1L = 200 and
    ''' index 6 gives a1L = 40; any other index changes nothing. In every row, s1L is one tenth of
    ''' a1L and r2L is twice r1L. For example, LData(3) gives a1L 100, s1L 10, r1L 6, r2L 12 and e1L
    ''' 28.2.
    ''' </summary>
    Public Sub LData(ByVal Index)
        ' The smallest row, a1L = 40, is the only one without an "L" size comment above it.
        If Index = 6 Then
            a1L = 40.0
            s1L = 4.0
            r1L = 3.0
            r2L = 6.0
            e1L = 11.2
        End If
        'L 60
        If Index = 5 Then
            a1L = 60.0
            s1L = 6.0
            r1L = 4.0
            r2L = 8.0
            e1L = 16.9
        End If
        'L 80
        If Index = 4 Then
            a1L = 80.0
            s1L = 8.0
            r1L = 5.0
            r2L = 10.0
            e1L = 22.6
        End If
        'L 100
        If Index = 3 Then
            a1L = 100.0
            s1L = 10.0
            r1L = 6.0
            r2L = 12.0
            e1L = 28.2
        End If
        'L 120
        If Index = 2 Then
            a1L = 120.0
            s1L = 12.0
            r1L = 7.0
            r2L = 14.0
            e1L = 34.0
        End If
        'L150
        If Index = 1 Then
            a1L = 150.0
            s1L = 15.0
            r1L = 8.0
            r2L = 16.0
            e1L = 42.5
        End If
        'L 200
        If Index = 0 Then
            ' Largest row: a1L = 200 with s1L = 20, r1L = 9, r2L = 18 and e1L = 56.8, so e1L is
            ' about 0.28 of a1L, as in the other rows.
            a1L = 200.0
            s1L = 20.0
            r1L = 9.0
            r2L = 18.0
            e1L = 56.8
        End If
    End Sub

End Module

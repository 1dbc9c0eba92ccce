' Prints the connection drawing and calculation pages, and resets the form to a default new
' connection. Each PrintPage handler reads its own page-setup dialog and snaps a frame to whole
' grid steps inside the margins. It then writes a title above the frame and the file location down
' its right side, draws grid lines if that option is checked, and outlines the frame. Only the
' drawing handler goes on to lay out the three views. The class field InCrement is set by each
' handler and read by the view layout, so the layout must run after a handler has set it.
' NewConnection011 configures pens, string formats and captions, then fills the shared BankData
' array through NewData1 followed by NewData2.
Imports Microsoft.Win32
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Imports System.Drawing.Text


Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for each page of PrintDraw and never sets HasMorePages, so the document is a single
    ''' page. PageSettings margins and PaperSize are both in hundredths of an inch, so the frame is
    ''' built in that unit.
    ''' </summary>
    Public Sub PrintDrawPrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs) _
           Handles PrintDraw.PrintPage
        Dim LeftMargin As Single
        Dim RightMargin As Single
        Dim TopMargin As Single
        Dim BottomMargin As Single
        Const CellPoint As Single = 3.9380953
        ' InCrement is a class field, not a local, because PrintSteelConnectionsDrawingAISC reads
        ' it to place the views, so it must be set before that call. Five times 3.9380953 gives
        ' about 19.69 per grid step.
        InCrement = CellPoint * 5
        Dim Scale As Single
        ' Scale is handed on to the view routines as their drawing scale; a DrawingScale of 10
        ' would give about 39.38.
        Scale = CellPoint * DrawingScale

        Dim PageHeight As Single
        Dim PageWidth As Single
        Dim HorizontalGridCount As Single
        Dim VerticalGridCount As Single
        Dim pagesetup As Printing.PageSettings

        pagesetup = Me.DrawingPageSetupDialog.PageSettings

        ' PaperSize does not swap its width and height for orientation, so in landscape the paper
        ' height supplies the horizontal span and the width supplies the vertical span.
        If pagesetup.Landscape = True Then

            PageHeight = pagesetup.PaperSize.Height

            PageWidth = pagesetup.PaperSize.Width

            ' Int floors the step count, so the grid never runs past the right margin, and any
            ' fractional remainder is left as blank space beyond the frame.
            HorizontalGridCount = Int((PageHeight - pagesetup.Margins.Left - pagesetup.Margins.Right) / InCrement)

            VerticalGridCount = Int((PageWidth - pagesetup.Margins.Top - pagesetup.Margins.Bottom) / InCrement)

            LeftMargin = pagesetup.Margins.Left

            ' The right and bottom edges are snapped to whole grid steps inside the margins. For
            ' example, width 850 less two margins of 100 gives 650 / 19.69 = 33.01, so 33 steps,
            ' and the right edge at 100 + 649.8.
            RightMargin = LeftMargin + HorizontalGridCount * InCrement
            TopMargin = pagesetup.Margins.Top

            BottomMargin = TopMargin + VerticalGridCount * InCrement

        End If
        ' This is a second If rather than an Else; because Landscape is Boolean, exactly one of
        ' the two blocks runs, so every frame variable is set before it is used.
        If pagesetup.Landscape = False Then

            PageHeight = pagesetup.PaperSize.Height

            PageWidth = pagesetup.PaperSize.Width

            HorizontalGridCount = Int((PageWidth - pagesetup.Margins.Left - pagesetup.Margins.Right) / InCrement)

            VerticalGridCount = Int((PageHeight - pagesetup.Margins.Top - pagesetup.Margins.Bottom) / InCrement)

            LeftMargin = pagesetup.Margins.Left

            RightMargin = LeftMargin + HorizontalGridCount * InCrement

            TopMargin = pagesetup.Margins.Top

            BottomMargin = TopMargin + VerticalGridCount * InCrement

        End If
        ' Only the local reference is cleared; the dialog keeps its PageSettings for later prints.
        pagesetup = Nothing

        ' The title sits 0.95 grid steps above the frame top, inside the top margin band. The
        ' flags on FormatH and FormatV are assigned in NewConnection011.
        ev.Graphics.DrawString(MainText(1), oFont3, Brush06, LeftMargin, CType(TopMargin - 0.95 * InCrement, Single), FormatH)
        ' The text is anchored at the frame's top-right corner, and FormatV's vertical direction
        ' makes it run down along the right edge.
        ev.Graphics.DrawString("File Location : [ " & BasePlateName & " ]", oFont3, Brush07, RightMargin, TopMargin, FormatV)

        Dim i As Single
        If MenuItemGridLineEn.Checked = True Then

            ' The +1 on each bound lets the last line at RightMargin or BottomMargin still be
            ' drawn when repeated Single additions of InCrement land slightly past it; 33 steps
            ' give 34 lines.
            For i = LeftMargin To RightMargin + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, CType(i, Single), CType(TopMargin, Single), CType(i, Single), CType(BottomMargin, Single))
            Next
            For i = TopMargin To BottomMargin + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, CType(LeftMargin, Single), CType(i, Single), CType(RightMargin, Single), CType(i, Single))
            Next

        End If

        ' The outline is drawn after the grid, so Pen16 covers the outermost grid lines.
        ev.Graphics.DrawRectangle(Pen16, LeftMargin, CType(TopMargin, Single), CType(RightMargin - LeftMargin, Single), CType(BottomMargin - TopMargin, Single))

        ' With AISC checked, the three connection views are laid out using the frame's top-left
        ' corner as their origin.
        If AISCToolStripMenuItemEn.Checked = True Then
            PrintSteelConnectionsDrawingAISC(ev.Graphics, ev.Graphics, LeftMargin, RightMargin, TopMargin, BottomMargin, Pen03, Scale, 10)

        End If

        If IRANToolStripMenuItemEn.Checked = True Then
        End If

    End Sub

    ''' <summary>
    ''' Places the three views in whole grid steps from the frame's top-left corner (FrameLeft, FrameTop).
    ''' Arguments are untyped Objects, so the arithmetic and the calls are late-bound.
    ''' </summary>
    Public Sub PrintSteelConnectionsDrawingAISC(ByVal Grp As Object, ByVal DrawPlatForm As Object, ByVal FrameLeft As Object, ByVal FrameRight As Object, _
               ByVal FrameTop As Object, ByVal FrameBottom As Object, ByVal Pen As Object, ByVal Drawscale As Object, ByVal FontScale As Object)

        Dim View12X As Single
        Dim View12Y As Single
        Dim View13X As Single
        Dim View13Y As Single
        Dim View23X As Single
        Dim View23Y As Single

        ' Every position is the frame corner plus a whole number of grid steps, so the views line
        ' up with the printed grid. Int(Lxx / 100) counts whole hundreds: Lxx = 450 gives 4 + 3 =
        ' 7 steps, about 137.8 right of FrameLeft.
        View23X = FrameLeft + InCrement * (Int(Lxx / 100) + 3)
        View23Y = FrameTop + InCrement * (Int(Lyy / 100) + 3)

        ' View 13 uses the same X as view 23, so the two stack in one column.
        View13X = FrameLeft + InCrement * (Int(Lxx / 100) + 3)
        ' This places view 13 below view 23. Lyy / 50 doubles the step count used for view 23, and
        ' LColumn / 100 + 2 adds more; Lyy = 300 and LColumn = 500 give (6 + 3) + (5 + 2) = 16
        ' steps down.
        View13Y = FrameTop + InCrement * (Int(Lyy / 50) + 3) + InCrement * (Int(LColumn / 100) + 2)

        ' No +3 offset is added here. Lxx = 450 and Lyy = 300 give Int(15) = 15 steps, and view 12
        ' shares view 13's Y, so the two sit on one row.
        View12X = FrameLeft + InCrement * Int((Lxx + Lyy) / 50)
        View12Y = FrameTop + InCrement * (Int(Lyy / 50) + 3) + InCrement * (Int(LColumn / 100) + 2)

        ' Grp is passed for both graphics parameters, and the fourth argument is 1 in all three
        ' calls. Views are drawn in the order 23, 13, 12, so a later view paints over an earlier
        ' one where they overlap.
        SteelConnection_View23(Grp, Grp, Drawscale, 1, View23X, View23Y)

        SteelConnection_View13(Grp, Grp, Drawscale, 1, View13X, View13Y)

        SteelConnection_View12(Grp, Grp, Drawscale, 1, View12X, View12Y)

    End Sub

    ''' <summary>
    ''' Handles PrintCalculation pages with the same frame, title, location text and grid as the
    ''' drawing handler. It reads CalculationPageSetupDialog, so the two documents keep their own
    ''' paper and orientation, and it draws no views.
    ''' </summary>
    Public Sub PrintCalculationPrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs) _
           Handles PrintCalculation.PrintPage
        Dim LeftMargin As Single
        Dim RightMargin As Single
        Dim TopMargin As Single
        Dim BottomMargin As Single
        Const CellPoint As Single = 3.9380953
        ' The shared InCrement is set again here, so this page does not depend on a drawing page
        ' having printed first.
        InCrement = CellPoint * 5
        Dim Scale As Single
        Scale = CellPoint * DrawingScale

        Dim PageHeight As Single
        Dim PageWidth As Single
        Dim HorizontalGridCount As Single
        Dim VerticalGridCount As Single
        Dim pagesetup As Printing.PageSettings

        pagesetup = Me.CalculationPageSetupDialog.PageSettings

        If pagesetup.Landscape = True Then


            PageHeight = pagesetup.PaperSize.Height

            PageWidth = pagesetup.PaperSize.Width

            HorizontalGridCount = Int((PageHeight - pagesetup.Margins.Left - pagesetup.Margins.Right) / InCrement)

            VerticalGridCount = Int((PageWidth - pagesetup.Margins.Top - pagesetup.Margins.Bottom) / InCrement)

            LeftMargin = pagesetup.Margins.Left
            RightMargin = LeftMargin + HorizontalGridCount * InCrement
            TopMargin = pagesetup.Margins.Top

            BottomMargin = TopMargin + VerticalGridCount * InCrement

        End If
        If pagesetup.Landscape = False Then

            PageHeight = pagesetup.PaperSize.Height

            PageWidth = pagesetup.PaperSize.Width

            HorizontalGridCount = Int((PageWidth - pagesetup.Margins.Left - pagesetup.Margins.Right) / InCrement)

            VerticalGridCount = Int((PageHeight - pagesetup.Margins.Top - pagesetup.Margins.Bottom) / InCrement)

            LeftMargin = pagesetup.Margins.Left
            RightMargin = LeftMargin + HorizontalGridCount * InCrement
            TopMargin = pagesetup.Margins.Top
            BottomMargin = TopMargin + VerticalGridCount * InCrement

        End If

        pagesetup = Nothing
        ev.Graphics.DrawString(MainText(1), oFont3, Brush06, LeftMargin, CType(TopMargin - 0.95 * InCrement, Single), FormatH)
        ev.Graphics.DrawString("File Location : [ " & BasePlateName & " ]", oFont3, Brush07, RightMargin, TopMargin, FormatV)


        Dim i As Single
        If MenuItemGridLineEn.Checked = True Then

            For i = LeftMargin To RightMargin + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, CType(i, Single), CType(TopMargin, Single), CType(i, Single), CType(BottomMargin, Single))
            Next
            For i = TopMargin To BottomMargin + 1 Step InCrement
                ev.Graphics.DrawLine(Pen06, CType(LeftMargin, Single), CType(i, Single), CType(RightMargin, Single), CType(i, Single))
            Next

        End If
        ev.Graphics.DrawRectangle(Pen16, LeftMargin, CType(TopMargin, Single), CType(RightMargin - LeftMargin, Single), CType(BottomMargin - TopMargin, Single))
        If AISCToolStripMenuItemEn.Checked = True Then

        End If
        If IRANToolStripMenuItemEn.Checked = True Then
        End If
    End Sub

    ''' <summary>
    ''' Resets the form for a new connection. Pens and string formats are configured here before any
    ''' print uses them, and the text is localized before the data defaults load. Cut and the two
    ''' pen widths are set last, so those values hold whatever the data routines did.
    ''' </summary>
    Public Sub NewConnection011()

        mkhControl1 = 1

        ProgramIndex = 3

        DoshDotPen04.DashStyle = DashStyle.DashDot
        DoshPen08.DashStyle = DashStyle.Dash
        DoshPen03.DashStyle = DashStyle.Dash
        DoshPen18.DashStyle = DashStyle.Dash

        ' Each assignment replaces all flags on its format rather than adding one, so any earlier
        ' flags are dropped.
        FormatH.FormatFlags = StringFormatFlags.DisplayFormatControl
        FormatV.FormatFlags = StringFormatFlags.DirectionVertical
        FormatF.FormatFlags = StringFormatFlags.DirectionRightToLeft

        Main.Icon = Me.Icon
        Main.MainStatusLabe.Text = LanguageText(130)

        ' ConnectionName and FileName are reset together, so the caption reads Unknown and
        ' FileName is emptied.
        ConnectionName = "Unknown"

        Me.Text = LanguageText(130) & " - [ " & ConnectionName & " ]"

        FileName = ""

        SteelConnection011TextLanguage()


        ' NewData2 runs after NewData1, so any BankData slot that both routines write ends with
        ' NewData2's value.
        NewData1()
        NewData2()

        Cut = 10
        DoshDotPen04.Width = 1
        DoshPen03.Width = 1

    End Sub

    ''' <summary>
    ''' Loads defaults into the shared BankData array, which holds both numbers and strings and
    ''' needs an upper bound of at least 991 for the writes below. The design code, scale text and
    ''' view visibility are set first.
    ''' </summary>
    Public Sub NewData1()

        Dim I As Integer

        ' The leading space is kept as part of the stored value.
        DesignCode = " AISC"
        DwgScale = "1/10"

        Draw12.Visible = True
        Draw13.Visible = True
        Draw23.Visible = True

        ' Clears slots 0 through Ndata inclusive, so each slot not written below starts at 0,
        ' while slots above Ndata keep their earlier values. Slots such as 386, 414 to 422 and 586
        ' rely on this clear.
        For I = 0 To Ndata
            BankData(I) = 0

        Next

        BankData(10) = 1
        BankData(11) = 0
        BankData(12) = 0
        BankData(13) = 0
        BankData(14) = 12
        BankData(15) = 6
        BankData(16) = 180
        BankData(17) = 1

        'Beam (90)
        BankData(20) = 2
        BankData(21) = 1
        BankData(22) = 5


        'Column
        BankData(25) = 2
        BankData(26) = 1
        BankData(27) = 5

        'Web
        BankData(30) = 2
        BankData(31) = 1
        BankData(32) = 5

        'Flange
        BankData(35) = 2
        BankData(36) = 1
        BankData(37) = 5

        'Web Plate
        BankData(50) = 0
        BankData(51) = 0
        BankData(52) = 0

        'PlatePoint1
        BankData(56) = 1
        BankData(57) = 14
        BankData(58) = 7
        BankData(59) = 150

        'PlatePoint2
        BankData(66) = 1
        BankData(67) = 17
        BankData(68) = 7
        BankData(69) = 150

        'PlatePoint3
        BankData(76) = 1
        BankData(77) = 16
        BankData(78) = 6
        BankData(79) = 150

        'PlatePoint4
        BankData(86) = 1
        BankData(87) = 15
        BankData(88) = 7
        BankData(89) = 150

        'Centeral Line
        BankData(90) = 1
        BankData(91) = 0
        BankData(92) = 0

        'Bolt Sive
        BankData(97) = 1

        BankData(109) = 1
        BankData(110) = 0
        BankData(111) = 0
        BankData(112) = 0
        BankData(113) = 0
        BankData(114) = 0

        BankData(117) = 260
        BankData(118) = 12

        BankData(119) = 200
        BankData(120) = 12

        BankData(121) = 250
        BankData(122) = 30

        BankData(123) = 320
        BankData(124) = 18


        BankData(125) = 16

        ' The group at 130 to 148 repeats at 150, 170 and 190 with the same values. Each group is
        ' followed by a four-slot block at 210, 220, 230 or 240 respectively.
        BankData(130) = 130
        BankData(131) = 12
        BankData(132) = 20
        BankData(133) = 20

        BankData(134) = 120
        BankData(135) = 12
        BankData(136) = 20
        BankData(137) = 20

        BankData(138) = 12
        BankData(139) = 12

        BankData(140) = 130
        BankData(141) = 20
        BankData(142) = 20
        BankData(143) = 120
        BankData(144) = 20
        BankData(145) = 20

        BankData(146) = 12
        BankData(147) = 120
        BankData(148) = 120


        BankData(210) = 20
        BankData(211) = 20
        BankData(212) = 20
        BankData(213) = 20

        BankData(150) = 130
        BankData(151) = 12
        BankData(152) = 20
        BankData(153) = 20

        BankData(154) = 120
        BankData(155) = 12
        BankData(156) = 20
        BankData(157) = 20

        BankData(158) = 12
        BankData(159) = 12


        BankData(160) = 130
        BankData(161) = 20
        BankData(162) = 20
        BankData(163) = 120
        BankData(164) = 20
        BankData(165) = 20

        BankData(166) = 12
        BankData(167) = 120
        BankData(168) = 120


        BankData(220) = 20
        BankData(221) = 20
        BankData(222) = 20
        BankData(223) = 20

        BankData(170) = 130
        BankData(171) = 12
        BankData(172) = 20
        BankData(173) = 20

        BankData(174) = 120
        BankData(175) = 12
        BankData(176) = 20
        BankData(177) = 20

        BankData(178) = 12
        BankData(179) = 12


        BankData(180) = 130
        BankData(181) = 20
        BankData(182) = 20
        BankData(183) = 120
        BankData(184) = 20
        BankData(185) = 20

        BankData(186) = 12
        BankData(187) = 120
        BankData(188) = 120

        BankData(230) = 20
        BankData(231) = 20
        BankData(232) = 20
        BankData(233) = 20


        BankData(190) = 130
        BankData(191) = 12
        BankData(192) = 20
        BankData(193) = 20

        BankData(194) = 120
        BankData(195) = 12
        BankData(196) = 20
        BankData(197) = 20

        BankData(198) = 12
        BankData(199) = 12

        BankData(200) = 130
        BankData(201) = 20
        BankData(202) = 20
        BankData(203) = 120
        BankData(204) = 20
        BankData(205) = 20

        BankData(206) = 12
        BankData(207) = 120
        BankData(208) = 120


        BankData(240) = 20
        BankData(241) = 20
        BankData(242) = 20
        BankData(243) = 20

        'Cover
        BankData(309) = 0
        ' The block from 309 to 399 has a layout that repeats at 509, 609 and 709. Most values
        ' match, but 319 and 323 are 180 and 360 here, against 200 and 220 at 519 and 523. The
        ' single flag set to 1 among the first five slots also differs from block to block.
        BankData(310) = 0
        BankData(311) = 0
        BankData(312) = 0
        BankData(313) = 1

        BankData(317) = 180
        BankData(318) = 10

        BankData(319) = 180
        BankData(320) = 8

        BankData(321) = 180
        BankData(322) = 20

        BankData(323) = 360
        BankData(324) = 12

        BankData(325) = 10
        BankData(326) = 10
        BankData(327) = 0

        BankData(350) = 165
        BankData(351) = 140
        BankData(352) = 100
        BankData(353) = 35
        BankData(354) = 90
        BankData(355) = 20

        BankData(360) = 120
        BankData(361) = 120
        BankData(362) = 60
        BankData(363) = 60
        BankData(364) = 12
        BankData(365) = 3

        BankData(370) = 60
        BankData(371) = 180
        BankData(372) = 12

        BankData(380) = 230
        BankData(381) = 200
        BankData(382) = 80
        BankData(383) = 40
        BankData(384) = 90
        BankData(385) = 15
        BankData(387) = 160
        BankData(388) = 140
        BankData(389) = 160

        BankData(390) = 1
        BankData(391) = 1
        BankData(392) = 1
        BankData(393) = 1
        BankData(394) = 1
        BankData(395) = 1
        BankData(396) = 1
        BankData(397) = 1
        BankData(398) = 1

        ' Here 390 to 398 are 1 and 399 is 0. The 500 block sets all of 590 to 599 to 1, while the
        ' 600 and 700 blocks end with 0 again.
        BankData(399) = 0

        BankData(402) = 1
        ' The fractional values at 403 to 413 and 423 are written only in the 400 range; 414 to
        ' 422 keep the 0 from the clearing loop.
        BankData(403) = 0.6
        BankData(404) = 0.65
        BankData(405) = 0.44
        BankData(406) = 0.6
        BankData(407) = 0.6
        BankData(408) = 0.6
        BankData(409) = 0.65
        BankData(410) = 0.65
        BankData(411) = 0.65
        BankData(412) = 0.4
        BankData(413) = 0.4
        BankData(423) = 0.4

        'Cover
        BankData(509) = 0
        BankData(510) = 1
        BankData(511) = 0
        BankData(512) = 0
        BankData(513) = 0

        BankData(517) = 180
        BankData(518) = 10

        BankData(519) = 200
        BankData(520) = 8

        BankData(521) = 180
        BankData(522) = 20

        BankData(523) = 220
        BankData(524) = 12

        BankData(525) = 10
        BankData(526) = 10
        BankData(527) = 0

        BankData(550) = 165
        BankData(551) = 140
        BankData(552) = 100
        BankData(553) = 35
        BankData(554) = 90
        BankData(555) = 20

        BankData(560) = 120
        BankData(561) = 120
        BankData(562) = 60
        BankData(563) = 60
        BankData(564) = 12
        BankData(565) = 3

        BankData(570) = 60
        BankData(571) = 180
        BankData(572) = 12

        BankData(580) = 230
        BankData(581) = 200
        BankData(582) = 80
        BankData(583) = 40
        BankData(584) = 90
        BankData(585) = 15
        BankData(587) = 160
        BankData(588) = 140
        BankData(589) = 160

        BankData(590) = 1
        BankData(591) = 1
        BankData(592) = 1
        BankData(593) = 1
        BankData(594) = 1
        BankData(595) = 1
        BankData(596) = 1
        BankData(597) = 1
        BankData(598) = 1
        BankData(599) = 1

        'Beam Flange
        BankData(609) = 0
        BankData(610) = 1
        BankData(611) = 0
        BankData(612) = 0
        BankData(613) = 0

        BankData(617) = 180
        BankData(618) = 10

        BankData(619) = 200
        BankData(620) = 8

        BankData(621) = 180
        BankData(622) = 20

        BankData(623) = 220
        BankData(624) = 12

        BankData(625) = 10
        BankData(626) = 10
        BankData(627) = 0

        BankData(650) = 165
        BankData(651) = 140
        BankData(652) = 100
        BankData(653) = 35
        BankData(654) = 90
        BankData(655) = 20

        BankData(660) = 120
        BankData(661) = 120
        BankData(662) = 60
        BankData(663) = 60
        BankData(664) = 12
        BankData(665) = 3

        BankData(670) = 60
        BankData(671) = 180
        BankData(672) = 12

        BankData(680) = 230
        BankData(681) = 200
        BankData(682) = 80
        BankData(683) = 40
        BankData(684) = 90
        BankData(685) = 15
        BankData(687) = 160
        BankData(688) = 140
        BankData(689) = 160

        BankData(690) = 1
        BankData(691) = 1
        BankData(692) = 1
        BankData(693) = 1
        BankData(694) = 1
        BankData(695) = 1
        BankData(696) = 1
        BankData(697) = 1
        BankData(698) = 1
        BankData(699) = 0

        BankData(709) = 0
        BankData(710) = 0
        BankData(711) = 0
        BankData(712) = 0
        BankData(713) = 1

        'Seating Angle
        BankData(717) = 180
        BankData(718) = 10
        BankData(719) = 140
        BankData(720) = 8
        BankData(721) = 180
        BankData(722) = 20
        BankData(723) = 220
        BankData(724) = 12

        BankData(725) = 10
        BankData(726) = 10
        BankData(727) = 0

        BankData(750) = 165
        BankData(751) = 140
        BankData(752) = 100
        BankData(753) = 35
        BankData(754) = 90
        BankData(755) = 20

        BankData(760) = 120
        BankData(761) = 120
        BankData(762) = 60
        BankData(763) = 60
        BankData(764) = 12
        BankData(765) = 3

        BankData(770) = 60
        BankData(771) = 180
        BankData(772) = 12

        BankData(780) = 230
        BankData(781) = 200
        BankData(782) = 80
        BankData(783) = 40
        BankData(784) = 90
        BankData(785) = 15
        BankData(787) = 160
        BankData(788) = 140
        BankData(789) = 160

        BankData(790) = 1
        BankData(791) = 1
        BankData(792) = 1
        BankData(793) = 1
        BankData(794) = 1
        BankData(795) = 1
        BankData(796) = 1
        BankData(797) = 1
        BankData(798) = 1
        BankData(799) = 0

        ' Slots 801 to 804 hold text rather than numbers, so code reading BankData cannot assume
        ' every slot is numeric.
        BankData(801) = "Hartwell's Building"
        BankData(802) = "Steel Co."
        BankData(803) = "Connection Number1"
        BankData(804) = "Dwg-42-222"

        'Bolt in Column
        BankData(810) = 1
        BankData(811) = 0
        BankData(812) = 0
        BankData(813) = 0
        BankData(814) = 0
        BankData(815) = 0
        BankData(816) = 0
        BankData(817) = 0
        BankData(818) = 0
        BankData(819) = 0

        BankData(820) = 1
        BankData(821) = 0
        BankData(822) = 0
        BankData(823) = 0
        BankData(824) = 0
        BankData(825) = 0
        BankData(826) = 0
        BankData(827) = 0
        BankData(828) = 0

        'Bolt in Web
        BankData(830) = 1
        BankData(831) = 0
        BankData(832) = 0
        BankData(833) = 0
        BankData(834) = 0
        BankData(835) = 0
        BankData(836) = 0
        BankData(837) = 0
        BankData(838) = 0

        BankData(840) = 1
        BankData(841) = 0
        BankData(842) = 0
        BankData(843) = 0
        BankData(844) = 0
        BankData(845) = 0
        BankData(846) = 0
        BankData(847) = 0
        BankData(848) = 0
        ' Slots 901 to 911 are all 0 except 908, which is 1.
        BankData(901) = 0
        BankData(902) = 0
        BankData(903) = 0
        BankData(904) = 0
        BankData(905) = 0
        BankData(906) = 0
        BankData(907) = 0
        BankData(908) = 1
        BankData(909) = 0
        BankData(910) = 0
        BankData(911) = 0

        'MainFrame
        BankData(920) = 20
        ' Two parallel eight-slot sets start at 920 and 930; they differ at offsets 1, 4, 6 and 7.
        BankData(921) = 60
        BankData(922) = 20
        BankData(923) = 60
        BankData(924) = 3
        BankData(925) = 1
        ' CType to String only makes the type explicit; the slot stores the text unchanged.
        BankData(926) = CType("A3", String)
        BankData(927) = 8

        BankData(930) = 20
        BankData(931) = 20
        BankData(932) = 20
        BankData(933) = 60
        BankData(934) = 4
        BankData(935) = 1
        BankData(936) = CType("A4", String)
        BankData(937) = 9

        ' Slots 990 and 991 are the last defaults written, and 991 is the highest index this
        ' routine uses.
        BankData(990) = 14
        BankData(991) = 25

    End Sub

End Class

''' <summary>
''' Routes the main window's menu items, toolbar buttons and context-menu entries, in English and
''' Farsi variants, to a few shared routines that open design windows inside Main. Base plate and
''' steel connection entries go through DesignBasePlate14 or DesignSteelConnection14. Each of these
''' updates the progress bar, hides both main tool strips, parents the design form to Main and shows
''' it. "Open" entries then call ToolbarOpen on the same form, after it has been shown. Joist
''' entries ask for confirmation before showing their form, the calculator buttons start calc.exe,
''' and the exit entries stop the program with End.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ProgramIndex is set before MainTextLanguage is called, so any read of it during that
        ' call sees zero.
        ProgramIndex = 0
        MainTextLanguage()
    End Sub

#Region "Design Sub"

    ''' <summary>
    ''' Shared body of every base plate "new" and "open" handler. ProgressBar(Ndata, 1) runs first.
    ''' Then both tool strips are hidden, not only the one for the current language. Assigning Main
    ''' as MdiParent before Show makes the form open as a child window inside Main.
    ''' </summary>
    Sub DesignBasePlate14()
        ProgressBar(Ndata, 1)
        MainToolStripEn.Visible = False
        MainToolStripFa.Visible = False
        BasePlate.MdiParent = Main
        BasePlate.Show()
    End Sub
    ''' <summary>
    ''' Same sequence as DesignBasePlate14, applied to BeamColumnConnection14. The steel connection
    ''' "open" handlers depend on this call having shown the form before they call ToolbarOpen.
    ''' </summary>
    Sub DesignSteelConnection14()
        ProgressBar(Ndata, 1)
        MainToolStripEn.Visible = False
        MainToolStripFa.Visible = False
        BeamColumnConnection14.MdiParent = Main
        BeamColumnConnection14.Show()
    End Sub
    ''' <summary>
    ''' Unlike the base plate and connection routines, this one neither calls ProgressBar nor hides
    ''' the tool strips; it only asks a Yes/No question first.
    ''' </summary>
    Sub JoistBeam1()
        ' MessageBox.Show returns a DialogResult, which is stored in a MsgBoxResult variable. The
        ' Yes test below still works because both enumerations give Yes the same value, 6.
        Dim r As MsgBoxResult
        ' Only the exact text "Farsi" selects the right-to-left Farsi prompt. Any other language
        ' value, including an empty one, falls through to the English prompt.
        If ProgramLanguage = "Farsi" Then
            r = MessageBox.Show("این قسمت در حال طراحی وساخت میباشد. مایلیداز این قسمت بازدید نمایید؟ ", "طراح تیرچه", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
        Else
            r = MessageBox.Show("This section is under construction. Are you can visit this part ?", "Joist Designer", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
        ' Any answer other than Yes, including closing the dialog, leaves the Joist form unshown.
        If r = MsgBoxResult.Yes Then
            Joist.MdiParent = Main
            Joist.Show()
        End If
    End Sub
#End Region
#Region "Base Plate Menu"


    ''' <summary>
    ''' The English and Farsi toolbar buttons both end up in the same routine, so changing
    ''' DesignSteelConnection14 changes both.
    ''' </summary>
    Private Sub SteelConnection11ToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewSteelConnectionToolStripButtonEn.Click
        DesignSteelConnection14()
    End Sub

    Private Sub SteelConnectionToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteelConnectionToolStripButtonFa.Click
        DesignSteelConnection14()
    End Sub

    ''' <summary>
    ''' AboutBox is shown modeless, so the main window stays usable while it is open.
    ''' </summary>
    Private Sub AboutToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItemEn.Click
        AboutBox.Show()
    End Sub

    Private Sub AboutToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItemFa.Click
        AboutBox.Show()
    End Sub

    Private Sub DesignOfColumnBasePlateToolStripMenuItemEn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New1BasePlateToolStripMenuItemEn.Click
        DesignBasePlate14()
    End Sub

    ''' <summary>
    ''' Order matters: DesignBasePlate14 parents and shows BasePlate first, and only then does
    ''' ToolbarOpen run on that visible form.
    ''' </summary>
    Private Sub Open1BasePlateToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open1BasePlateToolStripMenuItemEn.Click
        DesignBasePlate14()
        BasePlate.ToolbarOpen()
    End Sub

    ''' <summary>
    ''' The "new" menu entries, toolbar buttons and context-menu entries below all reduce to the
    ''' same DesignBasePlate14 call, whichever language's menu raised them.
    ''' </summary>
    Private Sub NewBasePlateToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New2BasePlateToolStripMenuItemEn.Click
        DesignBasePlate14()
    End Sub

    Private Sub DesignOfColumnBasePlateToolStripMenuItemFa0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfColumnBasePlateToolStripMenuItemFa0.Click
        DesignBasePlate14()
    End Sub

    Private Sub DesignOfColumnBasePlateToolStripMenuItemFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfColumnBasePlateToolStripMenuItemFa1.Click
        DesignBasePlate14()
        BasePlate.ToolbarOpen()
    End Sub
    Private Sub DesignOfColumnBasePlateToolStripMenuItemFa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfColumnBasePlateToolStripMenuItemFa2.Click
        DesignBasePlate14()
    End Sub

    Private Sub BasePlateToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBasePlateToolStripButtonEn.Click
        DesignBasePlate14()
    End Sub

    Private Sub BasePlateToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BasePlateToolStripButtonFa.Click
        DesignBasePlate14()
    End Sub

    Private Sub BasePlateContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBasePlateContextMenuStripEn.Click
        DesignBasePlate14()
    End Sub
    Private Sub BasePlateContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BasePlateContextMenuStripFa.Click
        DesignBasePlate14()
    End Sub

#End Region
#Region "Beam Connections Menu"

    Private Sub DesignOfConnectionsForSteelStructuresToolStripMenuItemEn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New1SteelConnectionsToolStripMenuItemEn.Click
        DesignSteelConnection14()
    End Sub
    ''' <summary>
    ''' As with the base plate open path, the connection form is shown before its ToolbarOpen is
    ''' called.
    ''' </summary>
    Private Sub Open1SteelConnectionsToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open1SteelConnectionsToolStripMenuItemEn.Click
        DesignSteelConnection14()
        BeamColumnConnection14.ToolbarOpen()
    End Sub
    Private Sub DesignOfConnectionsForSteelStructuresToolStripMenuItemEn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New2SteelStructuresToolStripMenuItemEn.Click
        DesignSteelConnection14()
    End Sub

    Private Sub DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConnectionsForSteelStructuresToolStripMenuItemFa0.Click
        DesignSteelConnection14()
    End Sub

    Private Sub DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConnectionsForSteelStructuresToolStripMenuItemFa1.Click
        DesignSteelConnection14()
        BeamColumnConnection14.ToolbarOpen()
    End Sub

    Private Sub DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConnectionsForSteelStructuresToolStripMenuItemFa2.Click
        DesignSteelConnection14()
    End Sub

    Private Sub ConnectionsContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewSteelConnectionsContextMenuStripEn.Click
        DesignSteelConnection14()
    End Sub

    Private Sub ConnectionsContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectionsContextMenuStripFa.Click
        DesignSteelConnection14()
    End Sub

#End Region
    ''' <summary>
    ''' Each joist entry, English or Farsi, menu, toolbar or context menu, runs JoistBeam1. The
    ''' language of the prompt comes from ProgramLanguage, not from which control was clicked.
    ''' </summary>
    Private Sub DesignOfConcreteJoistToolStripMenuItemEn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConcreteJoistToolStripMenuItemEn0.Click
        JoistBeam1()
    End Sub

    Private Sub DesignOfConcreteJoistToolStripMenuItemEn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConcreteJoistToolStripMenuItemEn1.Click
        JoistBeam1()
    End Sub

    Private Sub DesignOfConcreteJoistToolStripMenuItemEn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConcreteJoistToolStripMenuItemEn2.Click
        JoistBeam1()
    End Sub

    Private Sub DesignOfConcreteJoistToolStripMenuItemFa0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConcreteJoistToolStripMenuItemFa0.Click
        JoistBeam1()
    End Sub

    Private Sub DesignOfConcreteJoistToolStripMenuItemFa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConcreteJoistToolStripMenuItemFa1.Click
        JoistBeam1()
    End Sub

    Private Sub DesignOfConcreteJoistToolStripMenuItemFa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignOfConcreteJoistToolStripMenuItemFa2.Click
        JoistBeam1()
    End Sub

    Private Sub JoistToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JoistToolStripButtonFa.Click
        JoistBeam1()
    End Sub

    Private Sub JoistContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JoistContextMenuStripEn.Click
        JoistBeam1()
    End Sub

    Private Sub JoistContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JoistContextMenuStripFa.Click
        JoistBeam1()
    End Sub

    ''' <summary>
    ''' Shell starts the calculator with a normal, focused window and returns without waiting. The
    ''' returned process ID is not kept.
    ''' </summary>
    Private Sub CalcToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcToolStripButtonEn.Click
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub CalcToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcToolStripButtonFa.Click
        Shell("calc.exe", AppWinStyle.NormalFocus)
    End Sub

#Region "Exit File"
    ''' <summary>
    ''' End stops the process at once, so forms are not sent their closing events and nothing is
    ''' disposed. Any unsaved work in open child forms is lost without a prompt.
    ''' </summary>
    Private Sub ExitToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItemEn.Click
        End
    End Sub

    Private Sub ExitToolStripMenuItemFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItemFa.Click
        End
    End Sub

    Private Sub ExitContextMenuStripEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitContextMenuStripEn.Click
        End
    End Sub

    Private Sub ExitContextMenuStripFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitContextMenuStripFa.Click
        End
    End Sub

#End Region

    ''' <summary>
    ''' This second set of "open" entries repeats the earlier open handlers: show the base plate
    ''' form, then call its ToolbarOpen.
    ''' </summary>
    Private Sub Open2BasePlateToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open2BasePlateToolStripMenuItemEn.Click
        DesignBasePlate14()
        BasePlate.ToolbarOpen()
    End Sub

    Private Sub Open2BasePlateToolStripMenuItemfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open2BasePlateToolStripMenuItemFa.Click
        DesignBasePlate14()
        BasePlate.ToolbarOpen()
    End Sub

    ''' <summary>
    ''' Steel connection counterpart of the second set of "open" entries, following the same
    ''' show-then-ToolbarOpen order.
    ''' </summary>
    Private Sub Open2SteelConnectionsToolStripMenuItemEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open2SteelConnectionsToolStripMenuItemEn.Click
        DesignSteelConnection14()
        BeamColumnConnection14.ToolbarOpen()
    End Sub

    Private Sub Open2SteelConnectionsToolStripMenuItemfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open2SteelConnectionsToolStripMenuItemFa.Click
        DesignSteelConnection14()
        BeamColumnConnection14.ToolbarOpen()
    End Sub
End Class

Imports SteelConnections2012.My

''' <summary>
''' The screens as MainForm's own commands open them, with Main shown first as the start shows it, and the
''' answers to the modal dialogs that their commands show.
''' </summary>
Module Screens

    ''' <summary>MainForm's New base plate.</summary>
    Function NewBasePlate() As BasePlate
        MyProject.Forms.Main.Show()
        MyProject.Forms.MainForm.New1BasePlateToolStripMenuItemEn.PerformClick()
        Return MyProject.Forms.BasePlate
    End Function

    ''' <summary>MainForm's New connection, on a fresh screen.</summary>
    Function NewConnection() As BeamColumnConnection14
        MyProject.Forms.Main.Show()
        MyProject.Forms.BeamColumnConnection14 = Nothing
        MyProject.Forms.MainForm.New1SteelConnectionsToolStripMenuItemEn.PerformClick()
        Return MyProject.Forms.BeamColumnConnection14
    End Function

    ''' <summary>A joist command of MainForm, its under-construction prompt answered Yes.</summary>
    Function OpenJoist(Optional ByVal Command As ToolStripItem = Nothing) As Joist
        MyProject.Forms.Main.Show()
        Using AnswerNextDialog(DialogResult.Yes)
            If Command Is Nothing Then Command = MyProject.Forms.MainForm.DesignOfConcreteJoistToolStripMenuItemEn0
            Command.PerformClick()
        End Using
        Return MyProject.Forms.Joist
    End Function

    ''' <summary>
    ''' Closes a base plate or connection screen as saved (the save prompt is not for a test to answer); its
    ''' Closing gives Main and MainForm back their texts and strips.
    ''' </summary>
    Sub CloseScreen(ByVal f As Form)
        For i As Integer = 1 To Ndata
            Control(i) = BankData(i)
        Next
        f.Close()
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog (Mono's file, print and preview dialogs and message boxes are modal forms)
    ''' as a user would: OK presses its accept button, after typing FileName into a file dialog's name box;
    ''' another answer closes it with that result. Dispose the timer once the call that shows the dialog is back.
    ''' </summary>
    Function AnswerNextDialog(ByVal answer As DialogResult, Optional ByVal FileName As String = Nothing) As Timer
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If d.Modal Then
                                       t.Stop()
                                       If FileName IsNot Nothing Then d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                                       If answer = DialogResult.OK Then CType(d.AcceptButton, Button).PerformClick() Else d.DialogResult = answer
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function
End Module

' Shows one connection-data tab page per checked beam checkbox in two tab controls, and reruns the
' ChangedXX routines when either tab control is clicked or the connection picture repaints. The
' same TabPage fields are detached and reinserted rather than recreated. NewTabPage1 strips the
' beam pages from both controls but restores only the first, so NewTabPage2 must run afterward to
' refill the second.
Partial Public Class BeamColumnConnection14
    Inherits System.Windows.Forms.Form


    Public Sub NewTabPage1()

        InsertConnectionData1.TabPages.Remove(TabPageB1)
        InsertConnectionData1.TabPages.Remove(TabPageC1)
        InsertConnectionData1.TabPages.Remove(TabPageD1)
        InsertConnectionData1.TabPages.Remove(TabPageE1)
        InsertConnectionData1.TabPages.Remove(TabPageF1)
        InsertConnectionData1.TabPages.Remove(TabPageG1)
        InsertConnectionData1.TabPages.Remove(TabPageH1)

        InsertConnectionData2.TabPages.Remove(TabPageA2)
        InsertConnectionData2.TabPages.Remove(TabPageB2)
        InsertConnectionData2.TabPages.Remove(TabPageC2)
        InsertConnectionData2.TabPages.Remove(TabPageD2)

        Dim beamCount As Integer
        Dim tabIndex As Integer = 0

        ' tabIndex is incremented before each insert, so pages land from index 1 onward, after the
        ' page left at index 0, in left, right, top, bottom order. Example: only Right and Bottom
        ' checked puts C1 at 1 and E1 at 2, then F1, G1 and H1 at 3 to 5.
        If LeftBeam2CheckBox.Checked Then
            tabIndex += 1
            beamCount += 1
            InsertConnectionData1.TabPages.Insert(tabIndex, TabPageB1)
        End If

        If RightBeam1CheckBox.Checked Then
            tabIndex += 1
            beamCount += 1
            InsertConnectionData1.TabPages.Insert(tabIndex, TabPageC1)
        End If

        If TopBeam3CheckBox.Checked Then
            tabIndex += 1
            beamCount += 1
            InsertConnectionData1.TabPages.Insert(tabIndex, TabPageD1)
        End If

        If BottomBeam4CheckBox.Checked Then
            tabIndex += 1
            beamCount += 1
            InsertConnectionData1.TabPages.Insert(tabIndex, TabPageE1)
        End If

        tabIndex += 1
        InsertConnectionData1.TabPages.Insert(tabIndex, TabPageF1)
        tabIndex += 1
        InsertConnectionData1.TabPages.Insert(tabIndex, TabPageG1)
        tabIndex += 1
        InsertConnectionData1.TabPages.Insert(tabIndex, TabPageH1)

        ' With no beam checked, F1 and G1 are taken out again, so H1 follows the first page
        ' directly.
        If beamCount = 0 Then
            InsertConnectionData1.TabPages.Remove(TabPageF1)
            InsertConnectionData1.TabPages.Remove(TabPageG1)
        End If
    End Sub

    Public Sub NewTabPage2()

        InsertConnectionData2.TabPages.Remove(TabPageA2)
        InsertConnectionData2.TabPages.Remove(TabPageB2)
        InsertConnectionData2.TabPages.Remove(TabPageC2)
        InsertConnectionData2.TabPages.Remove(TabPageD2)

        Dim insertIndex As Integer = 0

        ' Each page is inserted at index 0, so walking bottom, top, right, left leaves them in
        ' left, right, top, bottom order. Example: Left and Top checked inserts C2, then A2 in
        ' front of it, giving A2, C2.
        If BottomBeam4CheckBox.Checked Then
            InsertConnectionData2.TabPages.Insert(insertIndex, TabPageD2)
        End If

        If TopBeam3CheckBox.Checked Then
            InsertConnectionData2.TabPages.Insert(insertIndex, TabPageC2)
        End If

        If RightBeam1CheckBox.Checked Then
            InsertConnectionData2.TabPages.Insert(insertIndex, TabPageB2)
        End If

        If LeftBeam2CheckBox.Checked Then
            InsertConnectionData2.TabPages.Insert(insertIndex, TabPageA2)
        End If
    End Sub

    Private Sub ConnectuionPictureBox_Paint(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectuionPictureBox.Paint

        ' This runs on every repaint, so ChangedAll must not force this box to repaint again or
        ' painting would repeat endlessly.
        ChangedAll()

    End Sub

    Sub InsertConnectionData1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertConnectionData1.Click

        ' Changed02 through Changed11 run in this fixed order, and the second control's pages are
        ' rebuilt only after all of them.
        Changed02()
        Changed03()
        Changed04()
        Changed05()
        Changed06()
        Changed07()
        Changed08()
        Changed09()
        Changed10()
        Changed11()

        NewTabPage2()

    End Sub

    Sub InsertConnectionData2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertConnectionData2.Click

        ' Same update sequence as the first control's click, but no tab pages are rebuilt here.
        Changed02()
        Changed03()
        Changed04()
        Changed05()
        Changed06()
        Changed07()
        Changed08()
        Changed09()
        Changed10()
        Changed11()

    End Sub

End Class

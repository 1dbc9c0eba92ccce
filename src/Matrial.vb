''' <summary>
''' A form for viewing and editing five numeric values and two class strings kept in BankData slots
''' 910 to 916. Load runs once and, from ProgramLanguage, shows one tool strip and sets the join
''' order of the ClassR and ClassC label text. Activated runs after Load and on every later
''' activation, reloading the fields from BankData so they match what is stored. OK copies the five
''' numbers and the two class strings into shared variables and then into BankData before closing;
''' Cancel closes without writing anything.
''' </summary>
Public Class Matrial
    Public ClassC1 As String
    Public ClassC2 As String
    Public ClassC3 As String
    Public ClassR1 As String
    Public ClassR2 As String
    Public ClassR3 As String

    ''' <summary>
    ''' ClassC1 and ClassR1 are refreshed from slots 915 and 916 first, so the labels built next
    ''' show the stored class strings.
    ''' </summary>
    Private Sub Matrial_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        With Me
            ClassC1 = CStr(BankData(915))
            ClassR1 = CStr(BankData(916))
            ' Farsi puts the stored value first and English puts it last. For example, ClassR1 "A"
            ' and ClassR2 "B" give "AB" in Farsi and "BA" in English. Any other language leaves
            ' the labels as they were.
            If ProgramLanguage = "Farsi" Then
                .ClassR.Text = .ClassR1 & .ClassR2
                .ClassC.Text = .ClassC1 & .ClassC2
            End If
            If ProgramLanguage = "English (United States)" Then
                .ClassR.Text = .ClassR2 & .ClassR1
                .ClassC.Text = .ClassC2 & .ClassC1
            End If
            ' Setting Value converts to Decimal and throws ArgumentOutOfRangeException if the
            ' stored number is outside the control's Minimum to Maximum range.
            .FyNumericUpDown.Value = BankData(911)
            .FuNumericUpDown.Value = BankData(912)
            .EsNumericUpDown.Value = BankData(913)

            .FcNumericUpDown.Value = BankData(910)
            .EcNumericUpDown.Value = BankData(914)
        End With
    End Sub

    Private Sub Matrial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            If ProgramLanguage = "Farsi" Then
                ConcreteToolStripButtonFa.Image = ImageList.Images(0)
                SteelToolStripButtonFa.Image = ImageList.Images(2)
                ' Only one tool strip is visible at a time, and only the visible one is docked to
                ' the top.
                .ToolStripEn.Visible = False
                .ToolStripFa.Visible = True
                .ToolStripFa.Dock = DockStyle.Top
                .ClassR.Text = .ClassR1 & .ClassR2
                .ClassC.Text = .ClassC1 & .ClassC2
            End If
            If ProgramLanguage = "English (United States)" Then
                ConcreteToolStripButtonEn.Image = ImageList.Images(0)
                SteelToolStripButtonEn.Image = ImageList.Images(2)
                .ToolStripEn.Visible = True
                .ToolStripFa.Visible = False
                .ToolStripEn.Dock = DockStyle.Top
                .ClassR.Text = .ClassR2 & .ClassR1
                .ClassC.Text = .ClassC2 & .ClassC1
            End If
            .FyNumericUpDown.Value = BankData(911)
            .FuNumericUpDown.Value = BankData(912)
            .EsNumericUpDown.Value = BankData(913)

            .FcNumericUpDown.Value = BankData(910)
            .EcNumericUpDown.Value = BankData(914)
            ' These fields keep the class strings as they were when the form loaded.
            .ClassC3 = BankData(915)
            .ClassR3 = BankData(916)
        End With
    End Sub

    Private Sub Steel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Steel.Click
        If ProgramLanguage = "Farsi" Then
        End If
        If ProgramLanguage = "English (United States)" Then
        End If
    End Sub
    Private Sub Concrete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Concrete.Click
        If ProgramLanguage = "Farsi" Then
        End If
        If ProgramLanguage = "English (United States)" Then
        End If
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButtom.Click
        ' The class strings are written back unchanged, so OK can change only the five numbers.
        ClassC.Text = CStr(BankData(915))
        ClassR.Text = CStr(BankData(916))
        CClass = CStr(BankData(915))
        RClass = CStr(BankData(916))
        Fy = FyNumericUpDown.Value
        Fu = FuNumericUpDown.Value
        Es = EsNumericUpDown.Value
        Fc = FcNumericUpDown.Value
        Ec = EcNumericUpDown.Value

        ' The shared variables are set before BankData, so both hold the same values once the form
        ' closes.
        BankData(911) = Fy
        BankData(912) = Fu
        BankData(913) = Es
        BankData(910) = Fc
        BankData(914) = Ec
        BankData(915) = CClass
        BankData(916) = RClass
        Me.Close()
    End Sub
    ''' <summary>
    ''' Edits are discarded, and the next activation reloads the fields from BankData.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButtom.Click
        Me.Close()
    End Sub

    Private Sub SteelToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteelToolStripButtonEn.Click
    End Sub

    Private Sub SteelToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteelToolStripButtonFa.Click
    End Sub

    Private Sub ConcretToolStripButtonEn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConcreteToolStripButtonEn.Click
    End Sub

    Private Sub ConcreteToolStripButtonFa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConcreteToolStripButtonFa.Click
    End Sub

End Class

''' <summary>
''' One test for each job of frmMain, then the rules and error paths that the jobs rest on. Each
''' test shows the form as the program builds it, types into its boxes and clicks its buttons.
''' </summary>
Public Class frmMainTests

    ''' <summary>
    ''' Shows a new frmMain, as the start form is shown, for one test.
    ''' </summary>
    Private Shared Function ShowForm() As frmMain
        Dim form As New frmMain()
        ' Each test disposes the shown form through its Using block, so every test starts from a
        ' freshly built form with empty boxes.
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Start_OpensTheWindowAndShowsTheRingPicture()
        ' The executable is looked for beside the test assembly, so it must be copied into the
        ' test output folder.
        Dim exe As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "ChailmailRingAspectRatio.exe")
        ' The path is wrapped in quotes so that a folder name with spaces still reaches mono as
        ' one argument.
        Using program As System.Diagnostics.Process = System.Diagnostics.Process.Start("mono", """" & exe & """")
            ' WaitForExit returns True only if the process ends within 5000 milliseconds.
            Dim ended As Boolean = program.WaitForExit(5000)
            ' A process still running after the wait is killed so it does not outlive the test.
            If Not ended Then program.Kill()
            ' The check passes only when the program is still running after five seconds, which is
            ' taken as the window staying open.
            Assert.False(ended, "the program ended instead of keeping frmMain open")
        End Using
        Using form As frmMain = ShowForm()
            Assert.Equal("Chainmail Ring Aspect Ratio Calculator", form.Text)
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub FindAspectRatio_DividesAndClears()
        Using form As frmMain = ShowForm()
            form.txtAspectID.Text = "7"
            form.txtAspectWD.Text = "1.6"
            form.btnAspectCalc.PerformClick()
            ' 7 divided by 1.6 is exactly 4.375, which already fits in five characters.
            Assert.Equal("4.375", form.txtAspectAR.Text)

            ' Focus is moved away from the first box first, so the next check shows that Clear
            ' itself moves focus back to txtAspectID.
            form.txtAspectWD.Focus()
            form.btnAspectClear.PerformClick()
            Assert.Equal("", form.txtAspectID.Text & form.txtAspectWD.Text & form.txtAspectAR.Text)
            Assert.Same(form.txtAspectID, form.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub FindInnerDiameter_MultipliesAndClears()
        Using form As frmMain = ShowForm()
            form.txtInnerAR.Text = "4"
            form.txtInnerWD.Text = "1.6"
            form.btnInnerCalc.PerformClick()
            ' 4 times 1.6 gives 6.4; dividing by 25.4 gives 0.25196, which is cut to "0.251"
            ' rather than rounded to "0.252".
            Assert.Equal("6.4", form.txtInnerID.Text)
            Assert.Equal("0.251", form.txtInnerIDIn.Text)

            form.btnInnerClear.PerformClick()
            Assert.Equal("", form.txtInnerAR.Text & form.txtInnerWD.Text & form.txtInnerID.Text & form.txtInnerIDIn.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FindWireDiameter_DividesAndClears()
        Using form As frmMain = ShowForm()
            form.txtWireID.Text = "6.4"
            form.txtWireAR.Text = "4"
            form.btnWireCalc.PerformClick()
            ' 6.4 divided by 4 gives 1.6; 1.6 divided by 25.4 is 0.06299, cut to "0.062".
            Assert.Equal("1.6", form.txtWireWD.Text)
            Assert.Equal("0.062", form.txtWireWDIn.Text)

            form.btnWireClear.PerformClick()
            Assert.Equal("", form.txtWireID.Text & form.txtWireAR.Text & form.txtWireWD.Text & form.txtWireWDIn.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FractionToDecimal_GivesInchesAndMillimetresAndClears()
        Using form As frmMain = ShowForm()
            form.txtFractionTop.Text = "3"
            form.txtFractionBottom.Text = "16"
            form.btnCalcFraction.PerformClick()
            ' 3 over 16 is 0.1875, cut to "0.187"; the millimetre label expects 0.1875 times 25.4
            ' = 4.7625 cut to "4.762", so it is worked out from the uncut fraction and not from
            ' the shown 0.187.
            Assert.Equal("0.187", form.lblFractionDecimal.Text)
            Assert.Equal("4.762", form.lblFractionDecimalMM.Text)

            form.btnClearFraction.PerformClick()
            Assert.Equal("", form.txtFractionTop.Text & form.txtFractionBottom.Text & form.lblFractionDecimal.Text & form.lblFractionDecimalMM.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AwgLookUp_ShowsTheChosenGauge()
        Using form As frmMain = ShowForm()
            ' IndexOf compares against the list items as strings and gives -1 when "14" is not in
            ' the list.
            form.cboWireSize.SelectedIndex = form.cboWireSize.Items.IndexOf("14")
            Assert.Equal("0.0641", form.lblWireSizeIN.Text)
            Assert.Equal("1.628", form.lblWireSizeMM.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SwgLookUp_ShowsTheChosenGauge()
        Using form As frmMain = ShowForm()
            form.cboWireStandard.SelectedIndex = form.cboWireStandard.Items.IndexOf("25")
            Assert.Equal("0.020", form.lblWireSizeStandardIn.Text)
            Assert.Equal("0.5080", form.lblWireSizeStandardMM.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Results_AreCutToFiveCharactersNotRounded()
        Using form As frmMain = ShowForm()
            form.txtAspectID.Text = "8"
            form.txtAspectWD.Text = "1.2"
            form.btnAspectCalc.PerformClick()
            ' 8 divided by 1.2 is 6.6666..., and rounding would show "6.667", so "6.666" proves
            ' the text is cut.
            Assert.Equal("6.666", form.txtAspectAR.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericField_LeavesTheEarlierResult()
        Using form As frmMain = ShowForm()
            form.txtAspectID.Text = "7"
            form.txtAspectWD.Text = "1.6"
            form.btnAspectCalc.PerformClick()
            ' The emptied box must neither raise an error nor overwrite the result left by the
            ' first calculation.
            form.txtAspectWD.Text = ""
            form.btnAspectCalc.PerformClick()
            Assert.Equal("4.375", form.txtAspectAR.Text)

            form.txtFractionTop.Text = "3"
            form.txtFractionBottom.Text = "16"
            form.btnCalcFraction.PerformClick()
            ' A non-numeric denominator must likewise leave both labels holding the earlier
            ' values.
            form.txtFractionBottom.Text = "abc"
            form.btnCalcFraction.PerformClick()
            Assert.Equal("0.187", form.lblFractionDecimal.Text)
            Assert.Equal("4.762", form.lblFractionDecimalMM.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DivisionByZero_ShowsInfinityCutToFiveCharacters()
        Using form As frmMain = ShowForm()
            form.txtWireID.Text = "6.4"
            ' A zero aspect ratio makes the Double division give infinity rather than an error.
            form.txtWireAR.Text = "0"
            form.btnWireCalc.PerformClick()
            ' The infinite result's text is cut to its first five characters, and dividing
            ' infinity by 25.4 leaves it infinite, so the inch box shows the same.
            Assert.Equal("Infin", form.txtWireWD.Text)
            Assert.Equal("Infin", form.txtWireWDIn.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ComboWithNoListMatch_LeavesBothLabels()
        Using form As frmMain = ShowForm()
            ' A real selection is made first, so the labels hold values that the later -1
            ' selection must not wipe.
            form.cboWireSize.SelectedIndex = 4
            form.cboWireSize.SelectedIndex = -1
            Assert.Equal("0.0641", form.lblWireSizeIN.Text)
            Assert.Equal("1.628", form.lblWireSizeMM.Text)

            form.cboWireStandard.SelectedIndex = 15
            form.cboWireStandard.SelectedIndex = -1
            Assert.Equal("0.020", form.lblWireSizeStandardIn.Text)
            Assert.Equal("0.5080", form.lblWireSizeStandardMM.Text)
        End Using
    End Sub
End Class

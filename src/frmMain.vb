''' <summary>
''' Runs a set of independent unit calculators on one form, each wired to its own calculate and
''' clear buttons, plus two lookup lists. Every calculate handler reads its text boxes, converts
''' them to Double by late-bound conversion under the current culture, computes a product or
''' quotient, optionally divides or multiplies by 25.4, and then cuts each result string to its
''' first five characters. The clear handlers reset the same controls and return focus to an input.
''' The two combo handlers write fixed inch and millimetre strings to labels. No state is shared
''' between handlers; each group reads and writes only its own controls.
''' </summary>
Public Class frmMain

    Private Sub btnAspectCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAspectCalc.Click
        Try
            ' Both inputs are converted before anything is written. An empty or non-numeric box
            ' makes the conversion throw, so the empty Catch leaves every output untouched rather
            ' than half updated.
            Dim IDcalc As Double = txtAspectID.Text
            Dim WDcalc As Double = txtAspectWD.Text
            ' Double division never throws. A zero in txtAspectWD yields Infinity, or NaN when
            ' both are zero, and that text is what gets shown.
            txtAspectAR.Text = IDcalc / WDcalc
            ' Left cuts the string and does not round. For example, 10 / 3 gives
            ' "3.3333333333333335", which becomes "3.333". A quotient with five or more digits
            ' before the point keeps only those first five characters.
            txtAspectAR.Text = Microsoft.VisualBasic.Left(txtAspectAR.Text, 5)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Empties the three aspect boxes and puts the cursor back in txtAspectID so the next entry can
    ''' be typed straight away.
    ''' </summary>
    Private Sub btnAspectClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAspectClear.Click
        txtAspectAR.Clear()
        txtAspectID.Clear()
        txtAspectWD.Clear()
        txtAspectID.Focus()
    End Sub

    ''' <summary>
    ''' Multiplies the two inputs and shows the product both as entered and divided by 25.4. For
    ''' example, 5 and 2 give "10" and "0.393".
    ''' </summary>
    Private Sub btnInnerCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInnerCalc.Click
        Try
            Dim ARcalc As Double = txtInnerAR.Text
            Dim WDcalc As Double = txtInnerWD.Text
            txtInnerID.Text = ARcalc * WDcalc
            ' The product is recomputed here rather than read back from txtInnerID. Reading the
            ' first box back would start from its untruncated text and repeat the string-to-number
            ' conversion.
            txtInnerIDIn.Text = ARcalc * WDcalc / 25.4
            txtInnerID.Text = Microsoft.VisualBasic.Left(txtInnerID.Text, 5)
            ' Each box is truncated after both have been written, so the second figure is never
            ' derived from an already shortened first figure.
            txtInnerIDIn.Text = Microsoft.VisualBasic.Left(txtInnerIDIn.Text, 5)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Focus moves to txtInnerAR before the other boxes are emptied. The order has no effect,
    ''' because all of them end up empty.
    ''' </summary>
    Private Sub btnInnerClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInnerClear.Click
        txtInnerAR.Clear()
        txtInnerAR.Focus()
        txtInnerID.Clear()
        txtInnerIDIn.Clear()
        txtInnerWD.Clear()
    End Sub

    ''' <summary>
    ''' Divides txtWireID by txtWireAR and shows the quotient plus that quotient divided by 25.4.
    ''' For example, 10 and 4 give "2.5" and "0.098". A zero txtWireAR produces Infinity rather than
    ''' an exception.
    ''' </summary>
    Private Sub btnWireCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWireCalc.Click
        Try
            Dim IDcalc As Double = txtWireID.Text
            Dim ARcalc As Double = txtWireAR.Text
            txtWireWD.Text = IDcalc / ARcalc
            txtWireWDIn.Text = IDcalc / ARcalc / 25.4
            txtWireWD.Text = Microsoft.VisualBasic.Left(txtWireWD.Text, 5)
            txtWireWDIn.Text = Microsoft.VisualBasic.Left(txtWireWDIn.Text, 5)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets the four boxes of this calculator and returns the cursor to txtWireAR.
    ''' </summary>
    Private Sub btnWireClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWireClear.Click
        txtWireAR.Clear()
        txtWireAR.Focus()
        txtWireID.Clear()
        txtWireWDIn.Clear()
        txtWireWD.Clear()
    End Sub

    ''' <summary>
    ''' Here the second figure is multiplied by 25.4 instead of divided, and the results go to
    ''' labels rather than text boxes. For example, 3 over 8 gives 0.375, shown as "0.375", and
    ''' 9.525, shown as "9.525".
    ''' </summary>
    Private Sub btnCalcFraction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcFraction.Click
        Try
            Dim TopNum As Double = txtFractionTop.Text
            Dim BotNum As Double = txtFractionBottom.Text
            Dim DecimalIN As Double = TopNum / BotNum
            Dim DecimalMM As Double = TopNum / BotNum * 25.4
            ' ToString formats the result with the current culture, so the decimal separator
            ' follows the user's settings. Any truncation happens afterwards.
            lblFractionDecimal.Text = DecimalIN.ToString
            lblFractionDecimalMM.Text = DecimalMM.ToString
            lblFractionDecimal.Text = Microsoft.VisualBasic.Left(lblFractionDecimal.Text, 5)
            lblFractionDecimalMM.Text = Microsoft.VisualBasic.Left(lblFractionDecimalMM.Text, 5)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Labels have no Clear method, so the result labels are emptied by assigning an empty string.
    ''' </summary>
    Private Sub btnClearFraction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFraction.Click
        txtFractionTop.Clear()
        txtFractionBottom.Clear()
        lblFractionDecimal.Text = ""
        lblFractionDecimalMM.Text = ""
        txtFractionTop.Focus()
    End Sub

    ''' <summary>
    ''' Each index from 0 to 18 maps to a fixed pair of strings, and the millimetre string is about
    ''' the inch string times 25.4. No branch matches index -1 (no selection) or any index past 18,
    ''' so the labels then keep whatever they showed before. Adding items to the list means adding
    ''' matching branches here.
    ''' </summary>
    Private Sub cboWireSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWireSize.SelectedIndexChanged
        If cboWireSize.SelectedIndex = 0 Then
            lblWireSizeIN.Text = "0.1019"
            lblWireSizeMM.Text = "2.588"
        ElseIf cboWireSize.SelectedIndex = 1 Then
            lblWireSizeIN.Text = "0.0907"
            lblWireSizeMM.Text = "2.305"
        ElseIf cboWireSize.SelectedIndex = 2 Then
            lblWireSizeIN.Text = "0.0808"
            lblWireSizeMM.Text = "2.053"
        ElseIf cboWireSize.SelectedIndex = 3 Then
            lblWireSizeIN.Text = "0.0720"
            lblWireSizeMM.Text = "1.828"
        ElseIf cboWireSize.SelectedIndex = 4 Then
            lblWireSizeIN.Text = "0.0641"
            lblWireSizeMM.Text = "1.628"
        ElseIf cboWireSize.SelectedIndex = 5 Then
            lblWireSizeIN.Text = "0.0571"
            lblWireSizeMM.Text = "1.450"
        ElseIf cboWireSize.SelectedIndex = 6 Then
            lblWireSizeIN.Text = "0.0508"
            lblWireSizeMM.Text = "1.291"
        ElseIf cboWireSize.SelectedIndex = 7 Then
            lblWireSizeIN.Text = "0.0453"
            lblWireSizeMM.Text = "1.150"
        ElseIf cboWireSize.SelectedIndex = 8 Then
            lblWireSizeIN.Text = "0.0403"
            lblWireSizeMM.Text = "1.024"
        ElseIf cboWireSize.SelectedIndex = 9 Then
            lblWireSizeIN.Text = "0.0359"
            lblWireSizeMM.Text = "0.912"
        ElseIf cboWireSize.SelectedIndex = 10 Then
            lblWireSizeIN.Text = "0.0320"
            lblWireSizeMM.Text = "0.812"
        ElseIf cboWireSize.SelectedIndex = 11 Then
            lblWireSizeIN.Text = "0.0285"
            lblWireSizeMM.Text = "0.723"
        ElseIf cboWireSize.SelectedIndex = 12 Then
            lblWireSizeIN.Text = "0.0253"
            lblWireSizeMM.Text = "0.644"
        ElseIf cboWireSize.SelectedIndex = 13 Then
            lblWireSizeIN.Text = "0.0226"
            lblWireSizeMM.Text = "0.573"
        ElseIf cboWireSize.SelectedIndex = 14 Then
            lblWireSizeIN.Text = "0.0201"
            lblWireSizeMM.Text = "0.511"
        ElseIf cboWireSize.SelectedIndex = 15 Then
            lblWireSizeIN.Text = "0.0179"
            lblWireSizeMM.Text = "0.455"
        ElseIf cboWireSize.SelectedIndex = 16 Then
            lblWireSizeIN.Text = "0.0159"
            lblWireSizeMM.Text = "0.405"
        ElseIf cboWireSize.SelectedIndex = 17 Then
            lblWireSizeIN.Text = "0.0142"
            lblWireSizeMM.Text = "0.361"
        ElseIf cboWireSize.SelectedIndex = 18 Then
            lblWireSizeIN.Text = "0.0126"
            lblWireSizeMM.Text = "0.321"
        End If
    End Sub


    ''' <summary>
    ''' Follows the same index-to-strings pattern as cboWireSize, with its own 19 pairs written to
    ''' separate labels. These strings are stored text and are never computed, so their number of
    ''' decimal places varies from entry to entry, for example "0.5080" against "2.946".
    ''' </summary>
    Private Sub cboWireStandard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWireStandard.SelectedIndexChanged
        If cboWireStandard.SelectedIndex = 0 Then
            lblWireSizeStandardIn.Text = "0.128"
            lblWireSizeStandardMM.Text = "3.251"
        ElseIf cboWireStandard.SelectedIndex = 1 Then
            lblWireSizeStandardIn.Text = "0.116"
            lblWireSizeStandardMM.Text = "2.946"
        ElseIf cboWireStandard.SelectedIndex = 2 Then
            lblWireSizeStandardIn.Text = "0.104"
            lblWireSizeStandardMM.Text = "2.642"
        ElseIf cboWireStandard.SelectedIndex = 3 Then
            lblWireSizeStandardIn.Text = "0.092"
            lblWireSizeStandardMM.Text = "2.337"
        ElseIf cboWireStandard.SelectedIndex = 4 Then
            lblWireSizeStandardIn.Text = "0.080"
            lblWireSizeStandardMM.Text = "2.032"
        ElseIf cboWireStandard.SelectedIndex = 5 Then
            lblWireSizeStandardIn.Text = "0.072"
            lblWireSizeStandardMM.Text = "1.829"
        ElseIf cboWireStandard.SelectedIndex = 6 Then
            lblWireSizeStandardIn.Text = "0.064"
            lblWireSizeStandardMM.Text = "1.626"
        ElseIf cboWireStandard.SelectedIndex = 7 Then
            lblWireSizeStandardIn.Text = "0.056"
            lblWireSizeStandardMM.Text = "1.422"
        ElseIf cboWireStandard.SelectedIndex = 8 Then
            lblWireSizeStandardIn.Text = "0.048"
            lblWireSizeStandardMM.Text = "1.219"
        ElseIf cboWireStandard.SelectedIndex = 9 Then
            lblWireSizeStandardIn.Text = "0.040"
            lblWireSizeStandardMM.Text = "1.016"
        ElseIf cboWireStandard.SelectedIndex = 10 Then
            lblWireSizeStandardIn.Text = "0.036"
            lblWireSizeStandardMM.Text = "0.914"
        ElseIf cboWireStandard.SelectedIndex = 11 Then
            lblWireSizeStandardIn.Text = "0.032"
            lblWireSizeStandardMM.Text = "0.813"
        ElseIf cboWireStandard.SelectedIndex = 12 Then
            lblWireSizeStandardIn.Text = "0.028"
            lblWireSizeStandardMM.Text = "0.711"
        ElseIf cboWireStandard.SelectedIndex = 13 Then
            lblWireSizeStandardIn.Text = "0.024"
            lblWireSizeStandardMM.Text = "0.610"
        ElseIf cboWireStandard.SelectedIndex = 14 Then
            lblWireSizeStandardIn.Text = "0.022"
            lblWireSizeStandardMM.Text = "0.559"
        ElseIf cboWireStandard.SelectedIndex = 15 Then
            lblWireSizeStandardIn.Text = "0.020"
            lblWireSizeStandardMM.Text = "0.5080"
        ElseIf cboWireStandard.SelectedIndex = 16 Then
            lblWireSizeStandardIn.Text = "0.018"
            lblWireSizeStandardMM.Text = "0.4572"
        ElseIf cboWireStandard.SelectedIndex = 17 Then
            lblWireSizeStandardIn.Text = "0.0164"
            lblWireSizeStandardMM.Text = "0.4166"
        ElseIf cboWireStandard.SelectedIndex = 18 Then
            lblWireSizeStandardIn.Text = "0.0148"
            lblWireSizeStandardMM.Text = "0.3759"
        End If
    End Sub
End Class

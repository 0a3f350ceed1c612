' Runs a simulation built on two scores per observation, M and A. The configurator fills six M
' factor arrays and six A factor arrays with random values in [0,1). The generate buttons combine
' each set into a logistic score stored in mAxis or aAxis. Run Analysis plots the pairs, derives
' harmonic means and deviations, and counts the points in the spark and facilitator regions. The
' sliders reweight the M factors into mTempAxis and recount through plotTrigger, so Run Analysis
' must come first to seed aTempAxis. Whichever method ran last sets the shared harmeanA and
' harmeanM used by the dynamic contour.
Partial Public Class Form1

#Region "Analysis"

    ''' <summary>
    ''' Enabled only once both axes exist. Plots the original pairs, counts sparks and facilitators
    ''' from the unweighted axes, and switches to the analysis panel; it disables itself, so later
    ''' recounts go through plotTrigger.
    ''' </summary>
    Private Sub btnRunAnalysis_Click(sender As Object, e As EventArgs) Handles btnRunAnalysis.Click
        'SetUp Axys Max
        Chart1.ChartAreas(0).AxisX.Maximum = 1.0
        Chart1.ChartAreas(0).AxisX.Minimum = 0.0
        Chart1.ChartAreas(0).AxisY.Maximum = 1
        Chart1.ChartAreas(0).AxisY.Minimum = 0
        Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
        Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False

        'PLOT SERIES
        For x As Double = 1 To nObs
            ' Arrays are read from index 1 to nObs; index 0 is never plotted.
            Chart1.Series("Series1").Points.AddXY(aAxis(x), mAxis(x))
        Next

        'declare cauda original
        aTempAxis = aAxis
        mTempAxis = mAxis

        'LIBERAR ENTRADAS E SAIDAS
        btnAnalitico.Enabled = True
        btnReport.Enabled = True
        btnRunAnalysis.Enabled = False


        'CALCULAR MÉDIAS HARMÔNICAS:
        Dim harmTotAxis As Double = 0
        Dim harmTotMaxis As Double = 0

        ' Harmonic mean is nObs divided by the sum of reciprocals; logistic values are above zero,
        ' so each reciprocal is finite. Example: values 0.5 and 0.25 give 2 / (2 + 4) ≈ 0.333.
        For y As Double = 1 To nObs
            harmTotMaxis = harmTotMaxis + 1 / mAxis(y)
            harmTotAxis = harmTotAxis + 1 / aAxis(y)
        Next

        harmeanA = nObs / harmTotAxis
        harmeanM = nObs / harmTotMaxis

        'CALCULAR DESVIO PADRÃO:
        Dim varA, varM As Object
        Dim stdA, stdM As Object

        varM = 0
        ' Population deviation measured from the harmonic mean, not the arithmetic one, divided by
        ' nObs. Example: 0.5 and 0.25 around 0.333 give sqrt((0.0278 + 0.0069) / 2) ≈ 0.132.
        For x As Double = 1 To nObs
            varM = varM + (mAxis(x) - harmeanM) ^ 2
        Next
        stdM = Math.Sqrt(varM / nObs)

        varA = 0
        For x As Double = 1 To nObs
            varA = varA + (aAxis(x) - harmeanA) ^ 2
        Next
        stdA = Math.Sqrt(varA / nObs)

        Dim trgm(nObs), trga(nObs) As Object

        For x As Double = 1 To nObs
            ' Spark region: M at least one deviation below its harmonic mean and A at or above its
            ' own. Example: with harmeanM 0.6, stdM 0.1 and harmeanA 0.5, the point A 0.7, M 0.45
            ' qualifies, but M 0.55 does not.
            If mAxis(x) <= (harmeanM - stdM) And aAxis(x) >= harmeanA Then
                trgm(x) = mAxis(x)
                trga(x) = aAxis(x)
            End If
        Next

        Dim nactiveS As Integer
        For x As Double = 1 To nObs
            ' Unmatched slots stay Nothing, which is not greater than 0, while matched slots hold
            ' logistic values above 0, so this counts exactly the matched points.
            If trgm(x) > 0 Then nactiveS = nactiveS + 1
        Next
        ' The count goes into chartTrigger twice, appended at the end and inserted at position 0.
        chartTrigger.Series("Series1").Points.AddY(nactiveS)
        chartTrigger.Series("Series1").Points.InsertY(0, nactiveS)

        'repetir ciclo para facilitators
        Dim trgmf(nObs), trgaf(nObs) As Object

        For x As Double = 1 To nObs
            ' Facilitator region mirrors the spark test: M at or above its harmonic mean and A at
            ' least one deviation below its own.
            If mAxis(x) >= harmeanM And aAxis(x) <= (harmeanA - stdA) Then
                trgmf(x) = mAxis(x)
                trgaf(x) = aAxis(x)
            End If
        Next

        Dim nactiveF As Integer
        For x As Double = 1 To nObs
            If trgmf(x) > 0 Then nactiveF = nactiveF + 1
        Next

        ' Both bars sit at x = 1.0, with the count repeated in the legend text; plotTrigger clears
        ' these points before redrawing.
        chartBar.Series("Series1").Points.AddXY(1.0, nactiveS)
        chartBar.Series("Series1").LegendText = nactiveS & " Spark"

        chartBar.Series("Series2").Points.AddXY(1.0, nactiveF)
        chartBar.Series("Series2").LegendText = nactiveF & " Facilitator"


        'togle visibility
        groupReport.SendToBack()
        groupReport.Visible = False

        groupSettings.SendToBack()
        groupSettings.Visible = False

        groupAnalysis.BringToFront()
        groupAnalysis.Visible = True

        btnConfig.Enabled = False
        btnReport.Enabled = True
    End Sub

    ''' <summary>
    ''' Recomputes both counts from the slider-weighted mTempAxis and aTempAxis and redraws
    ''' chartBar. Its points are cleared first, so repeated calls from the slider replace the bars
    ''' instead of stacking them.
    ''' </summary>
    Sub plotTrigger()

        'CALCULAR MÉDIAS HARMÔNICAS:
        Dim harmTotAxis As Double = 0
        Dim harmTotMaxis As Double = 0

        For y As Double = 1 To nObs
            harmTotMaxis = harmTotMaxis + 1 / mTempAxis(y)
            harmTotAxis = harmTotAxis + 1 / aTempAxis(y)
        Next

        ' Overwrites the shared means with weighted values, which shifts the chkDyn contour the
        ' next time it is drawn.
        harmeanA = nObs / harmTotAxis
        harmeanM = nObs / harmTotMaxis

        'CALCULAR DESVIO PADRÃO:
        Dim varA, varM As Object
        Dim stdA, stdM As Object

        varM = 0
        For x As Double = 1 To nObs
            varM = varM + (mTempAxis(x) - harmeanM) ^ 2
        Next
        stdM = Math.Sqrt(varM / nObs)

        varA = 0
        For x As Double = 1 To nObs
            varA = varA + (aTempAxis(x) - harmeanA) ^ 2
        Next
        stdA = Math.Sqrt(varA / nObs)

        Dim trgm(nObs), trga(nObs) As Object

        For x As Double = 1 To nObs
            ' Same region rules as Run Analysis applied to the weighted axes, so a slider change
            ' can move points into or out of a region.
            If mTempAxis(x) <= (harmeanM - stdM) And aTempAxis(x) >= harmeanA Then
                trgm(x) = mTempAxis(x)
                trga(x) = aTempAxis(x)
            End If
        Next

        Dim nactiveS As Integer
        For x As Double = 1 To nObs
            If trgm(x) > 0 Then nactiveS = nactiveS + 1
        Next
        ' chartTrigger is never cleared, so each recount adds two more points to it.
        chartTrigger.Series("Series1").Points.AddY(nactiveS)
        chartTrigger.Series("Series1").Points.InsertY(0, nactiveS)

        'repetir ciclo para facilitators
        Dim trgmf(nObs), trgaf(nObs) As Object

        For x As Double = 1 To nObs
            If mTempAxis(x) >= harmeanM And aTempAxis(x) <= (harmeanA - stdA) Then
                trgmf(x) = mTempAxis(x)
                trgaf(x) = aTempAxis(x)
            End If
        Next

        Dim nactiveF As Integer
        For x As Double = 1 To nObs
            If trgmf(x) > 0 Then nactiveF = nactiveF + 1
        Next

        'clear chartbar before adding updated series
        chartBar.Series("Series1").Points.Clear()
        chartBar.Series("Series2").Points.Clear()


        chartBar.Series("Series1").Points.AddXY(1.0, nactiveS)
        chartBar.Series("Series1").LegendText = nactiveS & " Spark"

        chartBar.Series("Series2").Points.AddXY(1.0, nactiveF)
        chartBar.Series("Series2").LegendText = nactiveF & " Facilitator"


    End Sub

#End Region

#Region "Configurator"

    ''' <summary>
    ''' Shows settings over the analysis panel; Run Analysis later disables this button.
    ''' </summary>
    Private Sub btnConfig_Click_1(sender As Object, e As EventArgs) Handles btnConfig.Click
        groupAnalysis.SendToBack()
        groupAnalysis.Visible = False

        groupSettings.Visible = True
        groupSettings.BringToFront()
    End Sub

    ''' <summary>
    ''' Fills gmPleasure with one random value per index from 1 to nObs, then disables both pleasure
    ''' buttons, which makes btnFullM_Click leave gmPleasure alone.
    ''' </summary>
    Private Sub btnestPleasure_Click(sender As Object, e As EventArgs) Handles btnestPleasure.Click

        Dim rndGen As New Random()

        If nObs > 0 Then
            Dim tempEST(nObs) As Object

            For x As Double = 1 To nObs
                tempEST(x) = rndGen.NextDouble()
            Next

            gmPleasure = tempEST

            btnLoadPleasure.Enabled = False
            btnestPleasure.Enabled = False
            btnestPleasure.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestPleasure.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        ' Called on both branches, including when nObs is 0.
        enableM()
    End Sub

    Private Sub txtN_Leave(sender As Object, e As EventArgs) Handles txtN.Leave
        ' Text that is not a number sets nObs to 0, which the estimate buttons refuse.
        Double.TryParse(txtN.Text, nObs)
    End Sub

    ''' <summary>
    ''' Pleasure is replaced only while a pleasure button is enabled and pain only while btnLoadPain
    ''' is enabled, so estimated or loaded data survives; gmHope, gmFear, gmAcc and gmRej are always
    ''' overwritten.
    ''' </summary>
    Private Sub btnFullM_Click(sender As Object, e As EventArgs) Handles btnFullM.Click
        If nObs > 0 Then
            ' One generator serves every array, so each array gets a different run of numbers.
            Dim rndGen As New Random()

            If btnLoadPleasure.Enabled Or btnestPleasure.Enabled Then
                Dim gmTEMP1(nObs) As Object
                For x As Double = 1 To nObs
                    gmTEMP1(x) = rndGen.NextDouble()
                Next
                gmPleasure = gmTEMP1
            End If

            If btnLoadPain.Enabled Then
                Dim gmTEMP2(nObs) As Object
                For x As Double = 1 To nObs
                    gmTEMP2(x) = rndGen.NextDouble()
                Next
                gmPain = gmTEMP2
            End If

            Dim gmTEMP3(nObs) As Object
            For x As Double = 1 To nObs
                gmTEMP3(x) = rndGen.NextDouble()
            Next
            gmHope = gmTEMP3

            Dim gmTEMP4(nObs) As Object
            For x As Double = 1 To nObs
                gmTEMP4(x) = rndGen.NextDouble()
            Next
            gmFear = gmTEMP4

            Dim gmTEMP5(nObs) As Object
            For x As Double = 1 To nObs
                gmTEMP5(x) = rndGen.NextDouble()
            Next
            gmAcc = gmTEMP5

            Dim gmTEMP6(nObs) As Object
            For x As Double = 1 To nObs
                gmTEMP6(x) = rndGen.NextDouble()
            Next
            gmRej = gmTEMP6

        Else
            MsgBox("Please, inform a valid number of observations!", MsgBoxStyle.Exclamation)
        End If

        enableM()

    End Sub

    ''' <summary>
    ''' M is the sum of gmPleasure, gmHope and gmAcc minus gmPain, gmFear and gmRej, passed through
    ''' 1 / (1 + e^-x). With factors in [0,1) the difference lies in (-3, 3), so M falls between
    ''' about 0.047 and 0.953. Example: sums 1.5 and 1.0 give x = 0.5 and M ≈ 0.622. All six arrays
    ''' must be filled up to nObs.
    ''' </summary>
    Private Sub btnGenM_Click(sender As Object, e As EventArgs) Handles btnGenM.Click

        Dim tempExp(nObs), tempMaxis(nObs) As Object

        For x As Double = 1 To nObs
            tempExp(x) = ((gmPleasure(x) + gmHope(x) + gmAcc(x)) - (gmPain(x) + gmFear(x) + gmRej(x)))
            tempMaxis(x) = (1 / (1 + (Math.E ^ -tempExp(x))))
        Next

        mAxis = tempMaxis

        lblMaxis.Visible = True

        'enable analysis so
        If lblMaxis.Visible = True And lblAaxis.Visible = True Then
            btnRunAnalysis.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' A is built the same way: gaTime, gaMoney and gaRout add, while gaPeff, gaMeff and gaSocial
    ''' subtract, and the logistic keeps every A between 0 and 1.
    ''' </summary>
    Private Sub btnGenA_Click(sender As Object, e As EventArgs) Handles btnGenA.Click

        Dim tempExpA(nObs), tempAaxis(nObs) As Object

        For x As Double = 1 To nObs
            tempExpA(x) = ((gaTime(x) + gaMoney(x) + gaRout(x)) - (gaPeff(x) + gaMeff(x) + gaSocial(x)))
            tempAaxis(x) = (1 / (1 + (Math.E ^ -tempExpA(x))))
        Next

        aAxis = tempAaxis
        lblAaxis.Visible = True

        'enable analysis so
        If lblMaxis.Visible = True And lblAaxis.Visible = True Then
            btnRunAnalysis.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Replaces all six A factors with random values over indices 1 to nObs; with nObs at 0 nothing
    ''' changes.
    ''' </summary>
    Private Sub btnFullA_Click(sender As Object, e As EventArgs) Handles btnFullA.Click
        If nObs > 0 Then
            Dim rndGen As New Random()

            Dim gaTemp1(nObs) As Object
            For x As Double = 1 To nObs
                gaTemp1(x) = rndGen.NextDouble()
            Next
            gaTime = gaTemp1


            Dim gaTemp2(nObs) As Object
            For x As Double = 1 To nObs
                gaTemp2(x) = rndGen.NextDouble()
            Next
            gaMoney = gaTemp2


            Dim gaTemp3(nObs) As Object
            For x As Double = 1 To nObs
                gaTemp3(x) = rndGen.NextDouble()
            Next
            gaPeff = gaTemp3

            Dim gaTemp4(nObs) As Object
            For x As Double = 1 To nObs
                gaTemp4(x) = rndGen.NextDouble()
            Next
            gaMeff = gaTemp4

            Dim gaTemp5(nObs) As Object
            For x As Double = 1 To nObs
                gaTemp5(x) = rndGen.NextDouble()
            Next
            gaRout = gaTemp5

            Dim gaTemp6(nObs) As Object
            For x As Double = 1 To nObs
                gaTemp6(x) = rndGen.NextDouble()
            Next
            gaSocial = gaTemp6
        Else
            MsgBox("Please, inform a valid number of observations!", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnAnalitico_Click(sender As Object, e As EventArgs) Handles btnAnalitico.Click
        groupSettings.SendToBack()
        groupSettings.Visible = False

        groupAnalysis.Visible = True
        groupAnalysis.BringToFront()

        groupReport.SendToBack()
        groupReport.Visible = False
    End Sub

#End Region

#Region "Analysis Contour"
    ''' <summary>
    ''' Draws the xfun/yfun curve unshifted from index 1; unchecking clears it, and checking again
    ''' redraws it from scratch.
    ''' </summary>
    Private Sub chkFixed_CheckedChanged(sender As Object, e As EventArgs) Handles chkFixed.CheckedChanged

        If chkFixed.Checked = True Then

            For i = 1 To xfun.Length - 1

                Chart1.Series("Series3").Points.AddXY(xfun(i), yfun(i))

            Next
        End If

        If chkFixed.Checked = False Then
            Chart1.Series("Series3").Points.Clear()
        End If

    End Sub

    Private Sub chkDyn_CheckedChanged(sender As Object, e As EventArgs) Handles chkDyn.CheckedChanged

        If chkDyn.Checked = True Then

            ' The curve is shifted by whichever harmeanA and harmeanM were computed last, by Run
            ' Analysis, plotTrigger or the spark and facilitator toggles.
            For i = 1 To xfun.Length - 1

                Chart1.Series("Series2").Points.AddXY(xfun(i) + harmeanA - 0.315, yfun(i) + harmeanM - 0.315) 'hardcoded for testing

            Next
        End If

        If chkDyn.Checked = False Then
            Chart1.Series("Series2").Points.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Draws the spark threshold as nObs markers on the line M = harmeanM - stdM. A starts at
    ''' harmeanA + 0.1 and steps by 0.1, so harmeanA 0.5 with nObs 5 spans 0.6 to 1.0; a larger nObs
    ''' runs past the right edge.
    ''' </summary>
    Private Sub chkSpark_CheckedChanged(sender As Object, e As EventArgs) Handles chkSpark.CheckedChanged
        If chkSpark.Checked = True Then
            'CALCULAR MÉDIAS HARMÔNICAS:
            Dim harmTotAxis As Double = 0
            Dim harmTotMaxis As Double = 0

            For y As Double = 1 To nObs
                harmTotMaxis = harmTotMaxis + 1 / mAxis(y)
                harmTotAxis = harmTotAxis + 1 / aAxis(y)
            Next

            ' Resets the shared means to the unweighted values, undoing any slider weighting seen
            ' by chkDyn.
            harmeanA = nObs / harmTotAxis
            harmeanM = nObs / harmTotMaxis

            'CALCULAR DESVIO PADRÃO:
            Dim varA, varM As Object
            Dim stdA, stdM As Object

            varM = 0
            For x As Double = 1 To nObs
                varM = varM + (mAxis(x) - harmeanM) ^ 2
            Next
            stdM = Math.Sqrt(varM / nObs)

            varA = 0
            For x As Double = 1 To nObs
                varA = varA + (aAxis(x) - harmeanA) ^ 2
            Next
            stdA = Math.Sqrt(varA / nObs)

            For x As Double = 1 To nObs
                Chart1.Series("Series4").Points.AddXY(harmeanA + x / 10, harmeanM - stdM)
            Next
        End If

        If chkSpark.Checked = False Then
            Chart1.Series("Series4").Points.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Draws the facilitator threshold as nObs markers on the line A = harmeanA - stdA, with M from
    ''' harmeanM + 0.1 in steps of 0.1; it also resets the shared means to unweighted values.
    ''' </summary>
    Private Sub chkFacilitator_CheckedChanged(sender As Object, e As EventArgs) Handles chkFacilitator.CheckedChanged
        If chkFacilitator.Checked = True Then
            'CALCULAR MÉDIAS HARMÔNICAS:
            Dim harmTotAxis As Double = 0
            Dim harmTotMaxis As Double = 0

            For y As Double = 1 To nObs
                harmTotMaxis = harmTotMaxis + 1 / mAxis(y)
                harmTotAxis = harmTotAxis + 1 / aAxis(y)
            Next

            harmeanA = nObs / harmTotAxis
            harmeanM = nObs / harmTotMaxis

            'CALCULAR DESVIO PADRÃO:
            Dim varA, varM As Object
            Dim stdA, stdM As Object

            varM = 0
            For x As Double = 1 To nObs
                varM = varM + (mAxis(x) - harmeanM) ^ 2
            Next
            stdM = Math.Sqrt(varM / nObs)

            varA = 0
            For x As Double = 1 To nObs
                varA = varA + (aAxis(x) - harmeanA) ^ 2
            Next
            stdA = Math.Sqrt(varA / nObs)


            For x As Double = 1 To nObs
                Chart1.Series("Series5").Points.AddXY(harmeanA - stdA, harmeanM + x / 10)
            Next
        End If

        If chkFacilitator.Checked = False Then
            Chart1.Series("Series5").Points.Clear()
        End If
    End Sub

#End Region

#Region "Report"

    ''' <summary>
    ''' Brings the report forward without hiding the other panels.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click

        groupReport.Visible = True
        groupReport.BringToFront()


    End Sub

#End Region

#Region "Sliders"

    ''' <summary>
    ''' Each M factor is multiplied by 1 + its slider value / 100, using the current value of all
    ''' six sliders, so 50 scales a factor by 1.5 and 0 leaves it unchanged. The A axis keeps its
    ''' Run Analysis values.
    ''' </summary>
    Private Sub sliPleasure_Scroll(sender As Object, e As EventArgs) Handles sliPleasure.Scroll
        lblsliPleasure.Text = Convert.ToString(sliPleasure.Value) & " %"

        Dim tempExp(nObs), tempMaxis(nObs) As Object

        For x As Double = 1 To nObs
            tempExp(x) = ((gmPleasure(x) * (1 + (Convert.ToDouble(sliPleasure.Value) / 100)) + gmHope(x) * (1 + (Convert.ToDouble(sliHope.Value) / 100)) + gmAcc(x) * (1 + (Convert.ToDouble(sliAcc.Value) / 100))) - (gmPain(x) * (1 + (Convert.ToDouble(sliPain.Value) / 100)) + gmFear(x) * (1 + (Convert.ToDouble(sliFear.Value) / 100)) + gmRej(x) * (1 + (Convert.ToDouble(sliRej.Value) / 100))))
            tempMaxis(x) = (1 / (1 + (Math.E ^ -tempExp(x))))
        Next

        mTempAxis = tempMaxis

        ' The scatter is rebuilt from the weighted points.
        Chart1.Series("Series1").Points.Clear()

        'PLOT SERIES
        For x As Double = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(x), mTempAxis(x))
        Next

        ' plotTrigger recounts on the weighted axes before FProjection runs.
        plotTrigger()
        FProjection()
    End Sub

#End Region
End Class

Imports Persuasivo

Public Class AnalysisTests

    ' The cut-offs that the six people's scores give: each harmonic mean less one deviation.
    Const SparkCutoff As Double = 0.3197439056749016
    Const FacilitatorCutoff As Double = 0.23127283667783774

    <Fact>
    Sub RunAnalysis_PlotsEveryPersonAndCountsSparksAndFacilitators()
        Using form = Analysed(Pleasure, Time)
            Dim points = form.Chart1.Series("Series1").Points
            Assert.Equal(6, points.Count)
            For x = 0 To 5
                ' Ability goes on X and motivation on Y, each the logistic of a person's sum; with
                ' the other ten factors 0 the sums are just Time and Pleasure, compared to 12
                ' decimal places.
                Assert.Equal(Logistic(Time(x)), points(x).XValue, 12)
                Assert.Equal(Logistic(Pleasure(x)), points(x).YValues(0), 12)
            Next
            Assert.Equal(HarmeanM, form.harmeanM, 12)
            Assert.Equal(HarmeanA, form.harmeanA, 12)
            Assert.Equal("1 Spark", form.chartBar.Series("Series1").LegendText)
            Assert.Equal("1 Facilitator", form.chartBar.Series("Series2").LegendText)
            Assert.True(form.groupAnalysis.Visible)
        End Using

        ' Everyone equal: no deviation, and everyone stands on both cut-offs, which count.
        Using form = Analysed({0, 0, 0}, {0, 0, 0})
            Assert.Equal("3 Spark", form.chartBar.Series("Series1").LegendText)
            Assert.Equal("3 Facilitator", form.chartBar.Series("Series2").LegendText)
        End Using
    End Sub

    <Fact>
    Sub Sliders_ReplotWithWeightedScores()
        Using form = Analysed(Pleasure, Time)
            ' The assertions below show a slider value v weighting its factor by 1 + v/100: 100
            ' doubles Pleasure and 20 makes Time 1.2 times its value.
            form.sliPleasure.Value = 100
            ' Setting Value does not raise Scroll, so the test calls OnScroll itself to run the
            ' form's handler.
            Raise(form.sliPleasure, "OnScroll", EventArgs.Empty)
            Assert.Equal("100 %", form.lblsliPleasure.Text)
            ' Doubled pleasure lifts person 1 above the Spark cut-off.
            Assert.Equal("0 Spark", form.chartBar.Series("Series1").LegendText)
            Assert.Equal("1 Facilitator", form.chartBar.Series("Series2").LegendText)
            form.sliTime.Value = 20
            Raise(form.sliTime, "OnScroll", EventArgs.Empty)
            Assert.Equal("20 %", form.lblsliTime.Text)

            Dim points = form.Chart1.Series("Series1").Points
            Assert.Equal(6, points.Count)
            For x = 0 To 5
                Assert.Equal(Logistic(1.2 * Time(x)), points(x).XValue, 12)
                Assert.Equal(Logistic(2 * Pleasure(x)), points(x).YValues(0), 12)
            Next
        End Using
    End Sub

    <Fact>
    Sub TriggerBoxes_DrawAndClearTheirCutOffLines()
        Using form = Analysed(Pleasure, Time)
            Dim spark = form.Chart1.Series("Series4").Points
            Dim facilitator = form.Chart1.Series("Series5").Points
            form.chkSpark.Checked = True
            form.chkFacilitator.Checked = True
            Assert.Equal(6, spark.Count)
            Assert.All(spark, Sub(p) Assert.Equal(SparkCutoff, p.YValues(0), 12))
            Assert.Equal(6, facilitator.Count)
            Assert.All(facilitator, Sub(p) Assert.Equal(FacilitatorCutoff, p.XValue, 12))

            form.chkSpark.Checked = False
            form.chkFacilitator.Checked = False
            ' The collections captured before the boxes were checked must now be empty, so
            ' unchecking clears those same point collections rather than swapping in new series.
            Assert.Empty(spark)
            Assert.Empty(facilitator)
        End Using
    End Sub

    <Fact>
    Sub ClickOnAPoint_FillsIndividualAnalysis()
        Using form = Analysed(Pleasure, Time)
            Dim expected = {"Spark", "Facilitator", "Not Available"}
            Dim pixel As Point
            For x = 0 To 2
                ' PixelOf scans the chart with HitTest, so the click lands on the marker of
                ' Series1 point x.
                pixel = PixelOf(form.Chart1, x)
                Raise(form.Chart1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, pixel.X, pixel.Y, 0))
                Assert.Equal(CStr(x + 1), form.txtusrID.Text)
                Assert.Equal(CStr(Math.Round(Logistic(Pleasure(x)), 2)), form.lblmotiv.Text)
                Assert.Equal(CStr(Math.Round(Logistic(Time(x)), 2)), form.lblabil.Text)
                Assert.Equal(expected(x), form.lblTriggertype.Text)
                ' Series7 holds just the highlight of the clicked person, so each click replaces
                ' the previous one.
                Assert.Equal(1, form.Chart1.Series("Series7").Points.Count)
            Next

            ' A second click lands on the highlight of person 3, which stands for the same person.
            Raise(form.Chart1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, pixel.X, pixel.Y, 0))
            Assert.Equal("3", form.txtusrID.Text)

            ' Pixel (1, 1) is in the chart's corner, where no marker is hit, and such a click
            ' empties the highlight.
            Raise(form.Chart1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Assert.Empty(form.Chart1.Series("Series7").Points)
        End Using
    End Sub

    <Fact>
    Sub Analysis_ShowsTheAnalysisGroup()
        Using form = Analysed(Pleasure, Time)
            ' Analysed has already shown the analysis group, so it is hidden first for the click's
            ' effect to be seen.
            form.groupAnalysis.Visible = False
            form.groupSettings.Visible = True
            form.btnAnalitico.PerformClick()
            Assert.True(form.groupAnalysis.Visible)
            Assert.False(form.groupSettings.Visible)
        End Using
    End Sub

End Class

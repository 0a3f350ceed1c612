Imports Persuasivo

''' <summary>
''' The threshold line y = 0.315² / x, for x from 0.1 to 1.0, drawn fixed or shifted onto the
''' harmonic means.
''' </summary>
Public Class ThresholdTests

    ' The harmonic mean of motivation once pleasure weighs 50 % more.
    Const WeightedHarmeanM As Double = 0.4182843845787138

    ''' <summary>
    ''' 91 points from 0.1 to 1.0 means a step of 0.01. With the shift removed, each point's x times
    ''' y equals 0.315², which is 0.099225.
    ''' </summary>
    Shared Sub AssertCurve(points As IList(Of System.Windows.Forms.DataVisualization.Charting.DataPoint), shiftX As Double, shiftY As Double)
        Assert.Equal(91, points.Count)
        Assert.Equal(0.1 + shiftX, points.First().XValue, 12)
        Assert.Equal(1.0 + shiftX, points.Last().XValue, 12)
        Assert.All(points, Sub(p) Assert.Equal(0.315 * 0.315, (p.XValue - shiftX) * (p.YValues(0) - shiftY), 12))
    End Sub

    <Fact>
    Sub Fixed_DrawsAndClearsTheCurve()
        Using form = Analysed(Pleasure, Time)
            form.chkFixed.Checked = True
            ' The fixed curve lives in Series3 with no shift, and unchecking the box empties that
            ' series.
            AssertCurve(form.Chart1.Series("Series3").Points, 0, 0)
            form.chkFixed.Checked = False
            Assert.Empty(form.Chart1.Series("Series3").Points)
        End Using
    End Sub

    <Fact>
    Sub Dynamic_ShiftsTheCurveOntoTheHarmonicMeans()
        Using form = Analysed(Pleasure, Time)
            form.chkDyn.Checked = True
            ' Shifting by each harmonic mean minus 0.315 moves the curve's point (0.315, 0.315)
            ' onto (HarmeanA, HarmeanM).
            AssertCurve(form.Chart1.Series("Series2").Points, HarmeanA - 0.315, HarmeanM - 0.315)
            form.chkDyn.Checked = False
            Assert.Empty(form.Chart1.Series("Series2").Points)
        End Using
    End Sub

    <Fact>
    Sub Projection_FollowsTheSliders()
        Using form = Analysed(Pleasure, Time)
            form.chkProjection.Checked = True
            AssertCurve(form.Chart1.Series("Series8").Points, HarmeanA - 0.315, HarmeanM - 0.315)
            form.sliPleasure.Value = 50
            ' OnScroll is raised so the form reads the new slider value. Only the motivation shift
            ' changes, to the weighted mean, while the ability shift stays the same.
            Raise(form.sliPleasure, "OnScroll", EventArgs.Empty)
            AssertCurve(form.Chart1.Series("Series8").Points, HarmeanA - 0.315, WeightedHarmeanM - 0.315)
        End Using
    End Sub

End Class

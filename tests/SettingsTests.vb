Imports Persuasivo

''' <summary>
''' Tests of the settings panel, the estimate buttons, the two axis buttons and the exit button.
''' </summary>
Public Class SettingsTests

    <Fact>
    Sub Settings_ShowsTheSettingsGroup()
        Using form As New Form1()
            form.Show()
            Application.DoEvents()
            ' The settings group starts hidden. btnConfig shows it and hides the analysis group.
            Assert.False(form.groupSettings.Visible)
            form.btnConfig.PerformClick()
            Assert.True(form.groupSettings.Visible)
            Assert.False(form.groupAnalysis.Visible)
        End Using
    End Sub

    <Fact>
    Sub Estimate_FillsNValuesAndLocksTheFactor()
        Using form = Open()
            SetN(form, 4)
            form.btnestPleasure.PerformClick()
            ' With N = 4 the length is 5: slot 0 stays Nothing and slots 1 to 4 hold values
            ' between 0 and 1.
            Assert.Equal(5, form.gmPleasure.Length)
            Assert.Null(form.gmPleasure(0))
            Assert.All(form.gmPleasure.Skip(1), Sub(v) Assert.InRange(CDbl(v), 0.0, 1.0))
            Assert.False(form.btnestPleasure.Enabled)
            Assert.False(form.btnLoadPleasure.Enabled)
            ' Estimating one factor locks only that factor's buttons, so Pain's load button stays
            ' enabled.
            Assert.True(form.btnLoadPain.Enabled)
        End Using
    End Sub

    <Fact>
    Sub Estimate_WithoutN_SaysSoAndChangesNothing()
        Using form = Open()
            ' An N box left empty counts as no N, even after a number.
            SetN(form, 4)
            form.txtN.Text = ""
            ' OnLeave is raised so the form rereads the emptied box, replacing the earlier N of 4
            ' with no N at all.
            Raise(form.txtN, "OnLeave", EventArgs.Empty)
            Dim message As String = Nothing
            ClickAnswering(form.btnestTime, Sub(box)
                                                message = MessageOf(box)
                                                Press(box, "OK")
                                            End Sub)
            Assert.Equal("Please inform a valid N", message)
            Assert.Null(form.gaTime)
            ' Both of Time's buttons stay enabled, so the factor can still be estimated or loaded
            ' once an N is given.
            Assert.True(form.btnestTime.Enabled)
            Assert.True(form.btnLoadTime.Enabled)
        End Using
    End Sub

    <Fact>
    Sub GenerateAxes_GiveLogisticScores_AndRunAnalysisWaitsForBoth()
        Using form = Open()
            SetN(form, 3)
            For Each button In MotivationEstimates(form)
                ' btnGenM is checked before each click, so it must stay disabled until all six
                ' motivation factors are estimated.
                Assert.False(form.btnGenM.Enabled)
                button.PerformClick()
            Next
            form.btnGenM.PerformClick()
            For x = 1 To 3
                ' For each observation x, the first three factors are added, the last three
                ' subtracted, and the logistic is applied to the result.
                Assert.Equal(Logistic(form.gmPleasure(x) + form.gmHope(x) + form.gmAcc(x) - form.gmPain(x) - form.gmFear(x) - form.gmRej(x)), CDbl(form.mAxis(x)), 12)
            Next
            ' Motivation alone is not enough to enable the analysis.
            Assert.False(form.btnRunAnalysis.Enabled)

            For Each button In AbilityEstimates(form)
                Assert.False(form.btnGenA.Enabled)
                button.PerformClick()
            Next
            form.btnGenA.PerformClick()
            For x = 1 To 3
                Assert.Equal(Logistic(form.gaTime(x) + form.gaMoney(x) + form.gaRout(x) - form.gaPeff(x) - form.gaMeff(x) - form.gaSocial(x)), CDbl(form.aAxis(x)), 12)
            Next
            ' btnRunAnalysis becomes enabled only once both axes exist.
            Assert.True(form.btnRunAnalysis.Enabled)
        End Using
    End Sub

    <Fact>
    Sub Exit_EndsTheProgram()
        ' The form runs under Application.Run because the exit button is expected to end the
        ' message loop, not just hide the window.
        Dim form As New Form1()
        Dim closed As Boolean
        Dim timer As New Timer With {.Interval = 200}
        ' The timer starts once the form is shown and fires 200 ms later, clicking exit from
        ' inside the running loop.
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   form.btnExit.PerformClick()
                                   ' IsDisposed is read right after the click. The following
                                   ' Dispose lets Application.Run return even if the click left
                                   ' the form open.
                                   closed = form.IsDisposed
                                   form.Dispose()
                               End Sub
        AddHandler form.Shown, Sub() timer.Start()
        Application.Run(form)
        Assert.True(closed)
    End Sub

End Class

Imports Persuasivo

''' <summary>
''' Tests of the per-factor load buttons. In the arrays checked here, values start at index 1 with
''' index 0 left Nothing, and the count of loaded values appears both in the N box and in nObs.
''' </summary>
Public Class LoadTests

    <Fact>
    Sub Load_SetsNAndTheValuesFromOne()
        Using form = Open()
            ' Both the comma and the line break separate values, so these two lines give three
            ' values. They fill entries 1 to 3, and N becomes 3.
            LoadCsv(form.btnLoadPleasure, "0.1,0.2" & vbLf & "0.3" & vbLf)
            Assert.Equal("3", form.txtN.Text)
            Assert.Equal(3.0, form.nObs)
            Assert.Null(form.gmPleasure(0))
            ' Skip(1) passes over the empty slot 0, and the rest are compared as Object values
            ' against 0.1, 0.2 and 0.3.
            Assert.Equal(New Object() {0.1, 0.2, 0.3}, form.gmPleasure.Skip(1).Take(3))
            ' After a load, both the load and the estimate button of that factor are disabled, so
            ' the factor cannot be filled again from either button.
            Assert.False(form.btnLoadPleasure.Enabled)
            Assert.False(form.btnestPleasure.Enabled)
        End Using

        ' Past the first 100000 values, in both files of loaders.
        Dim many = String.Join(vbLf, Enumerable.Range(1, 100001))
        Using form = Open()
            ' The last of the 100001 values lands at index 100001 because of the 1-based layout.
            LoadCsv(form.btnLoadPleasure, many)
            LoadCsv(form.btnLoadRout, many)
            ' Loading a second factor of the same length leaves N at 100001.
            Assert.Equal("100001", form.txtN.Text)
            Assert.Equal(100001.0, form.gmPleasure(100001))
            Assert.Equal(100001.0, form.gaRout(100001))
        End Using
    End Sub

    <Fact>
    Sub TwelveLoadedFactors_GiveBothAxes()
        Using form = Open()
            ' The motivation and ability buttons are paired by index, so one loop fills all twelve
            ' factors.
            Dim motivation = {form.btnLoadPleasure, form.btnLoadHope, form.btnLoadAcc, form.btnLoadPain, form.btnLoadFear, form.btnLoadRej}
            Dim ability = {form.btnLoadTime, form.btnLoadMoney, form.btnLoadRout, form.btnLoadPeff, form.btnLoadMeff, form.btnLoadSocial}
            ' The first three of each axis add, the last three subtract.
            Dim values = {"0.9,0.1", "0.8,0.2", "0.7,0.3", "0.1,0.4", "0.2,0.5", "0.3,0.6"}
            For k = 0 To 5
                LoadCsv(motivation(k), values(k))
                ' Ability takes the values in reverse, values(5 - k), so its first factor gets
                ' "0.3,0.6" and its sums differ from motivation's.
                LoadCsv(ability(k), values(5 - k))
            Next
            form.btnGenM.PerformClick()
            form.btnGenA.PerformClick()
            ' For the first observation the sum before the logistic is 2.4 - 0.6 = 1.8, checked to
            ' 12 decimal places.
            Assert.Equal(Logistic(0.9 + 0.8 + 0.7 - 0.1 - 0.2 - 0.3), CDbl(form.mAxis(1)), 12)
            Assert.Equal(Logistic(0.1 + 0.2 + 0.3 - 0.4 - 0.5 - 0.6), CDbl(form.mAxis(2)), 12)
            ' Reversed inputs give 0.6 - 2.4 = -1.8, the mirror of mAxis(1).
            Assert.Equal(Logistic(0.3 + 0.2 + 0.1 - 0.7 - 0.8 - 0.9), CDbl(form.aAxis(1)), 12)
            Assert.Equal(Logistic(0.6 + 0.5 + 0.4 - 0.3 - 0.2 - 0.1), CDbl(form.aAxis(2)), 12)

            form.btnRunAnalysis.PerformClick()
            ' Two observations give two points in Series1.
            Assert.Equal(2, form.Chart1.Series("Series1").Points.Count)
        End Using
    End Sub

    <Fact>
    Sub MalformedLine_IsReportedAndTheOtherLinesLoad()
        Using form = Open()
            Dim message As String = Nothing
            Dim path = CsvFile(form, "0.1,0.2" & vbLf & "0.3,""0.4""x" & vbLf & "0.5" & vbLf)
            ' The first handler answers the file dialog with path. The second reads the error box
            ' and dismisses it.
            ClickAnswering(form.btnLoadHope, Sub(d) Choose(d, path), Sub(box)
                                                                          message = MessageOf(box)
                                                                          Press(box, "OK")
                                                                      End Sub)
            Assert.StartsWith("Invalid value format, please check your file at line", message)
            Assert.Equal(New Object() {Nothing, 0.1, 0.2, 0.5}, form.gmHope.Take(4))
            Assert.Equal("3", form.txtN.Text)
        End Using
    End Sub

    <Fact>
    Sub CancelledDialog_ChangesNothing()
        Using form = Open()
            ' The file's contents are never read; it only sets the folder the dialog opens in.
            CsvFile(form, "0.1") ' opens the dialog in a folder of its own
            ClickAnswering(form.btnLoadMoney, Sub(d) Press(d, "Cancel"))
            ' After a cancel, gaMoney stays Nothing rather than becoming empty, and the N box
            ' stays blank.
            Assert.Null(form.gaMoney)
            Assert.Equal("", form.txtN.Text)
            Assert.True(form.btnLoadMoney.Enabled)
        End Using
    End Sub

End Class

' Five click handlers each read a comma-separated file of numbers into a 1-based Object array and
' store it in one of the form's arrays: gaRout, gaMeff, gaPeff, gaMoney or gaTime. Each handler
' then sets nObs and txtN to the count, disables and restyles its own buttons, and calls enableA;
' the handlers differ only in the array and buttons they touch. FProjection runs whenever
' chkProjection toggles. It takes harmonic means of mTempAxis and aTempAxis over entries 1 to
' nObs, then redraws Series8 from the xfun/yfun points shifted by those means, or clears it. It
' needs nObs, both axis arrays and xfun/yfun filled before the box is checked.
Partial Public Class Form1

    Private Sub btnLoadRout_Click(sender As Object, e As EventArgs) Handles btnLoadRout.Click
        ' Holds indexes 0 to 100000, doubled whenever it is full, and slot 0 stays unused. Every
        ' field of every row goes to the next slot as a number, so row breaks are lost and i ends as
        ' the total field count.
        Dim elements(100000) As Object, i As Integer = 0

        ' A cancelled dialog skips reading, so i stays 0 and the block below leaves every stored
        ' value unchanged.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            ' Using closes the parser even when a conversion inside the loop throws.
            Using MyReader As New FileIO.TextFieldParser(filesPath)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Try
                        Dim currentRow As String() = MyReader.ReadFields()
                        Dim currentField As String
                        For Each currentField In currentRow
                            ' The check runs before each write at i + 1, so the slot is always in
                            ' range: at i = 100000 the upper bound grows to 200000, then at 200000
                            ' it grows to 400000.
                            If i = UBound(elements) Then ReDim Preserve elements(2 * i)
                            ' The conversion follows the current culture's number format, and the
                            ' result is boxed as a Double in an Object slot.
                            elements(i + 1) = Convert.ToDouble(currentField)
                            i = i + 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' The parser moves past a line it cannot split, so after the message
                        ' reading goes on with the next line, and fields from earlier lines stay
                        ' stored.
                        MsgBox("Invalid value format, please check your file at line " & ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        ' A file with no fields, like a cancelled dialog, keeps the earlier array, nObs and txtN.
        If i > 0 Then
            ' The stored array keeps all its slots (100001 or more), whatever the count. Slots after i
            ' are Nothing.
            gaRout = elements
            ' txtN shows the field count of the most recent load, not a total across files.
            txtN.Text = CStr(i)

            ' Each successful load overwrites nObs, so FProjection iterates over the count from
            ' whichever file was loaded last.
            nObs = Convert.ToDouble(i)
            ' Both buttons for this variable are disabled, so it cannot be loaded again this
            ' session.
            btnestRout.Enabled = False
            btnLoadRout.Enabled = False
            btnLoadRout.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadRout.FlatAppearance.BorderSize = 2
            ' enableA runs after every successful load, whichever of the five variables it was.
            Call enableA()
        End If
    End Sub
    Private Sub btnLoadMeff_Click(sender As Object, e As EventArgs) Handles btnLoadMeff.Click
        ' Same layout and growth as the Rout loader: slot 0 unused, count in i, upper bound
        ' doubled when full.
        Dim elements(100000) As Object, i As Integer = 0

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using MyReader As New FileIO.TextFieldParser(filesPath)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Try
                        Dim currentRow As String() = MyReader.ReadFields()
                        Dim currentField As String
                        For Each currentField In currentRow
                            If i = UBound(elements) Then ReDim Preserve elements(2 * i)
                            elements(i + 1) = Convert.ToDouble(currentField)
                            i = i + 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " & ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If i > 0 Then
            ' The whole padded array is stored, so gaMeff's upper bound is at least 100000
            ' whatever i is.
            gaMeff = elements
            txtN.Text = CStr(i)
            nObs = Convert.ToDouble(i)
            btnestMeff.Enabled = False
            btnLoadMeff.Enabled = False
            btnLoadMeff.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadMeff.FlatAppearance.BorderSize = 2
            Call enableA()
        End If
    End Sub
    Private Sub btnLoadPeff_Click(sender As Object, e As EventArgs) Handles btnLoadPeff.Click
        Dim elements(100000) As Object, i As Integer = 0

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using MyReader As New FileIO.TextFieldParser(filesPath)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Try
                        Dim currentRow As String() = MyReader.ReadFields()
                        Dim currentField As String
                        For Each currentField In currentRow
                            If i = UBound(elements) Then ReDim Preserve elements(2 * i)
                            elements(i + 1) = Convert.ToDouble(currentField)
                            i = i + 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " & ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If i > 0 Then
            ' The stored array keeps its slots after i as Nothing, as in the other loaders.
            gaPeff = elements
            txtN.Text = CStr(i)
            nObs = Convert.ToDouble(i)
            btnestPeff.Enabled = False
            btnLoadPeff.Enabled = False
            btnLoadPeff.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadPeff.FlatAppearance.BorderSize = 2
            Call enableA()
        End If
    End Sub
    Private Sub btnLoadMoney_Click(sender As Object, e As EventArgs) Handles btnLoadMoney.Click
        Dim elements(100000) As Object, i As Integer = 0

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using MyReader As New FileIO.TextFieldParser(filesPath)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Try
                        Dim currentRow As String() = MyReader.ReadFields()
                        Dim currentField As String
                        For Each currentField In currentRow
                            If i = UBound(elements) Then ReDim Preserve elements(2 * i)
                            elements(i + 1) = Convert.ToDouble(currentField)
                            i = i + 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " & ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If i > 0 Then
            ' Only this array and the Money buttons differ from the other four handlers.
            gaMoney = elements
            txtN.Text = CStr(i)
            nObs = Convert.ToDouble(i)
            btnestMoney.Enabled = False
            btnLoadMoney.Enabled = False
            btnLoadMoney.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadMoney.FlatAppearance.BorderSize = 2
            Call enableA()
        End If
    End Sub
    Private Sub btnLoadTime_Click(sender As Object, e As EventArgs) Handles btnLoadTime.Click
        Dim elements(100000) As Object, i As Integer = 0

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using MyReader As New FileIO.TextFieldParser(filesPath)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                While Not MyReader.EndOfData
                    Try
                        Dim currentRow As String() = MyReader.ReadFields()
                        Dim currentField As String
                        For Each currentField In currentRow
                            If i = UBound(elements) Then ReDim Preserve elements(2 * i)
                            elements(i + 1) = Convert.ToDouble(currentField)
                            i = i + 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " & ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If i > 0 Then
            ' Storing goes to gaTime, and then nObs and txtN change as in the other handlers.
            gaTime = elements
            txtN.Text = CStr(i)
            nObs = Convert.ToDouble(i)
            btnestTime.Enabled = False
            btnLoadTime.Enabled = False
            btnLoadTime.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadTime.FlatAppearance.BorderSize = 2
            Call enableA()
        End If
    End Sub
    Private Sub chkProjection_CheckedChanged(sender As Object, e As EventArgs) Handles chkProjection.CheckedChanged
        ' Each toggle either redraws Series8 or clears it, according to the new check state.
        Call FProjection()
    End Sub

    Sub FProjection()

        ' i is a Double, so the loop runs i = 1, 2, …, nObs, and each whole value converts to an
        ' integer array index.
        Dim i As Double, sumX As Double = 0, sumY As Double = 0, meanX1 As Double, meanY1 As Double
        For i = 1 To nObs
            ' Reciprocals are summed for a harmonic mean, so any zero entry makes the sum infinite
            ' and that mean 0.
            sumY = sumY + 1 / mTempAxis(i)
            sumX = sumX + 1 / aTempAxis(i)
        Next
        ' Worked case: nObs = 2 with aTempAxis entries 2 and 4 gives sumX = 0.5 + 0.25 = 0.75 and
        ' meanX1 = 2 / 0.75 ≈ 2.667. With nObs = 0 the loop does not run and 0 / 0 gives NaN.
        meanX1 = nObs / sumX
        meanY1 = nObs / sumY

        ' The series is cleared before points are added, so rechecking replaces the curve and does
        ' not stack a second copy.
        If chkProjection.Checked = True Then
            Chart1.Series("Series8").Points.Clear()

            ' k starts at 1, so xfun(0) and yfun(0) are never plotted, and yfun needs at least as
            ' many entries as xfun.
            For k As Integer = 1 To xfun.Length - 1
                ' The harmonic mean of aTempAxis (ability, X) shifts the X values and that of
                ' mTempAxis (motivation, Y) shifts the Y values, each minus the same 0.315.
                Chart1.Series("Series8").Points.AddXY(xfun(k) + meanX1 - 0.315, yfun(k) + meanY1 - 0.315)
            Next
        End If

        ' Unchecking removes the projected curve and leaves the other series as they are.
        If chkProjection.Checked = False Then

            Chart1.Series("Series8").Points.Clear()
        End If

    End Sub

End Class

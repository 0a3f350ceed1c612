' Collects per-observation factor values for a chart and updates that chart as the user interacts
' with it. Twelve 1-based Object arrays share the observation count nObs and are filled from
' comma-separated files or with random values. The gm arrays report to enableM and the ga arrays
' to enableA, and each group's generate button turns on once all six of its load buttons are
' disabled. Moving the social slider rescores every observation from the six ga arrays, replots
' Series1 against mTempAxis and then calls FProjection. Clicking a plotted point highlights it in
' Series7, shows its values and index, and labels it from harmeanA, harmeanM and their standard
' deviations.
Imports System.IO
Imports System.IO.File
Imports Microsoft.VisualBasic.FileIO
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1

    Private Sub sliSocial_Scroll(sender As Object, e As EventArgs) Handles sliSocial.Scroll
        ' The label shows the raw slider value, and the loop below reads the same value again to
        ' weight the social term.
        lblsliSocial.Text = Convert.ToString(sliSocial.Value) & " %"
        ' Each array has an upper bound of nObs, so indexes 1 to nObs are valid and slot 0 stays
        ' empty, matching the 1-based factor arrays.
        Dim arrTotal(nObs) As Object
        Dim arrTempAxis(nObs) As Object
        Dim aIterat As Double
        For aIterat = 1 To nObs

            ' Each slider value v becomes a weight 1 + v/100, so a slider at 20 multiplies its
            ' factor by 1.2. Time, money and Rout add to the total, and Peff, Meff and social
            ' subtract. With all six values at 0.5 and every slider at 0 the total is 1.5 - 1.5 =
            ' 0. Raising only social to 100 gives 1.5 - (0.5 + 0.5 + 1.0) = -0.5.
            arrTotal(aIterat) = gaTime(aIterat) * (1 + Convert.ToDouble(sliTime.Value) / 100) + gaMoney(aIterat) * (1 + Convert.ToDouble(sliMoney.Value) / 100) + gaRout(aIterat) * (1 + Convert.ToDouble(sliRout.Value) / 100) - (gaPeff(aIterat) * (1 + Convert.ToDouble(sliPeff.Value) / 100) + gaMeff(aIterat) * (1 + Convert.ToDouble(sliMeff.Value) / 100) + gaSocial(aIterat) * (1 + Convert.ToDouble(sliSocial.Value) / 100))

            ' The logistic function maps any total into the range 0 to 1. A total of 0 gives 0.5,
            ' and -0.5 gives 1/(1 + e^0.5), about 0.378.
            arrTempAxis(aIterat) = (1 / (1 + (Math.E ^ (-arrTotal(aIterat)))))

        Next
        ' Replaces the shared aTempAxis, which both the plotting loop below and FProjection read.
        aTempAxis = arrTempAxis


        ' Series1 is cleared first so that each scroll step redraws the points instead of adding a
        ' second copy.
        Chart1.Series("Series1").Points.Clear()

        For viz = 1 To nObs
            ' X comes from the new score and Y from mTempAxis at the same index, so mTempAxis must
            ' hold entries up to nObs before the slider is moved.
            Chart1.Series("Series1").Points.AddXY(aTempAxis(viz), mTempAxis(viz))

        Next

        ' Runs last, after aTempAxis and the chart already reflect the new slider value.
        FProjection()

    End Sub

    Private Sub Chart1_Click(sender As Object, e As EventArgs) Handles Chart1.Click

    End Sub

    Private Sub Chart1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp

        ' Finds what lies under the cursor at mouse-up, using the chart's own pixel coordinates
        ' from the event.
        Dim hti As HitTestResult = Chart1.HitTest(e.X, e.Y)


        Try


            ' The index is read in the series that was hit, which is the highlight in Series7 when
            ' it is clicked again. When the click is not on a point, Series is Nothing and this
            ' throws NullReferenceException. That is handled below by clearing the highlight.
            Dim auxAbil As Double = hti.Series.Points(hti.PointIndex).XValue
            ' YValues(0) is the point's first Y value, the vertical coordinate it was plotted
            ' with.
            Dim auxMotiv As Double = hti.Series.Points(hti.PointIndex).YValues(0)

            ' Series7 is cleared and then refilled, so it holds only the last clicked point.
            ' Marker size 10 makes that point stand out.
            Chart1.Series("Series7").Points.Clear()
            Chart1.Series("Series7").Points.AddXY(auxAbil, auxMotiv)
            Chart1.Series("Series7").MarkerSize = 10

            ' Population standard deviation of aAxis around harmeanA, dividing by nObs. For values
            ' 1 and 3 around 2, the squares sum to 2, 2 / 2 = 1 and the square root is 1. It is
            ' recomputed on every click.
            Dim mStdevA As Object = 0
            For Rep = 1 To nObs
                mStdevA = mStdevA + (aAxis(Rep) - harmeanA) ^ 2
            Next
            mStdevA = Sqrt(mStdevA / nObs)

            ' The same population deviation, this time for mAxis around harmeanM.
            Dim mStdevM As Object = 0
            For aRep = 1 To nObs
                mStdevM = mStdevM + (mAxis(aRep) - harmeanM) ^ 2
            Next
            mStdevM = Sqrt(mStdevM / nObs)

            ' IndexOf matches values exactly, so this branch runs only when the clicked Y equals
            ' an mAxis entry. A result of 0 or -1 (not found) goes to the Else branch.
            If Array.IndexOf(mAxis, auxMotiv) > 0 Then


                ' The found index is shown as the ID. If two observations share the same value,
                ' IndexOf returns the first, so the lower index is shown.
                txtusrID.Text = Convert.ToString(Array.IndexOf(mAxis, auxMotiv))
                lblmotiv.Visible = True
                lblabil.Visible = True
                lblmotiv.Text = Convert.ToString(Math.Round(auxMotiv, 2))
                lblabil.Text = Convert.ToString(Math.Round(auxAbil, 2))
                lblTriggertype.Visible = True
                ' This is the default label, which the two tests below overwrite when the point
                ' falls in either region.
                lblTriggertype.Text = "Not Available"

                ' Example: with harmeanM 0.5, mStdevM 0.1 and harmeanA 0.5, a point at motivation
                ' 0.35 and ability 0.6 passes, because 0.35 <= 0.4 and 0.6 >= 0.5.
                If ((auxMotiv <= (harmeanM - mStdevM)) And (auxAbil >= harmeanA)) Then
                    lblTriggertype.Visible = True
                    lblTriggertype.Text = "Spark"
                End If

                ' Both tests run independently. They can both pass only when both deviations are 0
                ' and the point sits exactly on both means, and then Facilitator, set last, wins.
                If ((auxMotiv >= harmeanM) And (auxAbil <= (harmeanA - mStdevA))) Then
                    lblTriggertype.Visible = True
                    lblTriggertype.Text = "Facilitator"
                End If

            Else


                ' Points not found in mAxis are looked up in mTempAxis instead and get no
                ' classification. If the value is found in neither array, -1 is shown.
                txtusrID.Text = Convert.ToString(Array.IndexOf(mTempAxis, auxMotiv))
                lblmotiv.Visible = True
                lblabil.Visible = True
                lblmotiv.Text = Convert.ToString(Math.Round(auxMotiv, 2))
                lblabil.Text = Convert.ToString(Math.Round(auxAbil, 2))
                lblTriggertype.Visible = True
                lblTriggertype.Text = "Not Available"

            End If


        Catch ex As System.NullReferenceException
            ' A click on empty chart area lands here, so clearing Series7 removes the highlight.
            Chart1.Series("Series7").Points.Clear()
        Catch ex As System.ArgumentOutOfRangeException
            ' The hit part has a series but PointIndex is not a valid point index, for example -1
            ' for a non-point element, so it is treated as a miss.
            Chart1.Series("Series7").Points.Clear()

        End Try
    End Sub

    Private Sub btnLoadPleasure_Click(sender As Object, e As EventArgs) Handles btnLoadPleasure.Click
        ' Room for 100000 fields, at indexes 1 to 100000, doubled whenever it is full. Values are
        ' stored as numbers.
        Dim elements(100000) As Object
        ' a counts the stored fields and is also the highest filled index.
        Dim a As Integer = 0
        ' Cancelling the dialog leaves a at 0, so the final If changes nothing.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using textFileReader As New TextFieldParser(filesPath)
                textFileReader.TextFieldType = FieldType.Delimited
                ' Only commas split fields, and TextFieldParser handles quoted fields itself.
                textFileReader.SetDelimiters(",")

                While Not textFileReader.EndOfData
                    Try
                        ' A line that cannot be parsed raises MalformedLineException. The catch
                        ' below reports it and the loop moves on to the next line.
                        Dim currentLine As String() = textFileReader.ReadFields()
                        For Each cValue As String In currentLine
                            ' Fields fill from index 1 in file order, row after row.
                            If a = UBound(elements) Then ReDim Preserve elements(2 * a)
                            elements(a + 1) = Convert.ToDouble(cValue)
                            a += 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' The message text is appended directly after the prompt wording.
                        MsgBox("Invalid value format, please check your file at line " + ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        ' Only a read that stored at least one value replaces the data. nObs then becomes this
        ' file's count, overriding the count from any earlier load.
        If a > 0 Then
            ' The whole array is kept, including the empty slots past a, so readers must stop at
            ' nObs.
            gmPleasure = elements
            txtN.Text = a
            nObs = Convert.ToDouble(a)
            ' Disabling both the load and the estimate buttons lets this factor be set only once,
            ' and the blue border marks it as done.
            btnestPleasure.Enabled = False
            btnLoadPleasure.Enabled = False
            btnLoadPleasure.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadPleasure.FlatAppearance.BorderSize = 2
            ' Checks whether all six gm factors have now been set.
            enableM()
        End If
    End Sub

    ''' <summary>
    ''' Fills gmPain with random values instead of file data. It needs nObs &gt; 0, which a file
    ''' load sets.
    ''' </summary>
    Private Sub btnestPain_Click(sender As Object, e As EventArgs) Handles btnestPain.Click
        Dim rPainRand As New Random
        If nObs > 0 Then
            ' The upper bound nObs gives slots 1 to nObs, matching the loop.
            Dim arrPain(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                ' NextDouble returns a value from 0 up to but not including 1.
                arrPain(aIterat) = rPainRand.NextDouble
            Next
            gmPain = arrPain
            ' Disabling btnLoadPain is what enableM counts, because it checks only the load
            ' buttons.
            btnLoadPain.Enabled = False
            btnestPain.Enabled = False
            btnestPain.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestPain.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        ' Runs in both branches. It only switches btnGenM on once all six load buttons are off, so
        ' a failed attempt cannot enable it early.
        enableM()
    End Sub

    ''' <summary>
    ''' Same parsing as the pleasure loader, but the result goes to gmPain and the pain buttons.
    ''' </summary>
    Private Sub btnLoadPain_Click(sender As Object, e As EventArgs) Handles btnLoadPain.Click
        Dim elements(100000) As Object
        Dim a As Integer = 0
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using textFileReader As New TextFieldParser(filesPath)
                textFileReader.TextFieldType = FieldType.Delimited
                textFileReader.SetDelimiters(",")

                While Not textFileReader.EndOfData
                    Try
                        Dim currentLine As String() = textFileReader.ReadFields()
                        For Each cValue As String In currentLine
                            If a = UBound(elements) Then ReDim Preserve elements(2 * a)
                            elements(a + 1) = Convert.ToDouble(cValue)
                            a += 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " + ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If a > 0 Then
            gmPain = elements
            txtN.Text = a
            nObs = Convert.ToDouble(a)
            btnestPain.Enabled = False
            btnLoadPain.Enabled = False
            btnLoadPain.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadPain.FlatAppearance.BorderSize = 2
            enableM()
        End If
    End Sub

    ''' <summary>
    ''' Generates random hope values for slots 1 to nObs. Disabling btnLoadHope lets enableM count
    ''' hope as set.
    ''' </summary>
    Private Sub btnestHope_Click(sender As Object, e As EventArgs) Handles btnestHope.Click
        Dim rHopeRand As New Random
        If nObs > 0 Then
            Dim arrhope(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrhope(aIterat) = rHopeRand.NextDouble
            Next
            gmHope = arrhope
            btnLoadHope.Enabled = False
            btnestHope.Enabled = False
            btnestHope.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestHope.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableM()
    End Sub

    ''' <summary>
    ''' Same parsing as the pleasure loader, storing into gmHope and retiring the hope buttons.
    ''' </summary>
    Private Sub btnLoadHope_Click(sender As Object, e As EventArgs) Handles btnLoadHope.Click
        Dim elements(100000) As Object
        Dim a As Integer = 0
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using textFileReader As New TextFieldParser(filesPath)
                textFileReader.TextFieldType = FieldType.Delimited
                textFileReader.SetDelimiters(",")

                While Not textFileReader.EndOfData
                    Try
                        Dim currentLine As String() = textFileReader.ReadFields()
                        For Each cValue As String In currentLine
                            If a = UBound(elements) Then ReDim Preserve elements(2 * a)
                            elements(a + 1) = Convert.ToDouble(cValue)
                            a += 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " + ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If a > 0 Then
            gmHope = elements
            txtN.Text = a
            nObs = Convert.ToDouble(a)
            btnestHope.Enabled = False
            btnLoadHope.Enabled = False
            btnLoadHope.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadHope.FlatAppearance.BorderSize = 2
            enableM()
        End If
    End Sub

    ''' <summary>
    ''' Turns on btnGenM once all six gm load buttons are disabled, whether each factor came from a
    ''' file or from random values. And evaluates all six conditions, and this method only ever
    ''' switches the button on.
    ''' </summary>
    Sub enableM()
        If btnLoadPleasure.Enabled = False And
            btnLoadPain.Enabled = False And
            btnLoadHope.Enabled = False And
            btnLoadFear.Enabled = False And
            btnLoadAcc.Enabled = False And
            btnLoadRej.Enabled = False Then
            btnGenM.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The ga counterpart of enableM: btnGenA turns on once all six ga load buttons are disabled.
    ''' </summary>
    Sub enableA()
        If btnLoadTime.Enabled = False And
            btnLoadMoney.Enabled = False And
            btnLoadPeff.Enabled = False And
            btnLoadMeff.Enabled = False And
            btnLoadRout.Enabled = False And
            btnLoadSocial.Enabled = False Then
            btnGenA.Enabled = True
        End If
    End Sub

    Private Sub btnNetlogo_Click(sender As Object, e As EventArgs) Handles btnNetlogo.Click



    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Random fear values for slots 1 to nObs. The Else path leaves gmFear unchanged.
    ''' </summary>
    Private Sub btnestFear_Click(sender As Object, e As EventArgs) Handles btnestFear.Click
        Dim rFearRand As New Random
        If nObs > 0 Then
            Dim arrFear(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrFear(aIterat) = rFearRand.NextDouble
            Next
            gmFear = arrFear
            btnLoadFear.Enabled = False
            btnestFear.Enabled = False
            btnestFear.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestFear.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableM()
    End Sub


    ''' <summary>
    ''' Same parsing as the pleasure loader, storing into gmFear and setting nObs to this file's
    ''' count.
    ''' </summary>
    Private Sub btnLoadFear_Click(sender As Object, e As EventArgs) Handles btnLoadFear.Click
        Dim elements(100000) As Object
        Dim a As Integer = 0
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using textFileReader As New TextFieldParser(filesPath)
                textFileReader.TextFieldType = FieldType.Delimited
                textFileReader.SetDelimiters(",")

                While Not textFileReader.EndOfData
                    Try
                        Dim currentLine As String() = textFileReader.ReadFields()
                        For Each cValue As String In currentLine
                            If a = UBound(elements) Then ReDim Preserve elements(2 * a)
                            elements(a + 1) = Convert.ToDouble(cValue)
                            a += 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " + ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If a > 0 Then
            gmFear = elements
            txtN.Text = a
            nObs = Convert.ToDouble(a)
            btnestFear.Enabled = False
            btnLoadFear.Enabled = False
            btnLoadFear.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadFear.FlatAppearance.BorderSize = 2
            enableM()
        End If
    End Sub


    ''' <summary>
    ''' Same parsing as the pleasure loader, storing into gmAcc. The last successful load decides
    ''' nObs for every later estimate.
    ''' </summary>
    Private Sub btnLoadAcc_Click(sender As Object, e As EventArgs) Handles btnLoadAcc.Click
        Dim elements(100000) As Object
        Dim a As Integer = 0
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using textFileReader As New TextFieldParser(filesPath)
                textFileReader.TextFieldType = FieldType.Delimited
                textFileReader.SetDelimiters(",")

                While Not textFileReader.EndOfData
                    Try
                        Dim currentLine As String() = textFileReader.ReadFields()
                        For Each cValue As String In currentLine
                            If a = UBound(elements) Then ReDim Preserve elements(2 * a)
                            elements(a + 1) = Convert.ToDouble(cValue)
                            a += 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " + ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If a > 0 Then
            gmAcc = elements
            txtN.Text = a
            nObs = Convert.ToDouble(a)
            btnestAcc.Enabled = False
            btnLoadAcc.Enabled = False
            btnLoadAcc.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadAcc.FlatAppearance.BorderSize = 2
            enableM()
        End If

    End Sub

    ''' <summary>
    ''' Same parsing as the pleasure loader, storing into gmRej and disabling both rejection
    ''' buttons.
    ''' </summary>
    Private Sub btnLoadRej_Click(sender As Object, e As EventArgs) Handles btnLoadRej.Click
        Dim elements(100000) As Object
        Dim a As Integer = 0
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using textFileReader As New TextFieldParser(filesPath)
                textFileReader.TextFieldType = FieldType.Delimited
                textFileReader.SetDelimiters(",")

                While Not textFileReader.EndOfData
                    Try
                        Dim currentLine As String() = textFileReader.ReadFields()
                        For Each cValue As String In currentLine
                            If a = UBound(elements) Then ReDim Preserve elements(2 * a)
                            elements(a + 1) = Convert.ToDouble(cValue)
                            a += 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " + ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If a > 0 Then
            gmRej = elements
            txtN.Text = a
            nObs = Convert.ToDouble(a)
            btnestRej.Enabled = False
            btnLoadRej.Enabled = False
            btnLoadRej.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadRej.FlatAppearance.BorderSize = 2
            enableM()
        End If

    End Sub

    ''' <summary>
    ''' Random values for gmAcc. Disabling btnLoadAcc is what lets enableM count this factor.
    ''' </summary>
    Private Sub btnestAcc_Click(sender As Object, e As EventArgs) Handles btnestAcc.Click
        Dim rAccRand As New Random
        If nObs > 0 Then
            Dim arrAcc(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrAcc(aIterat) = rAccRand.NextDouble
            Next
            gmAcc = arrAcc
            btnLoadAcc.Enabled = False
            btnestAcc.Enabled = False
            btnestAcc.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestAcc.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableM()

    End Sub

    ''' <summary>
    ''' Random values for gmRej, using the same 1-based layout as the other factor arrays.
    ''' </summary>
    Private Sub btnestRej_Click(sender As Object, e As EventArgs) Handles btnestRej.Click
        Dim rRejRand As New Random
        If nObs > 0 Then
            Dim arrRej(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrRej(aIterat) = rRejRand.NextDouble
            Next
            gmRej = arrRej
            btnLoadRej.Enabled = False
            btnestRej.Enabled = False
            btnestRej.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestRej.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableM()
    End Sub


    ''' <summary>
    ''' Random values for gaTime, one of the three terms the slider adds to the total. Its group is
    ''' checked by enableA, not enableM.
    ''' </summary>
    Private Sub btnestTime_Click(sender As Object, e As EventArgs) Handles btnestTime.Click
        Dim rTimeRand As New Random
        If nObs > 0 Then
            Dim arrTime(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrTime(aIterat) = rTimeRand.NextDouble
            Next
            gaTime = arrTime
            btnLoadTime.Enabled = False
            btnestTime.Enabled = False
            btnestTime.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestTime.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableA()

    End Sub

    ''' <summary>
    ''' Random values for gaMoney, which the slider also adds to the total.
    ''' </summary>
    Private Sub btnestMoney_Click(sender As Object, e As EventArgs) Handles btnestMoney.Click
        Dim rMoneyRand As New Random
        If nObs > 0 Then
            Dim arrMoney(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrMoney(aIterat) = rMoneyRand.NextDouble
            Next
            gaMoney = arrMoney
            btnLoadMoney.Enabled = False
            btnestMoney.Enabled = False
            btnestMoney.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestMoney.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableA()

    End Sub

    ''' <summary>
    ''' Random values for gaPeff, which the slider subtracts from the total.
    ''' </summary>
    Private Sub btnestPeff_Click(sender As Object, e As EventArgs) Handles btnestPeff.Click
        Dim rPeffRand As New Random
        If nObs > 0 Then
            Dim arrPeff(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrPeff(aIterat) = rPeffRand.NextDouble
            Next
            gaPeff = arrPeff
            btnLoadPeff.Enabled = False
            btnestPeff.Enabled = False
            btnestPeff.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestPeff.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableA()

    End Sub

    ''' <summary>
    ''' Random values for gaMeff, which the slider subtracts from the total.
    ''' </summary>
    Private Sub btnestMeff_Click(sender As Object, e As EventArgs) Handles btnestMeff.Click
        Dim rMeffRand As New Random
        If nObs > 0 Then
            Dim arrMeff(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrMeff(aIterat) = rMeffRand.NextDouble
            Next
            gaMeff = arrMeff
            btnLoadMeff.Enabled = False
            btnestMeff.Enabled = False
            btnestMeff.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestMeff.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableA()

    End Sub

    ''' <summary>
    ''' Random values for gaRout, which the slider adds to the total.
    ''' </summary>
    Private Sub btnestRout_Click(sender As Object, e As EventArgs) Handles btnestRout.Click
        Dim rRoutRand As New Random
        If nObs > 0 Then
            Dim arrRout(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrRout(aIterat) = rRoutRand.NextDouble
            Next
            gaRout = arrRout
            btnLoadRout.Enabled = False
            btnestRout.Enabled = False
            btnestRout.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestRout.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableA()

    End Sub

    ''' <summary>
    ''' Random values for gaSocial, the term weighted by the social slider.
    ''' </summary>
    Private Sub btnestSocial_Click(sender As Object, e As EventArgs) Handles btnestSocial.Click
        Dim rSocialRand As New Random
        If nObs > 0 Then
            Dim arrSocial(nObs) As Object
            Dim aIterat As Double
            For aIterat = 1 To nObs
                arrSocial(aIterat) = rSocialRand.NextDouble
            Next
            gaSocial = arrSocial
            btnLoadSocial.Enabled = False
            btnestSocial.Enabled = False
            btnestSocial.FlatAppearance.BorderColor = Color.DodgerBlue
            btnestSocial.FlatAppearance.BorderSize = 2
        Else
            MsgBox("Please inform a valid N", MsgBoxStyle.Information)
        End If
        enableA()

    End Sub

    ''' <summary>
    ''' Same parsing as the pleasure loader, but the result goes to gaSocial and enableA is checked.
    ''' </summary>
    Private Sub btnLoadSocial_Click(sender As Object, e As EventArgs) Handles btnLoadSocial.Click
        Dim elements(100000) As Object
        Dim a As Integer = 0
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim filesPath As String = OpenFileDialog1.FileName
            Using textFileReader As New TextFieldParser(filesPath)
                textFileReader.TextFieldType = FieldType.Delimited
                textFileReader.SetDelimiters(",")

                While Not textFileReader.EndOfData
                    Try
                        Dim currentLine As String() = textFileReader.ReadFields()
                        For Each cValue As String In currentLine
                            If a = UBound(elements) Then ReDim Preserve elements(2 * a)
                            elements(a + 1) = Convert.ToDouble(cValue)
                            a += 1
                        Next
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid value format, please check your file at line " + ex.Message, MsgBoxStyle.Critical)
                    End Try
                End While

            End Using
        End If
        If a > 0 Then
            gaSocial = elements
            txtN.Text = a
            nObs = Convert.ToDouble(a)
            btnestSocial.Enabled = False
            btnLoadSocial.Enabled = False
            btnLoadSocial.FlatAppearance.BorderColor = Color.DodgerBlue
            btnLoadSocial.FlatAppearance.BorderSize = 2
            enableA()
        End If

    End Sub
End Class

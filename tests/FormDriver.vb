Imports System.IO
Imports System.Reflection
Imports Persuasivo

''' <summary>
''' Drives Form1 as a user would: shows it, types N, clicks its buttons and answers the dialogs
''' that a click opens.
''' </summary>
Module FormDriver

    ' Six people whose motivation and ability sums the tests set: person 1 is a Spark, person 2 a
    ' Facilitator, and persons 3 to 5 meet one half of each rule. Then the harmonic means of their
    ' scores.
    Public ReadOnly Pleasure As Double() = {-1, 1, 0, 0.2, 0.4, -0.2}
    Public ReadOnly Time As Double() = {1, -1.5, 0.3, 0, 0.6, 0.5}
    Public Const HarmeanM As Double = 0.46887400153556885
    Public Const HarmeanA As Double = 0.43649922006893527

    Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        form.btnConfig.PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' Raises a control's protected On… method, as Windows Forms does for a leave, a scroll or a
    ''' mouse-up.
    ''' </summary>
    Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Types N into the N box and leaves it.
    ''' </summary>
    Sub SetN(form As Form1, n As Integer)
        form.txtN.Text = CStr(n)
        Raise(form.txtN, "OnLeave", EventArgs.Empty)
    End Sub

    Function MotivationEstimates(form As Form1) As Button()
        Return {form.btnestPleasure, form.btnestPain, form.btnestHope, form.btnestFear, form.btnestAcc, form.btnestRej}
    End Function

    Function AbilityEstimates(form As Form1) As Button()
        Return {form.btnestTime, form.btnestMoney, form.btnestPeff, form.btnestMeff, form.btnestRout, form.btnestSocial}
    End Function

    Function OneBased(values As Double()) As Object()
        Return {Nothing}.Concat(values.Cast(Of Object)()).ToArray()
    End Function

    Function Logistic(sum As Double) As Double
        Return 1 / (1 + Math.Exp(-sum))
    End Function

    ''' <summary>
    ''' Sets N and estimates all twelve factors, then gives pleasure and time the values set here and
    ''' the other ten 0, generates both axes and runs the analysis.
    ''' </summary>
    Function Analysed(pleasure As Double(), time As Double()) As Form1
        Dim form = Open()
        SetN(form, pleasure.Length)
        For Each button In MotivationEstimates(form).Concat(AbilityEstimates(form))
            button.PerformClick()
        Next
        Dim zero = OneBased(New Double(pleasure.Length - 1) {})
        form.gmPleasure = OneBased(pleasure)
        form.gmPain = zero : form.gmHope = zero : form.gmFear = zero : form.gmAcc = zero : form.gmRej = zero
        form.gaTime = OneBased(time)
        form.gaMoney = zero : form.gaPeff = zero : form.gaMeff = zero : form.gaRout = zero : form.gaSocial = zero
        form.btnGenM.PerformClick()
        form.btnGenA.PerformClick()
        form.btnRunAnalysis.PerformClick()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Clicks the button while a timer waits for each dialog that the click opens, and hands the
    ''' dialogs in turn to the answers.
    ''' </summary>
    Sub ClickAnswering(button As Button, ParamArray answers() As Action(Of Form))
        Dim answered As New List(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not TypeOf f Is Form1 And f.Visible And Not answered.Contains(f))
                                       If dialog IsNot Nothing And answered.Count < answers.Length Then
                                           answered.Add(dialog)
                                           answers(answered.Count - 1)(dialog)
                                       End If
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Assert.Equal(answers.Length, answered.Count)
    End Sub

    Sub Press(dialog As Form, caption As String)
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = caption).PerformClick()
    End Sub

    ''' <summary>
    ''' The text that a message box shows (Mono's message box keeps it in msgbox_text).
    ''' </summary>
    Function MessageOf(box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
    End Function

    ''' <summary>
    ''' Types the path into the file dialog's File name box and presses Open.
    ''' </summary>
    Sub Choose(dialog As Form, path As String)
        Dim label = dialog.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
        Dim box = dialog.Controls.OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First()
        box.Text = path
        Press(dialog, "Open")
    End Sub

    ''' <summary>
    ''' Writes the text to a CSV file in a folder of its own and opens the file dialog there: Mono's
    ''' dialog deadlocks when Open is pressed while it still makes thumbnails of a folder's images.
    ''' </summary>
    Function CsvFile(form As Form1, text As String) As String
        Dim folder = Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        form.OpenFileDialog1.InitialDirectory = folder
        Dim path = IO.Path.Combine(folder, "factor.csv")
        File.WriteAllText(path, text)
        Return path
    End Function

    ''' <summary>
    ''' Loads a factor with its Load button from a CSV file holding the text.
    ''' </summary>
    Sub LoadCsv(button As Button, text As String)
        Dim path = CsvFile(CType(button.FindForm(), Form1), text)
        ClickAnswering(button, Sub(d) Choose(d, path))
    End Sub

    ''' <summary>
    ''' A pixel where the chart draws the point of Series1 with this index.
    ''' </summary>
    Function PixelOf(chart As System.Windows.Forms.DataVisualization.Charting.Chart, index As Integer) As Point
        For x = 0 To chart.Width - 1 Step 2
            For y = 0 To chart.Height - 1 Step 2
                If chart.HitTest(x, y).PointIndex = index Then Return New Point(x, y)
            Next
        Next
        Throw New Xunit.Sdk.XunitException("point " & index & " is not drawn")
    End Function

End Module

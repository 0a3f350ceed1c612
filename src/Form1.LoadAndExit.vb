Partial Public Class Form1

    ''' <summary>
    ''' Runs once when the form loads, before it is first shown, so the initial state set here is
    ''' what the user first sees.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The analysis button starts disabled every time the form loads, and nothing in this
        ' method turns it back on.
        btnRunAnalysis.Enabled = False

        ' Threshold (action) line y = k / x through (0.315, 0.315), for x from 0.1 to 1.0 in steps
        ' of 0.01. Slot 0 stays unused, like every array here.
        ReDim xfun(91), yfun(91)
        For i As Integer = 1 To 91
            xfun(i) = (i + 9) / 100
            yfun(i) = 0.315 * 0.315 / xfun(i)
        Next
    End Sub

    Private Sub txtN_TextChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Swaps the two panels so that only the settings group is visible and on top of the z-order.
    ''' </summary>
    Private Sub btnConfig_Click(sender As Object, e As EventArgs)
        ' The analysis group goes to the back and is hidden before the settings group is shown, so
        ' the two never appear overlapped.
        groupAnalysis.SendToBack()
        groupAnalysis.Visible = False
        groupSettings.Visible = True
        groupSettings.BringToFront()
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' This closes whichever form currently has focus. When that is the startup form, Windows
        ' Forms ends the application.
        Form.ActiveForm.Close() 'Closes the program
    End Sub

End Class

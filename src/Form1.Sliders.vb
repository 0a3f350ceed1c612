' Lets the user re-weight factors with sliders and see the effect on Chart1 right away. Each
' handler recomputes one shared axis array: the hope, acc, pain, fear and rej handlers rebuild
' mTempAxis from the gm arrays, and the time, money, rout, peff and meff handlers rebuild
' aTempAxis from the ga arrays. The score for each index is three scaled positive terms minus
' three scaled negative terms, passed through the logistic function 1/(1+e^-v). Every handler then
' replots Series1 with aTempAxis as X and mTempAxis as Y, and calls FProjection last. So nObs,
' both axis arrays and the gm/ga arrays must already be filled, with at least nObs+1 elements,
' before any slider moves.
Partial Public Class Form1

    ''' <summary>
    ''' Rebuilds the Y-axis values. It reads all six gm-side sliders, not only this one, so the
    ''' result is the same whichever of these five handlers fires.
    ''' </summary>
    Private Sub sliHope_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliHope.Scroll
        ' The label shows the raw slider value, for example "20 %".
        lblsliHope.Text = Convert.ToString(sliHope.Value) + " %"

        ' Both arrays get nObs+1 slots (0..nObs). Slot 0 is never written because the loops start
        ' at 1, so index k lines up with the gm arrays' index k.
        Dim vTemp()
        ReDim vTemp(nObs)

        Dim mTemp()
        ReDim mTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            ' Each weight is 1 + slider/100, so a slider at 0 leaves a term unchanged and 20
            ' scales it by 1.2. Pleasure, hope and acc add to v; pain, fear and rej subtract.
            ' Example: pleasure 1, hope 0.5, pain 0.5, others 0, sliHope 20, rest 0 gives v = 1 +
            ' 0.6 − 0.5 = 1.1.
            vTemp(tTemp) = (gmPleasure(tTemp) * (1 + (Convert.ToDouble(sliPleasure.Value) / 100))) + (gmHope(tTemp) * (1 + (Convert.ToDouble(sliHope.Value) / 100))) + (gmAcc(tTemp) * (1 + (Convert.ToDouble(sliAcc.Value) / 100))) - ((gmPain(tTemp) * (1 + (Convert.ToDouble(sliPain.Value) / 100))) + (gmFear(tTemp) * (1 + (Convert.ToDouble(sliFear.Value) / 100))) + (gmRej(tTemp) * (1 + (Convert.ToDouble(sliRej.Value) / 100))))
            ' The logistic function maps any v into the open range (0,1), and v = 0 gives 0.5. For
            ' the example v = 1.1, e^-1.1 ≈ 0.333, so the value is 1/1.333 ≈ 0.750. Large positive
            ' v approaches 1 and large negative v approaches 0.
            mTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))
        Next
        ' The new array replaces the shared one. The X-axis handlers read mTempAxis unchanged, so
        ' their plot keeps the last Y values computed here.
        mTempAxis = mTemp

        ' Clearing first keeps scroll events from piling up duplicate points, because every scroll
        ' re-adds all nObs points.
        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        ' Points pair index k of both axes, so aTempAxis must hold at least nObs+1 entries even
        ' though this handler never touches it.
        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next
        ' Called only after the axis array and the chart are both updated, so it runs against the
        ' new state.
        FProjection()
    End Sub

    ''' <summary>
    ''' Same recomputation as the hope handler. Only the label it updates differs, and the formula
    ''' still reads every gm-side slider.
    ''' </summary>
    Private Sub sliAcc_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliAcc.Scroll
        lblsliAcc.Text = Convert.ToString(sliAcc.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim mTemp()
        ReDim mTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gmPleasure(tTemp) * (1 + (Convert.ToDouble(sliPleasure.Value) / 100))) + (gmHope(tTemp) * (1 + (Convert.ToDouble(sliHope.Value) / 100))) + (gmAcc(tTemp) * (1 + (Convert.ToDouble(sliAcc.Value) / 100))) - ((gmPain(tTemp) * (1 + (Convert.ToDouble(sliPain.Value) / 100))) + (gmFear(tTemp) * (1 + (Convert.ToDouble(sliFear.Value) / 100))) + (gmRej(tTemp) * (1 + (Convert.ToDouble(sliRej.Value) / 100))))
            mTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))
        Next
        mTempAxis = mTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        FProjection()
    End Sub

    ''' <summary>
    ''' The pain weight sits in the subtracted group, so raising this slider lowers v wherever
    ''' gmPain is positive and pulls the plotted Y value toward 0.
    ''' </summary>
    Private Sub sliPain_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliPain.Scroll
        lblsliPain.Text = Convert.ToString(sliPain.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim mTemp()
        ReDim mTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gmPleasure(tTemp) * (1 + (Convert.ToDouble(sliPleasure.Value) / 100))) + (gmHope(tTemp) * (1 + (Convert.ToDouble(sliHope.Value) / 100))) + (gmAcc(tTemp) * (1 + (Convert.ToDouble(sliAcc.Value) / 100))) - ((gmPain(tTemp) * (1 + (Convert.ToDouble(sliPain.Value) / 100))) + (gmFear(tTemp) * (1 + (Convert.ToDouble(sliFear.Value) / 100))) + (gmRej(tTemp) * (1 + (Convert.ToDouble(sliRej.Value) / 100))))
            mTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))
        Next
        mTempAxis = mTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        FProjection()
    End Sub

    ''' <summary>
    ''' Fear is also in the subtracted group. With gmFear 1 and the slider at 50, it removes 1.5
    ''' from v instead of 1.
    ''' </summary>
    Private Sub sliFear_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliFear.Scroll
        lblsliFear.Text = Convert.ToString(sliFear.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim mTemp()
        ReDim mTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gmPleasure(tTemp) * (1 + (Convert.ToDouble(sliPleasure.Value) / 100))) + (gmHope(tTemp) * (1 + (Convert.ToDouble(sliHope.Value) / 100))) + (gmAcc(tTemp) * (1 + (Convert.ToDouble(sliAcc.Value) / 100))) - ((gmPain(tTemp) * (1 + (Convert.ToDouble(sliPain.Value) / 100))) + (gmFear(tTemp) * (1 + (Convert.ToDouble(sliFear.Value) / 100))) + (gmRej(tTemp) * (1 + (Convert.ToDouble(sliRej.Value) / 100))))
            mTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))
        Next
        mTempAxis = mTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        FProjection()
    End Sub

    ''' <summary>
    ''' Rej is the third subtracted term. Apart from its label, this handler matches the other four
    ''' Y-axis handlers.
    ''' </summary>
    Private Sub sliRej_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliRej.Scroll
        lblsliRej.Text = Convert.ToString(sliRej.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim mTemp()
        ReDim mTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gmPleasure(tTemp) * (1 + (Convert.ToDouble(sliPleasure.Value) / 100))) + (gmHope(tTemp) * (1 + (Convert.ToDouble(sliHope.Value) / 100))) + (gmAcc(tTemp) * (1 + (Convert.ToDouble(sliAcc.Value) / 100))) - ((gmPain(tTemp) * (1 + (Convert.ToDouble(sliPain.Value) / 100))) + (gmFear(tTemp) * (1 + (Convert.ToDouble(sliFear.Value) / 100))) + (gmRej(tTemp) * (1 + (Convert.ToDouble(sliRej.Value) / 100))))
            mTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))
        Next
        mTempAxis = mTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        FProjection()
    End Sub

    ''' <summary>
    ''' Rebuilds the X-axis values from the ga arrays. It reads all six ga-side sliders, so any of
    ''' these five handlers yields the same aTempAxis for the same slider positions.
    ''' </summary>
    Private Sub sliTime_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliTime.Scroll
        lblsliTime.Text = Convert.ToString(sliTime.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim aTemp()
        ReDim aTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            ' Time, money and rout add to v, while peff, meff and social are subtracted. Each is
            ' scaled by 1 + slider/100, as on the Y side.
            vTemp(tTemp) = (gaTime(tTemp) * (1 + (Convert.ToDouble(sliTime.Value) / 100))) + (gaMoney(tTemp) * (1 + (Convert.ToDouble(sliMoney.Value) / 100))) + (gaRout(tTemp) * (1 + (Convert.ToDouble(sliRout.Value) / 100))) - ((gaPeff(tTemp) * (1 + (Convert.ToDouble(sliPeff.Value) / 100))) + (gaMeff(tTemp) * (1 + (Convert.ToDouble(sliMeff.Value) / 100))) + (gaSocial(tTemp) * (1 + (Convert.ToDouble(sliSocial.Value) / 100))))
            ' The same logistic squashing puts X values in (0,1). For example, v = −1.1 gives
            ' 1/(1+3.004) ≈ 0.250.
            aTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))

        Next
        ' Only the X array is replaced here. The Y values come from whatever mTempAxis last held.
        aTempAxis = aTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            ' Y still comes from mTempAxis, so moving an X-side slider shifts points horizontally
            ' only.
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        ' Runs after aTempAxis and the chart are both refreshed.
        FProjection()
    End Sub

    ''' <summary>
    ''' Identical to the time handler apart from the label. Money is one of the three added terms.
    ''' </summary>
    Private Sub sliMoney_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliMoney.Scroll
        lblsliMoney.Text = Convert.ToString(sliMoney.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim aTemp()
        ReDim aTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gaTime(tTemp) * (1 + (Convert.ToDouble(sliTime.Value) / 100))) + (gaMoney(tTemp) * (1 + (Convert.ToDouble(sliMoney.Value) / 100))) + (gaRout(tTemp) * (1 + (Convert.ToDouble(sliRout.Value) / 100))) - ((gaPeff(tTemp) * (1 + (Convert.ToDouble(sliPeff.Value) / 100))) + (gaMeff(tTemp) * (1 + (Convert.ToDouble(sliMeff.Value) / 100))) + (gaSocial(tTemp) * (1 + (Convert.ToDouble(sliSocial.Value) / 100))))
            aTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))

        Next
        aTempAxis = aTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        FProjection()
    End Sub

    ''' <summary>
    ''' Rout is the third added term on the X side. Raising it raises v and moves points right
    ''' wherever gaRout is positive.
    ''' </summary>
    Private Sub sliRout_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliRout.Scroll
        lblsliRout.Text = Convert.ToString(sliRout.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim aTemp()
        ReDim aTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gaTime(tTemp) * (1 + (Convert.ToDouble(sliTime.Value) / 100))) + (gaMoney(tTemp) * (1 + (Convert.ToDouble(sliMoney.Value) / 100))) + (gaRout(tTemp) * (1 + (Convert.ToDouble(sliRout.Value) / 100))) - ((gaPeff(tTemp) * (1 + (Convert.ToDouble(sliPeff.Value) / 100))) + (gaMeff(tTemp) * (1 + (Convert.ToDouble(sliMeff.Value) / 100))) + (gaSocial(tTemp) * (1 + (Convert.ToDouble(sliSocial.Value) / 100))))
            aTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))

        Next
        aTempAxis = aTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        FProjection()
    End Sub

    ''' <summary>
    ''' Peff is subtracted, so raising this slider moves points left wherever gaPeff is positive.
    ''' </summary>
    Private Sub sliPeff_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliPeff.Scroll
        lblsliPeff.Text = Convert.ToString(sliPeff.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim aTemp()
        ReDim aTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gaTime(tTemp) * (1 + (Convert.ToDouble(sliTime.Value) / 100))) + (gaMoney(tTemp) * (1 + (Convert.ToDouble(sliMoney.Value) / 100))) + (gaRout(tTemp) * (1 + (Convert.ToDouble(sliRout.Value) / 100))) - ((gaPeff(tTemp) * (1 + (Convert.ToDouble(sliPeff.Value) / 100))) + (gaMeff(tTemp) * (1 + (Convert.ToDouble(sliMeff.Value) / 100))) + (gaSocial(tTemp) * (1 + (Convert.ToDouble(sliSocial.Value) / 100))))
            aTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))

        Next
        aTempAxis = aTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        FProjection()
    End Sub

    ''' <summary>
    ''' Meff is subtracted like peff, and this handler otherwise matches the other X-axis handlers.
    ''' </summary>
    Private Sub sliMeff_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliMeff.Scroll
        lblsliMeff.Text = Convert.ToString(sliMeff.Value) + " %"

        Dim vTemp()
        ReDim vTemp(nObs)

        Dim aTemp()
        ReDim aTemp(nObs)

        Dim tTemp As Double

        For tTemp = 1 To nObs
            vTemp(tTemp) = (gaTime(tTemp) * (1 + (Convert.ToDouble(sliTime.Value) / 100))) + (gaMoney(tTemp) * (1 + (Convert.ToDouble(sliMoney.Value) / 100))) + (gaRout(tTemp) * (1 + (Convert.ToDouble(sliRout.Value) / 100))) - ((gaPeff(tTemp) * (1 + (Convert.ToDouble(sliPeff.Value) / 100))) + (gaMeff(tTemp) * (1 + (Convert.ToDouble(sliMeff.Value) / 100))) + (gaSocial(tTemp) * (1 + (Convert.ToDouble(sliSocial.Value) / 100))))
            aTemp(tTemp) = 1 / (1 + (Math.E ^ (-vTemp(tTemp))))

        Next
        aTempAxis = aTemp

        Chart1.Series("Series1").Points.Clear()

        Dim kTemp As Double

        For kTemp = 1 To nObs
            Chart1.Series("Series1").Points.AddXY(aTempAxis(kTemp), mTempAxis(kTemp))
        Next

        ' The same final step as every other handler, after the chart shows the new X values.
        FProjection()
    End Sub

End Class

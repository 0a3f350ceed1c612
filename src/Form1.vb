' Designer-generated half of the partial Form1 class, holding its control fields and a set of
' public data fields that the rest of the class shares. The controls are declared WithEvents, so
' event handlers elsewhere in Form1 can bind to them with Handles clauses. The public arrays are
' declared without bounds, so each stays Nothing until other code sizes or assigns it. The scalar
' fields start at 0.0.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1

    'Richiesto da Progettazione Windows Form
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one moves every
    ''' Handles-bound handler from the old control to the new one. Replacing a control therefore
    ''' keeps its handlers.
    ''' </summary>
    Friend WithEvents sliRej As System.Windows.Forms.TrackBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sliFear As System.Windows.Forms.TrackBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents sliPain As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The lblsli labels carry the same suffixes as the sliders declared beside them, such as
    ''' Social with sliSocial and Meff with sliMeff.
    ''' </summary>
    Friend WithEvents lblsliSocial As System.Windows.Forms.Label
    Friend WithEvents lblsliMeff As System.Windows.Forms.Label
    Friend WithEvents lblsliPeff As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sliSocial As System.Windows.Forms.TrackBar
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents sliMeff As System.Windows.Forms.TrackBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents sliPeff As System.Windows.Forms.TrackBar
    Friend WithEvents lblsliRout As System.Windows.Forms.Label
    Friend WithEvents lblsliMoney As System.Windows.Forms.Label
    Friend WithEvents lblsliTime As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents sliRout As System.Windows.Forms.TrackBar
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents sliMoney As System.Windows.Forms.TrackBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents sliTime As System.Windows.Forms.TrackBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The buttons come in btnest and btnLoad pairs, one pair per suffix.
    ''' </summary>
    Friend WithEvents btnestSocial As System.Windows.Forms.Button
    Friend WithEvents btnLoadSocial As System.Windows.Forms.Button
    Friend WithEvents btnestRout As System.Windows.Forms.Button
    Friend WithEvents btnLoadRout As System.Windows.Forms.Button
    Friend WithEvents btnestMeff As System.Windows.Forms.Button
    Friend WithEvents btnLoadMeff As System.Windows.Forms.Button
    Friend WithEvents btnestPeff As System.Windows.Forms.Button
    Friend WithEvents btnLoadPeff As System.Windows.Forms.Button
    Friend WithEvents btnestMoney As System.Windows.Forms.Button
    Friend WithEvents btnLoadMoney As System.Windows.Forms.Button
    Friend WithEvents btnestTime As System.Windows.Forms.Button
    Friend WithEvents btnLoadTime As System.Windows.Forms.Button
    Friend WithEvents btnestRej As System.Windows.Forms.Button
    Friend WithEvents btnLoadRej As System.Windows.Forms.Button
    Friend WithEvents btnestAcc As System.Windows.Forms.Button
    Friend WithEvents btnLoadAcc As System.Windows.Forms.Button
    Friend WithEvents btnestFear As System.Windows.Forms.Button
    Friend WithEvents btnLoadFear As System.Windows.Forms.Button
    Friend WithEvents btnestHope As System.Windows.Forms.Button
    Friend WithEvents btnLoadHope As System.Windows.Forms.Button
    Friend WithEvents btnestPain As System.Windows.Forms.Button
    Friend WithEvents btnLoadPain As System.Windows.Forms.Button
    Friend WithEvents lblabil As System.Windows.Forms.Label
    Friend WithEvents lblmotiv As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update controls
    ''' directly without invoking.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents chartBoxplot As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chkProjection As System.Windows.Forms.CheckBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label

    ''' <summary>
    ''' Elements are typed Object, so numbers stored here are boxed. Arithmetic on them needs a
    ''' conversion or late binding. Reading Length before the array is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Public gmPleasure() As Object
    Public gmPain() As Object
    Public gmHope() As Object
    Public gmFear() As Object
    Public gmAcc() As Object
    Public gmRej() As Object
    Public mAxis() As Object
    Public mTempAxis() As Object
    Public gaTime() As Object
    Public gaMoney() As Object
    Public gaPeff() As Object
    Public gaMeff() As Object
    Public gaRout() As Object
    Public gaSocial() As Object
    Public aAxis() As Object
    Public aTempAxis() As Object
    ''' <summary>
    ''' These Double arrays, like the Object arrays above, are Nothing until they are sized.
    ''' </summary>
    Public xfun() As Double
    Public yfun() As Double
    ''' <summary>
    ''' nObs is a Double, so dividing by it while it is still 0 raises no exception. For example, 5
    ''' / 0 gives Infinity and 0 / 0 gives NaN, and the bad value spreads silently through later
    ''' results.
    ''' </summary>
    Public nObs As Double
    ''' <summary>
    ''' harmeanM and harmeanA start at 0.0 until assigned.
    ''' </summary>
    Public harmeanM As Double
    Public harmeanA As Double
End Class

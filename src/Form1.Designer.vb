Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend11 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea12 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend12 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint11 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, "0,0,0,0,0,0")
        Dim DataPoint12 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, "0,0,0,0,0,0")
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.frmHeader = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.groupAnalysis = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblabil = New System.Windows.Forms.Label()
        Me.lblmotiv = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.txtusrID = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblRecTrigger = New System.Windows.Forms.Label()
        Me.lblTriggertype = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblsliSocial = New System.Windows.Forms.Label()
        Me.lblsliMeff = New System.Windows.Forms.Label()
        Me.lblsliPeff = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.sliSocial = New System.Windows.Forms.TrackBar()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.sliMeff = New System.Windows.Forms.TrackBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.sliPeff = New System.Windows.Forms.TrackBar()
        Me.lblsliRout = New System.Windows.Forms.Label()
        Me.lblsliMoney = New System.Windows.Forms.Label()
        Me.lblsliTime = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.sliRout = New System.Windows.Forms.TrackBar()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.sliMoney = New System.Windows.Forms.TrackBar()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.sliTime = New System.Windows.Forms.TrackBar()
        Me.chartBar = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chartTrigger = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblsliRej = New System.Windows.Forms.Label()
        Me.lblsliFear = New System.Windows.Forms.Label()
        Me.lblsliPain = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sliRej = New System.Windows.Forms.TrackBar()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.sliFear = New System.Windows.Forms.TrackBar()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.sliPain = New System.Windows.Forms.TrackBar()
        Me.lblsliAcc = New System.Windows.Forms.Label()
        Me.lblsliHope = New System.Windows.Forms.Label()
        Me.lblsliPleasure = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.sliAcc = New System.Windows.Forms.TrackBar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sliHope = New System.Windows.Forms.TrackBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.sliPleasure = New System.Windows.Forms.TrackBar()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.chkFacilitator = New System.Windows.Forms.CheckBox()
        Me.chkSpark = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkProjection = New System.Windows.Forms.CheckBox()
        Me.chkFixed = New System.Windows.Forms.CheckBox()
        Me.chkDyn = New System.Windows.Forms.CheckBox()
        Me.groupReport = New System.Windows.Forms.GroupBox()
        Me.chartBoxplot = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.groupSettings = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnNetlogo = New System.Windows.Forms.Button()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnRunAnalysis = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnestSocial = New System.Windows.Forms.Button()
        Me.btnLoadSocial = New System.Windows.Forms.Button()
        Me.btnestRout = New System.Windows.Forms.Button()
        Me.btnLoadRout = New System.Windows.Forms.Button()
        Me.btnestMeff = New System.Windows.Forms.Button()
        Me.btnLoadMeff = New System.Windows.Forms.Button()
        Me.btnestPeff = New System.Windows.Forms.Button()
        Me.btnLoadPeff = New System.Windows.Forms.Button()
        Me.btnestMoney = New System.Windows.Forms.Button()
        Me.btnLoadMoney = New System.Windows.Forms.Button()
        Me.btnestTime = New System.Windows.Forms.Button()
        Me.btnLoadTime = New System.Windows.Forms.Button()
        Me.lblAaxis = New System.Windows.Forms.Label()
        Me.btnGenA = New System.Windows.Forms.Button()
        Me.btnFullA = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnestRej = New System.Windows.Forms.Button()
        Me.btnLoadRej = New System.Windows.Forms.Button()
        Me.btnestAcc = New System.Windows.Forms.Button()
        Me.btnLoadAcc = New System.Windows.Forms.Button()
        Me.btnestFear = New System.Windows.Forms.Button()
        Me.btnLoadFear = New System.Windows.Forms.Button()
        Me.btnestHope = New System.Windows.Forms.Button()
        Me.btnLoadHope = New System.Windows.Forms.Button()
        Me.btnestPain = New System.Windows.Forms.Button()
        Me.btnLoadPain = New System.Windows.Forms.Button()
        Me.lblMaxis = New System.Windows.Forms.Label()
        Me.btnGenM = New System.Windows.Forms.Button()
        Me.btnFullM = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnestPleasure = New System.Windows.Forms.Button()
        Me.btnLoadPleasure = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnConfig = New System.Windows.Forms.Button()
        Me.btnAnalitico = New System.Windows.Forms.Button()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblVersion = New System.Windows.Forms.Label()
        CType(Me.frmHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupAnalysis.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.sliSocial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliMeff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliPeff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliRout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartTrigger, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.sliRej, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliFear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliPain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliHope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliPleasure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.groupReport.SuspendLayout()
        CType(Me.chartBoxplot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSettings.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmHeader
        '
        Me.frmHeader.BackColor = System.Drawing.Color.DodgerBlue
        Me.frmHeader.Location = New System.Drawing.Point(-9, -244)
        Me.frmHeader.Name = "frmHeader"
        Me.frmHeader.Size = New System.Drawing.Size(1237, 335)
        Me.frmHeader.TabIndex = 3
        Me.frmHeader.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(22, 65)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(309, 17)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Persuasive Technology Evaluation Environment"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(12, 11)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(272, 55)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "Persuasivo"
        '
        'groupAnalysis
        '
        Me.groupAnalysis.BackColor = System.Drawing.Color.White
        Me.groupAnalysis.Controls.Add(Me.GroupBox6)
        Me.groupAnalysis.Controls.Add(Me.GroupBox4)
        Me.groupAnalysis.Controls.Add(Me.chartBar)
        Me.groupAnalysis.Controls.Add(Me.chartTrigger)
        Me.groupAnalysis.Controls.Add(Me.GroupBox8)
        Me.groupAnalysis.Controls.Add(Me.Chart1)
        Me.groupAnalysis.Controls.Add(Me.GroupBox3)
        Me.groupAnalysis.Controls.Add(Me.GroupBox5)
        Me.groupAnalysis.Controls.Add(Me.groupReport)
        Me.groupAnalysis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.groupAnalysis.Location = New System.Drawing.Point(13, 104)
        Me.groupAnalysis.Name = "groupAnalysis"
        Me.groupAnalysis.Size = New System.Drawing.Size(1198, 577)
        Me.groupAnalysis.TabIndex = 30
        Me.groupAnalysis.TabStop = False
        Me.groupAnalysis.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblabil)
        Me.GroupBox6.Controls.Add(Me.lblmotiv)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Button13)
        Me.GroupBox6.Controls.Add(Me.Button27)
        Me.GroupBox6.Controls.Add(Me.txtusrID)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.lblRecTrigger)
        Me.GroupBox6.Controls.Add(Me.lblTriggertype)
        Me.GroupBox6.Location = New System.Drawing.Point(860, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(332, 121)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Individual Analysis"
        '
        'lblabil
        '
        Me.lblabil.AutoSize = True
        Me.lblabil.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblabil.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblabil.Location = New System.Drawing.Point(84, 95)
        Me.lblabil.Name = "lblabil"
        Me.lblabil.Size = New System.Drawing.Size(40, 17)
        Me.lblabil.TabIndex = 41
        Me.lblabil.Text = "0.23"
        Me.lblabil.Visible = False
        '
        'lblmotiv
        '
        Me.lblmotiv.AutoSize = True
        Me.lblmotiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmotiv.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblmotiv.Location = New System.Drawing.Point(84, 73)
        Me.lblmotiv.Name = "lblmotiv"
        Me.lblmotiv.Size = New System.Drawing.Size(40, 17)
        Me.lblmotiv.TabIndex = 40
        Me.lblmotiv.Text = "0.23"
        Me.lblmotiv.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 17)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Ability: "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 73)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 17)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Motivation: "
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(234, 25)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(92, 43)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "More"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(134, 26)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(92, 42)
        Me.Button27.TabIndex = 2
        Me.Button27.Text = "Locate"
        Me.Button27.UseVisualStyleBackColor = True
        Me.Button27.Visible = False
        '
        'txtusrID
        '
        Me.txtusrID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtusrID.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtusrID.Location = New System.Drawing.Point(10, 43)
        Me.txtusrID.Name = "txtusrID"
        Me.txtusrID.Size = New System.Drawing.Size(114, 15)
        Me.txtusrID.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "User ID:"
        '
        'lblRecTrigger
        '
        Me.lblRecTrigger.AutoSize = True
        Me.lblRecTrigger.Location = New System.Drawing.Point(169, 73)
        Me.lblRecTrigger.Name = "lblRecTrigger"
        Me.lblRecTrigger.Size = New System.Drawing.Size(157, 17)
        Me.lblRecTrigger.TabIndex = 36
        Me.lblRecTrigger.Text = "Recommended Trigger:"
        '
        'lblTriggertype
        '
        Me.lblTriggertype.AutoSize = True
        Me.lblTriggertype.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTriggertype.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblTriggertype.Location = New System.Drawing.Point(172, 95)
        Me.lblTriggertype.Name = "lblTriggertype"
        Me.lblTriggertype.Size = New System.Drawing.Size(50, 17)
        Me.lblTriggertype.TabIndex = 37
        Me.lblTriggertype.Text = "Spark"
        Me.lblTriggertype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTriggertype.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblsliSocial)
        Me.GroupBox4.Controls.Add(Me.lblsliMeff)
        Me.GroupBox4.Controls.Add(Me.lblsliPeff)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.sliSocial)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.sliMeff)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.sliPeff)
        Me.GroupBox4.Controls.Add(Me.lblsliRout)
        Me.GroupBox4.Controls.Add(Me.lblsliMoney)
        Me.GroupBox4.Controls.Add(Me.lblsliTime)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.sliRout)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.sliMoney)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.sliTime)
        Me.GroupBox4.Location = New System.Drawing.Point(552, 372)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(640, 199)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ability Control"
        '
        'lblsliSocial
        '
        Me.lblsliSocial.AutoSize = True
        Me.lblsliSocial.Location = New System.Drawing.Point(582, 104)
        Me.lblsliSocial.Name = "lblsliSocial"
        Me.lblsliSocial.Size = New System.Drawing.Size(32, 17)
        Me.lblsliSocial.TabIndex = 38
        Me.lblsliSocial.Text = "0 %"
        '
        'lblsliMeff
        '
        Me.lblsliMeff.AutoSize = True
        Me.lblsliMeff.Location = New System.Drawing.Point(378, 104)
        Me.lblsliMeff.Name = "lblsliMeff"
        Me.lblsliMeff.Size = New System.Drawing.Size(32, 17)
        Me.lblsliMeff.TabIndex = 37
        Me.lblsliMeff.Text = "0 %"
        '
        'lblsliPeff
        '
        Me.lblsliPeff.AutoSize = True
        Me.lblsliPeff.Location = New System.Drawing.Point(169, 104)
        Me.lblsliPeff.Name = "lblsliPeff"
        Me.lblsliPeff.Size = New System.Drawing.Size(32, 17)
        Me.lblsliPeff.TabIndex = 36
        Me.lblsliPeff.Text = "0 %"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(430, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(109, 17)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "Social Deviation"
        '
        'sliSocial
        '
        Me.sliSocial.Location = New System.Drawing.Point(420, 129)
        Me.sliSocial.Maximum = 100
        Me.sliSocial.Name = "sliSocial"
        Me.sliSocial.Size = New System.Drawing.Size(201, 56)
        Me.sliSocial.TabIndex = 34
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(226, 103)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 17)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "Mental Effort"
        '
        'sliMeff
        '
        Me.sliMeff.Location = New System.Drawing.Point(213, 129)
        Me.sliMeff.Maximum = 100
        Me.sliMeff.Name = "sliMeff"
        Me.sliMeff.Size = New System.Drawing.Size(201, 56)
        Me.sliMeff.TabIndex = 32
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 104)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(98, 17)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "Physical Effort"
        '
        'sliPeff
        '
        Me.sliPeff.Location = New System.Drawing.Point(6, 129)
        Me.sliPeff.Maximum = 100
        Me.sliPeff.Name = "sliPeff"
        Me.sliPeff.Size = New System.Drawing.Size(201, 56)
        Me.sliPeff.TabIndex = 30
        '
        'lblsliRout
        '
        Me.lblsliRout.AutoSize = True
        Me.lblsliRout.Location = New System.Drawing.Point(582, 26)
        Me.lblsliRout.Name = "lblsliRout"
        Me.lblsliRout.Size = New System.Drawing.Size(32, 17)
        Me.lblsliRout.TabIndex = 29
        Me.lblsliRout.Text = "0 %"
        '
        'lblsliMoney
        '
        Me.lblsliMoney.AutoSize = True
        Me.lblsliMoney.Location = New System.Drawing.Point(378, 26)
        Me.lblsliMoney.Name = "lblsliMoney"
        Me.lblsliMoney.Size = New System.Drawing.Size(32, 17)
        Me.lblsliMoney.TabIndex = 28
        Me.lblsliMoney.Text = "0 %"
        '
        'lblsliTime
        '
        Me.lblsliTime.AutoSize = True
        Me.lblsliTime.Location = New System.Drawing.Point(169, 26)
        Me.lblsliTime.Name = "lblsliTime"
        Me.lblsliTime.Size = New System.Drawing.Size(32, 17)
        Me.lblsliTime.TabIndex = 27
        Me.lblsliTime.Text = "0 %"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(430, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(57, 17)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "Routine"
        '
        'sliRout
        '
        Me.sliRout.Location = New System.Drawing.Point(420, 51)
        Me.sliRout.Maximum = 100
        Me.sliRout.Name = "sliRout"
        Me.sliRout.Size = New System.Drawing.Size(201, 56)
        Me.sliRout.TabIndex = 25
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(226, 25)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 17)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "Money"
        '
        'sliMoney
        '
        Me.sliMoney.Location = New System.Drawing.Point(213, 51)
        Me.sliMoney.Maximum = 100
        Me.sliMoney.Name = "sliMoney"
        Me.sliMoney.Size = New System.Drawing.Size(201, 56)
        Me.sliMoney.TabIndex = 23
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(16, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 17)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "Time"
        '
        'sliTime
        '
        Me.sliTime.Location = New System.Drawing.Point(6, 51)
        Me.sliTime.Maximum = 100
        Me.sliTime.Name = "sliTime"
        Me.sliTime.Size = New System.Drawing.Size(201, 56)
        Me.sliTime.TabIndex = 21
        '
        'chartBar
        '
        Me.chartBar.BorderSkin.BackColor = System.Drawing.Color.Transparent
        Me.chartBar.BorderSkin.BackSecondaryColor = System.Drawing.Color.White
        Me.chartBar.BorderSkin.BorderWidth = 0
        ChartArea11.Name = "ChartArea1"
        Me.chartBar.ChartAreas.Add(ChartArea11)
        Legend11.Name = "Legend1"
        Me.chartBar.Legends.Add(Legend11)
        Me.chartBar.Location = New System.Drawing.Point(18, 442)
        Me.chartBar.Name = "chartBar"
        Series11.BorderWidth = 0
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Bar
        Series11.Legend = "Legend1"
        Series11.MarkerBorderWidth = 0
        Series11.MarkerColor = System.Drawing.Color.White
        Series11.Name = "Series1"
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Bar
        Series12.Color = System.Drawing.Color.Silver
        Series12.Legend = "Legend1"
        Series12.MarkerBorderWidth = 0
        Series12.Name = "Series2"
        Me.chartBar.Series.Add(Series11)
        Me.chartBar.Series.Add(Series12)
        Me.chartBar.Size = New System.Drawing.Size(521, 112)
        Me.chartBar.TabIndex = 39
        Me.chartBar.Text = "Chart2"
        '
        'chartTrigger
        '
        Me.chartTrigger.BackImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chartTrigger.BorderlineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chartTrigger.BorderlineWidth = 0
        ChartArea12.Name = "ChartArea1"
        Me.chartTrigger.ChartAreas.Add(ChartArea12)
        Legend12.Name = "Legend1"
        Me.chartTrigger.Legends.Add(Legend12)
        Me.chartTrigger.Location = New System.Drawing.Point(147, 168)
        Me.chartTrigger.Name = "chartTrigger"
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
        Series13.Color = System.Drawing.Color.DodgerBlue
        Series13.Legend = "Legend1"
        Series13.Name = "Series1"
        DataPoint11.LegendText = "#VAL Spark"
        DataPoint12.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataPoint12.LegendText = "#VAL Facilitator"
        Series13.Points.Add(DataPoint11)
        Series13.Points.Add(DataPoint12)
        Series13.YValuesPerPoint = 6
        Me.chartTrigger.Series.Add(Series13)
        Me.chartTrigger.Size = New System.Drawing.Size(405, 286)
        Me.chartTrigger.TabIndex = 38
        Me.chartTrigger.Text = "Chart3"
        Me.chartTrigger.Visible = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblsliRej)
        Me.GroupBox8.Controls.Add(Me.lblsliFear)
        Me.GroupBox8.Controls.Add(Me.lblsliPain)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.sliRej)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.sliFear)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.sliPain)
        Me.GroupBox8.Controls.Add(Me.lblsliAcc)
        Me.GroupBox8.Controls.Add(Me.lblsliHope)
        Me.GroupBox8.Controls.Add(Me.lblsliPleasure)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.sliAcc)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.sliHope)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.sliPleasure)
        Me.GroupBox8.Location = New System.Drawing.Point(552, 168)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(640, 198)
        Me.GroupBox8.TabIndex = 12
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Motivation Control"
        '
        'lblsliRej
        '
        Me.lblsliRej.AutoSize = True
        Me.lblsliRej.Location = New System.Drawing.Point(582, 104)
        Me.lblsliRej.Name = "lblsliRej"
        Me.lblsliRej.Size = New System.Drawing.Size(32, 17)
        Me.lblsliRej.TabIndex = 38
        Me.lblsliRej.Text = "0 %"
        '
        'lblsliFear
        '
        Me.lblsliFear.AutoSize = True
        Me.lblsliFear.Location = New System.Drawing.Point(378, 104)
        Me.lblsliFear.Name = "lblsliFear"
        Me.lblsliFear.Size = New System.Drawing.Size(32, 17)
        Me.lblsliFear.TabIndex = 37
        Me.lblsliFear.Text = "0 %"
        '
        'lblsliPain
        '
        Me.lblsliPain.AutoSize = True
        Me.lblsliPain.Location = New System.Drawing.Point(169, 104)
        Me.lblsliPain.Name = "lblsliPain"
        Me.lblsliPain.Size = New System.Drawing.Size(32, 17)
        Me.lblsliPain.TabIndex = 36
        Me.lblsliPain.Text = "0 %"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(430, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 17)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Rejection"
        '
        'sliRej
        '
        Me.sliRej.Location = New System.Drawing.Point(420, 129)
        Me.sliRej.Maximum = 100
        Me.sliRej.Name = "sliRej"
        Me.sliRej.Size = New System.Drawing.Size(201, 56)
        Me.sliRej.TabIndex = 34
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(226, 103)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 17)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "Fear"
        '
        'sliFear
        '
        Me.sliFear.Location = New System.Drawing.Point(213, 129)
        Me.sliFear.Maximum = 100
        Me.sliFear.Name = "sliFear"
        Me.sliFear.Size = New System.Drawing.Size(201, 56)
        Me.sliFear.TabIndex = 32
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(16, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 17)
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "Pain"
        '
        'sliPain
        '
        Me.sliPain.Location = New System.Drawing.Point(6, 129)
        Me.sliPain.Maximum = 100
        Me.sliPain.Name = "sliPain"
        Me.sliPain.Size = New System.Drawing.Size(201, 56)
        Me.sliPain.TabIndex = 30
        '
        'lblsliAcc
        '
        Me.lblsliAcc.AutoSize = True
        Me.lblsliAcc.Location = New System.Drawing.Point(582, 31)
        Me.lblsliAcc.Name = "lblsliAcc"
        Me.lblsliAcc.Size = New System.Drawing.Size(32, 17)
        Me.lblsliAcc.TabIndex = 29
        Me.lblsliAcc.Text = "0 %"
        '
        'lblsliHope
        '
        Me.lblsliHope.AutoSize = True
        Me.lblsliHope.Location = New System.Drawing.Point(378, 29)
        Me.lblsliHope.Name = "lblsliHope"
        Me.lblsliHope.Size = New System.Drawing.Size(32, 17)
        Me.lblsliHope.TabIndex = 28
        Me.lblsliHope.Text = "0 %"
        '
        'lblsliPleasure
        '
        Me.lblsliPleasure.AutoSize = True
        Me.lblsliPleasure.Location = New System.Drawing.Point(169, 29)
        Me.lblsliPleasure.Name = "lblsliPleasure"
        Me.lblsliPleasure.Size = New System.Drawing.Size(32, 17)
        Me.lblsliPleasure.TabIndex = 27
        Me.lblsliPleasure.Text = "0 %"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(430, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 17)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Acceptance"
        '
        'sliAcc
        '
        Me.sliAcc.Location = New System.Drawing.Point(420, 51)
        Me.sliAcc.Maximum = 100
        Me.sliAcc.Name = "sliAcc"
        Me.sliAcc.Size = New System.Drawing.Size(201, 56)
        Me.sliAcc.TabIndex = 25
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(226, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 17)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Hope"
        '
        'sliHope
        '
        Me.sliHope.Location = New System.Drawing.Point(213, 51)
        Me.sliHope.Maximum = 100
        Me.sliHope.Name = "sliHope"
        Me.sliHope.Size = New System.Drawing.Size(201, 56)
        Me.sliHope.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 17)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Pleasure"
        '
        'sliPleasure
        '
        Me.sliPleasure.Location = New System.Drawing.Point(6, 51)
        Me.sliPleasure.Maximum = 100
        Me.sliPleasure.Name = "sliPleasure"
        Me.sliPleasure.Size = New System.Drawing.Size(201, 56)
        Me.sliPleasure.TabIndex = 21
        '
        'Chart1
        '
        ChartArea13.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea13)
        Me.Chart1.Location = New System.Drawing.Point(6, 10)
        Me.Chart1.Name = "Chart1"
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series14.Name = "Series1"
        Series15.BorderWidth = 2
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Color = System.Drawing.Color.Red
        Series15.Name = "Series2"
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series16.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series16.Name = "Series3"
        Series17.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Black
        Series17.Name = "Series4"
        Series18.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.Color = System.Drawing.Color.Black
        Series18.Name = "Series5"
        Series19.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series19.Color = System.Drawing.Color.Red
        Series19.Name = "Series6"
        Series19.YValuesPerPoint = 2
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series20.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series20.Name = "Series7"
        Series20.YValuesPerPoint = 2
        Series21.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series21.BorderWidth = 2
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series21.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series21.Name = "Series8"
        Me.Chart1.Series.Add(Series14)
        Me.Chart1.Series.Add(Series15)
        Me.Chart1.Series.Add(Series16)
        Me.Chart1.Series.Add(Series17)
        Me.Chart1.Series.Add(Series18)
        Me.Chart1.Series.Add(Series19)
        Me.Chart1.Series.Add(Series20)
        Me.Chart1.Series.Add(Series21)
        Me.Chart1.Size = New System.Drawing.Size(521, 426)
        Me.Chart1.TabIndex = 11
        Me.Chart1.Text = "Chart1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.chkFacilitator)
        Me.GroupBox3.Controls.Add(Me.chkSpark)
        Me.GroupBox3.Location = New System.Drawing.Point(709, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(145, 124)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Triggers"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(11, 93)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(69, 21)
        Me.CheckBox5.TabIndex = 3
        Me.CheckBox5.Text = "Signal"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'chkFacilitator
        '
        Me.chkFacilitator.AutoSize = True
        Me.chkFacilitator.Location = New System.Drawing.Point(11, 59)
        Me.chkFacilitator.Name = "chkFacilitator"
        Me.chkFacilitator.Size = New System.Drawing.Size(91, 21)
        Me.chkFacilitator.TabIndex = 1
        Me.chkFacilitator.Text = "Facilitator"
        Me.chkFacilitator.UseVisualStyleBackColor = True
        '
        'chkSpark
        '
        Me.chkSpark.AutoSize = True
        Me.chkSpark.Location = New System.Drawing.Point(11, 23)
        Me.chkSpark.Name = "chkSpark"
        Me.chkSpark.Size = New System.Drawing.Size(67, 21)
        Me.chkSpark.TabIndex = 0
        Me.chkSpark.Text = "Spark"
        Me.chkSpark.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkProjection)
        Me.GroupBox5.Controls.Add(Me.chkFixed)
        Me.GroupBox5.Controls.Add(Me.chkDyn)
        Me.GroupBox5.Location = New System.Drawing.Point(558, 21)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(145, 124)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Threshold Line"
        '
        'chkProjection
        '
        Me.chkProjection.AutoSize = True
        Me.chkProjection.Location = New System.Drawing.Point(10, 96)
        Me.chkProjection.Name = "chkProjection"
        Me.chkProjection.Size = New System.Drawing.Size(93, 21)
        Me.chkProjection.TabIndex = 2
        Me.chkProjection.Text = "Projection"
        Me.chkProjection.UseVisualStyleBackColor = True
        '
        'chkFixed
        '
        Me.chkFixed.AutoSize = True
        Me.chkFixed.Location = New System.Drawing.Point(10, 60)
        Me.chkFixed.Name = "chkFixed"
        Me.chkFixed.Size = New System.Drawing.Size(63, 21)
        Me.chkFixed.TabIndex = 1
        Me.chkFixed.Text = "Fixed"
        Me.chkFixed.UseVisualStyleBackColor = True
        '
        'chkDyn
        '
        Me.chkDyn.AutoSize = True
        Me.chkDyn.Location = New System.Drawing.Point(10, 24)
        Me.chkDyn.Name = "chkDyn"
        Me.chkDyn.Size = New System.Drawing.Size(84, 21)
        Me.chkDyn.TabIndex = 0
        Me.chkDyn.Text = "Dynamic"
        Me.chkDyn.UseVisualStyleBackColor = True
        '
        'groupReport
        '
        Me.groupReport.Controls.Add(Me.chartBoxplot)
        Me.groupReport.Location = New System.Drawing.Point(62, 114)
        Me.groupReport.Name = "groupReport"
        Me.groupReport.Size = New System.Drawing.Size(1198, 577)
        Me.groupReport.TabIndex = 39
        Me.groupReport.TabStop = False
        Me.groupReport.Visible = False
        '
        'chartBoxplot
        '
        ChartArea14.Name = "ChartArea1"
        Me.chartBoxplot.ChartAreas.Add(ChartArea14)
        Legend13.Name = "Legend1"
        Me.chartBoxplot.Legends.Add(Legend13)
        Me.chartBoxplot.Location = New System.Drawing.Point(17, 21)
        Me.chartBoxplot.Name = "chartBoxplot"
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.BoxPlot
        Series22.Legend = "Legend1"
        Series22.Name = "Series3"
        Series22.YValuesPerPoint = 6
        Me.chartBoxplot.Series.Add(Series22)
        Me.chartBoxplot.Size = New System.Drawing.Size(757, 544)
        Me.chartBoxplot.TabIndex = 1
        Me.chartBoxplot.Text = "Chart2"
        '
        'groupSettings
        '
        Me.groupSettings.Controls.Add(Me.GroupBox7)
        Me.groupSettings.Controls.Add(Me.btnRunAnalysis)
        Me.groupSettings.Controls.Add(Me.GroupBox2)
        Me.groupSettings.Controls.Add(Me.GroupBox1)
        Me.groupSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.groupSettings.Location = New System.Drawing.Point(12, 104)
        Me.groupSettings.Name = "groupSettings"
        Me.groupSettings.Size = New System.Drawing.Size(1197, 577)
        Me.groupSettings.TabIndex = 35
        Me.groupSettings.TabStop = False
        Me.groupSettings.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnNetlogo)
        Me.GroupBox7.Controls.Add(Me.txtN)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Location = New System.Drawing.Point(34, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1137, 58)
        Me.GroupBox7.TabIndex = 38
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Observations"
        '
        'btnNetlogo
        '
        Me.btnNetlogo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNetlogo.Location = New System.Drawing.Point(936, 16)
        Me.btnNetlogo.Name = "btnNetlogo"
        Me.btnNetlogo.Size = New System.Drawing.Size(182, 30)
        Me.btnNetlogo.TabIndex = 29
        Me.btnNetlogo.Text = "Import from NetLogo"
        Me.btnNetlogo.UseVisualStyleBackColor = True
        Me.btnNetlogo.Visible = False
        '
        'txtN
        '
        Me.txtN.Location = New System.Drawing.Point(39, 24)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(100, 22)
        Me.txtN.TabIndex = 1
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 17)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "N:"
        '
        'btnRunAnalysis
        '
        Me.btnRunAnalysis.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRunAnalysis.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.btnRunAnalysis.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.btnRunAnalysis.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnRunAnalysis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRunAnalysis.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRunAnalysis.ForeColor = System.Drawing.Color.White
        Me.btnRunAnalysis.Image = CType(resources.GetObject("btnRunAnalysis.Image"), System.Drawing.Image)
        Me.btnRunAnalysis.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRunAnalysis.Location = New System.Drawing.Point(780, 476)
        Me.btnRunAnalysis.Name = "btnRunAnalysis"
        Me.btnRunAnalysis.Size = New System.Drawing.Size(391, 90)
        Me.btnRunAnalysis.TabIndex = 37
        Me.btnRunAnalysis.Text = "Run Analysis"
        Me.btnRunAnalysis.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnestSocial)
        Me.GroupBox2.Controls.Add(Me.btnLoadSocial)
        Me.GroupBox2.Controls.Add(Me.btnestRout)
        Me.GroupBox2.Controls.Add(Me.btnLoadRout)
        Me.GroupBox2.Controls.Add(Me.btnestMeff)
        Me.GroupBox2.Controls.Add(Me.btnLoadMeff)
        Me.GroupBox2.Controls.Add(Me.btnestPeff)
        Me.GroupBox2.Controls.Add(Me.btnLoadPeff)
        Me.GroupBox2.Controls.Add(Me.btnestMoney)
        Me.GroupBox2.Controls.Add(Me.btnLoadMoney)
        Me.GroupBox2.Controls.Add(Me.btnestTime)
        Me.GroupBox2.Controls.Add(Me.btnLoadTime)
        Me.GroupBox2.Controls.Add(Me.lblAaxis)
        Me.GroupBox2.Controls.Add(Me.btnGenA)
        Me.GroupBox2.Controls.Add(Me.btnFullA)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(34, 291)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1137, 178)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ability"
        '
        'btnestSocial
        '
        Me.btnestSocial.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestSocial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestSocial.Image = CType(resources.GetObject("btnestSocial.Image"), System.Drawing.Image)
        Me.btnestSocial.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestSocial.Location = New System.Drawing.Point(610, 108)
        Me.btnestSocial.Name = "btnestSocial"
        Me.btnestSocial.Size = New System.Drawing.Size(114, 46)
        Me.btnestSocial.TabIndex = 43
        Me.btnestSocial.Text = "Estimate"
        Me.btnestSocial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestSocial.UseVisualStyleBackColor = True
        '
        'btnLoadSocial
        '
        Me.btnLoadSocial.BackColor = System.Drawing.Color.White
        Me.btnLoadSocial.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadSocial.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadSocial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadSocial.Image = CType(resources.GetObject("btnLoadSocial.Image"), System.Drawing.Image)
        Me.btnLoadSocial.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadSocial.Location = New System.Drawing.Point(610, 58)
        Me.btnLoadSocial.Name = "btnLoadSocial"
        Me.btnLoadSocial.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadSocial.TabIndex = 42
        Me.btnLoadSocial.Text = "Load"
        Me.btnLoadSocial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadSocial.UseVisualStyleBackColor = False
        '
        'btnestRout
        '
        Me.btnestRout.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestRout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestRout.Image = CType(resources.GetObject("btnestRout.Image"), System.Drawing.Image)
        Me.btnestRout.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestRout.Location = New System.Drawing.Point(490, 108)
        Me.btnestRout.Name = "btnestRout"
        Me.btnestRout.Size = New System.Drawing.Size(114, 46)
        Me.btnestRout.TabIndex = 41
        Me.btnestRout.Text = "Estimate"
        Me.btnestRout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestRout.UseVisualStyleBackColor = True
        '
        'btnLoadRout
        '
        Me.btnLoadRout.BackColor = System.Drawing.Color.White
        Me.btnLoadRout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadRout.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadRout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadRout.Image = CType(resources.GetObject("btnLoadRout.Image"), System.Drawing.Image)
        Me.btnLoadRout.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadRout.Location = New System.Drawing.Point(490, 58)
        Me.btnLoadRout.Name = "btnLoadRout"
        Me.btnLoadRout.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadRout.TabIndex = 40
        Me.btnLoadRout.Text = "Load"
        Me.btnLoadRout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadRout.UseVisualStyleBackColor = False
        '
        'btnestMeff
        '
        Me.btnestMeff.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestMeff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestMeff.Image = CType(resources.GetObject("btnestMeff.Image"), System.Drawing.Image)
        Me.btnestMeff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestMeff.Location = New System.Drawing.Point(370, 108)
        Me.btnestMeff.Name = "btnestMeff"
        Me.btnestMeff.Size = New System.Drawing.Size(114, 46)
        Me.btnestMeff.TabIndex = 39
        Me.btnestMeff.Text = "Estimate"
        Me.btnestMeff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestMeff.UseVisualStyleBackColor = True
        '
        'btnLoadMeff
        '
        Me.btnLoadMeff.BackColor = System.Drawing.Color.White
        Me.btnLoadMeff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadMeff.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadMeff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadMeff.Image = CType(resources.GetObject("btnLoadMeff.Image"), System.Drawing.Image)
        Me.btnLoadMeff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadMeff.Location = New System.Drawing.Point(370, 58)
        Me.btnLoadMeff.Name = "btnLoadMeff"
        Me.btnLoadMeff.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadMeff.TabIndex = 38
        Me.btnLoadMeff.Text = "Load"
        Me.btnLoadMeff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadMeff.UseVisualStyleBackColor = False
        '
        'btnestPeff
        '
        Me.btnestPeff.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestPeff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestPeff.Image = CType(resources.GetObject("btnestPeff.Image"), System.Drawing.Image)
        Me.btnestPeff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestPeff.Location = New System.Drawing.Point(249, 108)
        Me.btnestPeff.Name = "btnestPeff"
        Me.btnestPeff.Size = New System.Drawing.Size(114, 46)
        Me.btnestPeff.TabIndex = 37
        Me.btnestPeff.Text = "Estimate"
        Me.btnestPeff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestPeff.UseVisualStyleBackColor = True
        '
        'btnLoadPeff
        '
        Me.btnLoadPeff.BackColor = System.Drawing.Color.White
        Me.btnLoadPeff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadPeff.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadPeff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadPeff.Image = CType(resources.GetObject("btnLoadPeff.Image"), System.Drawing.Image)
        Me.btnLoadPeff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadPeff.Location = New System.Drawing.Point(249, 58)
        Me.btnLoadPeff.Name = "btnLoadPeff"
        Me.btnLoadPeff.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadPeff.TabIndex = 36
        Me.btnLoadPeff.Text = "Load"
        Me.btnLoadPeff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadPeff.UseVisualStyleBackColor = False
        '
        'btnestMoney
        '
        Me.btnestMoney.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestMoney.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestMoney.Image = CType(resources.GetObject("btnestMoney.Image"), System.Drawing.Image)
        Me.btnestMoney.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestMoney.Location = New System.Drawing.Point(129, 108)
        Me.btnestMoney.Name = "btnestMoney"
        Me.btnestMoney.Size = New System.Drawing.Size(114, 46)
        Me.btnestMoney.TabIndex = 35
        Me.btnestMoney.Text = "Estimate"
        Me.btnestMoney.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestMoney.UseVisualStyleBackColor = True
        '
        'btnLoadMoney
        '
        Me.btnLoadMoney.BackColor = System.Drawing.Color.White
        Me.btnLoadMoney.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadMoney.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadMoney.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadMoney.Image = CType(resources.GetObject("btnLoadMoney.Image"), System.Drawing.Image)
        Me.btnLoadMoney.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadMoney.Location = New System.Drawing.Point(129, 58)
        Me.btnLoadMoney.Name = "btnLoadMoney"
        Me.btnLoadMoney.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadMoney.TabIndex = 34
        Me.btnLoadMoney.Text = "Load"
        Me.btnLoadMoney.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadMoney.UseVisualStyleBackColor = False
        '
        'btnestTime
        '
        Me.btnestTime.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestTime.Image = CType(resources.GetObject("btnestTime.Image"), System.Drawing.Image)
        Me.btnestTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestTime.Location = New System.Drawing.Point(9, 108)
        Me.btnestTime.Name = "btnestTime"
        Me.btnestTime.Size = New System.Drawing.Size(114, 46)
        Me.btnestTime.TabIndex = 33
        Me.btnestTime.Text = "Estimate"
        Me.btnestTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestTime.UseVisualStyleBackColor = True
        '
        'btnLoadTime
        '
        Me.btnLoadTime.BackColor = System.Drawing.Color.White
        Me.btnLoadTime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadTime.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadTime.Image = CType(resources.GetObject("btnLoadTime.Image"), System.Drawing.Image)
        Me.btnLoadTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadTime.Location = New System.Drawing.Point(9, 58)
        Me.btnLoadTime.Name = "btnLoadTime"
        Me.btnLoadTime.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadTime.TabIndex = 32
        Me.btnLoadTime.Text = "Load"
        Me.btnLoadTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadTime.UseVisualStyleBackColor = False
        '
        'lblAaxis
        '
        Me.lblAaxis.AutoSize = True
        Me.lblAaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAaxis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAaxis.Location = New System.Drawing.Point(832, 38)
        Me.lblAaxis.Name = "lblAaxis"
        Me.lblAaxis.Size = New System.Drawing.Size(197, 17)
        Me.lblAaxis.TabIndex = 27
        Me.lblAaxis.Text = "A Axis Successfully generated"
        Me.lblAaxis.Visible = False
        '
        'btnGenA
        '
        Me.btnGenA.Enabled = False
        Me.btnGenA.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGenA.Location = New System.Drawing.Point(746, 58)
        Me.btnGenA.Name = "btnGenA"
        Me.btnGenA.Size = New System.Drawing.Size(372, 96)
        Me.btnGenA.TabIndex = 21
        Me.btnGenA.Text = "Generate Ability Axis"
        Me.btnGenA.UseVisualStyleBackColor = True
        '
        'btnFullA
        '
        Me.btnFullA.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFullA.Location = New System.Drawing.Point(750, -2)
        Me.btnFullA.Name = "btnFullA"
        Me.btnFullA.Size = New System.Drawing.Size(191, 97)
        Me.btnFullA.TabIndex = 18
        Me.btnFullA.Text = "Full estimation"
        Me.btnFullA.UseVisualStyleBackColor = True
        Me.btnFullA.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(607, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 17)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Social Dev."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(488, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 17)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Routine"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(368, 38)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Mental Effort"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(246, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 17)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Physical Eff."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(126, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 17)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Money"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Time"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnestRej)
        Me.GroupBox1.Controls.Add(Me.btnLoadRej)
        Me.GroupBox1.Controls.Add(Me.btnestAcc)
        Me.GroupBox1.Controls.Add(Me.btnLoadAcc)
        Me.GroupBox1.Controls.Add(Me.btnestFear)
        Me.GroupBox1.Controls.Add(Me.btnLoadFear)
        Me.GroupBox1.Controls.Add(Me.btnestHope)
        Me.GroupBox1.Controls.Add(Me.btnLoadHope)
        Me.GroupBox1.Controls.Add(Me.btnestPain)
        Me.GroupBox1.Controls.Add(Me.btnLoadPain)
        Me.GroupBox1.Controls.Add(Me.lblMaxis)
        Me.GroupBox1.Controls.Add(Me.btnGenM)
        Me.GroupBox1.Controls.Add(Me.btnFullM)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnestPleasure)
        Me.GroupBox1.Controls.Add(Me.btnLoadPleasure)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1137, 178)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Motivation"
        '
        'btnestRej
        '
        Me.btnestRej.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestRej.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestRej.Image = CType(resources.GetObject("btnestRej.Image"), System.Drawing.Image)
        Me.btnestRej.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestRej.Location = New System.Drawing.Point(610, 109)
        Me.btnestRej.Name = "btnestRej"
        Me.btnestRej.Size = New System.Drawing.Size(114, 46)
        Me.btnestRej.TabIndex = 36
        Me.btnestRej.Text = "Estimate"
        Me.btnestRej.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestRej.UseVisualStyleBackColor = True
        '
        'btnLoadRej
        '
        Me.btnLoadRej.BackColor = System.Drawing.Color.White
        Me.btnLoadRej.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadRej.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadRej.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadRej.Image = CType(resources.GetObject("btnLoadRej.Image"), System.Drawing.Image)
        Me.btnLoadRej.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadRej.Location = New System.Drawing.Point(610, 59)
        Me.btnLoadRej.Name = "btnLoadRej"
        Me.btnLoadRej.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadRej.TabIndex = 35
        Me.btnLoadRej.Text = "Load"
        Me.btnLoadRej.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadRej.UseVisualStyleBackColor = False
        '
        'btnestAcc
        '
        Me.btnestAcc.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestAcc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestAcc.Image = CType(resources.GetObject("btnestAcc.Image"), System.Drawing.Image)
        Me.btnestAcc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestAcc.Location = New System.Drawing.Point(490, 109)
        Me.btnestAcc.Name = "btnestAcc"
        Me.btnestAcc.Size = New System.Drawing.Size(114, 46)
        Me.btnestAcc.TabIndex = 34
        Me.btnestAcc.Text = "Estimate"
        Me.btnestAcc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestAcc.UseVisualStyleBackColor = True
        '
        'btnLoadAcc
        '
        Me.btnLoadAcc.BackColor = System.Drawing.Color.White
        Me.btnLoadAcc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadAcc.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadAcc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadAcc.Image = CType(resources.GetObject("btnLoadAcc.Image"), System.Drawing.Image)
        Me.btnLoadAcc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadAcc.Location = New System.Drawing.Point(490, 59)
        Me.btnLoadAcc.Name = "btnLoadAcc"
        Me.btnLoadAcc.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadAcc.TabIndex = 33
        Me.btnLoadAcc.Text = "Load"
        Me.btnLoadAcc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadAcc.UseVisualStyleBackColor = False
        '
        'btnestFear
        '
        Me.btnestFear.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestFear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestFear.Image = CType(resources.GetObject("btnestFear.Image"), System.Drawing.Image)
        Me.btnestFear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestFear.Location = New System.Drawing.Point(370, 109)
        Me.btnestFear.Name = "btnestFear"
        Me.btnestFear.Size = New System.Drawing.Size(114, 46)
        Me.btnestFear.TabIndex = 32
        Me.btnestFear.Text = "Estimate"
        Me.btnestFear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestFear.UseVisualStyleBackColor = True
        '
        'btnLoadFear
        '
        Me.btnLoadFear.BackColor = System.Drawing.Color.White
        Me.btnLoadFear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadFear.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadFear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadFear.Image = CType(resources.GetObject("btnLoadFear.Image"), System.Drawing.Image)
        Me.btnLoadFear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadFear.Location = New System.Drawing.Point(370, 59)
        Me.btnLoadFear.Name = "btnLoadFear"
        Me.btnLoadFear.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadFear.TabIndex = 31
        Me.btnLoadFear.Text = "Load"
        Me.btnLoadFear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadFear.UseVisualStyleBackColor = False
        '
        'btnestHope
        '
        Me.btnestHope.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestHope.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestHope.Image = CType(resources.GetObject("btnestHope.Image"), System.Drawing.Image)
        Me.btnestHope.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestHope.Location = New System.Drawing.Point(249, 109)
        Me.btnestHope.Name = "btnestHope"
        Me.btnestHope.Size = New System.Drawing.Size(114, 46)
        Me.btnestHope.TabIndex = 30
        Me.btnestHope.Text = "Estimate"
        Me.btnestHope.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestHope.UseVisualStyleBackColor = True
        '
        'btnLoadHope
        '
        Me.btnLoadHope.BackColor = System.Drawing.Color.White
        Me.btnLoadHope.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadHope.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadHope.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadHope.Image = CType(resources.GetObject("btnLoadHope.Image"), System.Drawing.Image)
        Me.btnLoadHope.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadHope.Location = New System.Drawing.Point(249, 59)
        Me.btnLoadHope.Name = "btnLoadHope"
        Me.btnLoadHope.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadHope.TabIndex = 29
        Me.btnLoadHope.Text = "Load"
        Me.btnLoadHope.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadHope.UseVisualStyleBackColor = False
        '
        'btnestPain
        '
        Me.btnestPain.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestPain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestPain.Image = CType(resources.GetObject("btnestPain.Image"), System.Drawing.Image)
        Me.btnestPain.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestPain.Location = New System.Drawing.Point(129, 109)
        Me.btnestPain.Name = "btnestPain"
        Me.btnestPain.Size = New System.Drawing.Size(114, 46)
        Me.btnestPain.TabIndex = 28
        Me.btnestPain.Text = "Estimate"
        Me.btnestPain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestPain.UseVisualStyleBackColor = True
        '
        'btnLoadPain
        '
        Me.btnLoadPain.BackColor = System.Drawing.Color.White
        Me.btnLoadPain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadPain.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadPain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadPain.Image = CType(resources.GetObject("btnLoadPain.Image"), System.Drawing.Image)
        Me.btnLoadPain.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadPain.Location = New System.Drawing.Point(129, 59)
        Me.btnLoadPain.Name = "btnLoadPain"
        Me.btnLoadPain.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadPain.TabIndex = 27
        Me.btnLoadPain.Text = "Load"
        Me.btnLoadPain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadPain.UseVisualStyleBackColor = False
        '
        'lblMaxis
        '
        Me.lblMaxis.AutoSize = True
        Me.lblMaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMaxis.Location = New System.Drawing.Point(832, 31)
        Me.lblMaxis.Name = "lblMaxis"
        Me.lblMaxis.Size = New System.Drawing.Size(197, 17)
        Me.lblMaxis.TabIndex = 26
        Me.lblMaxis.Text = "M Axis successfully generated"
        Me.lblMaxis.Visible = False
        '
        'btnGenM
        '
        Me.btnGenM.Enabled = False
        Me.btnGenM.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGenM.Location = New System.Drawing.Point(746, 56)
        Me.btnGenM.Name = "btnGenM"
        Me.btnGenM.Size = New System.Drawing.Size(372, 96)
        Me.btnGenM.TabIndex = 20
        Me.btnGenM.Text = "Generate Motivation Axis"
        Me.btnGenM.UseVisualStyleBackColor = True
        '
        'btnFullM
        '
        Me.btnFullM.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFullM.Location = New System.Drawing.Point(762, -30)
        Me.btnFullM.Name = "btnFullM"
        Me.btnFullM.Size = New System.Drawing.Size(191, 96)
        Me.btnFullM.TabIndex = 18
        Me.btnFullM.Text = "Full estimation"
        Me.btnFullM.UseVisualStyleBackColor = True
        Me.btnFullM.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(607, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 17)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Rejection"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(488, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Acceptance"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(368, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Fear"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(250, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Hope"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(126, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Pain"
        '
        'btnestPleasure
        '
        Me.btnestPleasure.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnestPleasure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestPleasure.Image = CType(resources.GetObject("btnestPleasure.Image"), System.Drawing.Image)
        Me.btnestPleasure.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnestPleasure.Location = New System.Drawing.Point(9, 109)
        Me.btnestPleasure.Name = "btnestPleasure"
        Me.btnestPleasure.Size = New System.Drawing.Size(114, 46)
        Me.btnestPleasure.TabIndex = 2
        Me.btnestPleasure.Text = "Estimate"
        Me.btnestPleasure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnestPleasure.UseVisualStyleBackColor = True
        '
        'btnLoadPleasure
        '
        Me.btnLoadPleasure.BackColor = System.Drawing.Color.White
        Me.btnLoadPleasure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadPleasure.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnLoadPleasure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadPleasure.Image = CType(resources.GetObject("btnLoadPleasure.Image"), System.Drawing.Image)
        Me.btnLoadPleasure.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadPleasure.Location = New System.Drawing.Point(9, 59)
        Me.btnLoadPleasure.Name = "btnLoadPleasure"
        Me.btnLoadPleasure.Size = New System.Drawing.Size(114, 46)
        Me.btnLoadPleasure.TabIndex = 1
        Me.btnLoadPleasure.Text = "Load"
        Me.btnLoadPleasure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadPleasure.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pleasure"
        '
        'btnConfig
        '
        Me.btnConfig.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnConfig.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnConfig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.btnConfig.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnConfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfig.ForeColor = System.Drawing.Color.White
        Me.btnConfig.Image = CType(resources.GetObject("btnConfig.Image"), System.Drawing.Image)
        Me.btnConfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConfig.Location = New System.Drawing.Point(579, 6)
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.Size = New System.Drawing.Size(229, 76)
        Me.btnConfig.TabIndex = 35
        Me.btnConfig.Text = "Settings"
        Me.btnConfig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConfig.UseVisualStyleBackColor = False
        '
        'btnAnalitico
        '
        Me.btnAnalitico.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnAnalitico.Enabled = False
        Me.btnAnalitico.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.btnAnalitico.FlatAppearance.BorderSize = 0
        Me.btnAnalitico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.btnAnalitico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnAnalitico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnalitico.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnalitico.ForeColor = System.Drawing.Color.White
        Me.btnAnalitico.Image = CType(resources.GetObject("btnAnalitico.Image"), System.Drawing.Image)
        Me.btnAnalitico.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnalitico.Location = New System.Drawing.Point(817, 6)
        Me.btnAnalitico.Name = "btnAnalitico"
        Me.btnAnalitico.Size = New System.Drawing.Size(243, 76)
        Me.btnAnalitico.TabIndex = 36
        Me.btnAnalitico.Text = "Analysis"
        Me.btnAnalitico.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAnalitico.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnReport.Enabled = False
        Me.btnReport.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.btnReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.btnReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.White
        Me.btnReport.Image = CType(resources.GetObject("btnReport.Image"), System.Drawing.Image)
        Me.btnReport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReport.Location = New System.Drawing.Point(871, 6)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(188, 76)
        Me.btnReport.TabIndex = 37
        Me.btnReport.Text = "Report"
        Me.btnReport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReport.UseVisualStyleBackColor = False
        Me.btnReport.Visible = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnExit.FlatAppearance.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.Location = New System.Drawing.Point(1065, 6)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(144, 76)
        Me.btnExit.TabIndex = 38
        Me.btnExit.Text = "Exit"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(576, 618)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(68, 17)
        Me.lblVersion.TabIndex = 41
        Me.lblVersion.Text = "beta 0.27"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1221, 693)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.groupAnalysis)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.btnAnalitico)
        Me.Controls.Add(Me.btnConfig)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.groupSettings)
        Me.Controls.Add(Me.frmHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Persuasivo"
        CType(Me.frmHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupAnalysis.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.sliSocial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliMeff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliPeff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliRout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartTrigger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.sliRej, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliFear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliPain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliHope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliPleasure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.groupReport.ResumeLayout(False)
        CType(Me.chartBoxplot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSettings.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

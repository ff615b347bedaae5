<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Tabs = New System.Windows.Forms.TabControl()
        Me.Measurements = New System.Windows.Forms.TabPage()
        Me.headwindd = New System.Windows.Forms.Label()
        Me.headwind = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.crosswind = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.windms = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.windkts = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.windhdg = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.rwyhdg = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.entlbs = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.entkg = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.entFPM = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.entMS = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.entKnots = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.entKph = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.entFeet = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.entNM = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.entKM = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.entMeters = New System.Windows.Forms.TextBox()
        Me.Weather = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.kvmeters = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.kvfeet = New System.Windows.Forms.TextBox()
        Me.tlmeters = New System.Windows.Forms.TextBox()
        Me.tlfeet = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.elevm = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.qfehpa = New System.Windows.Forms.TextBox()
        Me.qfemm = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.qfein = New System.Windows.Forms.TextBox()
        Me.elev = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.inEnt = New System.Windows.Forms.TextBox()
        Me.mmEnt = New System.Windows.Forms.TextBox()
        Me.hpaEnt = New System.Windows.Forms.TextBox()
        Me.Maneuvers = New System.Windows.Forms.TabPage()
        Me.restime = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.resdis = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cdm = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.cdft = New System.Windows.Forms.TextBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.resg = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.resturntime = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.reslur = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.resradius = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.turnang = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.turnangle = New System.Windows.Forms.TrackBar()
        Me.bankangle = New System.Windows.Forms.TrackBar()
        Me.bankang = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.speedkts = New System.Windows.Forms.TextBox()
        Me.speedkph = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.Tabs.SuspendLayout()
        Me.Measurements.SuspendLayout()
        Me.Weather.SuspendLayout()
        Me.Maneuvers.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tabs
        '
        Me.Tabs.Controls.Add(Me.Measurements)
        Me.Tabs.Controls.Add(Me.Weather)
        Me.Tabs.Controls.Add(Me.Maneuvers)
        Me.Tabs.Location = New System.Drawing.Point(0, 0)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.Size = New System.Drawing.Size(240, 266)
        Me.Tabs.TabIndex = 1
        '
        'Measurements
        '
        Me.Measurements.AutoScroll = True
        Me.Measurements.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Measurements.Controls.Add(Me.headwindd)
        Me.Measurements.Controls.Add(Me.headwind)
        Me.Measurements.Controls.Add(Me.Label48)
        Me.Measurements.Controls.Add(Me.crosswind)
        Me.Measurements.Controls.Add(Me.Label20)
        Me.Measurements.Controls.Add(Me.Label19)
        Me.Measurements.Controls.Add(Me.Label12)
        Me.Measurements.Controls.Add(Me.windms)
        Me.Measurements.Controls.Add(Me.Label16)
        Me.Measurements.Controls.Add(Me.windkts)
        Me.Measurements.Controls.Add(Me.Label17)
        Me.Measurements.Controls.Add(Me.windhdg)
        Me.Measurements.Controls.Add(Me.Label18)
        Me.Measurements.Controls.Add(Me.rwyhdg)
        Me.Measurements.Controls.Add(Me.Label11)
        Me.Measurements.Controls.Add(Me.Label13)
        Me.Measurements.Controls.Add(Me.entlbs)
        Me.Measurements.Controls.Add(Me.Label14)
        Me.Measurements.Controls.Add(Me.entkg)
        Me.Measurements.Controls.Add(Me.Label15)
        Me.Measurements.Controls.Add(Me.Label7)
        Me.Measurements.Controls.Add(Me.entFPM)
        Me.Measurements.Controls.Add(Me.Label8)
        Me.Measurements.Controls.Add(Me.entMS)
        Me.Measurements.Controls.Add(Me.Label9)
        Me.Measurements.Controls.Add(Me.entKnots)
        Me.Measurements.Controls.Add(Me.Label10)
        Me.Measurements.Controls.Add(Me.entKph)
        Me.Measurements.Controls.Add(Me.Label6)
        Me.Measurements.Controls.Add(Me.Label5)
        Me.Measurements.Controls.Add(Me.entFeet)
        Me.Measurements.Controls.Add(Me.Label4)
        Me.Measurements.Controls.Add(Me.entNM)
        Me.Measurements.Controls.Add(Me.Label3)
        Me.Measurements.Controls.Add(Me.entKM)
        Me.Measurements.Controls.Add(Me.Label2)
        Me.Measurements.Controls.Add(Me.Label1)
        Me.Measurements.Controls.Add(Me.entMeters)
        Me.Measurements.Location = New System.Drawing.Point(0, 0)
        Me.Measurements.Name = "Measurements"
        Me.Measurements.Size = New System.Drawing.Size(240, 243)
        Me.Measurements.Text = "Measurements"
        '
        'headwindd
        '
        Me.headwindd.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.headwindd.Location = New System.Drawing.Point(33, 484)
        Me.headwindd.Name = "headwindd"
        Me.headwindd.Size = New System.Drawing.Size(126, 17)
        Me.headwindd.Text = "0"
        '
        'headwind
        '
        Me.headwind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.headwind.Location = New System.Drawing.Point(6, 468)
        Me.headwind.Name = "headwind"
        Me.headwind.Size = New System.Drawing.Size(157, 14)
        Me.headwind.Text = "Headwind component:"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label48.Location = New System.Drawing.Point(7, 434)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(157, 14)
        Me.Label48.Text = "Crosswind component:"
        '
        'crosswind
        '
        Me.crosswind.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.crosswind.Location = New System.Drawing.Point(33, 450)
        Me.crosswind.Name = "crosswind"
        Me.crosswind.Size = New System.Drawing.Size(126, 18)
        Me.crosswind.Text = "0"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label20.Location = New System.Drawing.Point(5, 398)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 20)
        Me.Label20.Text = "Wind"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label19.Location = New System.Drawing.Point(7, 355)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 20)
        Me.Label19.Text = "Rwy hdg"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(153, 412)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 20)
        Me.Label12.Text = "m/s"
        '
        'windms
        '
        Me.windms.Location = New System.Drawing.Point(114, 410)
        Me.windms.Name = "windms"
        Me.windms.Size = New System.Drawing.Size(38, 21)
        Me.windms.TabIndex = 56
        Me.windms.Text = "0"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(153, 385)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 20)
        Me.Label16.Text = "kts"
        '
        'windkts
        '
        Me.windkts.Location = New System.Drawing.Point(114, 383)
        Me.windkts.Name = "windkts"
        Me.windkts.Size = New System.Drawing.Size(38, 21)
        Me.windkts.TabIndex = 55
        Me.windkts.Text = "0"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label17.Location = New System.Drawing.Point(83, 398)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 20)
        Me.Label17.Text = "deg."
        '
        'windhdg
        '
        Me.windhdg.Location = New System.Drawing.Point(44, 396)
        Me.windhdg.Name = "windhdg"
        Me.windhdg.Size = New System.Drawing.Size(38, 21)
        Me.windhdg.TabIndex = 54
        Me.windhdg.Text = "0"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label18.Location = New System.Drawing.Point(101, 355)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 20)
        Me.Label18.Text = "deg. mag."
        '
        'rwyhdg
        '
        Me.rwyhdg.Location = New System.Drawing.Point(65, 353)
        Me.rwyhdg.Name = "rwyhdg"
        Me.rwyhdg.Size = New System.Drawing.Size(35, 21)
        Me.rwyhdg.TabIndex = 53
        Me.rwyhdg.Text = "0"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(7, 333)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 20)
        Me.Label11.Text = "Wind"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(104, 308)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 20)
        Me.Label13.Text = "lbs"
        '
        'entlbs
        '
        Me.entlbs.Location = New System.Drawing.Point(7, 306)
        Me.entlbs.Name = "entlbs"
        Me.entlbs.Size = New System.Drawing.Size(96, 21)
        Me.entlbs.TabIndex = 37
        Me.entlbs.Text = "0"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(104, 281)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 20)
        Me.Label14.Text = "kg"
        '
        'entkg
        '
        Me.entkg.Location = New System.Drawing.Point(7, 279)
        Me.entkg.Name = "entkg"
        Me.entkg.Size = New System.Drawing.Size(96, 21)
        Me.entkg.TabIndex = 36
        Me.entkg.Text = "0"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(7, 260)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 20)
        Me.Label15.Text = "Weights"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(104, 235)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 20)
        Me.Label7.Text = "feet/m"
        '
        'entFPM
        '
        Me.entFPM.Location = New System.Drawing.Point(7, 233)
        Me.entFPM.Name = "entFPM"
        Me.entFPM.Size = New System.Drawing.Size(96, 21)
        Me.entFPM.TabIndex = 26
        Me.entFPM.Text = "0"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(104, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 20)
        Me.Label8.Text = "m/s"
        '
        'entMS
        '
        Me.entMS.Location = New System.Drawing.Point(7, 206)
        Me.entMS.Name = "entMS"
        Me.entMS.Size = New System.Drawing.Size(96, 21)
        Me.entMS.TabIndex = 25
        Me.entMS.Text = "0"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(104, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 20)
        Me.Label9.Text = "knots"
        '
        'entKnots
        '
        Me.entKnots.Location = New System.Drawing.Point(7, 179)
        Me.entKnots.Name = "entKnots"
        Me.entKnots.Size = New System.Drawing.Size(96, 21)
        Me.entKnots.TabIndex = 24
        Me.entKnots.Text = "0"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(104, 154)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 20)
        Me.Label10.Text = "kph"
        '
        'entKph
        '
        Me.entKph.Location = New System.Drawing.Point(7, 152)
        Me.entKph.Name = "entKph"
        Me.entKph.Size = New System.Drawing.Size(96, 21)
        Me.entKph.TabIndex = 23
        Me.entKph.Text = "0"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(7, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 20)
        Me.Label6.Text = "Speed"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(104, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 20)
        Me.Label5.Text = "feet"
        '
        'entFeet
        '
        Me.entFeet.Location = New System.Drawing.Point(7, 106)
        Me.entFeet.Name = "entFeet"
        Me.entFeet.Size = New System.Drawing.Size(96, 21)
        Me.entFeet.TabIndex = 11
        Me.entFeet.Text = "0"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(104, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 20)
        Me.Label4.Text = "nm"
        '
        'entNM
        '
        Me.entNM.Location = New System.Drawing.Point(7, 79)
        Me.entNM.Name = "entNM"
        Me.entNM.Size = New System.Drawing.Size(96, 21)
        Me.entNM.TabIndex = 8
        Me.entNM.Text = "0"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(104, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.Text = "km"
        '
        'entKM
        '
        Me.entKM.Location = New System.Drawing.Point(7, 52)
        Me.entKM.Name = "entKM"
        Me.entKM.Size = New System.Drawing.Size(96, 21)
        Me.entKM.TabIndex = 5
        Me.entKM.Text = "0"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 20)
        Me.Label2.Text = "Distance"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(104, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.Text = "meters"
        '
        'entMeters
        '
        Me.entMeters.Location = New System.Drawing.Point(7, 25)
        Me.entMeters.Name = "entMeters"
        Me.entMeters.Size = New System.Drawing.Size(96, 21)
        Me.entMeters.TabIndex = 0
        Me.entMeters.Text = "0"
        '
        'Weather
        '
        Me.Weather.AutoScroll = True
        Me.Weather.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Weather.Controls.Add(Me.Label28)
        Me.Weather.Controls.Add(Me.kvmeters)
        Me.Weather.Controls.Add(Me.Label21)
        Me.Weather.Controls.Add(Me.Label22)
        Me.Weather.Controls.Add(Me.Label23)
        Me.Weather.Controls.Add(Me.Label24)
        Me.Weather.Controls.Add(Me.kvfeet)
        Me.Weather.Controls.Add(Me.tlmeters)
        Me.Weather.Controls.Add(Me.tlfeet)
        Me.Weather.Controls.Add(Me.Label25)
        Me.Weather.Controls.Add(Me.elevm)
        Me.Weather.Controls.Add(Me.Label26)
        Me.Weather.Controls.Add(Me.Label27)
        Me.Weather.Controls.Add(Me.qfehpa)
        Me.Weather.Controls.Add(Me.qfemm)
        Me.Weather.Controls.Add(Me.Label30)
        Me.Weather.Controls.Add(Me.Label31)
        Me.Weather.Controls.Add(Me.qfein)
        Me.Weather.Controls.Add(Me.elev)
        Me.Weather.Controls.Add(Me.Label32)
        Me.Weather.Controls.Add(Me.Label33)
        Me.Weather.Controls.Add(Me.Label34)
        Me.Weather.Controls.Add(Me.inEnt)
        Me.Weather.Controls.Add(Me.mmEnt)
        Me.Weather.Controls.Add(Me.hpaEnt)
        Me.Weather.Location = New System.Drawing.Point(0, 0)
        Me.Weather.Name = "Weather"
        Me.Weather.Size = New System.Drawing.Size(240, 243)
        Me.Weather.Text = "Weather"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(7, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(116, 19)
        Me.Label28.Text = "Pressure and QFE"
        '
        'kvmeters
        '
        Me.kvmeters.Location = New System.Drawing.Point(116, 153)
        Me.kvmeters.MaxLength = 7
        Me.kvmeters.Name = "kvmeters"
        Me.kvmeters.ReadOnly = True
        Me.kvmeters.Size = New System.Drawing.Size(53, 21)
        Me.kvmeters.TabIndex = 52
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label21.Location = New System.Drawing.Point(77, 157)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 13)
        Me.Label21.Text = "meters"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label22.Location = New System.Drawing.Point(83, 126)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 13)
        Me.Label22.Text = "feet"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label23.Location = New System.Drawing.Point(170, 141)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 13)
        Me.Label23.Text = "CH"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.Location = New System.Drawing.Point(5, 141)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 13)
        Me.Label24.Text = "TL"
        '
        'kvfeet
        '
        Me.kvfeet.Location = New System.Drawing.Point(116, 122)
        Me.kvfeet.MaxLength = 7
        Me.kvfeet.Name = "kvfeet"
        Me.kvfeet.ReadOnly = True
        Me.kvfeet.Size = New System.Drawing.Size(53, 21)
        Me.kvfeet.TabIndex = 51
        '
        'tlmeters
        '
        Me.tlmeters.Location = New System.Drawing.Point(23, 153)
        Me.tlmeters.MaxLength = 5
        Me.tlmeters.Name = "tlmeters"
        Me.tlmeters.Size = New System.Drawing.Size(53, 21)
        Me.tlmeters.TabIndex = 50
        Me.tlmeters.Text = "0"
        '
        'tlfeet
        '
        Me.tlfeet.Location = New System.Drawing.Point(23, 122)
        Me.tlfeet.MaxLength = 7
        Me.tlfeet.Name = "tlfeet"
        Me.tlfeet.Size = New System.Drawing.Size(53, 21)
        Me.tlfeet.TabIndex = 49
        Me.tlfeet.Text = "0"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label25.Location = New System.Drawing.Point(92, 71)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 18)
        Me.Label25.Text = "feet"
        '
        'elevm
        '
        Me.elevm.Location = New System.Drawing.Point(119, 68)
        Me.elevm.MaxLength = 5
        Me.elevm.Name = "elevm"
        Me.elevm.Size = New System.Drawing.Size(53, 21)
        Me.elevm.TabIndex = 48
        Me.elevm.Text = "0"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(173, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 18)
        Me.Label26.Text = "m"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label27.Location = New System.Drawing.Point(179, 44)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 19)
        Me.Label27.Text = "QNH"
        '
        'qfehpa
        '
        Me.qfehpa.Location = New System.Drawing.Point(7, 95)
        Me.qfehpa.MaxLength = 4
        Me.qfehpa.Name = "qfehpa"
        Me.qfehpa.ReadOnly = True
        Me.qfehpa.Size = New System.Drawing.Size(53, 21)
        Me.qfehpa.TabIndex = 47
        Me.qfehpa.Text = "0"
        '
        'qfemm
        '
        Me.qfemm.Location = New System.Drawing.Point(66, 95)
        Me.qfemm.MaxLength = 4
        Me.qfemm.Name = "qfemm"
        Me.qfemm.ReadOnly = True
        Me.qfemm.Size = New System.Drawing.Size(53, 21)
        Me.qfemm.TabIndex = 46
        Me.qfemm.Text = "0"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label30.Location = New System.Drawing.Point(179, 99)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 13)
        Me.Label30.Text = "QFE"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label31.Location = New System.Drawing.Point(6, 71)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 13)
        Me.Label31.Text = "Elev."
        '
        'qfein
        '
        Me.qfein.Location = New System.Drawing.Point(125, 95)
        Me.qfein.MaxLength = 4
        Me.qfein.Name = "qfein"
        Me.qfein.ReadOnly = True
        Me.qfein.Size = New System.Drawing.Size(53, 21)
        Me.qfein.TabIndex = 45
        Me.qfein.Text = "0"
        '
        'elev
        '
        Me.elev.Location = New System.Drawing.Point(37, 68)
        Me.elev.MaxLength = 5
        Me.elev.Name = "elev"
        Me.elev.Size = New System.Drawing.Size(53, 21)
        Me.elev.TabIndex = 44
        Me.elev.Text = "0"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label32.Location = New System.Drawing.Point(123, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 13)
        Me.Label32.Text = "Inch"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label33.Location = New System.Drawing.Point(64, 25)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 13)
        Me.Label33.Text = "mm."
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label34.Location = New System.Drawing.Point(5, 25)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 13)
        Me.Label34.Text = "hPa"
        '
        'inEnt
        '
        Me.inEnt.Location = New System.Drawing.Point(125, 41)
        Me.inEnt.MaxLength = 5
        Me.inEnt.Name = "inEnt"
        Me.inEnt.Size = New System.Drawing.Size(53, 21)
        Me.inEnt.TabIndex = 43
        Me.inEnt.Text = "29.92"
        '
        'mmEnt
        '
        Me.mmEnt.Location = New System.Drawing.Point(66, 41)
        Me.mmEnt.MaxLength = 6
        Me.mmEnt.Name = "mmEnt"
        Me.mmEnt.Size = New System.Drawing.Size(53, 21)
        Me.mmEnt.TabIndex = 42
        Me.mmEnt.Text = "759.97"
        '
        'hpaEnt
        '
        Me.hpaEnt.Location = New System.Drawing.Point(7, 41)
        Me.hpaEnt.MaxLength = 7
        Me.hpaEnt.Name = "hpaEnt"
        Me.hpaEnt.Size = New System.Drawing.Size(53, 21)
        Me.hpaEnt.TabIndex = 41
        Me.hpaEnt.Text = "1013.21"
        '
        'Maneuvers
        '
        Me.Maneuvers.AutoScroll = True
        Me.Maneuvers.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Maneuvers.Controls.Add(Me.restime)
        Me.Maneuvers.Controls.Add(Me.Label53)
        Me.Maneuvers.Controls.Add(Me.resdis)
        Me.Maneuvers.Controls.Add(Me.Label54)
        Me.Maneuvers.Controls.Add(Me.Label58)
        Me.Maneuvers.Controls.Add(Me.cdm)
        Me.Maneuvers.Controls.Add(Me.Label55)
        Me.Maneuvers.Controls.Add(Me.cdft)
        Me.Maneuvers.Controls.Add(Me.TrackBar1)
        Me.Maneuvers.Controls.Add(Me.Label56)
        Me.Maneuvers.Controls.Add(Me.TrackBar2)
        Me.Maneuvers.Controls.Add(Me.Label59)
        Me.Maneuvers.Controls.Add(Me.Label60)
        Me.Maneuvers.Controls.Add(Me.Label61)
        Me.Maneuvers.Controls.Add(Me.Label62)
        Me.Maneuvers.Controls.Add(Me.Label51)
        Me.Maneuvers.Controls.Add(Me.Label50)
        Me.Maneuvers.Controls.Add(Me.resg)
        Me.Maneuvers.Controls.Add(Me.Label41)
        Me.Maneuvers.Controls.Add(Me.resturntime)
        Me.Maneuvers.Controls.Add(Me.Label29)
        Me.Maneuvers.Controls.Add(Me.reslur)
        Me.Maneuvers.Controls.Add(Me.Label37)
        Me.Maneuvers.Controls.Add(Me.resradius)
        Me.Maneuvers.Controls.Add(Me.Label39)
        Me.Maneuvers.Controls.Add(Me.turnang)
        Me.Maneuvers.Controls.Add(Me.Label43)
        Me.Maneuvers.Controls.Add(Me.turnangle)
        Me.Maneuvers.Controls.Add(Me.bankangle)
        Me.Maneuvers.Controls.Add(Me.bankang)
        Me.Maneuvers.Controls.Add(Me.Label45)
        Me.Maneuvers.Controls.Add(Me.Label46)
        Me.Maneuvers.Controls.Add(Me.Label47)
        Me.Maneuvers.Controls.Add(Me.Label49)
        Me.Maneuvers.Controls.Add(Me.speedkts)
        Me.Maneuvers.Controls.Add(Me.speedkph)
        Me.Maneuvers.Location = New System.Drawing.Point(0, 0)
        Me.Maneuvers.Name = "Maneuvers"
        Me.Maneuvers.Size = New System.Drawing.Size(240, 243)
        Me.Maneuvers.Text = "Maneuvers"
        '
        'restime
        '
        Me.restime.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.restime.Location = New System.Drawing.Point(170, 281)
        Me.restime.Name = "restime"
        Me.restime.Size = New System.Drawing.Size(54, 12)
        Me.restime.Text = "0"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label53.Location = New System.Drawing.Point(141, 281)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 13)
        Me.Label53.Text = "Time:"
        '
        'resdis
        '
        Me.resdis.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.resdis.Location = New System.Drawing.Point(63, 281)
        Me.resdis.Name = "resdis"
        Me.resdis.Size = New System.Drawing.Size(96, 13)
        Me.resdis.Text = "1"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label54.Location = New System.Drawing.Point(141, 233)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(83, 13)
        Me.Label54.Text = "1"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label58.Location = New System.Drawing.Point(14, 281)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(52, 13)
        Me.Label58.Text = "Distance:"
        '
        'cdm
        '
        Me.cdm.Location = New System.Drawing.Point(7, 184)
        Me.cdm.MaxLength = 5
        Me.cdm.Name = "cdm"
        Me.cdm.Size = New System.Drawing.Size(43, 21)
        Me.cdm.TabIndex = 53
        Me.cdm.Text = "0"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label55.Location = New System.Drawing.Point(96, 233)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(56, 13)
        Me.Label55.Text = "Avg. GS:"
        '
        'cdft
        '
        Me.cdft.Location = New System.Drawing.Point(7, 241)
        Me.cdft.MaxLength = 5
        Me.cdft.Name = "cdft"
        Me.cdft.Size = New System.Drawing.Size(43, 21)
        Me.cdft.TabIndex = 52
        Me.cdft.Text = "0"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(86, 246)
        Me.TrackBar1.Maximum = 1500
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(141, 42)
        Me.TrackBar1.TabIndex = 51
        Me.TrackBar1.TickFrequency = 100
        Me.TrackBar1.Value = 1
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label56.Location = New System.Drawing.Point(52, 188)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 13)
        Me.Label56.Text = "meters"
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(86, 194)
        Me.TrackBar2.Maximum = 250
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(141, 42)
        Me.TrackBar2.TabIndex = 50
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.Value = 1
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label59.Location = New System.Drawing.Point(13, 216)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 13)
        Me.Label59.Text = "FL ∆"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label60.Location = New System.Drawing.Point(113, 181)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(111, 13)
        Me.Label60.Text = "1"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label61.Location = New System.Drawing.Point(52, 245)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 13)
        Me.Label61.Text = "feet"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label62.Location = New System.Drawing.Point(94, 181)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(23, 13)
        Me.Label62.Text = "VS:"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.Location = New System.Drawing.Point(7, 162)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(134, 19)
        Me.Label51.Text = "Climb and descent"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(7, 4)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 19)
        Me.Label50.Text = "Turns"
        '
        'resg
        '
        Me.resg.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.resg.Location = New System.Drawing.Point(189, 140)
        Me.resg.Name = "resg"
        Me.resg.Size = New System.Drawing.Size(35, 13)
        Me.resg.Text = "0"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label41.Location = New System.Drawing.Point(146, 140)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.Text = "G force:"
        '
        'resturntime
        '
        Me.resturntime.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.resturntime.Location = New System.Drawing.Point(190, 121)
        Me.resturntime.Name = "resturntime"
        Me.resturntime.Size = New System.Drawing.Size(34, 13)
        Me.resturntime.Text = "0"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label29.Location = New System.Drawing.Point(137, 121)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 13)
        Me.Label29.Text = "Turn time:"
        '
        'reslur
        '
        Me.reslur.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.reslur.Location = New System.Drawing.Point(73, 140)
        Me.reslur.Name = "reslur"
        Me.reslur.Size = New System.Drawing.Size(67, 13)
        Me.reslur.Text = "1"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label37.Location = New System.Drawing.Point(7, 140)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 13)
        Me.Label37.Text = "Dist. to turn:"
        '
        'resradius
        '
        Me.resradius.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.resradius.Location = New System.Drawing.Point(70, 121)
        Me.resradius.Name = "resradius"
        Me.resradius.Size = New System.Drawing.Size(70, 13)
        Me.resradius.Text = "1"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label39.Location = New System.Drawing.Point(8, 121)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 13)
        Me.Label39.Text = "Turn radius:"
        '
        'turnang
        '
        Me.turnang.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.turnang.Location = New System.Drawing.Point(149, 68)
        Me.turnang.Name = "turnang"
        Me.turnang.Size = New System.Drawing.Size(34, 13)
        Me.turnang.Text = "1"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label43.Location = New System.Drawing.Point(91, 68)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(61, 13)
        Me.Label43.Text = "Turn angle:"
        '
        'turnangle
        '
        Me.turnangle.Location = New System.Drawing.Point(86, 81)
        Me.turnangle.Maximum = 179
        Me.turnangle.Minimum = 1
        Me.turnangle.Name = "turnangle"
        Me.turnangle.Size = New System.Drawing.Size(141, 42)
        Me.turnangle.TabIndex = 29
        Me.turnangle.TickFrequency = 10
        Me.turnangle.Value = 1
        '
        'bankangle
        '
        Me.bankangle.Location = New System.Drawing.Point(86, 26)
        Me.bankangle.Maximum = 89
        Me.bankangle.Minimum = 1
        Me.bankangle.Name = "bankangle"
        Me.bankangle.Size = New System.Drawing.Size(141, 42)
        Me.bankangle.TabIndex = 18
        Me.bankangle.TickFrequency = 5
        Me.bankangle.Value = 1
        '
        'bankang
        '
        Me.bankang.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.bankang.Location = New System.Drawing.Point(152, 14)
        Me.bankang.Name = "bankang"
        Me.bankang.Size = New System.Drawing.Size(39, 13)
        Me.bankang.Text = "1"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label45.Location = New System.Drawing.Point(91, 13)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 13)
        Me.Label45.Text = "Bank angle:"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label46.Location = New System.Drawing.Point(52, 85)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.Text = "kph"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label47.Location = New System.Drawing.Point(14, 58)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 13)
        Me.Label47.Text = "TAS"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label49.Location = New System.Drawing.Point(52, 30)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 13)
        Me.Label49.Text = "knots"
        '
        'speedkts
        '
        Me.speedkts.Location = New System.Drawing.Point(7, 26)
        Me.speedkts.MaxLength = 3
        Me.speedkts.Name = "speedkts"
        Me.speedkts.Size = New System.Drawing.Size(43, 21)
        Me.speedkts.TabIndex = 21
        Me.speedkts.Text = "270"
        '
        'speedkph
        '
        Me.speedkph.Location = New System.Drawing.Point(7, 81)
        Me.speedkph.MaxLength = 4
        Me.speedkph.Name = "speedkph"
        Me.speedkph.Size = New System.Drawing.Size(43, 21)
        Me.speedkph.TabIndex = 17
        Me.speedkph.Text = "500"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Tabs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "avHelper 0.5.5"
        Me.Tabs.ResumeLayout(False)
        Me.Measurements.ResumeLayout(False)
        Me.Weather.ResumeLayout(False)
        Me.Maneuvers.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents Measurements As System.Windows.Forms.TabPage
    Friend WithEvents Weather As System.Windows.Forms.TabPage
    Friend WithEvents Maneuvers As System.Windows.Forms.TabPage
    Friend WithEvents entMeters As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents entFeet As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents entNM As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents entKM As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents entFPM As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents entMS As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents entKnots As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents entKph As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents entlbs As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents entkg As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents windms As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents windkts As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents windhdg As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents rwyhdg As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents headwindd As System.Windows.Forms.Label
    Friend WithEvents headwind As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents crosswind As System.Windows.Forms.Label
    Friend WithEvents kvmeters As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents kvfeet As System.Windows.Forms.TextBox
    Friend WithEvents tlmeters As System.Windows.Forms.TextBox
    Friend WithEvents tlfeet As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents elevm As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents qfehpa As System.Windows.Forms.TextBox
    Friend WithEvents qfemm As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents qfein As System.Windows.Forms.TextBox
    Friend WithEvents elev As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents inEnt As System.Windows.Forms.TextBox
    Friend WithEvents mmEnt As System.Windows.Forms.TextBox
    Friend WithEvents hpaEnt As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents resg As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents resturntime As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents reslur As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents resradius As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents turnang As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents turnangle As System.Windows.Forms.TrackBar
    Friend WithEvents bankangle As System.Windows.Forms.TrackBar
    Friend WithEvents bankang As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents speedkts As System.Windows.Forms.TextBox
    Friend WithEvents speedkph As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents restime As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents resdis As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents cdm As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cdft As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class

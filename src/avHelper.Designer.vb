<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class avHelper
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(avHelper))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Wind = New System.Windows.Forms.GroupBox()
        Me.headwindd = New System.Windows.Forms.Label()
        Me.headwind = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.crosswind = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.windms = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.windkts = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.windhdg = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.rwyhdg = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.entlbs = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.entkg = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.entFPM = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.entMS = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.entKnots = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.entKph = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.entKM = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.entNM = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.entFeet = New System.Windows.Forms.TextBox()
        Me.entMeters = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.kvmeters = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.kvfeet = New System.Windows.Forms.TextBox()
        Me.tlmeters = New System.Windows.Forms.TextBox()
        Me.tlfeet = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.elevm = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.qfehpa = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.qfemm = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qfein = New System.Windows.Forms.TextBox()
        Me.elev = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.inEnt = New System.Windows.Forms.TextBox()
        Me.mmEnt = New System.Windows.Forms.TextBox()
        Me.hpaEnt = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.entMetar = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cdm = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cdft = New System.Windows.Forms.TextBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.turnangle = New System.Windows.Forms.TrackBar()
        Me.bankangle = New System.Windows.Forms.TrackBar()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.speedkts = New System.Windows.Forms.TextBox()
        Me.speedkph = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Wind.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.turnangle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bankangle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(-2, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(339, 355)
        Me.TabControl1.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Wind)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(331, 329)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Measurements"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(3, 299)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(153, 13)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "E-mail: author@mail.example"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(52, 255)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(61, 13)
        Me.Label59.TabIndex = 13
        Me.Label59.Text = "Created by:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(3, 284)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(161, 13)
        Me.Label49.TabIndex = 12
        Me.Label49.Text = "Alex ""Navigator"" Sample"
        '
        'Wind
        '
        Me.Wind.Controls.Add(Me.headwindd)
        Me.Wind.Controls.Add(Me.headwind)
        Me.Wind.Controls.Add(Me.Label48)
        Me.Wind.Controls.Add(Me.crosswind)
        Me.Wind.Controls.Add(Me.Label47)
        Me.Wind.Controls.Add(Me.windms)
        Me.Wind.Controls.Add(Me.Label46)
        Me.Wind.Controls.Add(Me.Label45)
        Me.Wind.Controls.Add(Me.windkts)
        Me.Wind.Controls.Add(Me.Label44)
        Me.Wind.Controls.Add(Me.windhdg)
        Me.Wind.Controls.Add(Me.Label43)
        Me.Wind.Controls.Add(Me.Label42)
        Me.Wind.Controls.Add(Me.rwyhdg)
        Me.Wind.Location = New System.Drawing.Point(167, 155)
        Me.Wind.Name = "Wind"
        Me.Wind.Size = New System.Drawing.Size(158, 167)
        Me.Wind.TabIndex = 11
        Me.Wind.TabStop = False
        Me.Wind.Text = "Wind"
        '
        'headwindd
        '
        Me.headwindd.AutoSize = True
        Me.headwindd.Location = New System.Drawing.Point(48, 147)
        Me.headwindd.Name = "headwindd"
        Me.headwindd.Size = New System.Drawing.Size(13, 13)
        Me.headwindd.TabIndex = 21
        Me.headwindd.Text = "0"
        '
        'headwind
        '
        Me.headwind.AutoSize = True
        Me.headwind.Location = New System.Drawing.Point(21, 131)
        Me.headwind.Name = "headwind"
        Me.headwind.Size = New System.Drawing.Size(114, 13)
        Me.headwind.TabIndex = 20
        Me.headwind.Text = "Headwind component:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(22, 97)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(114, 13)
        Me.Label48.TabIndex = 19
        Me.Label48.Text = "Crosswind component:"
        '
        'crosswind
        '
        Me.crosswind.AutoSize = True
        Me.crosswind.Location = New System.Drawing.Point(48, 113)
        Me.crosswind.Name = "crosswind"
        Me.crosswind.Size = New System.Drawing.Size(13, 13)
        Me.crosswind.TabIndex = 18
        Me.crosswind.Text = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(130, 77)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(25, 13)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "m/s"
        '
        'windms
        '
        Me.windms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.windms.Location = New System.Drawing.Point(98, 73)
        Me.windms.MaxLength = 2
        Me.windms.Name = "windms"
        Me.windms.Size = New System.Drawing.Size(32, 20)
        Me.windms.TabIndex = 16
        Me.windms.Text = "0"
        Me.windms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(130, 55)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 13)
        Me.Label46.TabIndex = 15
        Me.Label46.Text = "kts"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(70, 65)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 13)
        Me.Label45.TabIndex = 14
        Me.Label45.Text = "deg."
        '
        'windkts
        '
        Me.windkts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.windkts.Location = New System.Drawing.Point(98, 51)
        Me.windkts.MaxLength = 2
        Me.windkts.Name = "windkts"
        Me.windkts.Size = New System.Drawing.Size(32, 20)
        Me.windkts.TabIndex = 13
        Me.windkts.Text = "0"
        Me.windkts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(4, 65)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(32, 13)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "Wind"
        '
        'windhdg
        '
        Me.windhdg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.windhdg.Location = New System.Drawing.Point(38, 61)
        Me.windhdg.MaxLength = 3
        Me.windhdg.Name = "windhdg"
        Me.windhdg.Size = New System.Drawing.Size(32, 20)
        Me.windhdg.TabIndex = 11
        Me.windhdg.Text = "0"
        Me.windhdg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(94, 25)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(54, 13)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "deg. mag."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(9, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(49, 13)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Rwy hdg"
        '
        'rwyhdg
        '
        Me.rwyhdg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rwyhdg.Location = New System.Drawing.Point(60, 21)
        Me.rwyhdg.MaxLength = 3
        Me.rwyhdg.Name = "rwyhdg"
        Me.rwyhdg.Size = New System.Drawing.Size(32, 20)
        Me.rwyhdg.TabIndex = 9
        Me.rwyhdg.Text = "0"
        Me.rwyhdg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.entlbs)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.entkg)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 155)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(158, 83)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Weights"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(112, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "lbs"
        '
        'entlbs
        '
        Me.entlbs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entlbs.Location = New System.Drawing.Point(10, 51)
        Me.entlbs.Name = "entlbs"
        Me.entlbs.Size = New System.Drawing.Size(100, 20)
        Me.entlbs.TabIndex = 1
        Me.entlbs.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(112, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "kg"
        '
        'entkg
        '
        Me.entkg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entkg.Location = New System.Drawing.Point(10, 21)
        Me.entkg.Name = "entkg"
        Me.entkg.Size = New System.Drawing.Size(100, 20)
        Me.entkg.TabIndex = 0
        Me.entkg.Text = "0"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.entFPM)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.entMS)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.entKnots)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.entKph)
        Me.GroupBox5.Location = New System.Drawing.Point(167, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(158, 143)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Speed"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(112, 113)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "feet/m"
        '
        'entFPM
        '
        Me.entFPM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entFPM.Location = New System.Drawing.Point(10, 109)
        Me.entFPM.Name = "entFPM"
        Me.entFPM.Size = New System.Drawing.Size(100, 20)
        Me.entFPM.TabIndex = 7
        Me.entFPM.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(112, 84)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(25, 13)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "m/s"
        '
        'entMS
        '
        Me.entMS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entMS.Location = New System.Drawing.Point(10, 80)
        Me.entMS.Name = "entMS"
        Me.entMS.Size = New System.Drawing.Size(100, 20)
        Me.entMS.TabIndex = 5
        Me.entMS.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(112, 54)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "knots"
        '
        'entKnots
        '
        Me.entKnots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entKnots.Location = New System.Drawing.Point(10, 50)
        Me.entKnots.Name = "entKnots"
        Me.entKnots.Size = New System.Drawing.Size(100, 20)
        Me.entKnots.TabIndex = 1
        Me.entKnots.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "kph"
        '
        'entKph
        '
        Me.entKph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entKph.Location = New System.Drawing.Point(10, 21)
        Me.entKph.Name = "entKph"
        Me.entKph.Size = New System.Drawing.Size(100, 20)
        Me.entKph.TabIndex = 0
        Me.entKph.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.entKM)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.entNM)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.entFeet)
        Me.GroupBox1.Controls.Add(Me.entMeters)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(158, 143)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Distance"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(112, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "km"
        '
        'entKM
        '
        Me.entKM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entKM.Location = New System.Drawing.Point(10, 50)
        Me.entKM.Name = "entKM"
        Me.entKM.Size = New System.Drawing.Size(100, 20)
        Me.entKM.TabIndex = 8
        Me.entKM.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(112, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "nm"
        '
        'entNM
        '
        Me.entNM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entNM.Location = New System.Drawing.Point(10, 79)
        Me.entNM.Name = "entNM"
        Me.entNM.Size = New System.Drawing.Size(100, 20)
        Me.entNM.TabIndex = 5
        Me.entNM.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(112, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "feet"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(112, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "meters"
        '
        'entFeet
        '
        Me.entFeet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entFeet.Location = New System.Drawing.Point(10, 108)
        Me.entFeet.Name = "entFeet"
        Me.entFeet.Size = New System.Drawing.Size(100, 20)
        Me.entFeet.TabIndex = 1
        Me.entFeet.Text = "0"
        '
        'entMeters
        '
        Me.entMeters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entMeters.Location = New System.Drawing.Point(10, 21)
        Me.entMeters.Name = "entMeters"
        Me.entMeters.Size = New System.Drawing.Size(100, 20)
        Me.entMeters.TabIndex = 0
        Me.entMeters.Text = "0"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(331, 329)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Weather"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.kvmeters)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.kvfeet)
        Me.GroupBox4.Controls.Add(Me.tlmeters)
        Me.GroupBox4.Controls.Add(Me.tlfeet)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.elevm)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.qfehpa)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.qfemm)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.qfein)
        Me.GroupBox4.Controls.Add(Me.elev)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.inEnt)
        Me.GroupBox4.Controls.Add(Me.mmEnt)
        Me.GroupBox4.Controls.Add(Me.hpaEnt)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 128)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(319, 194)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Pressure and QFE"
        '
        'kvmeters
        '
        Me.kvmeters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kvmeters.Location = New System.Drawing.Point(183, 160)
        Me.kvmeters.MaxLength = 7
        Me.kvmeters.Name = "kvmeters"
        Me.kvmeters.ReadOnly = True
        Me.kvmeters.Size = New System.Drawing.Size(56, 20)
        Me.kvmeters.TabIndex = 26
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(141, 164)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "meters"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(147, 133)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "feet"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(242, 148)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "CH"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(58, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "TL"
        '
        'kvfeet
        '
        Me.kvfeet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kvfeet.Location = New System.Drawing.Point(183, 129)
        Me.kvfeet.MaxLength = 7
        Me.kvfeet.Name = "kvfeet"
        Me.kvfeet.ReadOnly = True
        Me.kvfeet.Size = New System.Drawing.Size(56, 20)
        Me.kvfeet.TabIndex = 20
        '
        'tlmeters
        '
        Me.tlmeters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlmeters.Location = New System.Drawing.Point(81, 160)
        Me.tlmeters.MaxLength = 5
        Me.tlmeters.Name = "tlmeters"
        Me.tlmeters.Size = New System.Drawing.Size(56, 20)
        Me.tlmeters.TabIndex = 19
        Me.tlmeters.Text = "0"
        '
        'tlfeet
        '
        Me.tlfeet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlfeet.Location = New System.Drawing.Point(81, 129)
        Me.tlfeet.MaxLength = 7
        Me.tlfeet.Name = "tlfeet"
        Me.tlfeet.Size = New System.Drawing.Size(56, 20)
        Me.tlfeet.TabIndex = 18
        Me.tlfeet.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(139, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "feet"
        '
        'elevm
        '
        Me.elevm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.elevm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.elevm.Location = New System.Drawing.Point(183, 66)
        Me.elevm.MaxLength = 5
        Me.elevm.Name = "elevm"
        Me.elevm.Size = New System.Drawing.Size(56, 20)
        Me.elevm.TabIndex = 16
        Me.elevm.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(241, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "meters"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(89, 37)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "QNH"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(199, 37)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "QNH"
        '
        'qfehpa
        '
        Me.qfehpa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.qfehpa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.qfehpa.Location = New System.Drawing.Point(15, 97)
        Me.qfehpa.MaxLength = 4
        Me.qfehpa.Name = "qfehpa"
        Me.qfehpa.ReadOnly = True
        Me.qfehpa.Size = New System.Drawing.Size(66, 20)
        Me.qfehpa.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(91, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "QFE"
        '
        'qfemm
        '
        Me.qfemm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.qfemm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.qfemm.Location = New System.Drawing.Point(127, 97)
        Me.qfemm.MaxLength = 4
        Me.qfemm.Name = "qfemm"
        Me.qfemm.ReadOnly = True
        Me.qfemm.Size = New System.Drawing.Size(66, 20)
        Me.qfemm.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(201, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "QFE"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(48, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Elev."
        '
        'qfein
        '
        Me.qfein.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.qfein.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.qfein.Location = New System.Drawing.Point(238, 97)
        Me.qfein.MaxLength = 4
        Me.qfein.Name = "qfein"
        Me.qfein.ReadOnly = True
        Me.qfein.Size = New System.Drawing.Size(66, 20)
        Me.qfein.TabIndex = 7
        '
        'elev
        '
        Me.elev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.elev.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.elev.Location = New System.Drawing.Point(81, 65)
        Me.elev.MaxLength = 5
        Me.elev.Name = "elev"
        Me.elev.Size = New System.Drawing.Size(56, 20)
        Me.elev.TabIndex = 6
        Me.elev.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(242, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Inch"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(130, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "mm. of merc."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "hPa"
        '
        'inEnt
        '
        Me.inEnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.inEnt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.inEnt.Location = New System.Drawing.Point(239, 34)
        Me.inEnt.MaxLength = 5
        Me.inEnt.Name = "inEnt"
        Me.inEnt.Size = New System.Drawing.Size(66, 20)
        Me.inEnt.TabIndex = 2
        Me.inEnt.Text = "29.92"
        '
        'mmEnt
        '
        Me.mmEnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mmEnt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.mmEnt.Location = New System.Drawing.Point(127, 34)
        Me.mmEnt.MaxLength = 6
        Me.mmEnt.Name = "mmEnt"
        Me.mmEnt.Size = New System.Drawing.Size(66, 20)
        Me.mmEnt.TabIndex = 1
        Me.mmEnt.Text = "759.97"
        '
        'hpaEnt
        '
        Me.hpaEnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hpaEnt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.hpaEnt.Location = New System.Drawing.Point(15, 34)
        Me.hpaEnt.MaxLength = 7
        Me.hpaEnt.Name = "hpaEnt"
        Me.hpaEnt.Size = New System.Drawing.Size(66, 20)
        Me.hpaEnt.TabIndex = 0
        Me.hpaEnt.Text = "1013.21"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.entMetar)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(319, 116)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "METAR"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(271, 25)
        Me.ProgressBar1.Maximum = 5
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(33, 16)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(15, 53)
        Me.TextBox1.MaxLength = 999
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(290, 50)
        Me.TextBox1.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.Location = New System.Drawing.Point(202, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 20)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Get!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(133, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "VATSIM"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(73, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "NOAA"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'entMetar
        '
        Me.entMetar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entMetar.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.entMetar.Location = New System.Drawing.Point(15, 21)
        Me.entMetar.MaxLength = 4
        Me.entMetar.Name = "entMetar"
        Me.entMetar.Size = New System.Drawing.Size(52, 20)
        Me.entMetar.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(331, 329)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Maneuvers"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.cdm)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.cdft)
        Me.GroupBox7.Controls.Add(Me.TrackBar1)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.TrackBar2)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 178)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(319, 144)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Climb and descent"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(243, 125)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 29
        Me.Label38.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(214, 125)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 13)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "Time:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(65, 125)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "1"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(195, 72)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 22
        Me.Label50.Text = "1"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(17, 125)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(52, 13)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "Distance:"
        '
        'cdm
        '
        Me.cdm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cdm.Location = New System.Drawing.Point(10, 28)
        Me.cdm.MaxLength = 5
        Me.cdm.Name = "cdm"
        Me.cdm.Size = New System.Drawing.Size(43, 20)
        Me.cdm.TabIndex = 22
        Me.cdm.Text = "0"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(99, 71)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(100, 13)
        Me.Label51.TabIndex = 21
        Me.Label51.Text = "Avg. ground speed:"
        '
        'cdft
        '
        Me.cdft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cdft.Location = New System.Drawing.Point(10, 85)
        Me.cdft.MaxLength = 5
        Me.cdft.Name = "cdft"
        Me.cdft.Size = New System.Drawing.Size(43, 20)
        Me.cdft.TabIndex = 21
        Me.cdft.Text = "0"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(94, 84)
        Me.TrackBar1.Maximum = 1500
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(219, 42)
        Me.TrackBar1.TabIndex = 20
        Me.TrackBar1.TickFrequency = 100
        Me.TrackBar1.Value = 1
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(55, 32)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 13)
        Me.Label56.TabIndex = 23
        Me.Label56.Text = "meters"
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(94, 28)
        Me.TrackBar2.Maximum = 250
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(219, 42)
        Me.TrackBar2.TabIndex = 20
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.Value = 1
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(16, 60)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 13)
        Me.Label55.TabIndex = 24
        Me.Label55.Text = "FL ∆"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(172, 16)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 27
        Me.Label52.Text = "1"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(55, 89)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(25, 13)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "feet"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(99, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 13)
        Me.Label53.TabIndex = 26
        Me.Label53.Text = "Vertical speed:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.turnangle)
        Me.GroupBox6.Controls.Add(Me.bankangle)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.speedkts)
        Me.GroupBox6.Controls.Add(Me.speedkph)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(319, 166)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Turns"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(243, 137)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(13, 13)
        Me.Label40.TabIndex = 21
        Me.Label40.Text = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(200, 137)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.TabIndex = 20
        Me.Label41.Text = "G force:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(243, 118)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 19
        Me.Label35.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(191, 118)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 13)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "Turn time:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(66, 137)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "1"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 137)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 13)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "Dist. to turn:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(66, 118)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 118)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 13)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Turn radius:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(156, 66)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "1"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(99, 65)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 13)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "Turn angle:"
        '
        'turnangle
        '
        Me.turnangle.Location = New System.Drawing.Point(94, 78)
        Me.turnangle.Maximum = 179
        Me.turnangle.Minimum = 1
        Me.turnangle.Name = "turnangle"
        Me.turnangle.Size = New System.Drawing.Size(219, 42)
        Me.turnangle.TabIndex = 10
        Me.turnangle.TickFrequency = 10
        Me.turnangle.Value = 1
        '
        'bankangle
        '
        Me.bankangle.Location = New System.Drawing.Point(94, 23)
        Me.bankangle.Maximum = 89
        Me.bankangle.Minimum = 1
        Me.bankangle.Name = "bankangle"
        Me.bankangle.Size = New System.Drawing.Size(219, 42)
        Me.bankangle.TabIndex = 1
        Me.bankangle.TickFrequency = 5
        Me.bankangle.Value = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(159, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "1"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(99, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 13)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "Bank angle:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(55, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 13)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "kph"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(17, 55)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 13)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "TAS"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(55, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "knots"
        '
        'speedkts
        '
        Me.speedkts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.speedkts.Location = New System.Drawing.Point(10, 23)
        Me.speedkts.MaxLength = 3
        Me.speedkts.Name = "speedkts"
        Me.speedkts.Size = New System.Drawing.Size(43, 20)
        Me.speedkts.TabIndex = 2
        Me.speedkts.Text = "270"
        '
        'speedkph
        '
        Me.speedkph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.speedkph.Location = New System.Drawing.Point(10, 78)
        Me.speedkph.MaxLength = 4
        Me.speedkph.Name = "speedkph"
        Me.speedkph.Size = New System.Drawing.Size(43, 20)
        Me.speedkph.TabIndex = 1
        Me.speedkph.Text = "500"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'avHelper
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 352)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(343, 379)
        Me.MinimumSize = New System.Drawing.Size(343, 379)
        Me.Name = "avHelper"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "avHelper 0.5.5"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Wind.ResumeLayout(False)
        Me.Wind.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.turnangle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bankangle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Wind As System.Windows.Forms.GroupBox
    Friend WithEvents headwindd As System.Windows.Forms.Label
    Friend WithEvents headwind As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents crosswind As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents windms As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents windkts As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents windhdg As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents rwyhdg As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents entlbs As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents entkg As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents entFPM As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents entMS As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents entKnots As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents entKph As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents entKM As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents entNM As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents entFeet As System.Windows.Forms.TextBox
    Friend WithEvents entMeters As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents kvmeters As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents kvfeet As System.Windows.Forms.TextBox
    Friend WithEvents tlmeters As System.Windows.Forms.TextBox
    Friend WithEvents tlfeet As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents elevm As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents qfehpa As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents qfemm As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents qfein As System.Windows.Forms.TextBox
    Friend WithEvents elev As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents inEnt As System.Windows.Forms.TextBox
    Friend WithEvents mmEnt As System.Windows.Forms.TextBox
    Friend WithEvents hpaEnt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents entMetar As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents cdm As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cdft As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents turnangle As System.Windows.Forms.TrackBar
    Friend WithEvents bankangle As System.Windows.Forms.TrackBar
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents speedkts As System.Windows.Forms.TextBox
    Friend WithEvents speedkph As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class

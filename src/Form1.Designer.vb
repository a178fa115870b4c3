Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form-Designer generierter Code "

    Friend WithEvents DayCell0 As System.Windows.Forms.Label
    Friend WithEvents DayCell14 As System.Windows.Forms.Label
    Friend WithEvents DayCell7 As System.Windows.Forms.Label
    Friend WithEvents DayCell21 As System.Windows.Forms.Label
    Friend WithEvents DayCell28 As System.Windows.Forms.Label
    Friend WithEvents DayCell35 As System.Windows.Forms.Label
    Friend WithEvents DayCell362 As System.Windows.Forms.Label
    Friend WithEvents DayCell29 As System.Windows.Forms.Label
    Friend WithEvents DayCell22 As System.Windows.Forms.Label
    Friend WithEvents DayCell8 As System.Windows.Forms.Label
    Friend WithEvents DayCell15 As System.Windows.Forms.Label
    Friend WithEvents DayCell1 As System.Windows.Forms.Label
    Friend WithEvents DayCell372 As System.Windows.Forms.Label
    Friend WithEvents DayCell302 As System.Windows.Forms.Label
    Friend WithEvents DayCell232 As System.Windows.Forms.Label
    Friend WithEvents DayCell92 As System.Windows.Forms.Label
    Friend WithEvents DayCell162 As System.Windows.Forms.Label
    Friend WithEvents DayCell210 As System.Windows.Forms.Label
    Friend WithEvents DayCell382 As System.Windows.Forms.Label
    Friend WithEvents DayCell312 As System.Windows.Forms.Label
    Friend WithEvents DayCell242 As System.Windows.Forms.Label
    Friend WithEvents DayCell102 As System.Windows.Forms.Label
    Friend WithEvents DayCell172 As System.Windows.Forms.Label
    Friend WithEvents DayCell310 As System.Windows.Forms.Label
    Friend WithEvents DayCell392 As System.Windows.Forms.Label
    Friend WithEvents DayCell322 As System.Windows.Forms.Label
    Friend WithEvents DayCell252 As System.Windows.Forms.Label
    Friend WithEvents DayCell112 As System.Windows.Forms.Label
    Friend WithEvents DayCell182 As System.Windows.Forms.Label
    Friend WithEvents DayCell42 As System.Windows.Forms.Label
    Friend WithEvents DayCell412 As System.Windows.Forms.Label
    Friend WithEvents DayCell342 As System.Windows.Forms.Label
    Friend WithEvents DayCell272 As System.Windows.Forms.Label
    Friend WithEvents DayCell132 As System.Windows.Forms.Label
    Friend WithEvents DayCell202 As System.Windows.Forms.Label
    Friend WithEvents DayCell62 As System.Windows.Forms.Label
    Friend WithEvents DayCell402 As System.Windows.Forms.Label
    Friend WithEvents DayCell332 As System.Windows.Forms.Label
    Friend WithEvents DayCell262 As System.Windows.Forms.Label
    Friend WithEvents DayCell122 As System.Windows.Forms.Label
    Friend WithEvents DayCell192 As System.Windows.Forms.Label
    Friend WithEvents DayCell52 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber6 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber5 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber4 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber2 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber3 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber1 As System.Windows.Forms.Label
    Friend WithEvents LblMonat As System.Windows.Forms.Label
    Friend WithEvents LblJahr As System.Windows.Forms.Label
    Friend WithEvents NextMonthLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousMonthLabel As System.Windows.Forms.Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents lblA As Label
    Friend WithEvents CbLand As ComboBox
    Friend WithEvents ToolTip As ToolTip
    Friend WithEvents WeekendLabel As Label
    Friend WithEvents YearBackLabel As Label
    Friend WithEvents YearForwardLabel As Label
    Friend WithEvents YearBackLabelTwo As Label
    Friend WithEvents YearForwardLabelTwo As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PreviousMonthLabelTwo As Label
    Friend WithEvents NextMonthLabelTwo As Label
    Friend WithEvents LblJahr1 As Label
    Friend WithEvents LblMonat1 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents WeekLabelSix As Label
    Friend WithEvents WeekLabelFive As Label
    Friend WithEvents WeekLabelFour As Label
    Friend WithEvents WeekLabelTwo As Label
    Friend WithEvents WeekLabelThree As Label
    Friend WithEvents WeekLabelOne As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents DayCell41 As Label
    Friend WithEvents DayCell34 As Label
    Friend WithEvents DayCell27 As Label
    Friend WithEvents DayCell13 As Label
    Friend WithEvents DayCell20 As Label
    Friend WithEvents DayCell6 As Label
    Friend WithEvents DayCell40 As Label
    Friend WithEvents DayCell33 As Label
    Friend WithEvents DayCell26 As Label
    Friend WithEvents DayCell12 As Label
    Friend WithEvents DayCell19 As Label
    Friend WithEvents DayCell5 As Label
    Friend WithEvents DayCell39 As Label
    Friend WithEvents DayCell32 As Label
    Friend WithEvents DayCell25 As Label
    Friend WithEvents DayCell11 As Label
    Friend WithEvents DayCell18 As Label
    Friend WithEvents DayCell4 As Label
    Friend WithEvents DayCell38 As Label
    Friend WithEvents DayCell31 As Label
    Friend WithEvents DayCell24 As Label
    Friend WithEvents DayCell10 As Label
    Friend WithEvents DayCell17 As Label
    Friend WithEvents DayCell3 As Label
    Friend WithEvents DayCell37 As Label
    Friend WithEvents DayCell30 As Label
    Friend WithEvents DayCell23 As Label
    Friend WithEvents DayCell9 As Label
    Friend WithEvents DayCell16 As Label
    Friend WithEvents DayCell2 As Label
    Friend WithEvents DayCell36 As Label
    Friend WithEvents CalendarDay29 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay22 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay8 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay15 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay1 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay35 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay28 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay21 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay7 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay14 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay0 As System.Windows.Forms.Label
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents CalendarDaysLabel As System.Windows.Forms.Label
    Friend WithEvents WorkdayCountLabel As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblDL6 As System.Windows.Forms.Label
    Friend WithEvents Bt100Jz As System.Windows.Forms.Button
    Friend WithEvents Bt100Jv As System.Windows.Forms.Button
    Friend WithEvents Bt10Jz As System.Windows.Forms.Button
    Friend WithEvents Bt10Jv As System.Windows.Forms.Button
    Friend WithEvents Bt10Jv1 As System.Windows.Forms.Button
    Friend WithEvents Bt10Jz1 As System.Windows.Forms.Button
    Friend WithEvents Bt100Jv1 As System.Windows.Forms.Button
    Friend WithEvents Bt100Jz1 As System.Windows.Forms.Button
    Friend WithEvents ShowDetailsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BtHelp As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FeiertageFürEinJahrEditierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PreviousMonthLabel = New System.Windows.Forms.Label()
        Me.LblMonat = New System.Windows.Forms.Label()
        Me.NextMonthLabel = New System.Windows.Forms.Label()
        Me.YearBackLabel = New System.Windows.Forms.Label()
        Me.LblJahr = New System.Windows.Forms.Label()
        Me.YearForwardLabel = New System.Windows.Forms.Label()
        Me.Bt100Jz = New System.Windows.Forms.Button()
        Me.Bt10Jz = New System.Windows.Forms.Button()
        Me.Bt10Jv = New System.Windows.Forms.Button()
        Me.Bt100Jv = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.WeekNumber1 = New System.Windows.Forms.Label()
        Me.DayCell0 = New System.Windows.Forms.Label()
        Me.DayCell1 = New System.Windows.Forms.Label()
        Me.DayCell210 = New System.Windows.Forms.Label()
        Me.DayCell310 = New System.Windows.Forms.Label()
        Me.DayCell42 = New System.Windows.Forms.Label()
        Me.DayCell52 = New System.Windows.Forms.Label()
        Me.DayCell62 = New System.Windows.Forms.Label()
        Me.WeekNumber2 = New System.Windows.Forms.Label()
        Me.DayCell7 = New System.Windows.Forms.Label()
        Me.DayCell8 = New System.Windows.Forms.Label()
        Me.DayCell92 = New System.Windows.Forms.Label()
        Me.DayCell102 = New System.Windows.Forms.Label()
        Me.DayCell112 = New System.Windows.Forms.Label()
        Me.DayCell122 = New System.Windows.Forms.Label()
        Me.DayCell132 = New System.Windows.Forms.Label()
        Me.WeekNumber3 = New System.Windows.Forms.Label()
        Me.DayCell14 = New System.Windows.Forms.Label()
        Me.DayCell15 = New System.Windows.Forms.Label()
        Me.DayCell162 = New System.Windows.Forms.Label()
        Me.DayCell172 = New System.Windows.Forms.Label()
        Me.DayCell182 = New System.Windows.Forms.Label()
        Me.DayCell192 = New System.Windows.Forms.Label()
        Me.DayCell202 = New System.Windows.Forms.Label()
        Me.WeekNumber4 = New System.Windows.Forms.Label()
        Me.DayCell21 = New System.Windows.Forms.Label()
        Me.DayCell22 = New System.Windows.Forms.Label()
        Me.DayCell232 = New System.Windows.Forms.Label()
        Me.DayCell242 = New System.Windows.Forms.Label()
        Me.DayCell252 = New System.Windows.Forms.Label()
        Me.DayCell262 = New System.Windows.Forms.Label()
        Me.DayCell272 = New System.Windows.Forms.Label()
        Me.WeekNumber5 = New System.Windows.Forms.Label()
        Me.DayCell28 = New System.Windows.Forms.Label()
        Me.DayCell29 = New System.Windows.Forms.Label()
        Me.DayCell302 = New System.Windows.Forms.Label()
        Me.DayCell312 = New System.Windows.Forms.Label()
        Me.DayCell322 = New System.Windows.Forms.Label()
        Me.DayCell332 = New System.Windows.Forms.Label()
        Me.DayCell342 = New System.Windows.Forms.Label()
        Me.WeekNumber6 = New System.Windows.Forms.Label()
        Me.DayCell35 = New System.Windows.Forms.Label()
        Me.DayCell362 = New System.Windows.Forms.Label()
        Me.DayCell372 = New System.Windows.Forms.Label()
        Me.DayCell382 = New System.Windows.Forms.Label()
        Me.DayCell392 = New System.Windows.Forms.Label()
        Me.DayCell402 = New System.Windows.Forms.Label()
        Me.DayCell412 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PreviousMonthLabelTwo = New System.Windows.Forms.Label()
        Me.LblMonat1 = New System.Windows.Forms.Label()
        Me.NextMonthLabelTwo = New System.Windows.Forms.Label()
        Me.YearBackLabelTwo = New System.Windows.Forms.Label()
        Me.LblJahr1 = New System.Windows.Forms.Label()
        Me.YearForwardLabelTwo = New System.Windows.Forms.Label()
        Me.Bt100Jz1 = New System.Windows.Forms.Button()
        Me.Bt10Jz1 = New System.Windows.Forms.Button()
        Me.Bt10Jv1 = New System.Windows.Forms.Button()
        Me.Bt100Jv1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.WeekLabelOne = New System.Windows.Forms.Label()
        Me.CalendarDay0 = New System.Windows.Forms.Label()
        Me.CalendarDay1 = New System.Windows.Forms.Label()
        Me.DayCell2 = New System.Windows.Forms.Label()
        Me.DayCell3 = New System.Windows.Forms.Label()
        Me.DayCell4 = New System.Windows.Forms.Label()
        Me.DayCell5 = New System.Windows.Forms.Label()
        Me.DayCell6 = New System.Windows.Forms.Label()
        Me.WeekLabelTwo = New System.Windows.Forms.Label()
        Me.CalendarDay7 = New System.Windows.Forms.Label()
        Me.CalendarDay8 = New System.Windows.Forms.Label()
        Me.DayCell9 = New System.Windows.Forms.Label()
        Me.DayCell10 = New System.Windows.Forms.Label()
        Me.DayCell11 = New System.Windows.Forms.Label()
        Me.DayCell12 = New System.Windows.Forms.Label()
        Me.DayCell13 = New System.Windows.Forms.Label()
        Me.WeekLabelThree = New System.Windows.Forms.Label()
        Me.CalendarDay14 = New System.Windows.Forms.Label()
        Me.CalendarDay15 = New System.Windows.Forms.Label()
        Me.DayCell16 = New System.Windows.Forms.Label()
        Me.DayCell17 = New System.Windows.Forms.Label()
        Me.DayCell18 = New System.Windows.Forms.Label()
        Me.DayCell19 = New System.Windows.Forms.Label()
        Me.DayCell20 = New System.Windows.Forms.Label()
        Me.WeekLabelFour = New System.Windows.Forms.Label()
        Me.CalendarDay21 = New System.Windows.Forms.Label()
        Me.CalendarDay22 = New System.Windows.Forms.Label()
        Me.DayCell23 = New System.Windows.Forms.Label()
        Me.DayCell24 = New System.Windows.Forms.Label()
        Me.DayCell25 = New System.Windows.Forms.Label()
        Me.DayCell26 = New System.Windows.Forms.Label()
        Me.DayCell27 = New System.Windows.Forms.Label()
        Me.WeekLabelFive = New System.Windows.Forms.Label()
        Me.CalendarDay28 = New System.Windows.Forms.Label()
        Me.CalendarDay29 = New System.Windows.Forms.Label()
        Me.DayCell30 = New System.Windows.Forms.Label()
        Me.DayCell31 = New System.Windows.Forms.Label()
        Me.DayCell32 = New System.Windows.Forms.Label()
        Me.DayCell33 = New System.Windows.Forms.Label()
        Me.DayCell34 = New System.Windows.Forms.Label()
        Me.WeekLabelSix = New System.Windows.Forms.Label()
        Me.CalendarDay35 = New System.Windows.Forms.Label()
        Me.DayCell36 = New System.Windows.Forms.Label()
        Me.DayCell37 = New System.Windows.Forms.Label()
        Me.DayCell38 = New System.Windows.Forms.Label()
        Me.DayCell39 = New System.Windows.Forms.Label()
        Me.DayCell40 = New System.Windows.Forms.Label()
        Me.DayCell41 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.CalendarDaysLabel = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.WorkdayCountLabel = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.CbLand = New System.Windows.Forms.ComboBox()
        Me.WeekendLabel = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ShowDetailsCheckBox = New System.Windows.Forms.CheckBox()
        Me.BtHelp = New System.Windows.Forms.Button()
        Me.LblDL6 = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblA1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeiertageFürEinJahrEditierenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(576, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FeiertageFürEinJahrEditierenToolStripMenuItem
        '
        Me.FeiertageFürEinJahrEditierenToolStripMenuItem.Name = "FeiertageFürEinJahrEditierenToolStripMenuItem"
        Me.FeiertageFürEinJahrEditierenToolStripMenuItem.Size = New System.Drawing.Size(200, 20)
        Me.FeiertageFürEinJahrEditierenToolStripMenuItem.Text = "Feiertage für ein Jahr editieren"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(256, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Startdatum"
        '
        'PreviousMonthLabel
        '
        Me.PreviousMonthLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousMonthLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousMonthLabel.Location = New System.Drawing.Point(44, 56)
        Me.PreviousMonthLabel.Name = "PreviousMonthLabel"
        Me.PreviousMonthLabel.Size = New System.Drawing.Size(20, 20)
        Me.PreviousMonthLabel.TabIndex = 2
        Me.PreviousMonthLabel.Text = "<"
        Me.PreviousMonthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonat
        '
        Me.LblMonat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonat.Location = New System.Drawing.Point(66, 56)
        Me.LblMonat.Name = "LblMonat"
        Me.LblMonat.Size = New System.Drawing.Size(92, 20)
        Me.LblMonat.TabIndex = 3
        Me.LblMonat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextMonthLabel
        '
        Me.NextMonthLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextMonthLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextMonthLabel.Location = New System.Drawing.Point(160, 56)
        Me.NextMonthLabel.Name = "NextMonthLabel"
        Me.NextMonthLabel.Size = New System.Drawing.Size(20, 20)
        Me.NextMonthLabel.TabIndex = 4
        Me.NextMonthLabel.Text = ">"
        Me.NextMonthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearBackLabel
        '
        Me.YearBackLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YearBackLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearBackLabel.Location = New System.Drawing.Point(188, 56)
        Me.YearBackLabel.Name = "YearBackLabel"
        Me.YearBackLabel.Size = New System.Drawing.Size(20, 20)
        Me.YearBackLabel.TabIndex = 5
        Me.YearBackLabel.Text = "<"
        Me.YearBackLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblJahr
        '
        Me.LblJahr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblJahr.Location = New System.Drawing.Point(210, 56)
        Me.LblJahr.Name = "LblJahr"
        Me.LblJahr.Size = New System.Drawing.Size(36, 20)
        Me.LblJahr.TabIndex = 6
        Me.LblJahr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearForwardLabel
        '
        Me.YearForwardLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YearForwardLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearForwardLabel.Location = New System.Drawing.Point(248, 56)
        Me.YearForwardLabel.Name = "YearForwardLabel"
        Me.YearForwardLabel.Size = New System.Drawing.Size(20, 20)
        Me.YearForwardLabel.TabIndex = 7
        Me.YearForwardLabel.Text = ">"
        Me.YearForwardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bt100Jz
        '
        Me.Bt100Jz.Location = New System.Drawing.Point(44, 80)
        Me.Bt100Jz.Name = "Bt100Jz"
        Me.Bt100Jz.Size = New System.Drawing.Size(44, 22)
        Me.Bt100Jz.TabIndex = 8
        Me.Bt100Jz.Text = "-100"
        Me.Bt100Jz.Visible = False
        '
        'Bt10Jz
        '
        Me.Bt10Jz.Location = New System.Drawing.Point(90, 80)
        Me.Bt10Jz.Name = "Bt10Jz"
        Me.Bt10Jz.Size = New System.Drawing.Size(40, 22)
        Me.Bt10Jz.TabIndex = 9
        Me.Bt10Jz.Text = "-10"
        Me.Bt10Jz.Visible = False
        '
        'Bt10Jv
        '
        Me.Bt10Jv.Location = New System.Drawing.Point(182, 80)
        Me.Bt10Jv.Name = "Bt10Jv"
        Me.Bt10Jv.Size = New System.Drawing.Size(40, 22)
        Me.Bt10Jv.TabIndex = 10
        Me.Bt10Jv.Text = "+10"
        Me.Bt10Jv.Visible = False
        '
        'Bt100Jv
        '
        Me.Bt100Jv.Location = New System.Drawing.Point(224, 80)
        Me.Bt100Jv.Name = "Bt100Jv"
        Me.Bt100Jv.Size = New System.Drawing.Size(44, 22)
        Me.Bt100Jv.TabIndex = 11
        Me.Bt100Jv.Text = "+100"
        Me.Bt100Jv.Visible = False
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(12, 106)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 20)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "KW"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(44, 106)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 20)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "Mo"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(76, 106)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(30, 20)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "Di"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(108, 106)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 20)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "Mi"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(140, 106)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 20)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "Do"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(172, 106)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 20)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "Fr"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(204, 106)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 20)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "Sa"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(236, 106)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 20)
        Me.Label49.TabIndex = 19
        Me.Label49.Text = "So"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekNumber1
        '
        Me.WeekNumber1.Location = New System.Drawing.Point(12, 128)
        Me.WeekNumber1.Name = "WeekNumber1"
        Me.WeekNumber1.Size = New System.Drawing.Size(30, 22)
        Me.WeekNumber1.TabIndex = 20
        Me.WeekNumber1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell0
        '
        Me.DayCell0.BackColor = System.Drawing.Color.LightGray
        Me.DayCell0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell0.Location = New System.Drawing.Point(44, 128)
        Me.DayCell0.Name = "DayCell0"
        Me.DayCell0.Size = New System.Drawing.Size(30, 22)
        Me.DayCell0.TabIndex = 21
        Me.DayCell0.Tag = "1"
        Me.DayCell0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell1
        '
        Me.DayCell1.BackColor = System.Drawing.Color.LightGray
        Me.DayCell1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell1.Location = New System.Drawing.Point(76, 128)
        Me.DayCell1.Name = "DayCell1"
        Me.DayCell1.Size = New System.Drawing.Size(30, 22)
        Me.DayCell1.TabIndex = 22
        Me.DayCell1.Tag = "2"
        Me.DayCell1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell210
        '
        Me.DayCell210.BackColor = System.Drawing.Color.LightGray
        Me.DayCell210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell210.Location = New System.Drawing.Point(108, 128)
        Me.DayCell210.Name = "DayCell210"
        Me.DayCell210.Size = New System.Drawing.Size(30, 22)
        Me.DayCell210.TabIndex = 23
        Me.DayCell210.Tag = "3"
        Me.DayCell210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell310
        '
        Me.DayCell310.BackColor = System.Drawing.Color.LightGray
        Me.DayCell310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell310.Location = New System.Drawing.Point(140, 128)
        Me.DayCell310.Name = "DayCell310"
        Me.DayCell310.Size = New System.Drawing.Size(30, 22)
        Me.DayCell310.TabIndex = 24
        Me.DayCell310.Tag = "4"
        Me.DayCell310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell42
        '
        Me.DayCell42.BackColor = System.Drawing.Color.LightGray
        Me.DayCell42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell42.Location = New System.Drawing.Point(172, 128)
        Me.DayCell42.Name = "DayCell42"
        Me.DayCell42.Size = New System.Drawing.Size(30, 22)
        Me.DayCell42.TabIndex = 25
        Me.DayCell42.Tag = "5"
        Me.DayCell42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell52
        '
        Me.DayCell52.BackColor = System.Drawing.Color.LightGray
        Me.DayCell52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell52.Location = New System.Drawing.Point(204, 128)
        Me.DayCell52.Name = "DayCell52"
        Me.DayCell52.Size = New System.Drawing.Size(30, 22)
        Me.DayCell52.TabIndex = 26
        Me.DayCell52.Tag = "6"
        Me.DayCell52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell62
        '
        Me.DayCell62.BackColor = System.Drawing.Color.LightGray
        Me.DayCell62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell62.Location = New System.Drawing.Point(236, 128)
        Me.DayCell62.Name = "DayCell62"
        Me.DayCell62.Size = New System.Drawing.Size(30, 22)
        Me.DayCell62.TabIndex = 27
        Me.DayCell62.Tag = "7"
        Me.DayCell62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekNumber2
        '
        Me.WeekNumber2.Location = New System.Drawing.Point(12, 152)
        Me.WeekNumber2.Name = "WeekNumber2"
        Me.WeekNumber2.Size = New System.Drawing.Size(30, 22)
        Me.WeekNumber2.TabIndex = 28
        Me.WeekNumber2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell7
        '
        Me.DayCell7.BackColor = System.Drawing.Color.LightGray
        Me.DayCell7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell7.Location = New System.Drawing.Point(44, 152)
        Me.DayCell7.Name = "DayCell7"
        Me.DayCell7.Size = New System.Drawing.Size(30, 22)
        Me.DayCell7.TabIndex = 29
        Me.DayCell7.Tag = "8"
        Me.DayCell7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell8
        '
        Me.DayCell8.BackColor = System.Drawing.Color.LightGray
        Me.DayCell8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell8.Location = New System.Drawing.Point(76, 152)
        Me.DayCell8.Name = "DayCell8"
        Me.DayCell8.Size = New System.Drawing.Size(30, 22)
        Me.DayCell8.TabIndex = 30
        Me.DayCell8.Tag = "9"
        Me.DayCell8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell92
        '
        Me.DayCell92.BackColor = System.Drawing.Color.LightGray
        Me.DayCell92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell92.Location = New System.Drawing.Point(108, 152)
        Me.DayCell92.Name = "DayCell92"
        Me.DayCell92.Size = New System.Drawing.Size(30, 22)
        Me.DayCell92.TabIndex = 31
        Me.DayCell92.Tag = "10"
        Me.DayCell92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell102
        '
        Me.DayCell102.BackColor = System.Drawing.Color.LightGray
        Me.DayCell102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell102.Location = New System.Drawing.Point(140, 152)
        Me.DayCell102.Name = "DayCell102"
        Me.DayCell102.Size = New System.Drawing.Size(30, 22)
        Me.DayCell102.TabIndex = 32
        Me.DayCell102.Tag = "11"
        Me.DayCell102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell112
        '
        Me.DayCell112.BackColor = System.Drawing.Color.LightGray
        Me.DayCell112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell112.Location = New System.Drawing.Point(172, 152)
        Me.DayCell112.Name = "DayCell112"
        Me.DayCell112.Size = New System.Drawing.Size(30, 22)
        Me.DayCell112.TabIndex = 33
        Me.DayCell112.Tag = "12"
        Me.DayCell112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell122
        '
        Me.DayCell122.BackColor = System.Drawing.Color.LightGray
        Me.DayCell122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell122.Location = New System.Drawing.Point(204, 152)
        Me.DayCell122.Name = "DayCell122"
        Me.DayCell122.Size = New System.Drawing.Size(30, 22)
        Me.DayCell122.TabIndex = 34
        Me.DayCell122.Tag = "13"
        Me.DayCell122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell132
        '
        Me.DayCell132.BackColor = System.Drawing.Color.LightGray
        Me.DayCell132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell132.Location = New System.Drawing.Point(236, 152)
        Me.DayCell132.Name = "DayCell132"
        Me.DayCell132.Size = New System.Drawing.Size(30, 22)
        Me.DayCell132.TabIndex = 35
        Me.DayCell132.Tag = "14"
        Me.DayCell132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekNumber3
        '
        Me.WeekNumber3.Location = New System.Drawing.Point(12, 176)
        Me.WeekNumber3.Name = "WeekNumber3"
        Me.WeekNumber3.Size = New System.Drawing.Size(30, 22)
        Me.WeekNumber3.TabIndex = 36
        Me.WeekNumber3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell14
        '
        Me.DayCell14.BackColor = System.Drawing.Color.LightGray
        Me.DayCell14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell14.Location = New System.Drawing.Point(44, 176)
        Me.DayCell14.Name = "DayCell14"
        Me.DayCell14.Size = New System.Drawing.Size(30, 22)
        Me.DayCell14.TabIndex = 37
        Me.DayCell14.Tag = "15"
        Me.DayCell14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell15
        '
        Me.DayCell15.BackColor = System.Drawing.Color.LightGray
        Me.DayCell15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell15.Location = New System.Drawing.Point(76, 176)
        Me.DayCell15.Name = "DayCell15"
        Me.DayCell15.Size = New System.Drawing.Size(30, 22)
        Me.DayCell15.TabIndex = 38
        Me.DayCell15.Tag = "16"
        Me.DayCell15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell162
        '
        Me.DayCell162.BackColor = System.Drawing.Color.LightGray
        Me.DayCell162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell162.Location = New System.Drawing.Point(108, 176)
        Me.DayCell162.Name = "DayCell162"
        Me.DayCell162.Size = New System.Drawing.Size(30, 22)
        Me.DayCell162.TabIndex = 39
        Me.DayCell162.Tag = "17"
        Me.DayCell162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell172
        '
        Me.DayCell172.BackColor = System.Drawing.Color.LightGray
        Me.DayCell172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell172.Location = New System.Drawing.Point(140, 176)
        Me.DayCell172.Name = "DayCell172"
        Me.DayCell172.Size = New System.Drawing.Size(30, 22)
        Me.DayCell172.TabIndex = 40
        Me.DayCell172.Tag = "18"
        Me.DayCell172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell182
        '
        Me.DayCell182.BackColor = System.Drawing.Color.LightGray
        Me.DayCell182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell182.Location = New System.Drawing.Point(172, 176)
        Me.DayCell182.Name = "DayCell182"
        Me.DayCell182.Size = New System.Drawing.Size(30, 22)
        Me.DayCell182.TabIndex = 41
        Me.DayCell182.Tag = "19"
        Me.DayCell182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell192
        '
        Me.DayCell192.BackColor = System.Drawing.Color.LightGray
        Me.DayCell192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell192.Location = New System.Drawing.Point(204, 176)
        Me.DayCell192.Name = "DayCell192"
        Me.DayCell192.Size = New System.Drawing.Size(30, 22)
        Me.DayCell192.TabIndex = 42
        Me.DayCell192.Tag = "20"
        Me.DayCell192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell202
        '
        Me.DayCell202.BackColor = System.Drawing.Color.LightGray
        Me.DayCell202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell202.Location = New System.Drawing.Point(236, 176)
        Me.DayCell202.Name = "DayCell202"
        Me.DayCell202.Size = New System.Drawing.Size(30, 22)
        Me.DayCell202.TabIndex = 43
        Me.DayCell202.Tag = "21"
        Me.DayCell202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekNumber4
        '
        Me.WeekNumber4.Location = New System.Drawing.Point(12, 200)
        Me.WeekNumber4.Name = "WeekNumber4"
        Me.WeekNumber4.Size = New System.Drawing.Size(30, 22)
        Me.WeekNumber4.TabIndex = 44
        Me.WeekNumber4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell21
        '
        Me.DayCell21.BackColor = System.Drawing.Color.LightGray
        Me.DayCell21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell21.Location = New System.Drawing.Point(44, 200)
        Me.DayCell21.Name = "DayCell21"
        Me.DayCell21.Size = New System.Drawing.Size(30, 22)
        Me.DayCell21.TabIndex = 45
        Me.DayCell21.Tag = "22"
        Me.DayCell21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell22
        '
        Me.DayCell22.BackColor = System.Drawing.Color.LightGray
        Me.DayCell22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell22.Location = New System.Drawing.Point(76, 200)
        Me.DayCell22.Name = "DayCell22"
        Me.DayCell22.Size = New System.Drawing.Size(30, 22)
        Me.DayCell22.TabIndex = 46
        Me.DayCell22.Tag = "23"
        Me.DayCell22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell232
        '
        Me.DayCell232.BackColor = System.Drawing.Color.LightGray
        Me.DayCell232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell232.Location = New System.Drawing.Point(108, 200)
        Me.DayCell232.Name = "DayCell232"
        Me.DayCell232.Size = New System.Drawing.Size(30, 22)
        Me.DayCell232.TabIndex = 47
        Me.DayCell232.Tag = "24"
        Me.DayCell232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell242
        '
        Me.DayCell242.BackColor = System.Drawing.Color.LightGray
        Me.DayCell242.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell242.Location = New System.Drawing.Point(140, 200)
        Me.DayCell242.Name = "DayCell242"
        Me.DayCell242.Size = New System.Drawing.Size(30, 22)
        Me.DayCell242.TabIndex = 48
        Me.DayCell242.Tag = "25"
        Me.DayCell242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell252
        '
        Me.DayCell252.BackColor = System.Drawing.Color.LightGray
        Me.DayCell252.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell252.Location = New System.Drawing.Point(172, 200)
        Me.DayCell252.Name = "DayCell252"
        Me.DayCell252.Size = New System.Drawing.Size(30, 22)
        Me.DayCell252.TabIndex = 49
        Me.DayCell252.Tag = "26"
        Me.DayCell252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell262
        '
        Me.DayCell262.BackColor = System.Drawing.Color.LightGray
        Me.DayCell262.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell262.Location = New System.Drawing.Point(204, 200)
        Me.DayCell262.Name = "DayCell262"
        Me.DayCell262.Size = New System.Drawing.Size(30, 22)
        Me.DayCell262.TabIndex = 50
        Me.DayCell262.Tag = "27"
        Me.DayCell262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell272
        '
        Me.DayCell272.BackColor = System.Drawing.Color.LightGray
        Me.DayCell272.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell272.Location = New System.Drawing.Point(236, 200)
        Me.DayCell272.Name = "DayCell272"
        Me.DayCell272.Size = New System.Drawing.Size(30, 22)
        Me.DayCell272.TabIndex = 51
        Me.DayCell272.Tag = "28"
        Me.DayCell272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekNumber5
        '
        Me.WeekNumber5.Location = New System.Drawing.Point(12, 224)
        Me.WeekNumber5.Name = "WeekNumber5"
        Me.WeekNumber5.Size = New System.Drawing.Size(30, 22)
        Me.WeekNumber5.TabIndex = 52
        Me.WeekNumber5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell28
        '
        Me.DayCell28.BackColor = System.Drawing.Color.LightGray
        Me.DayCell28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell28.Location = New System.Drawing.Point(44, 224)
        Me.DayCell28.Name = "DayCell28"
        Me.DayCell28.Size = New System.Drawing.Size(30, 22)
        Me.DayCell28.TabIndex = 53
        Me.DayCell28.Tag = "29"
        Me.DayCell28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell29
        '
        Me.DayCell29.BackColor = System.Drawing.Color.LightGray
        Me.DayCell29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell29.Location = New System.Drawing.Point(76, 224)
        Me.DayCell29.Name = "DayCell29"
        Me.DayCell29.Size = New System.Drawing.Size(30, 22)
        Me.DayCell29.TabIndex = 54
        Me.DayCell29.Tag = "30"
        Me.DayCell29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell302
        '
        Me.DayCell302.BackColor = System.Drawing.Color.LightGray
        Me.DayCell302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell302.Location = New System.Drawing.Point(108, 224)
        Me.DayCell302.Name = "DayCell302"
        Me.DayCell302.Size = New System.Drawing.Size(30, 22)
        Me.DayCell302.TabIndex = 55
        Me.DayCell302.Tag = "31"
        Me.DayCell302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell312
        '
        Me.DayCell312.BackColor = System.Drawing.Color.LightGray
        Me.DayCell312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell312.Location = New System.Drawing.Point(140, 224)
        Me.DayCell312.Name = "DayCell312"
        Me.DayCell312.Size = New System.Drawing.Size(30, 22)
        Me.DayCell312.TabIndex = 56
        Me.DayCell312.Tag = "32"
        Me.DayCell312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell322
        '
        Me.DayCell322.BackColor = System.Drawing.Color.LightGray
        Me.DayCell322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell322.Location = New System.Drawing.Point(172, 224)
        Me.DayCell322.Name = "DayCell322"
        Me.DayCell322.Size = New System.Drawing.Size(30, 22)
        Me.DayCell322.TabIndex = 57
        Me.DayCell322.Tag = "33"
        Me.DayCell322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell332
        '
        Me.DayCell332.BackColor = System.Drawing.Color.LightGray
        Me.DayCell332.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell332.Location = New System.Drawing.Point(204, 224)
        Me.DayCell332.Name = "DayCell332"
        Me.DayCell332.Size = New System.Drawing.Size(30, 22)
        Me.DayCell332.TabIndex = 58
        Me.DayCell332.Tag = "34"
        Me.DayCell332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell342
        '
        Me.DayCell342.BackColor = System.Drawing.Color.LightGray
        Me.DayCell342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell342.Location = New System.Drawing.Point(236, 224)
        Me.DayCell342.Name = "DayCell342"
        Me.DayCell342.Size = New System.Drawing.Size(30, 22)
        Me.DayCell342.TabIndex = 59
        Me.DayCell342.Tag = "35"
        Me.DayCell342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekNumber6
        '
        Me.WeekNumber6.Location = New System.Drawing.Point(12, 248)
        Me.WeekNumber6.Name = "WeekNumber6"
        Me.WeekNumber6.Size = New System.Drawing.Size(30, 22)
        Me.WeekNumber6.TabIndex = 60
        Me.WeekNumber6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell35
        '
        Me.DayCell35.BackColor = System.Drawing.Color.LightGray
        Me.DayCell35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell35.Location = New System.Drawing.Point(44, 248)
        Me.DayCell35.Name = "DayCell35"
        Me.DayCell35.Size = New System.Drawing.Size(30, 22)
        Me.DayCell35.TabIndex = 61
        Me.DayCell35.Tag = "36"
        Me.DayCell35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell362
        '
        Me.DayCell362.BackColor = System.Drawing.Color.LightGray
        Me.DayCell362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell362.Location = New System.Drawing.Point(76, 248)
        Me.DayCell362.Name = "DayCell362"
        Me.DayCell362.Size = New System.Drawing.Size(30, 22)
        Me.DayCell362.TabIndex = 62
        Me.DayCell362.Tag = "37"
        Me.DayCell362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell372
        '
        Me.DayCell372.BackColor = System.Drawing.Color.LightGray
        Me.DayCell372.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell372.Location = New System.Drawing.Point(108, 248)
        Me.DayCell372.Name = "DayCell372"
        Me.DayCell372.Size = New System.Drawing.Size(30, 22)
        Me.DayCell372.TabIndex = 63
        Me.DayCell372.Tag = "38"
        Me.DayCell372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell382
        '
        Me.DayCell382.BackColor = System.Drawing.Color.LightGray
        Me.DayCell382.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell382.Location = New System.Drawing.Point(140, 248)
        Me.DayCell382.Name = "DayCell382"
        Me.DayCell382.Size = New System.Drawing.Size(30, 22)
        Me.DayCell382.TabIndex = 64
        Me.DayCell382.Tag = "39"
        Me.DayCell382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell392
        '
        Me.DayCell392.BackColor = System.Drawing.Color.LightGray
        Me.DayCell392.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell392.Location = New System.Drawing.Point(172, 248)
        Me.DayCell392.Name = "DayCell392"
        Me.DayCell392.Size = New System.Drawing.Size(30, 22)
        Me.DayCell392.TabIndex = 65
        Me.DayCell392.Tag = "40"
        Me.DayCell392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell402
        '
        Me.DayCell402.BackColor = System.Drawing.Color.LightGray
        Me.DayCell402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell402.Location = New System.Drawing.Point(204, 248)
        Me.DayCell402.Name = "DayCell402"
        Me.DayCell402.Size = New System.Drawing.Size(30, 22)
        Me.DayCell402.TabIndex = 66
        Me.DayCell402.Tag = "41"
        Me.DayCell402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell412
        '
        Me.DayCell412.BackColor = System.Drawing.Color.LightGray
        Me.DayCell412.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell412.Location = New System.Drawing.Point(236, 248)
        Me.DayCell412.Name = "DayCell412"
        Me.DayCell412.Size = New System.Drawing.Size(30, 22)
        Me.DayCell412.TabIndex = 67
        Me.DayCell412.Tag = "42"
        Me.DayCell412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(308, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(256, 20)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "Enddatum"
        '
        'PreviousMonthLabelTwo
        '
        Me.PreviousMonthLabelTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousMonthLabelTwo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousMonthLabelTwo.Location = New System.Drawing.Point(340, 56)
        Me.PreviousMonthLabelTwo.Name = "PreviousMonthLabelTwo"
        Me.PreviousMonthLabelTwo.Size = New System.Drawing.Size(20, 20)
        Me.PreviousMonthLabelTwo.TabIndex = 69
        Me.PreviousMonthLabelTwo.Text = "<"
        Me.PreviousMonthLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonat1
        '
        Me.LblMonat1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonat1.Location = New System.Drawing.Point(362, 56)
        Me.LblMonat1.Name = "LblMonat1"
        Me.LblMonat1.Size = New System.Drawing.Size(92, 20)
        Me.LblMonat1.TabIndex = 70
        Me.LblMonat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextMonthLabelTwo
        '
        Me.NextMonthLabelTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextMonthLabelTwo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextMonthLabelTwo.Location = New System.Drawing.Point(456, 56)
        Me.NextMonthLabelTwo.Name = "NextMonthLabelTwo"
        Me.NextMonthLabelTwo.Size = New System.Drawing.Size(20, 20)
        Me.NextMonthLabelTwo.TabIndex = 71
        Me.NextMonthLabelTwo.Text = ">"
        Me.NextMonthLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearBackLabelTwo
        '
        Me.YearBackLabelTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YearBackLabelTwo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearBackLabelTwo.Location = New System.Drawing.Point(484, 56)
        Me.YearBackLabelTwo.Name = "YearBackLabelTwo"
        Me.YearBackLabelTwo.Size = New System.Drawing.Size(20, 20)
        Me.YearBackLabelTwo.TabIndex = 72
        Me.YearBackLabelTwo.Text = "<"
        Me.YearBackLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblJahr1
        '
        Me.LblJahr1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblJahr1.Location = New System.Drawing.Point(506, 56)
        Me.LblJahr1.Name = "LblJahr1"
        Me.LblJahr1.Size = New System.Drawing.Size(36, 20)
        Me.LblJahr1.TabIndex = 73
        Me.LblJahr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'YearForwardLabelTwo
        '
        Me.YearForwardLabelTwo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YearForwardLabelTwo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearForwardLabelTwo.Location = New System.Drawing.Point(544, 56)
        Me.YearForwardLabelTwo.Name = "YearForwardLabelTwo"
        Me.YearForwardLabelTwo.Size = New System.Drawing.Size(20, 20)
        Me.YearForwardLabelTwo.TabIndex = 74
        Me.YearForwardLabelTwo.Text = ">"
        Me.YearForwardLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bt100Jz1
        '
        Me.Bt100Jz1.Location = New System.Drawing.Point(340, 80)
        Me.Bt100Jz1.Name = "Bt100Jz1"
        Me.Bt100Jz1.Size = New System.Drawing.Size(44, 22)
        Me.Bt100Jz1.TabIndex = 75
        Me.Bt100Jz1.Text = "-100"
        Me.Bt100Jz1.Visible = False
        '
        'Bt10Jz1
        '
        Me.Bt10Jz1.Location = New System.Drawing.Point(386, 80)
        Me.Bt10Jz1.Name = "Bt10Jz1"
        Me.Bt10Jz1.Size = New System.Drawing.Size(40, 22)
        Me.Bt10Jz1.TabIndex = 76
        Me.Bt10Jz1.Text = "-10"
        Me.Bt10Jz1.Visible = False
        '
        'Bt10Jv1
        '
        Me.Bt10Jv1.Location = New System.Drawing.Point(478, 80)
        Me.Bt10Jv1.Name = "Bt10Jv1"
        Me.Bt10Jv1.Size = New System.Drawing.Size(40, 22)
        Me.Bt10Jv1.TabIndex = 77
        Me.Bt10Jv1.Text = "+10"
        Me.Bt10Jv1.Visible = False
        '
        'Bt100Jv1
        '
        Me.Bt100Jv1.Location = New System.Drawing.Point(520, 80)
        Me.Bt100Jv1.Name = "Bt100Jv1"
        Me.Bt100Jv1.Size = New System.Drawing.Size(44, 22)
        Me.Bt100Jv1.TabIndex = 78
        Me.Bt100Jv1.Text = "+100"
        Me.Bt100Jv1.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(308, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 20)
        Me.Label9.TabIndex = 79
        Me.Label9.Text = "KW"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(340, 106)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 20)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = "Mo"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(372, 106)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 20)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "Di"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(404, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 20)
        Me.Label18.TabIndex = 82
        Me.Label18.Text = "Mi"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(436, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 20)
        Me.Label19.TabIndex = 83
        Me.Label19.Text = "Do"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(468, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 20)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "Fr"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(500, 106)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 20)
        Me.Label21.TabIndex = 85
        Me.Label21.Text = "Sa"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(532, 106)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 20)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "So"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekLabelOne
        '
        Me.WeekLabelOne.Location = New System.Drawing.Point(308, 128)
        Me.WeekLabelOne.Name = "WeekLabelOne"
        Me.WeekLabelOne.Size = New System.Drawing.Size(30, 22)
        Me.WeekLabelOne.TabIndex = 87
        Me.WeekLabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay0
        '
        Me.CalendarDay0.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay0.Location = New System.Drawing.Point(340, 128)
        Me.CalendarDay0.Name = "CalendarDay0"
        Me.CalendarDay0.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay0.TabIndex = 88
        Me.CalendarDay0.Tag = "1"
        Me.CalendarDay0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay1
        '
        Me.CalendarDay1.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay1.Location = New System.Drawing.Point(372, 128)
        Me.CalendarDay1.Name = "CalendarDay1"
        Me.CalendarDay1.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay1.TabIndex = 89
        Me.CalendarDay1.Tag = "2"
        Me.CalendarDay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell2
        '
        Me.DayCell2.BackColor = System.Drawing.Color.LightGray
        Me.DayCell2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell2.Location = New System.Drawing.Point(404, 128)
        Me.DayCell2.Name = "DayCell2"
        Me.DayCell2.Size = New System.Drawing.Size(30, 22)
        Me.DayCell2.TabIndex = 90
        Me.DayCell2.Tag = "3"
        Me.DayCell2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell3
        '
        Me.DayCell3.BackColor = System.Drawing.Color.LightGray
        Me.DayCell3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell3.Location = New System.Drawing.Point(436, 128)
        Me.DayCell3.Name = "DayCell3"
        Me.DayCell3.Size = New System.Drawing.Size(30, 22)
        Me.DayCell3.TabIndex = 91
        Me.DayCell3.Tag = "4"
        Me.DayCell3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell4
        '
        Me.DayCell4.BackColor = System.Drawing.Color.LightGray
        Me.DayCell4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell4.Location = New System.Drawing.Point(468, 128)
        Me.DayCell4.Name = "DayCell4"
        Me.DayCell4.Size = New System.Drawing.Size(30, 22)
        Me.DayCell4.TabIndex = 92
        Me.DayCell4.Tag = "5"
        Me.DayCell4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell5
        '
        Me.DayCell5.BackColor = System.Drawing.Color.LightGray
        Me.DayCell5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell5.Location = New System.Drawing.Point(500, 128)
        Me.DayCell5.Name = "DayCell5"
        Me.DayCell5.Size = New System.Drawing.Size(30, 22)
        Me.DayCell5.TabIndex = 93
        Me.DayCell5.Tag = "6"
        Me.DayCell5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell6
        '
        Me.DayCell6.BackColor = System.Drawing.Color.LightGray
        Me.DayCell6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell6.Location = New System.Drawing.Point(532, 128)
        Me.DayCell6.Name = "DayCell6"
        Me.DayCell6.Size = New System.Drawing.Size(30, 22)
        Me.DayCell6.TabIndex = 94
        Me.DayCell6.Tag = "7"
        Me.DayCell6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekLabelTwo
        '
        Me.WeekLabelTwo.Location = New System.Drawing.Point(308, 152)
        Me.WeekLabelTwo.Name = "WeekLabelTwo"
        Me.WeekLabelTwo.Size = New System.Drawing.Size(30, 22)
        Me.WeekLabelTwo.TabIndex = 95
        Me.WeekLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay7
        '
        Me.CalendarDay7.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay7.Location = New System.Drawing.Point(340, 152)
        Me.CalendarDay7.Name = "CalendarDay7"
        Me.CalendarDay7.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay7.TabIndex = 96
        Me.CalendarDay7.Tag = "8"
        Me.CalendarDay7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay8
        '
        Me.CalendarDay8.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay8.Location = New System.Drawing.Point(372, 152)
        Me.CalendarDay8.Name = "CalendarDay8"
        Me.CalendarDay8.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay8.TabIndex = 97
        Me.CalendarDay8.Tag = "9"
        Me.CalendarDay8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell9
        '
        Me.DayCell9.BackColor = System.Drawing.Color.LightGray
        Me.DayCell9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell9.Location = New System.Drawing.Point(404, 152)
        Me.DayCell9.Name = "DayCell9"
        Me.DayCell9.Size = New System.Drawing.Size(30, 22)
        Me.DayCell9.TabIndex = 98
        Me.DayCell9.Tag = "10"
        Me.DayCell9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell10
        '
        Me.DayCell10.BackColor = System.Drawing.Color.LightGray
        Me.DayCell10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell10.Location = New System.Drawing.Point(436, 152)
        Me.DayCell10.Name = "DayCell10"
        Me.DayCell10.Size = New System.Drawing.Size(30, 22)
        Me.DayCell10.TabIndex = 99
        Me.DayCell10.Tag = "11"
        Me.DayCell10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell11
        '
        Me.DayCell11.BackColor = System.Drawing.Color.LightGray
        Me.DayCell11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell11.Location = New System.Drawing.Point(468, 152)
        Me.DayCell11.Name = "DayCell11"
        Me.DayCell11.Size = New System.Drawing.Size(30, 22)
        Me.DayCell11.TabIndex = 100
        Me.DayCell11.Tag = "12"
        Me.DayCell11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell12
        '
        Me.DayCell12.BackColor = System.Drawing.Color.LightGray
        Me.DayCell12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell12.Location = New System.Drawing.Point(500, 152)
        Me.DayCell12.Name = "DayCell12"
        Me.DayCell12.Size = New System.Drawing.Size(30, 22)
        Me.DayCell12.TabIndex = 101
        Me.DayCell12.Tag = "13"
        Me.DayCell12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell13
        '
        Me.DayCell13.BackColor = System.Drawing.Color.LightGray
        Me.DayCell13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell13.Location = New System.Drawing.Point(532, 152)
        Me.DayCell13.Name = "DayCell13"
        Me.DayCell13.Size = New System.Drawing.Size(30, 22)
        Me.DayCell13.TabIndex = 102
        Me.DayCell13.Tag = "14"
        Me.DayCell13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekLabelThree
        '
        Me.WeekLabelThree.Location = New System.Drawing.Point(308, 176)
        Me.WeekLabelThree.Name = "WeekLabelThree"
        Me.WeekLabelThree.Size = New System.Drawing.Size(30, 22)
        Me.WeekLabelThree.TabIndex = 103
        Me.WeekLabelThree.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay14
        '
        Me.CalendarDay14.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay14.Location = New System.Drawing.Point(340, 176)
        Me.CalendarDay14.Name = "CalendarDay14"
        Me.CalendarDay14.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay14.TabIndex = 104
        Me.CalendarDay14.Tag = "15"
        Me.CalendarDay14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay15
        '
        Me.CalendarDay15.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay15.Location = New System.Drawing.Point(372, 176)
        Me.CalendarDay15.Name = "CalendarDay15"
        Me.CalendarDay15.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay15.TabIndex = 105
        Me.CalendarDay15.Tag = "16"
        Me.CalendarDay15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell16
        '
        Me.DayCell16.BackColor = System.Drawing.Color.LightGray
        Me.DayCell16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell16.Location = New System.Drawing.Point(404, 176)
        Me.DayCell16.Name = "DayCell16"
        Me.DayCell16.Size = New System.Drawing.Size(30, 22)
        Me.DayCell16.TabIndex = 106
        Me.DayCell16.Tag = "17"
        Me.DayCell16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell17
        '
        Me.DayCell17.BackColor = System.Drawing.Color.LightGray
        Me.DayCell17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell17.Location = New System.Drawing.Point(436, 176)
        Me.DayCell17.Name = "DayCell17"
        Me.DayCell17.Size = New System.Drawing.Size(30, 22)
        Me.DayCell17.TabIndex = 107
        Me.DayCell17.Tag = "18"
        Me.DayCell17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell18
        '
        Me.DayCell18.BackColor = System.Drawing.Color.LightGray
        Me.DayCell18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell18.Location = New System.Drawing.Point(468, 176)
        Me.DayCell18.Name = "DayCell18"
        Me.DayCell18.Size = New System.Drawing.Size(30, 22)
        Me.DayCell18.TabIndex = 108
        Me.DayCell18.Tag = "19"
        Me.DayCell18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell19
        '
        Me.DayCell19.BackColor = System.Drawing.Color.LightGray
        Me.DayCell19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell19.Location = New System.Drawing.Point(500, 176)
        Me.DayCell19.Name = "DayCell19"
        Me.DayCell19.Size = New System.Drawing.Size(30, 22)
        Me.DayCell19.TabIndex = 109
        Me.DayCell19.Tag = "20"
        Me.DayCell19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell20
        '
        Me.DayCell20.BackColor = System.Drawing.Color.LightGray
        Me.DayCell20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell20.Location = New System.Drawing.Point(532, 176)
        Me.DayCell20.Name = "DayCell20"
        Me.DayCell20.Size = New System.Drawing.Size(30, 22)
        Me.DayCell20.TabIndex = 110
        Me.DayCell20.Tag = "21"
        Me.DayCell20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekLabelFour
        '
        Me.WeekLabelFour.Location = New System.Drawing.Point(308, 200)
        Me.WeekLabelFour.Name = "WeekLabelFour"
        Me.WeekLabelFour.Size = New System.Drawing.Size(30, 22)
        Me.WeekLabelFour.TabIndex = 111
        Me.WeekLabelFour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay21
        '
        Me.CalendarDay21.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay21.Location = New System.Drawing.Point(340, 200)
        Me.CalendarDay21.Name = "CalendarDay21"
        Me.CalendarDay21.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay21.TabIndex = 112
        Me.CalendarDay21.Tag = "22"
        Me.CalendarDay21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay22
        '
        Me.CalendarDay22.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay22.Location = New System.Drawing.Point(372, 200)
        Me.CalendarDay22.Name = "CalendarDay22"
        Me.CalendarDay22.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay22.TabIndex = 113
        Me.CalendarDay22.Tag = "23"
        Me.CalendarDay22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell23
        '
        Me.DayCell23.BackColor = System.Drawing.Color.LightGray
        Me.DayCell23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell23.Location = New System.Drawing.Point(404, 200)
        Me.DayCell23.Name = "DayCell23"
        Me.DayCell23.Size = New System.Drawing.Size(30, 22)
        Me.DayCell23.TabIndex = 114
        Me.DayCell23.Tag = "24"
        Me.DayCell23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell24
        '
        Me.DayCell24.BackColor = System.Drawing.Color.LightGray
        Me.DayCell24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell24.Location = New System.Drawing.Point(436, 200)
        Me.DayCell24.Name = "DayCell24"
        Me.DayCell24.Size = New System.Drawing.Size(30, 22)
        Me.DayCell24.TabIndex = 115
        Me.DayCell24.Tag = "25"
        Me.DayCell24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell25
        '
        Me.DayCell25.BackColor = System.Drawing.Color.LightGray
        Me.DayCell25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell25.Location = New System.Drawing.Point(468, 200)
        Me.DayCell25.Name = "DayCell25"
        Me.DayCell25.Size = New System.Drawing.Size(30, 22)
        Me.DayCell25.TabIndex = 116
        Me.DayCell25.Tag = "26"
        Me.DayCell25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell26
        '
        Me.DayCell26.BackColor = System.Drawing.Color.LightGray
        Me.DayCell26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell26.Location = New System.Drawing.Point(500, 200)
        Me.DayCell26.Name = "DayCell26"
        Me.DayCell26.Size = New System.Drawing.Size(30, 22)
        Me.DayCell26.TabIndex = 117
        Me.DayCell26.Tag = "27"
        Me.DayCell26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell27
        '
        Me.DayCell27.BackColor = System.Drawing.Color.LightGray
        Me.DayCell27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell27.Location = New System.Drawing.Point(532, 200)
        Me.DayCell27.Name = "DayCell27"
        Me.DayCell27.Size = New System.Drawing.Size(30, 22)
        Me.DayCell27.TabIndex = 118
        Me.DayCell27.Tag = "28"
        Me.DayCell27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekLabelFive
        '
        Me.WeekLabelFive.Location = New System.Drawing.Point(308, 224)
        Me.WeekLabelFive.Name = "WeekLabelFive"
        Me.WeekLabelFive.Size = New System.Drawing.Size(30, 22)
        Me.WeekLabelFive.TabIndex = 119
        Me.WeekLabelFive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay28
        '
        Me.CalendarDay28.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay28.Location = New System.Drawing.Point(340, 224)
        Me.CalendarDay28.Name = "CalendarDay28"
        Me.CalendarDay28.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay28.TabIndex = 120
        Me.CalendarDay28.Tag = "29"
        Me.CalendarDay28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay29
        '
        Me.CalendarDay29.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay29.Location = New System.Drawing.Point(372, 224)
        Me.CalendarDay29.Name = "CalendarDay29"
        Me.CalendarDay29.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay29.TabIndex = 121
        Me.CalendarDay29.Tag = "30"
        Me.CalendarDay29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell30
        '
        Me.DayCell30.BackColor = System.Drawing.Color.LightGray
        Me.DayCell30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell30.Location = New System.Drawing.Point(404, 224)
        Me.DayCell30.Name = "DayCell30"
        Me.DayCell30.Size = New System.Drawing.Size(30, 22)
        Me.DayCell30.TabIndex = 122
        Me.DayCell30.Tag = "31"
        Me.DayCell30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell31
        '
        Me.DayCell31.BackColor = System.Drawing.Color.LightGray
        Me.DayCell31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell31.Location = New System.Drawing.Point(436, 224)
        Me.DayCell31.Name = "DayCell31"
        Me.DayCell31.Size = New System.Drawing.Size(30, 22)
        Me.DayCell31.TabIndex = 123
        Me.DayCell31.Tag = "32"
        Me.DayCell31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell32
        '
        Me.DayCell32.BackColor = System.Drawing.Color.LightGray
        Me.DayCell32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell32.Location = New System.Drawing.Point(468, 224)
        Me.DayCell32.Name = "DayCell32"
        Me.DayCell32.Size = New System.Drawing.Size(30, 22)
        Me.DayCell32.TabIndex = 124
        Me.DayCell32.Tag = "33"
        Me.DayCell32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell33
        '
        Me.DayCell33.BackColor = System.Drawing.Color.LightGray
        Me.DayCell33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell33.Location = New System.Drawing.Point(500, 224)
        Me.DayCell33.Name = "DayCell33"
        Me.DayCell33.Size = New System.Drawing.Size(30, 22)
        Me.DayCell33.TabIndex = 125
        Me.DayCell33.Tag = "34"
        Me.DayCell33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell34
        '
        Me.DayCell34.BackColor = System.Drawing.Color.LightGray
        Me.DayCell34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell34.Location = New System.Drawing.Point(532, 224)
        Me.DayCell34.Name = "DayCell34"
        Me.DayCell34.Size = New System.Drawing.Size(30, 22)
        Me.DayCell34.TabIndex = 126
        Me.DayCell34.Tag = "35"
        Me.DayCell34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WeekLabelSix
        '
        Me.WeekLabelSix.Location = New System.Drawing.Point(308, 248)
        Me.WeekLabelSix.Name = "WeekLabelSix"
        Me.WeekLabelSix.Size = New System.Drawing.Size(30, 22)
        Me.WeekLabelSix.TabIndex = 127
        Me.WeekLabelSix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalendarDay35
        '
        Me.CalendarDay35.BackColor = System.Drawing.Color.LightGray
        Me.CalendarDay35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CalendarDay35.Location = New System.Drawing.Point(340, 248)
        Me.CalendarDay35.Name = "CalendarDay35"
        Me.CalendarDay35.Size = New System.Drawing.Size(30, 22)
        Me.CalendarDay35.TabIndex = 128
        Me.CalendarDay35.Tag = "36"
        Me.CalendarDay35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell36
        '
        Me.DayCell36.BackColor = System.Drawing.Color.LightGray
        Me.DayCell36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell36.Location = New System.Drawing.Point(372, 248)
        Me.DayCell36.Name = "DayCell36"
        Me.DayCell36.Size = New System.Drawing.Size(30, 22)
        Me.DayCell36.TabIndex = 129
        Me.DayCell36.Tag = "37"
        Me.DayCell36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell37
        '
        Me.DayCell37.BackColor = System.Drawing.Color.LightGray
        Me.DayCell37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell37.Location = New System.Drawing.Point(404, 248)
        Me.DayCell37.Name = "DayCell37"
        Me.DayCell37.Size = New System.Drawing.Size(30, 22)
        Me.DayCell37.TabIndex = 130
        Me.DayCell37.Tag = "38"
        Me.DayCell37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell38
        '
        Me.DayCell38.BackColor = System.Drawing.Color.LightGray
        Me.DayCell38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell38.Location = New System.Drawing.Point(436, 248)
        Me.DayCell38.Name = "DayCell38"
        Me.DayCell38.Size = New System.Drawing.Size(30, 22)
        Me.DayCell38.TabIndex = 131
        Me.DayCell38.Tag = "39"
        Me.DayCell38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell39
        '
        Me.DayCell39.BackColor = System.Drawing.Color.LightGray
        Me.DayCell39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell39.Location = New System.Drawing.Point(468, 248)
        Me.DayCell39.Name = "DayCell39"
        Me.DayCell39.Size = New System.Drawing.Size(30, 22)
        Me.DayCell39.TabIndex = 132
        Me.DayCell39.Tag = "40"
        Me.DayCell39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell40
        '
        Me.DayCell40.BackColor = System.Drawing.Color.LightGray
        Me.DayCell40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell40.Location = New System.Drawing.Point(500, 248)
        Me.DayCell40.Name = "DayCell40"
        Me.DayCell40.Size = New System.Drawing.Size(30, 22)
        Me.DayCell40.TabIndex = 133
        Me.DayCell40.Tag = "41"
        Me.DayCell40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayCell41
        '
        Me.DayCell41.BackColor = System.Drawing.Color.LightGray
        Me.DayCell41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DayCell41.Location = New System.Drawing.Point(532, 248)
        Me.DayCell41.Name = "DayCell41"
        Me.DayCell41.Size = New System.Drawing.Size(30, 22)
        Me.DayCell41.TabIndex = 134
        Me.DayCell41.Tag = "42"
        Me.DayCell41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(12, 282)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(100, 20)
        Me.Label76.TabIndex = 135
        Me.Label76.Text = "Kalendertage:"
        '
        'CalendarDaysLabel
        '
        Me.CalendarDaysLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalendarDaysLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalendarDaysLabel.Location = New System.Drawing.Point(114, 282)
        Me.CalendarDaysLabel.Name = "CalendarDaysLabel"
        Me.CalendarDaysLabel.Size = New System.Drawing.Size(60, 20)
        Me.CalendarDaysLabel.TabIndex = 136
        Me.CalendarDaysLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(12, 308)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(100, 20)
        Me.Label77.TabIndex = 137
        Me.Label77.Text = "Arbeitstage:"
        '
        'WorkdayCountLabel
        '
        Me.WorkdayCountLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WorkdayCountLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkdayCountLabel.Location = New System.Drawing.Point(114, 308)
        Me.WorkdayCountLabel.Name = "WorkdayCountLabel"
        Me.WorkdayCountLabel.Size = New System.Drawing.Size(60, 20)
        Me.WorkdayCountLabel.TabIndex = 138
        Me.WorkdayCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(180, 284)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(120, 44)
        Me.Label81.TabIndex = 139
        Me.Label81.Text = "(Start- und Endtag mitgezählt)"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(308, 282)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(120, 20)
        Me.Label80.TabIndex = 140
        Me.Label80.Text = "Land/Bundesland:"
        '
        'CbLand
        '
        Me.CbLand.DropDownWidth = 260
        Me.CbLand.FormattingEnabled = True
        Me.CbLand.Items.AddRange(New Object() {"A-B  Burgenland", "A-K  Kärnten", "A-N  Niederösterreich", "A-O  Oberösterreich", "A-S  Salzburg", "A-ST  Steiermark", "A-T  Tirol", "A-V  Vorarlberg", "A-W  Wien", "B  -Belgien", "CH-AG  Aargau", "CH-AI  Appenzell-Innerrhoden", "CH-AR  Appenzell-Ausserrhoden", "CH-BE  Bern", "CH-BL  Basel-Landschaft", "CH-BS  Basel-Stadt", "CH-FR  Freiburg", "CH-GE  Genf", "CH-GL  Glarus", "CH-GR  Graubünden", "CH-JU  Jura", "CH-LU  Luzern", "CH-NE  Neuenburg", "CH-NW  Nidwalden", "CH-OW  Obwalden", "CH-SG  St. Gallen", "CH-SH  Schaffhausen", "CH-SO  Solothurn", "CH-SZ  Schwyz", "CH-TG  Thurgau", "CH-TI  Tessin", "CH-UR  Uri", "CH-VD  Waadt", "CH-VS  Wallis", "CH-ZG  Zug", "CH-ZH  Zürich", "CZ  -Tschechische Republik", "D-B  Berlin", "D-BB  Brandenburg", "D-BW  Baden-Württemberg", "D-BY  Bayern", "D-BYA  Bayern, nur Stadt Augsburg", "D-HB  Bremen", "D-HE  Hessen", "D-HH  Hamburg", "D-MV  Mecklenburg-Vorpommern", "D-NI  Niedersachsen", "D-NW  Nordrhein-Westfalen", "D-RP  Rheinland-Pfalz", "D-SH  Schleswig-Holstein", "D-SL  Saarland", "D-SN  Sachsen", "D-ST  Sachsen-Anhalt", "D-TH  Thüringen", "DK  -Dänemark", "EE  -Estland", "F  -Frankreich", "FI  -Finnland", "FL  -Liechtenstein", "GB  -United Kingdom", "HU  -Unganrn", "IE  -Irland", "L  -Luxemburg", "LT  -Litauen", "LV  -Lettland", "N  -Norwegen", "NL  -Niederlande", "PL  -Polen", "S  -Schweden"})
        Me.CbLand.Location = New System.Drawing.Point(308, 305)
        Me.CbLand.Name = "CbLand"
        Me.CbLand.Size = New System.Drawing.Size(256, 21)
        Me.CbLand.Sorted = True
        Me.CbLand.TabIndex = 141
        Me.CbLand.Text = "D-SH  Schleswig-Holstein"
        '
        'WeekendLabel
        '
        Me.WeekendLabel.BackColor = System.Drawing.Color.Blue
        Me.WeekendLabel.ForeColor = System.Drawing.Color.White
        Me.WeekendLabel.Location = New System.Drawing.Point(12, 340)
        Me.WeekendLabel.Name = "WeekendLabel"
        Me.WeekendLabel.Size = New System.Drawing.Size(90, 20)
        Me.WeekendLabel.TabIndex = 142
        Me.WeekendLabel.Text = "Wochenende"
        Me.WeekendLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(108, 340)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 20)
        Me.Label57.TabIndex = 143
        Me.Label57.Text = "Feiertag"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Gray
        Me.Label62.Location = New System.Drawing.Point(184, 340)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(100, 20)
        Me.Label62.TabIndex = 144
        Me.Label62.Text = "gewählter Tag"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShowDetailsCheckBox
        '
        Me.ShowDetailsCheckBox.Location = New System.Drawing.Point(308, 340)
        Me.ShowDetailsCheckBox.Name = "ShowDetailsCheckBox"
        Me.ShowDetailsCheckBox.Size = New System.Drawing.Size(70, 20)
        Me.ShowDetailsCheckBox.TabIndex = 145
        Me.ShowDetailsCheckBox.Text = "Details"
        '
        'BtHelp
        '
        Me.BtHelp.Location = New System.Drawing.Point(490, 338)
        Me.BtHelp.Name = "BtHelp"
        Me.BtHelp.Size = New System.Drawing.Size(74, 24)
        Me.BtHelp.TabIndex = 146
        Me.BtHelp.Text = "Info"
        '
        'LblDL6
        '
        Me.LblDL6.Location = New System.Drawing.Point(12, 366)
        Me.LblDL6.Name = "LblDL6"
        Me.LblDL6.Size = New System.Drawing.Size(552, 20)
        Me.LblDL6.TabIndex = 147
        Me.LblDL6.Text = "Details zeigt die Schaltflächen für Sprünge um 10 und 100 Jahre."
        '
        'lblA
        '
        Me.lblA.Location = New System.Drawing.Point(380, 340)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(20, 20)
        Me.lblA.TabIndex = 148
        Me.lblA.Visible = False
        '
        'lblA1
        '
        Me.lblA1.Location = New System.Drawing.Point(404, 340)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(20, 20)
        Me.lblA1.TabIndex = 149
        Me.lblA1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(430, 340)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.TabIndex = 150
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(456, 340)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.TabIndex = 151
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 392)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PreviousMonthLabel)
        Me.Controls.Add(Me.LblMonat)
        Me.Controls.Add(Me.NextMonthLabel)
        Me.Controls.Add(Me.YearBackLabel)
        Me.Controls.Add(Me.LblJahr)
        Me.Controls.Add(Me.YearForwardLabel)
        Me.Controls.Add(Me.Bt100Jz)
        Me.Controls.Add(Me.Bt10Jz)
        Me.Controls.Add(Me.Bt10Jv)
        Me.Controls.Add(Me.Bt100Jv)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.WeekNumber1)
        Me.Controls.Add(Me.DayCell0)
        Me.Controls.Add(Me.DayCell1)
        Me.Controls.Add(Me.DayCell210)
        Me.Controls.Add(Me.DayCell310)
        Me.Controls.Add(Me.DayCell42)
        Me.Controls.Add(Me.DayCell52)
        Me.Controls.Add(Me.DayCell62)
        Me.Controls.Add(Me.WeekNumber2)
        Me.Controls.Add(Me.DayCell7)
        Me.Controls.Add(Me.DayCell8)
        Me.Controls.Add(Me.DayCell92)
        Me.Controls.Add(Me.DayCell102)
        Me.Controls.Add(Me.DayCell112)
        Me.Controls.Add(Me.DayCell122)
        Me.Controls.Add(Me.DayCell132)
        Me.Controls.Add(Me.WeekNumber3)
        Me.Controls.Add(Me.DayCell14)
        Me.Controls.Add(Me.DayCell15)
        Me.Controls.Add(Me.DayCell162)
        Me.Controls.Add(Me.DayCell172)
        Me.Controls.Add(Me.DayCell182)
        Me.Controls.Add(Me.DayCell192)
        Me.Controls.Add(Me.DayCell202)
        Me.Controls.Add(Me.WeekNumber4)
        Me.Controls.Add(Me.DayCell21)
        Me.Controls.Add(Me.DayCell22)
        Me.Controls.Add(Me.DayCell232)
        Me.Controls.Add(Me.DayCell242)
        Me.Controls.Add(Me.DayCell252)
        Me.Controls.Add(Me.DayCell262)
        Me.Controls.Add(Me.DayCell272)
        Me.Controls.Add(Me.WeekNumber5)
        Me.Controls.Add(Me.DayCell28)
        Me.Controls.Add(Me.DayCell29)
        Me.Controls.Add(Me.DayCell302)
        Me.Controls.Add(Me.DayCell312)
        Me.Controls.Add(Me.DayCell322)
        Me.Controls.Add(Me.DayCell332)
        Me.Controls.Add(Me.DayCell342)
        Me.Controls.Add(Me.WeekNumber6)
        Me.Controls.Add(Me.DayCell35)
        Me.Controls.Add(Me.DayCell362)
        Me.Controls.Add(Me.DayCell372)
        Me.Controls.Add(Me.DayCell382)
        Me.Controls.Add(Me.DayCell392)
        Me.Controls.Add(Me.DayCell402)
        Me.Controls.Add(Me.DayCell412)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PreviousMonthLabelTwo)
        Me.Controls.Add(Me.LblMonat1)
        Me.Controls.Add(Me.NextMonthLabelTwo)
        Me.Controls.Add(Me.YearBackLabelTwo)
        Me.Controls.Add(Me.LblJahr1)
        Me.Controls.Add(Me.YearForwardLabelTwo)
        Me.Controls.Add(Me.Bt100Jz1)
        Me.Controls.Add(Me.Bt10Jz1)
        Me.Controls.Add(Me.Bt10Jv1)
        Me.Controls.Add(Me.Bt100Jv1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.WeekLabelOne)
        Me.Controls.Add(Me.CalendarDay0)
        Me.Controls.Add(Me.CalendarDay1)
        Me.Controls.Add(Me.DayCell2)
        Me.Controls.Add(Me.DayCell3)
        Me.Controls.Add(Me.DayCell4)
        Me.Controls.Add(Me.DayCell5)
        Me.Controls.Add(Me.DayCell6)
        Me.Controls.Add(Me.WeekLabelTwo)
        Me.Controls.Add(Me.CalendarDay7)
        Me.Controls.Add(Me.CalendarDay8)
        Me.Controls.Add(Me.DayCell9)
        Me.Controls.Add(Me.DayCell10)
        Me.Controls.Add(Me.DayCell11)
        Me.Controls.Add(Me.DayCell12)
        Me.Controls.Add(Me.DayCell13)
        Me.Controls.Add(Me.WeekLabelThree)
        Me.Controls.Add(Me.CalendarDay14)
        Me.Controls.Add(Me.CalendarDay15)
        Me.Controls.Add(Me.DayCell16)
        Me.Controls.Add(Me.DayCell17)
        Me.Controls.Add(Me.DayCell18)
        Me.Controls.Add(Me.DayCell19)
        Me.Controls.Add(Me.DayCell20)
        Me.Controls.Add(Me.WeekLabelFour)
        Me.Controls.Add(Me.CalendarDay21)
        Me.Controls.Add(Me.CalendarDay22)
        Me.Controls.Add(Me.DayCell23)
        Me.Controls.Add(Me.DayCell24)
        Me.Controls.Add(Me.DayCell25)
        Me.Controls.Add(Me.DayCell26)
        Me.Controls.Add(Me.DayCell27)
        Me.Controls.Add(Me.WeekLabelFive)
        Me.Controls.Add(Me.CalendarDay28)
        Me.Controls.Add(Me.CalendarDay29)
        Me.Controls.Add(Me.DayCell30)
        Me.Controls.Add(Me.DayCell31)
        Me.Controls.Add(Me.DayCell32)
        Me.Controls.Add(Me.DayCell33)
        Me.Controls.Add(Me.DayCell34)
        Me.Controls.Add(Me.WeekLabelSix)
        Me.Controls.Add(Me.CalendarDay35)
        Me.Controls.Add(Me.DayCell36)
        Me.Controls.Add(Me.DayCell37)
        Me.Controls.Add(Me.DayCell38)
        Me.Controls.Add(Me.DayCell39)
        Me.Controls.Add(Me.DayCell40)
        Me.Controls.Add(Me.DayCell41)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.CalendarDaysLabel)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.WorkdayCountLabel)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.CbLand)
        Me.Controls.Add(Me.WeekendLabel)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.ShowDetailsCheckBox)
        Me.Controls.Add(Me.BtHelp)
        Me.Controls.Add(Me.LblDL6)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblA1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "TageZählen"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FeiertageFürEinJahrEditierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#End Region

End Class

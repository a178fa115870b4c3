Partial Class frmFeiertage
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFeiertage))
        Me.YearTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblsDatei = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbLand = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.HolidayCountLabel = New System.Windows.Forms.Label()
        Me.btStore = New System.Windows.Forms.Button()
        Me.btNext = New System.Windows.Forms.Button()
        Me.btBack = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.lblA31 = New System.Windows.Forms.TextBox()
        Me.lblD31 = New System.Windows.Forms.TextBox()
        Me.lblF31 = New System.Windows.Forms.TextBox()
        Me.lblA30 = New System.Windows.Forms.TextBox()
        Me.lblD30 = New System.Windows.Forms.TextBox()
        Me.lblF30 = New System.Windows.Forms.TextBox()
        Me.lblA29 = New System.Windows.Forms.TextBox()
        Me.lblD29 = New System.Windows.Forms.TextBox()
        Me.lblF29 = New System.Windows.Forms.TextBox()
        Me.lblA28 = New System.Windows.Forms.TextBox()
        Me.lblD28 = New System.Windows.Forms.TextBox()
        Me.lblF28 = New System.Windows.Forms.TextBox()
        Me.lblA27 = New System.Windows.Forms.TextBox()
        Me.lblD27 = New System.Windows.Forms.TextBox()
        Me.lblF27 = New System.Windows.Forms.TextBox()
        Me.lblA26 = New System.Windows.Forms.TextBox()
        Me.lblD26 = New System.Windows.Forms.TextBox()
        Me.lblF26 = New System.Windows.Forms.TextBox()
        Me.lblA25 = New System.Windows.Forms.TextBox()
        Me.lblD25 = New System.Windows.Forms.TextBox()
        Me.lblF25 = New System.Windows.Forms.TextBox()
        Me.lblA24 = New System.Windows.Forms.TextBox()
        Me.lblD24 = New System.Windows.Forms.TextBox()
        Me.lblF24 = New System.Windows.Forms.TextBox()
        Me.lblA23 = New System.Windows.Forms.TextBox()
        Me.lblD23 = New System.Windows.Forms.TextBox()
        Me.lblF23 = New System.Windows.Forms.TextBox()
        Me.lblA22 = New System.Windows.Forms.TextBox()
        Me.lblD22 = New System.Windows.Forms.TextBox()
        Me.lblF22 = New System.Windows.Forms.TextBox()
        Me.lblA21 = New System.Windows.Forms.TextBox()
        Me.lblD21 = New System.Windows.Forms.TextBox()
        Me.lblF21 = New System.Windows.Forms.TextBox()
        Me.lblA20 = New System.Windows.Forms.TextBox()
        Me.lblD20 = New System.Windows.Forms.TextBox()
        Me.lblF20 = New System.Windows.Forms.TextBox()
        Me.lblA19 = New System.Windows.Forms.TextBox()
        Me.lblD19 = New System.Windows.Forms.TextBox()
        Me.lblF19 = New System.Windows.Forms.TextBox()
        Me.lblA18 = New System.Windows.Forms.TextBox()
        Me.lblD18 = New System.Windows.Forms.TextBox()
        Me.lblF18 = New System.Windows.Forms.TextBox()
        Me.lblA17 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblD17 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblF17 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblA16 = New System.Windows.Forms.TextBox()
        Me.lblD16 = New System.Windows.Forms.TextBox()
        Me.lblF16 = New System.Windows.Forms.TextBox()
        Me.lblA15 = New System.Windows.Forms.TextBox()
        Me.lblD15 = New System.Windows.Forms.TextBox()
        Me.lblF15 = New System.Windows.Forms.TextBox()
        Me.lblA14 = New System.Windows.Forms.TextBox()
        Me.lblD14 = New System.Windows.Forms.TextBox()
        Me.lblF14 = New System.Windows.Forms.TextBox()
        Me.lblA13 = New System.Windows.Forms.TextBox()
        Me.lblD13 = New System.Windows.Forms.TextBox()
        Me.lblF13 = New System.Windows.Forms.TextBox()
        Me.lblA12 = New System.Windows.Forms.TextBox()
        Me.lblD12 = New System.Windows.Forms.TextBox()
        Me.lblF12 = New System.Windows.Forms.TextBox()
        Me.lblA11 = New System.Windows.Forms.TextBox()
        Me.lblD11 = New System.Windows.Forms.TextBox()
        Me.lblF11 = New System.Windows.Forms.TextBox()
        Me.lblA10 = New System.Windows.Forms.TextBox()
        Me.lblD10 = New System.Windows.Forms.TextBox()
        Me.lblF10 = New System.Windows.Forms.TextBox()
        Me.lblA9 = New System.Windows.Forms.TextBox()
        Me.lblD9 = New System.Windows.Forms.TextBox()
        Me.lblF9 = New System.Windows.Forms.TextBox()
        Me.lblA8 = New System.Windows.Forms.TextBox()
        Me.lblD8 = New System.Windows.Forms.TextBox()
        Me.lblF8 = New System.Windows.Forms.TextBox()
        Me.lblA7 = New System.Windows.Forms.TextBox()
        Me.lblD7 = New System.Windows.Forms.TextBox()
        Me.lblF7 = New System.Windows.Forms.TextBox()
        Me.lblA6 = New System.Windows.Forms.TextBox()
        Me.lblD6 = New System.Windows.Forms.TextBox()
        Me.lblF6 = New System.Windows.Forms.TextBox()
        Me.lblA5 = New System.Windows.Forms.TextBox()
        Me.lblD5 = New System.Windows.Forms.TextBox()
        Me.lblF5 = New System.Windows.Forms.TextBox()
        Me.lblA4 = New System.Windows.Forms.TextBox()
        Me.lblD4 = New System.Windows.Forms.TextBox()
        Me.lblF4 = New System.Windows.Forms.TextBox()
        Me.lblA3 = New System.Windows.Forms.TextBox()
        Me.lblD3 = New System.Windows.Forms.TextBox()
        Me.lblF3 = New System.Windows.Forms.TextBox()
        Me.lblA2 = New System.Windows.Forms.TextBox()
        Me.lblD2 = New System.Windows.Forms.TextBox()
        Me.lblF2 = New System.Windows.Forms.TextBox()
        Me.lblA1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblD1 = New System.Windows.Forms.TextBox()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.lblF1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblMonat = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'YearTextBox
        '
        Me.YearTextBox.Location = New System.Drawing.Point(699, 38)
        Me.YearTextBox.Name = "YearTextBox"
        Me.YearTextBox.Size = New System.Drawing.Size(57, 20)
        Me.YearTextBox.TabIndex = 1173
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(961, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1172
        Me.PictureBox1.TabStop = False
        '
        'lblsDatei
        '
        Me.lblsDatei.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsDatei.Location = New System.Drawing.Point(6, 323)
        Me.lblsDatei.Name = "lblsDatei"
        Me.lblsDatei.Size = New System.Drawing.Size(477, 117)
        Me.lblsDatei.TabIndex = 1171
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(3, 301)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(116, 22)
        Me.Label267.TabIndex = 1170
        Me.Label267.Text = "geladene Datei: "
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(489, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(210, 22)
        Me.Label9.TabIndex = 1169
        Me.Label9.Text = "Feiertage für Land/Bundesland:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbLand
        '
        Me.cbLand.FormattingEnabled = True
        Me.cbLand.Items.AddRange(New Object() {"A-B  Burgenland", "A-K  Kärnten", "A-N  Niederösterreich", "A-O  Oberösterreich", "A-S  Salzburg", "A-ST  Steiermark", "A-T  Tirol", "A-V  Vorarlberg", "A-W  Wien", "B  -Belgien", "CH-AG  Aargau", "CH-AI  Appenzell-Innerrhoden", "CH-AR  Appenzell-Ausserrhoden", "CH-BE  Bern", "CH-BL  Basel-Landschaft", "CH-BS  Basel-Stadt", "CH-FR  Freiburg", "CH-GE  Genf", "CH-GL  Glarus", "CH-GR  Graubünden", "CH-JU  Jura", "CH-LU  Luzern", "CH-NE  Neuenburg", "CH-NW  Nidwalden", "CH-OW  Obwalden", "CH-SG  St. Gallen", "CH-SH  Schaffhausen", "CH-SO  Solothurn", "CH-SZ  Schwyz", "CH-TG  Thurgau", "CH-TI  Tessin", "CH-UR  Uri", "CH-VD  Waadt", "CH-VS  Wallis", "CH-ZG  Zug", "CH-ZH  Zürich", "CZ  -Tschechische Republik", "D-B  Berlin", "D-BB  Brandenburg", "D-BW  Baden-Württemberg", "D-BY  Bayern", "D-BYA  Bayern, nur Stadt Augsburg", "D-HB  Bremen", "D-HE  Hessen", "D-HH  Hamburg", "D-MV  Mecklenburg-Vorpommern", "D-NI  Niedersachsen", "D-NW  Nordrhein-Westfalen", "D-RP  Rheinland-Pfalz", "D-SH  Schleswig-Holstein", "D-SL  Saarland", "D-SN  Sachsen", "D-ST  Sachsen-Anhalt", "D-TH  Thüringen", "DK  -Dänemark", "EE  -Estland", "F  -Frankreich", "FI  -Finnland", "FL  -Liechtenstein", "GB  -United Kingdom", "HU  -Unganrn", "IE  -Irland", "L  -Luxemburg", "LT  -Litauen", "LV  -Lettland", "N  -Norwegen", "NL  -Niederlande", "PL  -Polen", "S  -Schweden"})
        Me.cbLand.Location = New System.Drawing.Point(699, 8)
        Me.cbLand.Name = "cbLand"
        Me.cbLand.Size = New System.Drawing.Size(247, 21)
        Me.cbLand.Sorted = True
        Me.cbLand.TabIndex = 1168
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(955, 474)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 15)
        Me.Label6.TabIndex = 1167
        Me.Label6.Text = "© NB1XYZ 2018"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(788, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(126, 22)
        Me.Label8.TabIndex = 1166
        Me.Label8.Text = "Anzahl Feiertage:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HolidayCountLabel
        '
        Me.HolidayCountLabel.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HolidayCountLabel.Location = New System.Drawing.Point(909, 37)
        Me.HolidayCountLabel.Name = "HolidayCountLabel"
        Me.HolidayCountLabel.Size = New System.Drawing.Size(37, 20)
        Me.HolidayCountLabel.TabIndex = 1165
        Me.HolidayCountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btStore
        '
        Me.btStore.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btStore.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btStore.Location = New System.Drawing.Point(846, 467)
        Me.btStore.Name = "btStore"
        Me.btStore.Size = New System.Drawing.Size(104, 22)
        Me.btStore.TabIndex = 1164
        Me.btStore.Text = "Datei speichern"
        Me.btStore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btStore.UseVisualStyleBackColor = False
        '
        'btNext
        '
        Me.btNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btNext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNext.Location = New System.Drawing.Point(928, 441)
        Me.btNext.Name = "btNext"
        Me.btNext.Size = New System.Drawing.Size(104, 22)
        Me.btNext.TabIndex = 1163
        Me.btNext.Text = "Monat vor  >"
        Me.btNext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btNext.UseVisualStyleBackColor = False
        '
        'btBack
        '
        Me.btBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBack.Location = New System.Drawing.Point(766, 441)
        Me.btBack.Name = "btBack"
        Me.btBack.Size = New System.Drawing.Size(104, 22)
        Me.btBack.TabIndex = 1162
        Me.btBack.Text = "<  Monat zurück"
        Me.btBack.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(489, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 22)
        Me.Label5.TabIndex = 1159
        Me.Label5.Text = "Feiertage für das Jahr:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblA31
        '
        Me.lblA31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA31.Location = New System.Drawing.Point(995, 397)
        Me.lblA31.Name = "lblA31"
        Me.lblA31.Size = New System.Drawing.Size(37, 22)
        Me.lblA31.TabIndex = 1158
        Me.lblA31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD31
        '
        Me.lblD31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD31.Location = New System.Drawing.Point(765, 397)
        Me.lblD31.Name = "lblD31"
        Me.lblD31.Size = New System.Drawing.Size(73, 22)
        Me.lblD31.TabIndex = 1157
        Me.lblD31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF31
        '
        Me.lblF31.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF31.Location = New System.Drawing.Point(837, 397)
        Me.lblF31.Name = "lblF31"
        Me.lblF31.Size = New System.Drawing.Size(159, 22)
        Me.lblF31.TabIndex = 1156
        '
        'lblA30
        '
        Me.lblA30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA30.Location = New System.Drawing.Point(995, 376)
        Me.lblA30.Name = "lblA30"
        Me.lblA30.Size = New System.Drawing.Size(37, 22)
        Me.lblA30.TabIndex = 1155
        Me.lblA30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD30
        '
        Me.lblD30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD30.Location = New System.Drawing.Point(765, 376)
        Me.lblD30.Name = "lblD30"
        Me.lblD30.Size = New System.Drawing.Size(73, 22)
        Me.lblD30.TabIndex = 1154
        Me.lblD30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF30
        '
        Me.lblF30.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF30.Location = New System.Drawing.Point(837, 376)
        Me.lblF30.Name = "lblF30"
        Me.lblF30.Size = New System.Drawing.Size(159, 22)
        Me.lblF30.TabIndex = 1153
        '
        'lblA29
        '
        Me.lblA29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA29.Location = New System.Drawing.Point(995, 355)
        Me.lblA29.Name = "lblA29"
        Me.lblA29.Size = New System.Drawing.Size(37, 22)
        Me.lblA29.TabIndex = 1152
        Me.lblA29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD29
        '
        Me.lblD29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD29.Location = New System.Drawing.Point(765, 355)
        Me.lblD29.Name = "lblD29"
        Me.lblD29.Size = New System.Drawing.Size(73, 22)
        Me.lblD29.TabIndex = 1151
        Me.lblD29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF29
        '
        Me.lblF29.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF29.Location = New System.Drawing.Point(837, 355)
        Me.lblF29.Name = "lblF29"
        Me.lblF29.Size = New System.Drawing.Size(159, 22)
        Me.lblF29.TabIndex = 1150
        '
        'lblA28
        '
        Me.lblA28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA28.Location = New System.Drawing.Point(995, 334)
        Me.lblA28.Name = "lblA28"
        Me.lblA28.Size = New System.Drawing.Size(37, 22)
        Me.lblA28.TabIndex = 1149
        Me.lblA28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD28
        '
        Me.lblD28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD28.Location = New System.Drawing.Point(765, 334)
        Me.lblD28.Name = "lblD28"
        Me.lblD28.Size = New System.Drawing.Size(73, 22)
        Me.lblD28.TabIndex = 1148
        Me.lblD28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF28
        '
        Me.lblF28.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF28.Location = New System.Drawing.Point(837, 334)
        Me.lblF28.Name = "lblF28"
        Me.lblF28.Size = New System.Drawing.Size(159, 22)
        Me.lblF28.TabIndex = 1147
        '
        'lblA27
        '
        Me.lblA27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA27.Location = New System.Drawing.Point(995, 313)
        Me.lblA27.Name = "lblA27"
        Me.lblA27.Size = New System.Drawing.Size(37, 22)
        Me.lblA27.TabIndex = 1146
        Me.lblA27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD27
        '
        Me.lblD27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD27.Location = New System.Drawing.Point(765, 313)
        Me.lblD27.Name = "lblD27"
        Me.lblD27.Size = New System.Drawing.Size(73, 22)
        Me.lblD27.TabIndex = 1145
        Me.lblD27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF27
        '
        Me.lblF27.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF27.Location = New System.Drawing.Point(837, 313)
        Me.lblF27.Name = "lblF27"
        Me.lblF27.Size = New System.Drawing.Size(159, 22)
        Me.lblF27.TabIndex = 1144
        '
        'lblA26
        '
        Me.lblA26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA26.Location = New System.Drawing.Point(995, 292)
        Me.lblA26.Name = "lblA26"
        Me.lblA26.Size = New System.Drawing.Size(37, 22)
        Me.lblA26.TabIndex = 1143
        Me.lblA26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD26
        '
        Me.lblD26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD26.Location = New System.Drawing.Point(765, 292)
        Me.lblD26.Name = "lblD26"
        Me.lblD26.Size = New System.Drawing.Size(73, 22)
        Me.lblD26.TabIndex = 1142
        Me.lblD26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF26
        '
        Me.lblF26.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF26.Location = New System.Drawing.Point(837, 292)
        Me.lblF26.Name = "lblF26"
        Me.lblF26.Size = New System.Drawing.Size(159, 22)
        Me.lblF26.TabIndex = 1141
        '
        'lblA25
        '
        Me.lblA25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA25.Location = New System.Drawing.Point(995, 271)
        Me.lblA25.Name = "lblA25"
        Me.lblA25.Size = New System.Drawing.Size(37, 22)
        Me.lblA25.TabIndex = 1140
        Me.lblA25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD25
        '
        Me.lblD25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD25.Location = New System.Drawing.Point(765, 271)
        Me.lblD25.Name = "lblD25"
        Me.lblD25.Size = New System.Drawing.Size(73, 22)
        Me.lblD25.TabIndex = 1139
        Me.lblD25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF25
        '
        Me.lblF25.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF25.Location = New System.Drawing.Point(837, 271)
        Me.lblF25.Name = "lblF25"
        Me.lblF25.Size = New System.Drawing.Size(159, 22)
        Me.lblF25.TabIndex = 1138
        '
        'lblA24
        '
        Me.lblA24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA24.Location = New System.Drawing.Point(995, 250)
        Me.lblA24.Name = "lblA24"
        Me.lblA24.Size = New System.Drawing.Size(37, 22)
        Me.lblA24.TabIndex = 1137
        Me.lblA24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD24
        '
        Me.lblD24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD24.Location = New System.Drawing.Point(765, 250)
        Me.lblD24.Name = "lblD24"
        Me.lblD24.Size = New System.Drawing.Size(73, 22)
        Me.lblD24.TabIndex = 1136
        Me.lblD24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF24
        '
        Me.lblF24.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF24.Location = New System.Drawing.Point(837, 250)
        Me.lblF24.Name = "lblF24"
        Me.lblF24.Size = New System.Drawing.Size(159, 22)
        Me.lblF24.TabIndex = 1135
        '
        'lblA23
        '
        Me.lblA23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA23.Location = New System.Drawing.Point(995, 229)
        Me.lblA23.Name = "lblA23"
        Me.lblA23.Size = New System.Drawing.Size(37, 22)
        Me.lblA23.TabIndex = 1134
        Me.lblA23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD23
        '
        Me.lblD23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD23.Location = New System.Drawing.Point(765, 229)
        Me.lblD23.Name = "lblD23"
        Me.lblD23.Size = New System.Drawing.Size(73, 22)
        Me.lblD23.TabIndex = 1133
        Me.lblD23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF23
        '
        Me.lblF23.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF23.Location = New System.Drawing.Point(837, 229)
        Me.lblF23.Name = "lblF23"
        Me.lblF23.Size = New System.Drawing.Size(159, 22)
        Me.lblF23.TabIndex = 1132
        '
        'lblA22
        '
        Me.lblA22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA22.Location = New System.Drawing.Point(995, 208)
        Me.lblA22.Name = "lblA22"
        Me.lblA22.Size = New System.Drawing.Size(37, 22)
        Me.lblA22.TabIndex = 1131
        Me.lblA22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD22
        '
        Me.lblD22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD22.Location = New System.Drawing.Point(765, 208)
        Me.lblD22.Name = "lblD22"
        Me.lblD22.Size = New System.Drawing.Size(73, 22)
        Me.lblD22.TabIndex = 1130
        Me.lblD22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF22
        '
        Me.lblF22.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF22.Location = New System.Drawing.Point(837, 208)
        Me.lblF22.Name = "lblF22"
        Me.lblF22.Size = New System.Drawing.Size(159, 22)
        Me.lblF22.TabIndex = 1129
        '
        'lblA21
        '
        Me.lblA21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA21.Location = New System.Drawing.Point(995, 187)
        Me.lblA21.Name = "lblA21"
        Me.lblA21.Size = New System.Drawing.Size(37, 22)
        Me.lblA21.TabIndex = 1128
        Me.lblA21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD21
        '
        Me.lblD21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD21.Location = New System.Drawing.Point(765, 187)
        Me.lblD21.Name = "lblD21"
        Me.lblD21.Size = New System.Drawing.Size(73, 22)
        Me.lblD21.TabIndex = 1127
        Me.lblD21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF21
        '
        Me.lblF21.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF21.Location = New System.Drawing.Point(837, 187)
        Me.lblF21.Name = "lblF21"
        Me.lblF21.Size = New System.Drawing.Size(159, 22)
        Me.lblF21.TabIndex = 1126
        '
        'lblA20
        '
        Me.lblA20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA20.Location = New System.Drawing.Point(995, 166)
        Me.lblA20.Name = "lblA20"
        Me.lblA20.Size = New System.Drawing.Size(37, 22)
        Me.lblA20.TabIndex = 1125
        Me.lblA20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD20
        '
        Me.lblD20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD20.Location = New System.Drawing.Point(765, 166)
        Me.lblD20.Name = "lblD20"
        Me.lblD20.Size = New System.Drawing.Size(73, 22)
        Me.lblD20.TabIndex = 1124
        Me.lblD20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF20
        '
        Me.lblF20.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF20.Location = New System.Drawing.Point(837, 166)
        Me.lblF20.Name = "lblF20"
        Me.lblF20.Size = New System.Drawing.Size(159, 22)
        Me.lblF20.TabIndex = 1123
        '
        'lblA19
        '
        Me.lblA19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA19.Location = New System.Drawing.Point(995, 145)
        Me.lblA19.Name = "lblA19"
        Me.lblA19.Size = New System.Drawing.Size(37, 22)
        Me.lblA19.TabIndex = 1122
        Me.lblA19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD19
        '
        Me.lblD19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD19.Location = New System.Drawing.Point(765, 145)
        Me.lblD19.Name = "lblD19"
        Me.lblD19.Size = New System.Drawing.Size(73, 22)
        Me.lblD19.TabIndex = 1121
        Me.lblD19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF19
        '
        Me.lblF19.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF19.Location = New System.Drawing.Point(837, 145)
        Me.lblF19.Name = "lblF19"
        Me.lblF19.Size = New System.Drawing.Size(159, 22)
        Me.lblF19.TabIndex = 1120
        '
        'lblA18
        '
        Me.lblA18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA18.Location = New System.Drawing.Point(995, 124)
        Me.lblA18.Name = "lblA18"
        Me.lblA18.Size = New System.Drawing.Size(37, 22)
        Me.lblA18.TabIndex = 1119
        Me.lblA18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD18
        '
        Me.lblD18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD18.Location = New System.Drawing.Point(765, 124)
        Me.lblD18.Name = "lblD18"
        Me.lblD18.Size = New System.Drawing.Size(73, 22)
        Me.lblD18.TabIndex = 1118
        Me.lblD18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF18
        '
        Me.lblF18.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF18.Location = New System.Drawing.Point(837, 124)
        Me.lblF18.Name = "lblF18"
        Me.lblF18.Size = New System.Drawing.Size(159, 22)
        Me.lblF18.TabIndex = 1117
        '
        'lblA17
        '
        Me.lblA17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA17.Location = New System.Drawing.Point(995, 103)
        Me.lblA17.Name = "lblA17"
        Me.lblA17.Size = New System.Drawing.Size(37, 22)
        Me.lblA17.TabIndex = 1116
        Me.lblA17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(995, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.TabIndex = 1115
        Me.Label1.Text = "aktiv"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD17
        '
        Me.lblD17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD17.Location = New System.Drawing.Point(765, 103)
        Me.lblD17.Name = "lblD17"
        Me.lblD17.Size = New System.Drawing.Size(73, 22)
        Me.lblD17.TabIndex = 1114
        Me.lblD17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(765, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 20)
        Me.Label3.TabIndex = 1113
        Me.Label3.Text = "Datum"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF17
        '
        Me.lblF17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF17.Location = New System.Drawing.Point(837, 103)
        Me.lblF17.Name = "lblF17"
        Me.lblF17.Size = New System.Drawing.Size(159, 22)
        Me.lblF17.TabIndex = 1112
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(837, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 20)
        Me.Label4.TabIndex = 1111
        Me.Label4.Text = "Feiertasgbezeichnung"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA16
        '
        Me.lblA16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA16.Location = New System.Drawing.Point(719, 418)
        Me.lblA16.Name = "lblA16"
        Me.lblA16.Size = New System.Drawing.Size(37, 22)
        Me.lblA16.TabIndex = 1110
        Me.lblA16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD16
        '
        Me.lblD16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD16.Location = New System.Drawing.Point(489, 418)
        Me.lblD16.Name = "lblD16"
        Me.lblD16.Size = New System.Drawing.Size(73, 22)
        Me.lblD16.TabIndex = 1109
        Me.lblD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF16
        '
        Me.lblF16.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF16.Location = New System.Drawing.Point(561, 418)
        Me.lblF16.Name = "lblF16"
        Me.lblF16.Size = New System.Drawing.Size(159, 22)
        Me.lblF16.TabIndex = 1108
        '
        'lblA15
        '
        Me.lblA15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA15.Location = New System.Drawing.Point(719, 397)
        Me.lblA15.Name = "lblA15"
        Me.lblA15.Size = New System.Drawing.Size(37, 22)
        Me.lblA15.TabIndex = 1107
        Me.lblA15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD15
        '
        Me.lblD15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD15.Location = New System.Drawing.Point(489, 397)
        Me.lblD15.Name = "lblD15"
        Me.lblD15.Size = New System.Drawing.Size(73, 22)
        Me.lblD15.TabIndex = 1106
        Me.lblD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF15
        '
        Me.lblF15.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF15.Location = New System.Drawing.Point(561, 397)
        Me.lblF15.Name = "lblF15"
        Me.lblF15.Size = New System.Drawing.Size(159, 22)
        Me.lblF15.TabIndex = 1105
        '
        'lblA14
        '
        Me.lblA14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA14.Location = New System.Drawing.Point(719, 376)
        Me.lblA14.Name = "lblA14"
        Me.lblA14.Size = New System.Drawing.Size(37, 22)
        Me.lblA14.TabIndex = 1104
        Me.lblA14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD14
        '
        Me.lblD14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD14.Location = New System.Drawing.Point(489, 376)
        Me.lblD14.Name = "lblD14"
        Me.lblD14.Size = New System.Drawing.Size(73, 22)
        Me.lblD14.TabIndex = 1103
        Me.lblD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF14
        '
        Me.lblF14.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF14.Location = New System.Drawing.Point(561, 376)
        Me.lblF14.Name = "lblF14"
        Me.lblF14.Size = New System.Drawing.Size(159, 22)
        Me.lblF14.TabIndex = 1102
        '
        'lblA13
        '
        Me.lblA13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA13.Location = New System.Drawing.Point(719, 355)
        Me.lblA13.Name = "lblA13"
        Me.lblA13.Size = New System.Drawing.Size(37, 22)
        Me.lblA13.TabIndex = 1101
        Me.lblA13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD13
        '
        Me.lblD13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD13.Location = New System.Drawing.Point(489, 355)
        Me.lblD13.Name = "lblD13"
        Me.lblD13.Size = New System.Drawing.Size(73, 22)
        Me.lblD13.TabIndex = 1100
        Me.lblD13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF13
        '
        Me.lblF13.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF13.Location = New System.Drawing.Point(561, 355)
        Me.lblF13.Name = "lblF13"
        Me.lblF13.Size = New System.Drawing.Size(159, 22)
        Me.lblF13.TabIndex = 1099
        '
        'lblA12
        '
        Me.lblA12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA12.Location = New System.Drawing.Point(719, 334)
        Me.lblA12.Name = "lblA12"
        Me.lblA12.Size = New System.Drawing.Size(37, 22)
        Me.lblA12.TabIndex = 1098
        Me.lblA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD12
        '
        Me.lblD12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD12.Location = New System.Drawing.Point(489, 334)
        Me.lblD12.Name = "lblD12"
        Me.lblD12.Size = New System.Drawing.Size(73, 22)
        Me.lblD12.TabIndex = 1097
        Me.lblD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF12
        '
        Me.lblF12.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF12.Location = New System.Drawing.Point(561, 334)
        Me.lblF12.Name = "lblF12"
        Me.lblF12.Size = New System.Drawing.Size(159, 22)
        Me.lblF12.TabIndex = 1096
        '
        'lblA11
        '
        Me.lblA11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA11.Location = New System.Drawing.Point(719, 313)
        Me.lblA11.Name = "lblA11"
        Me.lblA11.Size = New System.Drawing.Size(37, 22)
        Me.lblA11.TabIndex = 1095
        Me.lblA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD11
        '
        Me.lblD11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD11.Location = New System.Drawing.Point(489, 313)
        Me.lblD11.Name = "lblD11"
        Me.lblD11.Size = New System.Drawing.Size(73, 22)
        Me.lblD11.TabIndex = 1094
        Me.lblD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF11
        '
        Me.lblF11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF11.Location = New System.Drawing.Point(561, 313)
        Me.lblF11.Name = "lblF11"
        Me.lblF11.Size = New System.Drawing.Size(159, 22)
        Me.lblF11.TabIndex = 1093
        '
        'lblA10
        '
        Me.lblA10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA10.Location = New System.Drawing.Point(719, 292)
        Me.lblA10.Name = "lblA10"
        Me.lblA10.Size = New System.Drawing.Size(37, 22)
        Me.lblA10.TabIndex = 1092
        Me.lblA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD10
        '
        Me.lblD10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD10.Location = New System.Drawing.Point(489, 292)
        Me.lblD10.Name = "lblD10"
        Me.lblD10.Size = New System.Drawing.Size(73, 22)
        Me.lblD10.TabIndex = 1091
        Me.lblD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF10
        '
        Me.lblF10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF10.Location = New System.Drawing.Point(561, 292)
        Me.lblF10.Name = "lblF10"
        Me.lblF10.Size = New System.Drawing.Size(159, 22)
        Me.lblF10.TabIndex = 1090
        '
        'lblA9
        '
        Me.lblA9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA9.Location = New System.Drawing.Point(719, 271)
        Me.lblA9.Name = "lblA9"
        Me.lblA9.Size = New System.Drawing.Size(37, 22)
        Me.lblA9.TabIndex = 1089
        Me.lblA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD9
        '
        Me.lblD9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD9.Location = New System.Drawing.Point(489, 271)
        Me.lblD9.Name = "lblD9"
        Me.lblD9.Size = New System.Drawing.Size(73, 22)
        Me.lblD9.TabIndex = 1088
        Me.lblD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF9
        '
        Me.lblF9.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF9.Location = New System.Drawing.Point(561, 271)
        Me.lblF9.Name = "lblF9"
        Me.lblF9.Size = New System.Drawing.Size(159, 22)
        Me.lblF9.TabIndex = 1087
        '
        'lblA8
        '
        Me.lblA8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA8.Location = New System.Drawing.Point(719, 250)
        Me.lblA8.Name = "lblA8"
        Me.lblA8.Size = New System.Drawing.Size(37, 22)
        Me.lblA8.TabIndex = 1086
        Me.lblA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD8
        '
        Me.lblD8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD8.Location = New System.Drawing.Point(489, 250)
        Me.lblD8.Name = "lblD8"
        Me.lblD8.Size = New System.Drawing.Size(73, 22)
        Me.lblD8.TabIndex = 1085
        Me.lblD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF8
        '
        Me.lblF8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF8.Location = New System.Drawing.Point(561, 250)
        Me.lblF8.Name = "lblF8"
        Me.lblF8.Size = New System.Drawing.Size(159, 22)
        Me.lblF8.TabIndex = 1084
        '
        'lblA7
        '
        Me.lblA7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA7.Location = New System.Drawing.Point(719, 229)
        Me.lblA7.Name = "lblA7"
        Me.lblA7.Size = New System.Drawing.Size(37, 22)
        Me.lblA7.TabIndex = 1083
        Me.lblA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD7
        '
        Me.lblD7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD7.Location = New System.Drawing.Point(489, 229)
        Me.lblD7.Name = "lblD7"
        Me.lblD7.Size = New System.Drawing.Size(73, 22)
        Me.lblD7.TabIndex = 1082
        Me.lblD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF7
        '
        Me.lblF7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF7.Location = New System.Drawing.Point(561, 229)
        Me.lblF7.Name = "lblF7"
        Me.lblF7.Size = New System.Drawing.Size(159, 22)
        Me.lblF7.TabIndex = 1081
        '
        'lblA6
        '
        Me.lblA6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA6.Location = New System.Drawing.Point(719, 208)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(37, 22)
        Me.lblA6.TabIndex = 1080
        Me.lblA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD6
        '
        Me.lblD6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD6.Location = New System.Drawing.Point(489, 208)
        Me.lblD6.Name = "lblD6"
        Me.lblD6.Size = New System.Drawing.Size(73, 22)
        Me.lblD6.TabIndex = 1079
        Me.lblD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF6
        '
        Me.lblF6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF6.Location = New System.Drawing.Point(561, 208)
        Me.lblF6.Name = "lblF6"
        Me.lblF6.Size = New System.Drawing.Size(159, 22)
        Me.lblF6.TabIndex = 1078
        '
        'lblA5
        '
        Me.lblA5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA5.Location = New System.Drawing.Point(719, 187)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(37, 22)
        Me.lblA5.TabIndex = 1077
        Me.lblA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD5
        '
        Me.lblD5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD5.Location = New System.Drawing.Point(489, 187)
        Me.lblD5.Name = "lblD5"
        Me.lblD5.Size = New System.Drawing.Size(73, 22)
        Me.lblD5.TabIndex = 1076
        Me.lblD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF5
        '
        Me.lblF5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF5.Location = New System.Drawing.Point(561, 187)
        Me.lblF5.Name = "lblF5"
        Me.lblF5.Size = New System.Drawing.Size(159, 22)
        Me.lblF5.TabIndex = 1075
        '
        'lblA4
        '
        Me.lblA4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.Location = New System.Drawing.Point(719, 166)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(37, 22)
        Me.lblA4.TabIndex = 1074
        Me.lblA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD4
        '
        Me.lblD4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD4.Location = New System.Drawing.Point(489, 166)
        Me.lblD4.Name = "lblD4"
        Me.lblD4.Size = New System.Drawing.Size(73, 22)
        Me.lblD4.TabIndex = 1073
        Me.lblD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF4
        '
        Me.lblF4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF4.Location = New System.Drawing.Point(561, 166)
        Me.lblF4.Name = "lblF4"
        Me.lblF4.Size = New System.Drawing.Size(159, 22)
        Me.lblF4.TabIndex = 1072
        '
        'lblA3
        '
        Me.lblA3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.Location = New System.Drawing.Point(719, 145)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(37, 22)
        Me.lblA3.TabIndex = 1071
        Me.lblA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD3
        '
        Me.lblD3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD3.Location = New System.Drawing.Point(489, 145)
        Me.lblD3.Name = "lblD3"
        Me.lblD3.Size = New System.Drawing.Size(73, 22)
        Me.lblD3.TabIndex = 1070
        Me.lblD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF3
        '
        Me.lblF3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF3.Location = New System.Drawing.Point(561, 145)
        Me.lblF3.Name = "lblF3"
        Me.lblF3.Size = New System.Drawing.Size(159, 22)
        Me.lblF3.TabIndex = 1069
        '
        'lblA2
        '
        Me.lblA2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.Location = New System.Drawing.Point(719, 124)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(37, 22)
        Me.lblA2.TabIndex = 1068
        Me.lblA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD2
        '
        Me.lblD2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD2.Location = New System.Drawing.Point(489, 124)
        Me.lblD2.Name = "lblD2"
        Me.lblD2.Size = New System.Drawing.Size(73, 22)
        Me.lblD2.TabIndex = 1067
        Me.lblD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblF2
        '
        Me.lblF2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF2.Location = New System.Drawing.Point(561, 124)
        Me.lblF2.Name = "lblF2"
        Me.lblF2.Size = New System.Drawing.Size(159, 22)
        Me.lblF2.TabIndex = 1066
        '
        'lblA1
        '
        Me.lblA1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.Location = New System.Drawing.Point(719, 103)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(37, 22)
        Me.lblA1.TabIndex = 1065
        Me.lblA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(719, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 20)
        Me.Label17.TabIndex = 1064
        Me.Label17.Text = "aktiv"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1
        '
        Me.lblD1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD1.Location = New System.Drawing.Point(489, 103)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.Size = New System.Drawing.Size(73, 22)
        Me.lblD1.TabIndex = 1063
        Me.lblD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label260
        '
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label260.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(489, 80)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(73, 20)
        Me.Label260.TabIndex = 1062
        Me.Label260.Text = "Datum"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblF1
        '
        Me.lblF1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblF1.Location = New System.Drawing.Point(561, 103)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(159, 22)
        Me.lblF1.TabIndex = 1061
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(561, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 20)
        Me.Label2.TabIndex = 1060
        Me.Label2.Text = "Feiertagsbezeichnung"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMonat
        '
        Me.lblMonat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonat.Location = New System.Drawing.Point(489, 59)
        Me.lblMonat.Name = "lblMonat"
        Me.lblMonat.Size = New System.Drawing.Size(159, 22)
        Me.lblMonat.TabIndex = 1160
        Me.lblMonat.Text = "Januar"
        Me.lblMonat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(480, 298)
        Me.Label7.TabIndex = 1161
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'frmFeiertage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 493)
        Me.Controls.Add(Me.YearTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblsDatei)
        Me.Controls.Add(Me.Label267)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cbLand)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.HolidayCountLabel)
        Me.Controls.Add(Me.btStore)
        Me.Controls.Add(Me.btNext)
        Me.Controls.Add(Me.btBack)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblA31)
        Me.Controls.Add(Me.lblD31)
        Me.Controls.Add(Me.lblF31)
        Me.Controls.Add(Me.lblA30)
        Me.Controls.Add(Me.lblD30)
        Me.Controls.Add(Me.lblF30)
        Me.Controls.Add(Me.lblA29)
        Me.Controls.Add(Me.lblD29)
        Me.Controls.Add(Me.lblF29)
        Me.Controls.Add(Me.lblA28)
        Me.Controls.Add(Me.lblD28)
        Me.Controls.Add(Me.lblF28)
        Me.Controls.Add(Me.lblA27)
        Me.Controls.Add(Me.lblD27)
        Me.Controls.Add(Me.lblF27)
        Me.Controls.Add(Me.lblA26)
        Me.Controls.Add(Me.lblD26)
        Me.Controls.Add(Me.lblF26)
        Me.Controls.Add(Me.lblA25)
        Me.Controls.Add(Me.lblD25)
        Me.Controls.Add(Me.lblF25)
        Me.Controls.Add(Me.lblA24)
        Me.Controls.Add(Me.lblD24)
        Me.Controls.Add(Me.lblF24)
        Me.Controls.Add(Me.lblA23)
        Me.Controls.Add(Me.lblD23)
        Me.Controls.Add(Me.lblF23)
        Me.Controls.Add(Me.lblA22)
        Me.Controls.Add(Me.lblD22)
        Me.Controls.Add(Me.lblF22)
        Me.Controls.Add(Me.lblA21)
        Me.Controls.Add(Me.lblD21)
        Me.Controls.Add(Me.lblF21)
        Me.Controls.Add(Me.lblA20)
        Me.Controls.Add(Me.lblD20)
        Me.Controls.Add(Me.lblF20)
        Me.Controls.Add(Me.lblA19)
        Me.Controls.Add(Me.lblD19)
        Me.Controls.Add(Me.lblF19)
        Me.Controls.Add(Me.lblA18)
        Me.Controls.Add(Me.lblD18)
        Me.Controls.Add(Me.lblF18)
        Me.Controls.Add(Me.lblA17)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblD17)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblF17)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblA16)
        Me.Controls.Add(Me.lblD16)
        Me.Controls.Add(Me.lblF16)
        Me.Controls.Add(Me.lblA15)
        Me.Controls.Add(Me.lblD15)
        Me.Controls.Add(Me.lblF15)
        Me.Controls.Add(Me.lblA14)
        Me.Controls.Add(Me.lblD14)
        Me.Controls.Add(Me.lblF14)
        Me.Controls.Add(Me.lblA13)
        Me.Controls.Add(Me.lblD13)
        Me.Controls.Add(Me.lblF13)
        Me.Controls.Add(Me.lblA12)
        Me.Controls.Add(Me.lblD12)
        Me.Controls.Add(Me.lblF12)
        Me.Controls.Add(Me.lblA11)
        Me.Controls.Add(Me.lblD11)
        Me.Controls.Add(Me.lblF11)
        Me.Controls.Add(Me.lblA10)
        Me.Controls.Add(Me.lblD10)
        Me.Controls.Add(Me.lblF10)
        Me.Controls.Add(Me.lblA9)
        Me.Controls.Add(Me.lblD9)
        Me.Controls.Add(Me.lblF9)
        Me.Controls.Add(Me.lblA8)
        Me.Controls.Add(Me.lblD8)
        Me.Controls.Add(Me.lblF8)
        Me.Controls.Add(Me.lblA7)
        Me.Controls.Add(Me.lblD7)
        Me.Controls.Add(Me.lblF7)
        Me.Controls.Add(Me.lblA6)
        Me.Controls.Add(Me.lblD6)
        Me.Controls.Add(Me.lblF6)
        Me.Controls.Add(Me.lblA5)
        Me.Controls.Add(Me.lblD5)
        Me.Controls.Add(Me.lblF5)
        Me.Controls.Add(Me.lblA4)
        Me.Controls.Add(Me.lblD4)
        Me.Controls.Add(Me.lblF4)
        Me.Controls.Add(Me.lblA3)
        Me.Controls.Add(Me.lblD3)
        Me.Controls.Add(Me.lblF3)
        Me.Controls.Add(Me.lblA2)
        Me.Controls.Add(Me.lblD2)
        Me.Controls.Add(Me.lblF2)
        Me.Controls.Add(Me.lblA1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblD1)
        Me.Controls.Add(Me.Label260)
        Me.Controls.Add(Me.lblF1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblMonat)
        Me.Controls.Add(Me.Label7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFeiertage"
        Me.Text = "Feiertage"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents YearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblsDatei As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbLand As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HolidayCountLabel As System.Windows.Forms.Label
    Friend WithEvents btStore As System.Windows.Forms.Button
    Friend WithEvents btNext As System.Windows.Forms.Button
    Friend WithEvents btBack As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents lblA31 As System.Windows.Forms.TextBox
    Friend WithEvents lblD31 As System.Windows.Forms.TextBox
    Friend WithEvents lblF31 As System.Windows.Forms.TextBox
    Friend WithEvents lblA30 As System.Windows.Forms.TextBox
    Friend WithEvents lblD30 As System.Windows.Forms.TextBox
    Friend WithEvents lblF30 As System.Windows.Forms.TextBox
    Friend WithEvents lblA29 As System.Windows.Forms.TextBox
    Friend WithEvents lblD29 As System.Windows.Forms.TextBox
    Friend WithEvents lblF29 As System.Windows.Forms.TextBox
    Friend WithEvents lblA28 As System.Windows.Forms.TextBox
    Friend WithEvents lblD28 As System.Windows.Forms.TextBox
    Friend WithEvents lblF28 As System.Windows.Forms.TextBox
    Friend WithEvents lblA27 As System.Windows.Forms.TextBox
    Friend WithEvents lblD27 As System.Windows.Forms.TextBox
    Friend WithEvents lblF27 As System.Windows.Forms.TextBox
    Friend WithEvents lblA26 As System.Windows.Forms.TextBox
    Friend WithEvents lblD26 As System.Windows.Forms.TextBox
    Friend WithEvents lblF26 As System.Windows.Forms.TextBox
    Friend WithEvents lblA25 As System.Windows.Forms.TextBox
    Friend WithEvents lblD25 As System.Windows.Forms.TextBox
    Friend WithEvents lblF25 As System.Windows.Forms.TextBox
    Friend WithEvents lblA24 As System.Windows.Forms.TextBox
    Friend WithEvents lblD24 As System.Windows.Forms.TextBox
    Friend WithEvents lblF24 As System.Windows.Forms.TextBox
    Friend WithEvents lblA23 As System.Windows.Forms.TextBox
    Friend WithEvents lblD23 As System.Windows.Forms.TextBox
    Friend WithEvents lblF23 As System.Windows.Forms.TextBox
    Friend WithEvents lblA22 As System.Windows.Forms.TextBox
    Friend WithEvents lblD22 As System.Windows.Forms.TextBox
    Friend WithEvents lblF22 As System.Windows.Forms.TextBox
    Friend WithEvents lblA21 As System.Windows.Forms.TextBox
    Friend WithEvents lblD21 As System.Windows.Forms.TextBox
    Friend WithEvents lblF21 As System.Windows.Forms.TextBox
    Friend WithEvents lblA20 As System.Windows.Forms.TextBox
    Friend WithEvents lblD20 As System.Windows.Forms.TextBox
    Friend WithEvents lblF20 As System.Windows.Forms.TextBox
    Friend WithEvents lblA19 As System.Windows.Forms.TextBox
    Friend WithEvents lblD19 As System.Windows.Forms.TextBox
    Friend WithEvents lblF19 As System.Windows.Forms.TextBox
    Friend WithEvents lblA18 As System.Windows.Forms.TextBox
    Friend WithEvents lblD18 As System.Windows.Forms.TextBox
    Friend WithEvents lblF18 As System.Windows.Forms.TextBox
    Friend WithEvents lblA17 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblD17 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblF17 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblA16 As System.Windows.Forms.TextBox
    Friend WithEvents lblD16 As System.Windows.Forms.TextBox
    Friend WithEvents lblF16 As System.Windows.Forms.TextBox
    Friend WithEvents lblA15 As System.Windows.Forms.TextBox
    Friend WithEvents lblD15 As System.Windows.Forms.TextBox
    Friend WithEvents lblF15 As System.Windows.Forms.TextBox
    Friend WithEvents lblA14 As System.Windows.Forms.TextBox
    Friend WithEvents lblD14 As System.Windows.Forms.TextBox
    Friend WithEvents lblF14 As System.Windows.Forms.TextBox
    Friend WithEvents lblA13 As System.Windows.Forms.TextBox
    Friend WithEvents lblD13 As System.Windows.Forms.TextBox
    Friend WithEvents lblF13 As System.Windows.Forms.TextBox
    Friend WithEvents lblA12 As System.Windows.Forms.TextBox
    Friend WithEvents lblD12 As System.Windows.Forms.TextBox
    Friend WithEvents lblF12 As System.Windows.Forms.TextBox
    Friend WithEvents lblA11 As System.Windows.Forms.TextBox
    Friend WithEvents lblD11 As System.Windows.Forms.TextBox
    Friend WithEvents lblF11 As System.Windows.Forms.TextBox
    Friend WithEvents lblA10 As System.Windows.Forms.TextBox
    Friend WithEvents lblD10 As System.Windows.Forms.TextBox
    Friend WithEvents lblF10 As System.Windows.Forms.TextBox
    Friend WithEvents lblA9 As System.Windows.Forms.TextBox
    Friend WithEvents lblD9 As System.Windows.Forms.TextBox
    Friend WithEvents lblF9 As System.Windows.Forms.TextBox
    Friend WithEvents lblA8 As System.Windows.Forms.TextBox
    Friend WithEvents lblD8 As System.Windows.Forms.TextBox
    Friend WithEvents lblF8 As System.Windows.Forms.TextBox
    Friend WithEvents lblA7 As System.Windows.Forms.TextBox
    Friend WithEvents lblD7 As System.Windows.Forms.TextBox
    Friend WithEvents lblF7 As System.Windows.Forms.TextBox
    Friend WithEvents lblA6 As System.Windows.Forms.TextBox
    Friend WithEvents lblD6 As System.Windows.Forms.TextBox
    Friend WithEvents lblF6 As System.Windows.Forms.TextBox
    Friend WithEvents lblA5 As System.Windows.Forms.TextBox
    Friend WithEvents lblD5 As System.Windows.Forms.TextBox
    Friend WithEvents lblF5 As System.Windows.Forms.TextBox
    Friend WithEvents lblA4 As System.Windows.Forms.TextBox
    Friend WithEvents lblD4 As System.Windows.Forms.TextBox
    Friend WithEvents lblF4 As System.Windows.Forms.TextBox
    Friend WithEvents lblA3 As System.Windows.Forms.TextBox
    Friend WithEvents lblD3 As System.Windows.Forms.TextBox
    Friend WithEvents lblF3 As System.Windows.Forms.TextBox
    Friend WithEvents lblA2 As System.Windows.Forms.TextBox
    Friend WithEvents lblD2 As System.Windows.Forms.TextBox
    Friend WithEvents lblF2 As System.Windows.Forms.TextBox
    Friend WithEvents lblA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblD1 As System.Windows.Forms.TextBox
    Friend WithEvents Label260 As System.Windows.Forms.Label

End Class

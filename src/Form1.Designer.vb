Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HAFTAICI_BT = New System.Windows.Forms.Button()
        Me.SAAT_TEXT = New System.Windows.Forms.TextBox()
        Me.TARIH_TEXT = New System.Windows.Forms.TextBox()
        Me.GUN_TEXT = New System.Windows.Forms.TextBox()
        Me.PAZAR_BT = New System.Windows.Forms.Button()
        Me.CUMARTESI_BT = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GONDER_BUTON = New System.Windows.Forms.Button()
        Me.COM = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CUMA_BT = New System.Windows.Forms.Button()
        Me.COMPORT = New System.Windows.Forms.ComboBox()
        Me.HICI_ZIL_ADET = New System.Windows.Forms.ComboBox()
        Me.CUMA_ZIL_ADET = New System.Windows.Forms.ComboBox()
        Me.CMRTS_ZIL_ADET = New System.Windows.Forms.ComboBox()
        Me.PAZAR_ZIL_ADET = New System.Windows.Forms.ComboBox()
        Me.YUKLENIYOR = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextB1 = New System.Windows.Forms.TextBox()
        Me.But1 = New System.Windows.Forms.Button()
        Me.But7 = New System.Windows.Forms.Button()
        Me.TextB7 = New System.Windows.Forms.TextBox()
        Me.But13 = New System.Windows.Forms.Button()
        Me.TextB13 = New System.Windows.Forms.TextBox()
        Me.But14 = New System.Windows.Forms.Button()
        Me.TextB14 = New System.Windows.Forms.TextBox()
        Me.But8 = New System.Windows.Forms.Button()
        Me.TextB8 = New System.Windows.Forms.TextBox()
        Me.But2 = New System.Windows.Forms.Button()
        Me.TextB2 = New System.Windows.Forms.TextBox()
        Me.But15 = New System.Windows.Forms.Button()
        Me.TextB15 = New System.Windows.Forms.TextBox()
        Me.But9 = New System.Windows.Forms.Button()
        Me.TextB9 = New System.Windows.Forms.TextBox()
        Me.But3 = New System.Windows.Forms.Button()
        Me.TextB3 = New System.Windows.Forms.TextBox()
        Me.But16 = New System.Windows.Forms.Button()
        Me.TextB16 = New System.Windows.Forms.TextBox()
        Me.But10 = New System.Windows.Forms.Button()
        Me.TextB10 = New System.Windows.Forms.TextBox()
        Me.But4 = New System.Windows.Forms.Button()
        Me.TextB4 = New System.Windows.Forms.TextBox()
        Me.But17 = New System.Windows.Forms.Button()
        Me.TextB17 = New System.Windows.Forms.TextBox()
        Me.But11 = New System.Windows.Forms.Button()
        Me.TextB11 = New System.Windows.Forms.TextBox()
        Me.But5 = New System.Windows.Forms.Button()
        Me.TextB5 = New System.Windows.Forms.TextBox()
        Me.But18 = New System.Windows.Forms.Button()
        Me.TextB18 = New System.Windows.Forms.TextBox()
        Me.But12 = New System.Windows.Forms.Button()
        Me.TextB12 = New System.Windows.Forms.TextBox()
        Me.But6 = New System.Windows.Forms.Button()
        Me.TextB6 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.But19 = New System.Windows.Forms.Button()
        Me.TextB19 = New System.Windows.Forms.TextBox()
        Me.But20 = New System.Windows.Forms.Button()
        Me.TextB20 = New System.Windows.Forms.TextBox()
        Me.But21 = New System.Windows.Forms.Button()
        Me.TextB21 = New System.Windows.Forms.TextBox()
        Me.But22 = New System.Windows.Forms.Button()
        Me.TextB22 = New System.Windows.Forms.TextBox()
        Me.But23 = New System.Windows.Forms.Button()
        Me.TextB23 = New System.Windows.Forms.TextBox()
        Me.But24 = New System.Windows.Forms.Button()
        Me.TextB24 = New System.Windows.Forms.TextBox()
        Me.But30 = New System.Windows.Forms.Button()
        Me.TextB30 = New System.Windows.Forms.TextBox()
        Me.But29 = New System.Windows.Forms.Button()
        Me.TextB29 = New System.Windows.Forms.TextBox()
        Me.But28 = New System.Windows.Forms.Button()
        Me.TextB28 = New System.Windows.Forms.TextBox()
        Me.But27 = New System.Windows.Forms.Button()
        Me.TextB27 = New System.Windows.Forms.TextBox()
        Me.But26 = New System.Windows.Forms.Button()
        Me.TextB26 = New System.Windows.Forms.TextBox()
        Me.But25 = New System.Windows.Forms.Button()
        Me.TextB25 = New System.Windows.Forms.TextBox()
        Me.But33 = New System.Windows.Forms.Button()
        Me.TextB33 = New System.Windows.Forms.TextBox()
        Me.But32 = New System.Windows.Forms.Button()
        Me.TextB32 = New System.Windows.Forms.TextBox()
        Me.But31 = New System.Windows.Forms.Button()
        Me.TextB31 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.But34 = New System.Windows.Forms.Button()
        Me.TextB34 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.ReadTimeout = 2000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'HAFTAICI_BT
        '
        Me.HAFTAICI_BT.BackColor = System.Drawing.Color.Green
        Me.HAFTAICI_BT.Location = New System.Drawing.Point(853, 53)
        Me.HAFTAICI_BT.Name = "HAFTAICI_BT"
        Me.HAFTAICI_BT.Size = New System.Drawing.Size(90, 29)
        Me.HAFTAICI_BT.TabIndex = 12
        Me.HAFTAICI_BT.Text = "HAFTA İÇİ"
        Me.HAFTAICI_BT.UseVisualStyleBackColor = False
        '
        'SAAT_TEXT
        '
        Me.SAAT_TEXT.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.SAAT_TEXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SAAT_TEXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.SAAT_TEXT.Location = New System.Drawing.Point(853, 194)
        Me.SAAT_TEXT.Name = "SAAT_TEXT"
        Me.SAAT_TEXT.Size = New System.Drawing.Size(90, 22)
        Me.SAAT_TEXT.TabIndex = 20
        Me.SAAT_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TARIH_TEXT
        '
        Me.TARIH_TEXT.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TARIH_TEXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TARIH_TEXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.TARIH_TEXT.Location = New System.Drawing.Point(853, 222)
        Me.TARIH_TEXT.Name = "TARIH_TEXT"
        Me.TARIH_TEXT.Size = New System.Drawing.Size(90, 22)
        Me.TARIH_TEXT.TabIndex = 21
        Me.TARIH_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GUN_TEXT
        '
        Me.GUN_TEXT.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.GUN_TEXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GUN_TEXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.GUN_TEXT.Location = New System.Drawing.Point(853, 250)
        Me.GUN_TEXT.Name = "GUN_TEXT"
        Me.GUN_TEXT.Size = New System.Drawing.Size(90, 22)
        Me.GUN_TEXT.TabIndex = 22
        Me.GUN_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAZAR_BT
        '
        Me.PAZAR_BT.BackColor = System.Drawing.Color.Green
        Me.PAZAR_BT.Location = New System.Drawing.Point(853, 158)
        Me.PAZAR_BT.Name = "PAZAR_BT"
        Me.PAZAR_BT.Size = New System.Drawing.Size(90, 29)
        Me.PAZAR_BT.TabIndex = 28
        Me.PAZAR_BT.Text = "PAZAR"
        Me.PAZAR_BT.UseVisualStyleBackColor = False
        '
        'CUMARTESI_BT
        '
        Me.CUMARTESI_BT.BackColor = System.Drawing.Color.Green
        Me.CUMARTESI_BT.Location = New System.Drawing.Point(853, 123)
        Me.CUMARTESI_BT.Name = "CUMARTESI_BT"
        Me.CUMARTESI_BT.Size = New System.Drawing.Size(90, 29)
        Me.CUMARTESI_BT.TabIndex = 27
        Me.CUMARTESI_BT.Text = "CUMARTESİ"
        Me.CUMARTESI_BT.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(853, 335)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 41)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "CIHAZDAN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " OKU"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GONDER_BUTON
        '
        Me.GONDER_BUTON.BackColor = System.Drawing.Color.Green
        Me.GONDER_BUTON.Location = New System.Drawing.Point(853, 287)
        Me.GONDER_BUTON.Name = "GONDER_BUTON"
        Me.GONDER_BUTON.Size = New System.Drawing.Size(90, 41)
        Me.GONDER_BUTON.TabIndex = 32
        Me.GONDER_BUTON.Text = "CİHAZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GÖNDER"
        Me.ToolTip1.SetToolTip(Me.GONDER_BUTON, "Bilgisayarın" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Saat Tarıh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ayarlarını" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                "Guncelleyınız" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GONDER_BUTON.UseVisualStyleBackColor = False
        '
        'COM
        '
        Me.COM.AutoSize = True
        Me.COM.Location = New System.Drawing.Point(806, 13)
        Me.COM.Name = "COM"
        Me.COM.Size = New System.Drawing.Size(68, 13)
        Me.COM.TabIndex = 291
        Me.COM.Text = "COMPORT"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(843, 410)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 22)
        Me.ProgressBar1.TabIndex = 292
        Me.ProgressBar1.Visible = False
        '
        'CUMA_BT
        '
        Me.CUMA_BT.BackColor = System.Drawing.Color.Green
        Me.CUMA_BT.Location = New System.Drawing.Point(853, 88)
        Me.CUMA_BT.Name = "CUMA_BT"
        Me.CUMA_BT.Size = New System.Drawing.Size(90, 29)
        Me.CUMA_BT.TabIndex = 293
        Me.CUMA_BT.Text = "CUMA"
        Me.CUMA_BT.UseVisualStyleBackColor = False
        '
        'COMPORT
        '
        Me.COMPORT.FormattingEnabled = True
        Me.COMPORT.Location = New System.Drawing.Point(878, 10)
        Me.COMPORT.Name = "COMPORT"
        Me.COMPORT.Size = New System.Drawing.Size(65, 21)
        Me.COMPORT.TabIndex = 19
        '
        'HICI_ZIL_ADET
        '
        Me.HICI_ZIL_ADET.FormattingEnabled = True
        Me.HICI_ZIL_ADET.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.HICI_ZIL_ADET.Location = New System.Drawing.Point(809, 61)
        Me.HICI_ZIL_ADET.Name = "HICI_ZIL_ADET"
        Me.HICI_ZIL_ADET.Size = New System.Drawing.Size(38, 21)
        Me.HICI_ZIL_ADET.TabIndex = 298
        '
        'CUMA_ZIL_ADET
        '
        Me.CUMA_ZIL_ADET.FormattingEnabled = True
        Me.CUMA_ZIL_ADET.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.CUMA_ZIL_ADET.Location = New System.Drawing.Point(809, 96)
        Me.CUMA_ZIL_ADET.Name = "CUMA_ZIL_ADET"
        Me.CUMA_ZIL_ADET.Size = New System.Drawing.Size(38, 21)
        Me.CUMA_ZIL_ADET.TabIndex = 299
        '
        'CMRTS_ZIL_ADET
        '
        Me.CMRTS_ZIL_ADET.FormattingEnabled = True
        Me.CMRTS_ZIL_ADET.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.CMRTS_ZIL_ADET.Location = New System.Drawing.Point(809, 131)
        Me.CMRTS_ZIL_ADET.Name = "CMRTS_ZIL_ADET"
        Me.CMRTS_ZIL_ADET.Size = New System.Drawing.Size(38, 21)
        Me.CMRTS_ZIL_ADET.TabIndex = 300
        '
        'PAZAR_ZIL_ADET
        '
        Me.PAZAR_ZIL_ADET.FormattingEnabled = True
        Me.PAZAR_ZIL_ADET.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.PAZAR_ZIL_ADET.Location = New System.Drawing.Point(809, 166)
        Me.PAZAR_ZIL_ADET.Name = "PAZAR_ZIL_ADET"
        Me.PAZAR_ZIL_ADET.Size = New System.Drawing.Size(38, 21)
        Me.PAZAR_ZIL_ADET.TabIndex = 301
        '
        'YUKLENIYOR
        '
        Me.YUKLENIYOR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.YUKLENIYOR.AutoSize = True
        Me.YUKLENIYOR.Location = New System.Drawing.Point(850, 393)
        Me.YUKLENIYOR.Name = "YUKLENIYOR"
        Me.YUKLENIYOR.Size = New System.Drawing.Size(86, 13)
        Me.YUKLENIYOR.TabIndex = 294
        Me.YUKLENIYOR.Text = "YUKLENİYOR"
        Me.YUKLENIYOR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.YUKLENIYOR.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(107, 444)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(68, 20)
        Me.TextBox1.TabIndex = 304
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(32, 444)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(69, 20)
        Me.TextBox2.TabIndex = 305
        Me.TextBox2.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(806, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 306
        Me.Label2.Text = "ADET"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextB1
        '
        Me.TextB1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB1.Location = New System.Drawing.Point(52, 12)
        Me.TextB1.Name = "TextB1"
        Me.TextB1.Size = New System.Drawing.Size(143, 19)
        Me.TextB1.TabIndex = 321
        Me.TextB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But1
        '
        Me.But1.BackColor = System.Drawing.Color.DarkRed
        Me.But1.ForeColor = System.Drawing.Color.Transparent
        Me.But1.Location = New System.Drawing.Point(9, 12)
        Me.But1.Name = "But1"
        Me.But1.Size = New System.Drawing.Size(37, 19)
        Me.But1.TabIndex = 356
        Me.But1.Text = "01"
        Me.But1.UseVisualStyleBackColor = False
        '
        'But7
        '
        Me.But7.BackColor = System.Drawing.Color.DarkRed
        Me.But7.ForeColor = System.Drawing.Color.Transparent
        Me.But7.Location = New System.Drawing.Point(201, 12)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(37, 19)
        Me.But7.TabIndex = 358
        Me.But7.Text = "07"
        Me.But7.UseVisualStyleBackColor = False
        '
        'TextB7
        '
        Me.TextB7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB7.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB7.Location = New System.Drawing.Point(244, 12)
        Me.TextB7.Name = "TextB7"
        Me.TextB7.Size = New System.Drawing.Size(143, 19)
        Me.TextB7.TabIndex = 357
        Me.TextB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But13
        '
        Me.But13.BackColor = System.Drawing.Color.DarkRed
        Me.But13.ForeColor = System.Drawing.Color.Transparent
        Me.But13.Location = New System.Drawing.Point(393, 12)
        Me.But13.Name = "But13"
        Me.But13.Size = New System.Drawing.Size(37, 19)
        Me.But13.TabIndex = 360
        Me.But13.Text = "13"
        Me.But13.UseVisualStyleBackColor = False
        '
        'TextB13
        '
        Me.TextB13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB13.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB13.Location = New System.Drawing.Point(436, 12)
        Me.TextB13.Name = "TextB13"
        Me.TextB13.Size = New System.Drawing.Size(143, 19)
        Me.TextB13.TabIndex = 359
        Me.TextB13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But14
        '
        Me.But14.BackColor = System.Drawing.Color.DarkRed
        Me.But14.ForeColor = System.Drawing.Color.Transparent
        Me.But14.Location = New System.Drawing.Point(393, 38)
        Me.But14.Name = "But14"
        Me.But14.Size = New System.Drawing.Size(37, 19)
        Me.But14.TabIndex = 366
        Me.But14.Text = "14"
        Me.But14.UseVisualStyleBackColor = False
        '
        'TextB14
        '
        Me.TextB14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB14.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB14.Location = New System.Drawing.Point(436, 38)
        Me.TextB14.Name = "TextB14"
        Me.TextB14.Size = New System.Drawing.Size(143, 19)
        Me.TextB14.TabIndex = 365
        Me.TextB14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But8
        '
        Me.But8.BackColor = System.Drawing.Color.DarkRed
        Me.But8.ForeColor = System.Drawing.Color.Transparent
        Me.But8.Location = New System.Drawing.Point(201, 38)
        Me.But8.Name = "But8"
        Me.But8.Size = New System.Drawing.Size(37, 19)
        Me.But8.TabIndex = 364
        Me.But8.Text = "08"
        Me.But8.UseVisualStyleBackColor = False
        '
        'TextB8
        '
        Me.TextB8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB8.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB8.Location = New System.Drawing.Point(244, 38)
        Me.TextB8.Name = "TextB8"
        Me.TextB8.Size = New System.Drawing.Size(143, 19)
        Me.TextB8.TabIndex = 363
        Me.TextB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But2
        '
        Me.But2.BackColor = System.Drawing.Color.DarkRed
        Me.But2.ForeColor = System.Drawing.Color.Transparent
        Me.But2.Location = New System.Drawing.Point(9, 38)
        Me.But2.Name = "But2"
        Me.But2.Size = New System.Drawing.Size(37, 19)
        Me.But2.TabIndex = 362
        Me.But2.Text = "02"
        Me.But2.UseVisualStyleBackColor = False
        '
        'TextB2
        '
        Me.TextB2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB2.Location = New System.Drawing.Point(52, 38)
        Me.TextB2.Name = "TextB2"
        Me.TextB2.Size = New System.Drawing.Size(143, 19)
        Me.TextB2.TabIndex = 361
        Me.TextB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But15
        '
        Me.But15.BackColor = System.Drawing.Color.DarkRed
        Me.But15.ForeColor = System.Drawing.Color.Transparent
        Me.But15.Location = New System.Drawing.Point(393, 63)
        Me.But15.Name = "But15"
        Me.But15.Size = New System.Drawing.Size(37, 19)
        Me.But15.TabIndex = 372
        Me.But15.Text = "15"
        Me.But15.UseVisualStyleBackColor = False
        '
        'TextB15
        '
        Me.TextB15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB15.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB15.Location = New System.Drawing.Point(436, 63)
        Me.TextB15.Name = "TextB15"
        Me.TextB15.Size = New System.Drawing.Size(143, 19)
        Me.TextB15.TabIndex = 371
        Me.TextB15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But9
        '
        Me.But9.BackColor = System.Drawing.Color.DarkRed
        Me.But9.ForeColor = System.Drawing.Color.Transparent
        Me.But9.Location = New System.Drawing.Point(201, 63)
        Me.But9.Name = "But9"
        Me.But9.Size = New System.Drawing.Size(37, 19)
        Me.But9.TabIndex = 370
        Me.But9.Text = "09"
        Me.But9.UseVisualStyleBackColor = False
        '
        'TextB9
        '
        Me.TextB9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB9.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB9.Location = New System.Drawing.Point(244, 63)
        Me.TextB9.Name = "TextB9"
        Me.TextB9.Size = New System.Drawing.Size(143, 19)
        Me.TextB9.TabIndex = 369
        Me.TextB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But3
        '
        Me.But3.BackColor = System.Drawing.Color.DarkRed
        Me.But3.ForeColor = System.Drawing.Color.Transparent
        Me.But3.Location = New System.Drawing.Point(9, 63)
        Me.But3.Name = "But3"
        Me.But3.Size = New System.Drawing.Size(37, 19)
        Me.But3.TabIndex = 368
        Me.But3.Text = "03"
        Me.But3.UseVisualStyleBackColor = False
        '
        'TextB3
        '
        Me.TextB3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB3.Location = New System.Drawing.Point(52, 63)
        Me.TextB3.Name = "TextB3"
        Me.TextB3.Size = New System.Drawing.Size(143, 19)
        Me.TextB3.TabIndex = 367
        Me.TextB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But16
        '
        Me.But16.BackColor = System.Drawing.Color.DarkRed
        Me.But16.ForeColor = System.Drawing.Color.Transparent
        Me.But16.Location = New System.Drawing.Point(393, 88)
        Me.But16.Name = "But16"
        Me.But16.Size = New System.Drawing.Size(37, 19)
        Me.But16.TabIndex = 378
        Me.But16.Text = "16"
        Me.But16.UseVisualStyleBackColor = False
        '
        'TextB16
        '
        Me.TextB16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB16.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB16.Location = New System.Drawing.Point(436, 88)
        Me.TextB16.Name = "TextB16"
        Me.TextB16.Size = New System.Drawing.Size(143, 19)
        Me.TextB16.TabIndex = 377
        Me.TextB16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But10
        '
        Me.But10.BackColor = System.Drawing.Color.DarkRed
        Me.But10.ForeColor = System.Drawing.Color.Transparent
        Me.But10.Location = New System.Drawing.Point(201, 88)
        Me.But10.Name = "But10"
        Me.But10.Size = New System.Drawing.Size(37, 19)
        Me.But10.TabIndex = 376
        Me.But10.Text = "10"
        Me.But10.UseVisualStyleBackColor = False
        '
        'TextB10
        '
        Me.TextB10.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB10.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB10.Location = New System.Drawing.Point(244, 88)
        Me.TextB10.Name = "TextB10"
        Me.TextB10.Size = New System.Drawing.Size(143, 19)
        Me.TextB10.TabIndex = 375
        Me.TextB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But4
        '
        Me.But4.BackColor = System.Drawing.Color.DarkRed
        Me.But4.ForeColor = System.Drawing.Color.Transparent
        Me.But4.Location = New System.Drawing.Point(9, 88)
        Me.But4.Name = "But4"
        Me.But4.Size = New System.Drawing.Size(37, 19)
        Me.But4.TabIndex = 374
        Me.But4.Text = "04"
        Me.But4.UseVisualStyleBackColor = False
        '
        'TextB4
        '
        Me.TextB4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB4.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB4.Location = New System.Drawing.Point(52, 88)
        Me.TextB4.Name = "TextB4"
        Me.TextB4.Size = New System.Drawing.Size(143, 19)
        Me.TextB4.TabIndex = 373
        Me.TextB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But17
        '
        Me.But17.BackColor = System.Drawing.Color.DarkRed
        Me.But17.ForeColor = System.Drawing.Color.Transparent
        Me.But17.Location = New System.Drawing.Point(393, 113)
        Me.But17.Name = "But17"
        Me.But17.Size = New System.Drawing.Size(37, 19)
        Me.But17.TabIndex = 384
        Me.But17.Text = "17"
        Me.But17.UseVisualStyleBackColor = False
        '
        'TextB17
        '
        Me.TextB17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB17.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB17.Location = New System.Drawing.Point(436, 113)
        Me.TextB17.Name = "TextB17"
        Me.TextB17.Size = New System.Drawing.Size(143, 19)
        Me.TextB17.TabIndex = 383
        Me.TextB17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But11
        '
        Me.But11.BackColor = System.Drawing.Color.DarkRed
        Me.But11.ForeColor = System.Drawing.Color.Transparent
        Me.But11.Location = New System.Drawing.Point(201, 113)
        Me.But11.Name = "But11"
        Me.But11.Size = New System.Drawing.Size(37, 19)
        Me.But11.TabIndex = 382
        Me.But11.Text = "11"
        Me.But11.UseVisualStyleBackColor = False
        '
        'TextB11
        '
        Me.TextB11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB11.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB11.Location = New System.Drawing.Point(244, 113)
        Me.TextB11.Name = "TextB11"
        Me.TextB11.Size = New System.Drawing.Size(143, 19)
        Me.TextB11.TabIndex = 381
        Me.TextB11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But5
        '
        Me.But5.BackColor = System.Drawing.Color.DarkRed
        Me.But5.ForeColor = System.Drawing.Color.Transparent
        Me.But5.Location = New System.Drawing.Point(9, 113)
        Me.But5.Name = "But5"
        Me.But5.Size = New System.Drawing.Size(37, 19)
        Me.But5.TabIndex = 380
        Me.But5.Text = "05"
        Me.But5.UseVisualStyleBackColor = False
        '
        'TextB5
        '
        Me.TextB5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB5.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB5.Location = New System.Drawing.Point(52, 113)
        Me.TextB5.Name = "TextB5"
        Me.TextB5.Size = New System.Drawing.Size(143, 19)
        Me.TextB5.TabIndex = 379
        Me.TextB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But18
        '
        Me.But18.BackColor = System.Drawing.Color.DarkRed
        Me.But18.ForeColor = System.Drawing.Color.Transparent
        Me.But18.Location = New System.Drawing.Point(393, 138)
        Me.But18.Name = "But18"
        Me.But18.Size = New System.Drawing.Size(37, 19)
        Me.But18.TabIndex = 390
        Me.But18.Text = "18"
        Me.But18.UseVisualStyleBackColor = False
        '
        'TextB18
        '
        Me.TextB18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB18.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB18.Location = New System.Drawing.Point(436, 138)
        Me.TextB18.Name = "TextB18"
        Me.TextB18.Size = New System.Drawing.Size(143, 19)
        Me.TextB18.TabIndex = 389
        Me.TextB18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But12
        '
        Me.But12.BackColor = System.Drawing.Color.DarkRed
        Me.But12.ForeColor = System.Drawing.Color.Transparent
        Me.But12.Location = New System.Drawing.Point(201, 138)
        Me.But12.Name = "But12"
        Me.But12.Size = New System.Drawing.Size(37, 19)
        Me.But12.TabIndex = 388
        Me.But12.Text = "12"
        Me.But12.UseVisualStyleBackColor = False
        '
        'TextB12
        '
        Me.TextB12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB12.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB12.Location = New System.Drawing.Point(244, 138)
        Me.TextB12.Name = "TextB12"
        Me.TextB12.Size = New System.Drawing.Size(143, 19)
        Me.TextB12.TabIndex = 387
        Me.TextB12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But6
        '
        Me.But6.BackColor = System.Drawing.Color.DarkRed
        Me.But6.ForeColor = System.Drawing.Color.Transparent
        Me.But6.Location = New System.Drawing.Point(9, 138)
        Me.But6.Name = "But6"
        Me.But6.Size = New System.Drawing.Size(37, 19)
        Me.But6.TabIndex = 386
        Me.But6.Text = "06"
        Me.But6.UseVisualStyleBackColor = False
        '
        'TextB6
        '
        Me.TextB6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB6.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextB6.Location = New System.Drawing.Point(52, 138)
        Me.TextB6.Name = "TextB6"
        Me.TextB6.Size = New System.Drawing.Size(143, 19)
        Me.TextB6.TabIndex = 385
        Me.TextB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(577, 13)
        Me.Label1.TabIndex = 391
        Me.Label1.Text = "******************************************************************************************************************"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'But19
        '
        Me.But19.BackColor = System.Drawing.Color.DarkRed
        Me.But19.ForeColor = System.Drawing.Color.Transparent
        Me.But19.Location = New System.Drawing.Point(9, 21)
        Me.But19.Name = "But19"
        Me.But19.Size = New System.Drawing.Size(37, 19)
        Me.But19.TabIndex = 394
        Me.But19.Text = "19"
        Me.But19.UseVisualStyleBackColor = False
        '
        'TextB19
        '
        Me.TextB19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB19.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB19.Location = New System.Drawing.Point(52, 21)
        Me.TextB19.Name = "TextB19"
        Me.TextB19.Size = New System.Drawing.Size(143, 19)
        Me.TextB19.TabIndex = 393
        Me.TextB19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But20
        '
        Me.But20.BackColor = System.Drawing.Color.DarkRed
        Me.But20.ForeColor = System.Drawing.Color.Transparent
        Me.But20.Location = New System.Drawing.Point(9, 46)
        Me.But20.Name = "But20"
        Me.But20.Size = New System.Drawing.Size(37, 19)
        Me.But20.TabIndex = 398
        Me.But20.Text = "20"
        Me.But20.UseVisualStyleBackColor = False
        '
        'TextB20
        '
        Me.TextB20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB20.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB20.Location = New System.Drawing.Point(52, 46)
        Me.TextB20.Name = "TextB20"
        Me.TextB20.Size = New System.Drawing.Size(143, 19)
        Me.TextB20.TabIndex = 397
        Me.TextB20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But21
        '
        Me.But21.BackColor = System.Drawing.Color.DarkRed
        Me.But21.ForeColor = System.Drawing.Color.Transparent
        Me.But21.Location = New System.Drawing.Point(9, 71)
        Me.But21.Name = "But21"
        Me.But21.Size = New System.Drawing.Size(37, 19)
        Me.But21.TabIndex = 400
        Me.But21.Text = "21"
        Me.But21.UseVisualStyleBackColor = False
        '
        'TextB21
        '
        Me.TextB21.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB21.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB21.Location = New System.Drawing.Point(52, 71)
        Me.TextB21.Name = "TextB21"
        Me.TextB21.Size = New System.Drawing.Size(143, 19)
        Me.TextB21.TabIndex = 399
        Me.TextB21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But22
        '
        Me.But22.BackColor = System.Drawing.Color.DarkRed
        Me.But22.ForeColor = System.Drawing.Color.Transparent
        Me.But22.Location = New System.Drawing.Point(9, 96)
        Me.But22.Name = "But22"
        Me.But22.Size = New System.Drawing.Size(37, 19)
        Me.But22.TabIndex = 402
        Me.But22.Text = "22"
        Me.But22.UseVisualStyleBackColor = False
        '
        'TextB22
        '
        Me.TextB22.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB22.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB22.Location = New System.Drawing.Point(52, 96)
        Me.TextB22.Name = "TextB22"
        Me.TextB22.Size = New System.Drawing.Size(143, 19)
        Me.TextB22.TabIndex = 401
        Me.TextB22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But23
        '
        Me.But23.BackColor = System.Drawing.Color.DarkRed
        Me.But23.ForeColor = System.Drawing.Color.Transparent
        Me.But23.Location = New System.Drawing.Point(9, 121)
        Me.But23.Name = "But23"
        Me.But23.Size = New System.Drawing.Size(37, 19)
        Me.But23.TabIndex = 404
        Me.But23.Text = "23"
        Me.But23.UseVisualStyleBackColor = False
        '
        'TextB23
        '
        Me.TextB23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB23.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB23.Location = New System.Drawing.Point(52, 121)
        Me.TextB23.Name = "TextB23"
        Me.TextB23.Size = New System.Drawing.Size(143, 19)
        Me.TextB23.TabIndex = 403
        Me.TextB23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But24
        '
        Me.But24.BackColor = System.Drawing.Color.DarkRed
        Me.But24.ForeColor = System.Drawing.Color.Transparent
        Me.But24.Location = New System.Drawing.Point(9, 147)
        Me.But24.Name = "But24"
        Me.But24.Size = New System.Drawing.Size(37, 19)
        Me.But24.TabIndex = 406
        Me.But24.Text = "24"
        Me.But24.UseVisualStyleBackColor = False
        '
        'TextB24
        '
        Me.TextB24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB24.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB24.Location = New System.Drawing.Point(52, 147)
        Me.TextB24.Name = "TextB24"
        Me.TextB24.Size = New System.Drawing.Size(143, 19)
        Me.TextB24.TabIndex = 405
        Me.TextB24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But30
        '
        Me.But30.BackColor = System.Drawing.Color.DarkRed
        Me.But30.ForeColor = System.Drawing.Color.Transparent
        Me.But30.Location = New System.Drawing.Point(9, 297)
        Me.But30.Name = "But30"
        Me.But30.Size = New System.Drawing.Size(37, 19)
        Me.But30.TabIndex = 418
        Me.But30.Text = "30"
        Me.But30.UseVisualStyleBackColor = False
        '
        'TextB30
        '
        Me.TextB30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB30.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB30.Location = New System.Drawing.Point(52, 297)
        Me.TextB30.Name = "TextB30"
        Me.TextB30.Size = New System.Drawing.Size(143, 19)
        Me.TextB30.TabIndex = 417
        Me.TextB30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But29
        '
        Me.But29.BackColor = System.Drawing.Color.DarkRed
        Me.But29.ForeColor = System.Drawing.Color.Transparent
        Me.But29.Location = New System.Drawing.Point(9, 271)
        Me.But29.Name = "But29"
        Me.But29.Size = New System.Drawing.Size(37, 19)
        Me.But29.TabIndex = 416
        Me.But29.Text = "29"
        Me.But29.UseVisualStyleBackColor = False
        '
        'TextB29
        '
        Me.TextB29.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB29.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB29.Location = New System.Drawing.Point(52, 271)
        Me.TextB29.Name = "TextB29"
        Me.TextB29.Size = New System.Drawing.Size(143, 19)
        Me.TextB29.TabIndex = 415
        Me.TextB29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But28
        '
        Me.But28.BackColor = System.Drawing.Color.DarkRed
        Me.But28.ForeColor = System.Drawing.Color.Transparent
        Me.But28.Location = New System.Drawing.Point(9, 246)
        Me.But28.Name = "But28"
        Me.But28.Size = New System.Drawing.Size(37, 19)
        Me.But28.TabIndex = 414
        Me.But28.Text = "28"
        Me.But28.UseVisualStyleBackColor = False
        '
        'TextB28
        '
        Me.TextB28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB28.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB28.Location = New System.Drawing.Point(52, 246)
        Me.TextB28.Name = "TextB28"
        Me.TextB28.Size = New System.Drawing.Size(143, 19)
        Me.TextB28.TabIndex = 413
        Me.TextB28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But27
        '
        Me.But27.BackColor = System.Drawing.Color.DarkRed
        Me.But27.ForeColor = System.Drawing.Color.Transparent
        Me.But27.Location = New System.Drawing.Point(9, 221)
        Me.But27.Name = "But27"
        Me.But27.Size = New System.Drawing.Size(37, 19)
        Me.But27.TabIndex = 412
        Me.But27.Text = "27"
        Me.But27.UseVisualStyleBackColor = False
        '
        'TextB27
        '
        Me.TextB27.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB27.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB27.Location = New System.Drawing.Point(52, 221)
        Me.TextB27.Name = "TextB27"
        Me.TextB27.Size = New System.Drawing.Size(143, 19)
        Me.TextB27.TabIndex = 411
        Me.TextB27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But26
        '
        Me.But26.BackColor = System.Drawing.Color.DarkRed
        Me.But26.ForeColor = System.Drawing.Color.Transparent
        Me.But26.Location = New System.Drawing.Point(9, 196)
        Me.But26.Name = "But26"
        Me.But26.Size = New System.Drawing.Size(37, 19)
        Me.But26.TabIndex = 410
        Me.But26.Text = "26"
        Me.But26.UseVisualStyleBackColor = False
        '
        'TextB26
        '
        Me.TextB26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB26.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB26.Location = New System.Drawing.Point(52, 196)
        Me.TextB26.Name = "TextB26"
        Me.TextB26.Size = New System.Drawing.Size(143, 19)
        Me.TextB26.TabIndex = 409
        Me.TextB26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But25
        '
        Me.But25.BackColor = System.Drawing.Color.DarkRed
        Me.But25.ForeColor = System.Drawing.Color.Transparent
        Me.But25.Location = New System.Drawing.Point(9, 171)
        Me.But25.Name = "But25"
        Me.But25.Size = New System.Drawing.Size(37, 19)
        Me.But25.TabIndex = 408
        Me.But25.Text = "25"
        Me.But25.UseVisualStyleBackColor = False
        '
        'TextB25
        '
        Me.TextB25.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB25.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB25.Location = New System.Drawing.Point(52, 171)
        Me.TextB25.Name = "TextB25"
        Me.TextB25.Size = New System.Drawing.Size(143, 19)
        Me.TextB25.TabIndex = 407
        Me.TextB25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But33
        '
        Me.But33.BackColor = System.Drawing.Color.DarkRed
        Me.But33.ForeColor = System.Drawing.Color.Transparent
        Me.But33.Location = New System.Drawing.Point(9, 374)
        Me.But33.Name = "But33"
        Me.But33.Size = New System.Drawing.Size(37, 19)
        Me.But33.TabIndex = 424
        Me.But33.Text = "33"
        Me.But33.UseVisualStyleBackColor = False
        '
        'TextB33
        '
        Me.TextB33.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB33.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB33.Location = New System.Drawing.Point(52, 374)
        Me.TextB33.Name = "TextB33"
        Me.TextB33.Size = New System.Drawing.Size(143, 19)
        Me.TextB33.TabIndex = 423
        Me.TextB33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But32
        '
        Me.But32.BackColor = System.Drawing.Color.DarkRed
        Me.But32.ForeColor = System.Drawing.Color.Transparent
        Me.But32.Location = New System.Drawing.Point(9, 349)
        Me.But32.Name = "But32"
        Me.But32.Size = New System.Drawing.Size(37, 19)
        Me.But32.TabIndex = 422
        Me.But32.Text = "32"
        Me.But32.UseVisualStyleBackColor = False
        '
        'TextB32
        '
        Me.TextB32.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB32.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB32.Location = New System.Drawing.Point(52, 349)
        Me.TextB32.Name = "TextB32"
        Me.TextB32.Size = New System.Drawing.Size(143, 19)
        Me.TextB32.TabIndex = 421
        Me.TextB32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But31
        '
        Me.But31.BackColor = System.Drawing.Color.DarkRed
        Me.But31.ForeColor = System.Drawing.Color.Transparent
        Me.But31.Location = New System.Drawing.Point(9, 324)
        Me.But31.Name = "But31"
        Me.But31.Size = New System.Drawing.Size(37, 19)
        Me.But31.TabIndex = 420
        Me.But31.Text = "31"
        Me.But31.UseVisualStyleBackColor = False
        '
        'TextB31
        '
        Me.TextB31.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB31.ForeColor = System.Drawing.Color.DarkCyan
        Me.TextB31.Location = New System.Drawing.Point(52, 324)
        Me.TextB31.Name = "TextB31"
        Me.TextB31.Size = New System.Drawing.Size(143, 19)
        Me.TextB31.TabIndex = 419
        Me.TextB31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.But34)
        Me.GroupBox1.Controls.Add(Me.TextB25)
        Me.GroupBox1.Controls.Add(Me.TextB34)
        Me.GroupBox1.Controls.Add(Me.TextB19)
        Me.GroupBox1.Controls.Add(Me.But19)
        Me.GroupBox1.Controls.Add(Me.But33)
        Me.GroupBox1.Controls.Add(Me.TextB20)
        Me.GroupBox1.Controls.Add(Me.TextB33)
        Me.GroupBox1.Controls.Add(Me.But20)
        Me.GroupBox1.Controls.Add(Me.But32)
        Me.GroupBox1.Controls.Add(Me.TextB21)
        Me.GroupBox1.Controls.Add(Me.TextB32)
        Me.GroupBox1.Controls.Add(Me.But21)
        Me.GroupBox1.Controls.Add(Me.But31)
        Me.GroupBox1.Controls.Add(Me.TextB22)
        Me.GroupBox1.Controls.Add(Me.TextB31)
        Me.GroupBox1.Controls.Add(Me.But22)
        Me.GroupBox1.Controls.Add(Me.But30)
        Me.GroupBox1.Controls.Add(Me.TextB23)
        Me.GroupBox1.Controls.Add(Me.TextB30)
        Me.GroupBox1.Controls.Add(Me.But23)
        Me.GroupBox1.Controls.Add(Me.But29)
        Me.GroupBox1.Controls.Add(Me.TextB24)
        Me.GroupBox1.Controls.Add(Me.TextB29)
        Me.GroupBox1.Controls.Add(Me.But24)
        Me.GroupBox1.Controls.Add(Me.But28)
        Me.GroupBox1.Controls.Add(Me.But25)
        Me.GroupBox1.Controls.Add(Me.TextB28)
        Me.GroupBox1.Controls.Add(Me.TextB26)
        Me.GroupBox1.Controls.Add(Me.But27)
        Me.GroupBox1.Controls.Add(Me.But26)
        Me.GroupBox1.Controls.Add(Me.TextB27)
        Me.GroupBox1.Location = New System.Drawing.Point(589, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(211, 425)
        Me.GroupBox1.TabIndex = 427
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OZEL MELODILER"
        '
        'But34
        '
        Me.But34.BackColor = System.Drawing.Color.Black
        Me.But34.ForeColor = System.Drawing.Color.Transparent
        Me.But34.Location = New System.Drawing.Point(9, 399)
        Me.But34.Name = "But34"
        Me.But34.Size = New System.Drawing.Size(37, 19)
        Me.But34.TabIndex = 429
        Me.But34.Text = "34"
        Me.But34.UseVisualStyleBackColor = False
        '
        'TextB34
        '
        Me.TextB34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextB34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.TextB34.ForeColor = System.Drawing.Color.Black
        Me.TextB34.Location = New System.Drawing.Point(52, 399)
        Me.TextB34.Name = "TextB34"
        Me.TextB34.Size = New System.Drawing.Size(143, 19)
        Me.TextB34.TabIndex = 428
        Me.TextB34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel1.Location = New System.Drawing.Point(241, 447)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(113, 13)
        Me.LinkLabel1.TabIndex = 428
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.alvinix.com"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel2.Location = New System.Drawing.Point(401, 447)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(135, 13)
        Me.LinkLabel2.TabIndex = 429
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Teknik Destek Sayfası"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(808, 199)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 430
        Me.Label3.Text = "SAAT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(806, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 431
        Me.Label4.Text = "TARIH"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(813, 255)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 432
        Me.Label5.Text = "GUN"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Navy
        Me.LinkLabel3.Location = New System.Drawing.Point(586, 447)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(107, 13)
        Me.LinkLabel3.TabIndex = 433
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Kullanma Klavuzu"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(955, 469)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.But18)
        Me.Controls.Add(Me.TextB18)
        Me.Controls.Add(Me.But12)
        Me.Controls.Add(Me.TextB12)
        Me.Controls.Add(Me.But6)
        Me.Controls.Add(Me.TextB6)
        Me.Controls.Add(Me.But17)
        Me.Controls.Add(Me.TextB17)
        Me.Controls.Add(Me.But11)
        Me.Controls.Add(Me.TextB11)
        Me.Controls.Add(Me.But5)
        Me.Controls.Add(Me.TextB5)
        Me.Controls.Add(Me.But16)
        Me.Controls.Add(Me.TextB16)
        Me.Controls.Add(Me.But10)
        Me.Controls.Add(Me.TextB10)
        Me.Controls.Add(Me.But4)
        Me.Controls.Add(Me.TextB4)
        Me.Controls.Add(Me.But15)
        Me.Controls.Add(Me.TextB15)
        Me.Controls.Add(Me.But9)
        Me.Controls.Add(Me.TextB9)
        Me.Controls.Add(Me.But3)
        Me.Controls.Add(Me.TextB3)
        Me.Controls.Add(Me.But14)
        Me.Controls.Add(Me.TextB14)
        Me.Controls.Add(Me.But8)
        Me.Controls.Add(Me.TextB8)
        Me.Controls.Add(Me.But2)
        Me.Controls.Add(Me.TextB2)
        Me.Controls.Add(Me.But13)
        Me.Controls.Add(Me.TextB13)
        Me.Controls.Add(Me.But7)
        Me.Controls.Add(Me.TextB7)
        Me.Controls.Add(Me.But1)
        Me.Controls.Add(Me.TextB1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PAZAR_ZIL_ADET)
        Me.Controls.Add(Me.CMRTS_ZIL_ADET)
        Me.Controls.Add(Me.CUMA_ZIL_ADET)
        Me.Controls.Add(Me.HICI_ZIL_ADET)
        Me.Controls.Add(Me.YUKLENIYOR)
        Me.Controls.Add(Me.CUMA_BT)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.COM)
        Me.Controls.Add(Me.GONDER_BUTON)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PAZAR_BT)
        Me.Controls.Add(Me.CUMARTESI_BT)
        Me.Controls.Add(Me.GUN_TEXT)
        Me.Controls.Add(Me.TARIH_TEXT)
        Me.Controls.Add(Me.SAAT_TEXT)
        Me.Controls.Add(Me.COMPORT)
        Me.Controls.Add(Me.HAFTAICI_BT)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ANONS SISTEMI YUKLEME PROGRAMI  (V5.01)                       ---BriteTia Otomasyon---"
        Me.ToolTip1.SetToolTip(Me, "Bilgisayarın Saat Tarıh Ayarlarını Guncelleyınız")
        Me.TransparencyKey = System.Drawing.Color.Blue
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

' Builds three of the day schedule grids at run time, keeps a clock display current, and uploads
' every schedule to a device over a serial port. Each grid builder fills one group box with 32
' slots in four columns of eight. Each slot is a number label, a masked time box and an
' announcement combo, and each control is stored in form-level arrays indexed 1 to 32 so other
' code can read them. The send button runs the save and transfer routines, refreshes the port
' list, and probes the device with repeated ANS lines. Only when enough reply bytes arrive does it
' stream each day's records as DTA frames.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Resets the shared layout fields first because each grid builder leaves them at their final
    ''' values (labelX 570, textBoxX 590, k 33). Without the reset this grid would start outside the
    ''' box and index past slot 32.
    ''' </summary>
    Private Sub CUMA_DIZ()
        labelX = 10
        textBoxX = 30
        yPosition = 30
        spacing = 25
        k = 1
        Dim CUMA_GR As New GroupBox
        CUMA_GR.Text = "CUMA"
        ' All three grid boxes use location (8,185) and size 560x250, so they occupy the same area
        ' of the form.
        CUMA_GR.Location = New Point(8, 185)
        CUMA_GR.Size = New Size(560, 250)
        CUMA_GROUPBOX = CUMA_GR
        Controls.Add(CUMA_GR)

        ' Header row at y 17. The SAAT headers land at x 33, 173, 313, 453 over the time boxes,
        ' and the ANONS headers start at 78 over the combos, which start at 82.
        Dim comboLabelX = 33 : Dim comboLabelY = 17

        For l As Integer = 1 To 4
            Dim C_SAAT1 As New Label
            C_SAAT1.Text = ("SAAT")
            C_SAAT1.Name = ("C_SAAT" & l.ToString)
            C_SAAT1.Location = New Point(comboLabelX, comboLabelY)
            C_SAAT1.AutoSize = True
            C_SAAT1.ForeColor = Color.Black
            C_SAAT(l) = C_SAAT1
            CUMA_GROUPBOX.Controls.Add(C_SAAT1)
            comboLabelX = comboLabelX + 140
        Next
        comboLabelX = 78
        For c As Integer = 1 To 4
            Dim C_ANONS1 As New Label
            C_ANONS1.Text = ("ANONS")
            C_ANONS1.Name = ("C_ANONS" & c.ToString)
            C_ANONS1.Location = New Point(comboLabelX, comboLabelY)
            C_ANONS1.AutoSize = True
            C_ANONS1.ForeColor = Color.Black
            C_ANONS(c) = C_ANONS1

            CUMA_GROUPBOX.Controls.Add(C_ANONS1)
            comboLabelX = comboLabelX + 140
        Next

        ' Each pass is one column: k takes 1, 9, 17, 25, so the four columns cover slots 1 to 32.
        ' For example, slot 12 is the fourth row of column two: y 30+3*25 = 105, label x 148, time
        ' box x 170, combo x 222.
        For p As Integer = 1 To 4

            For i As Integer = k To k + 7


                Dim lblsaatler As New Label

                ' Zero-pads slots 1 to 9 so every label shows two digits, 01 to 32.
                If i < 10 Then
                    lblsaatler.Text = ("0" & i.ToString)
                Else
                    lblsaatler.Text = (i.ToString)
                End If

                lblsaatler.Name = ("CUMALABEL" & i.ToString)

                ' Both branches set the same point, 2 px left of the column start and 5 px below
                ' the row top, so the label lines up with the box text.
                If i < 10 Then
                    lblsaatler.Location = New Point(labelX - 2, yPosition + 5)
                End If
                If i >= 10 Then
                    lblsaatler.Location = New Point(labelX - 2, yPosition + 5)
                End If

                lblsaatler.AutoSize = True
                lblsaatler.ForeColor = Color.Maroon
                LBL_CUMA_NAME(i) = lblsaatler
                CUMA_GROUPBOX.Controls.Add(lblsaatler)

                'TextBoxları oluştur
                Dim maskedtb As New MaskedTextBox
                maskedtb.Name = ("HAFTAICISAAT" & i.ToString)
                ' The mask needs four digits; the colon is a literal, so Text reads like "08:30"
                ' and always contains the colon.
                maskedtb.Mask = "00:00"
                maskedtb.Location = New Point(textBoxX, yPosition)
                maskedtb.Font = (New System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold))
                maskedtb.BackColor = Color.Azure
                maskedtb.ForeColor = Color.Black
                maskedtb.TextAlign = HorizontalAlignment.Center
                maskedtb.Width = 45
                maskedtb.Height = 22
                ' The arrays are filled from index 1; index 0 is not set by this builder.
                CUMA_SAAT_MTB(i) = maskedtb
                CUMA_GROUPBOX.Controls.Add(maskedtb)

                'ComboBoxlar oluştur
                Dim combo As New ComboBox
                combo.Name = (" CUMA_ANONS" & i.ToString)
                combo.Location = New Point(textBoxX + 52, yPosition)
                combo.Font = (New System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold))
                combo.BackColor = Color.Azure
                combo.ForeColor = Color.Navy
                combo.Width = 45
                combo.Height = 22
                CUMA_ANONS(i) = combo
                CUMA_GROUPBOX.Controls.Add(combo)

                'Y pozisyonunu arttır
                yPosition = yPosition + spacing
            Next

            'X pozisyonunu arttır
            labelX = labelX + 140
            textBoxX = textBoxX + 140

            'Y pozisyonunu sıfırla
            yPosition = 30

            k = k + 8

        Next

        'ComboBoxların default seçili değerlerini ayarla
        For i As Integer = 1 To 32
            ' Each combo gets 34 entries: 1 to 9 as zero-padded strings, 10 to 34 as numbers.
            ' Index n therefore shows announcement n+1, and SelectedIndex 0 starts every slot at
            ' "01".
            For b As Integer = 1 To 34
                If b < 10 Then
                    CUMA_ANONS(i).Items.Add("0" & b)
                Else
                    CUMA_ANONS(i).Items.Add(b)
                End If

            Next
            CUMA_ANONS(i).SelectedIndex = 0

        Next


    End Sub

    ''' <summary>
    ''' Same layout and reset rules as the CUMA builder, writing to the CMRTS arrays. At the end it
    ''' adds a large CT_TATIL label.
    ''' </summary>
    Private Sub CUMARTESI_DIZ()
        labelX = 10
        textBoxX = 30
        yPosition = 30
        spacing = 25
        k = 1
        Dim CMRTS_GR As New GroupBox
        CMRTS_GR.Text = "CUMARTESI"
        CMRTS_GR.Location = New Point(8, 185)
        CMRTS_GR.Size = New Size(560, 250)
        CMRTS_GROUPBOX = CMRTS_GR
        Controls.Add(CMRTS_GR)

        ' Header positions match the CUMA grid, so the columns line up when the boxes are swapped.
        Dim comboLabelX = 33 : Dim comboLabelY = 17

        For l As Integer = 1 To 4
            Dim CT_SAAT1 As New Label
            CT_SAAT1.Text = ("SAAT")
            CT_SAAT1.Name = ("CT_SAAT" & l.ToString)
            CT_SAAT1.Location = New Point(comboLabelX, comboLabelY)
            CT_SAAT1.AutoSize = True
            CT_SAAT1.ForeColor = Color.Black
            CT_SAAT(l) = CT_SAAT1
            CMRTS_GROUPBOX.Controls.Add(CT_SAAT1)
            comboLabelX = comboLabelX + 140
        Next
        comboLabelX = 78
        For c As Integer = 1 To 4
            Dim CT_ANONS1 As New Label
            CT_ANONS1.Text = ("ANONS")
            CT_ANONS1.Name = ("CT_ANONS" & c.ToString)
            CT_ANONS1.Location = New Point(comboLabelX, comboLabelY)
            CT_ANONS1.AutoSize = True
            CT_ANONS1.ForeColor = Color.Black
            CT_ANONS(c) = CT_ANONS1
            CMRTS_GROUPBOX.Controls.Add(CT_ANONS1)
            comboLabelX = comboLabelX + 140
        Next

        ' Same column walk as CUMA: k steps by 8 and yPosition returns to 30 for each column.
        For p As Integer = 1 To 4

            For i As Integer = k To k + 7


                Dim lblsaatler As New Label

                If i < 10 Then
                    lblsaatler.Text = ("0" & i.ToString)
                Else
                    lblsaatler.Text = (i.ToString)
                End If

                lblsaatler.Name = ("CUMARTESILABEL" & i.ToString)

                If i < 10 Then
                    lblsaatler.Location = New Point(labelX - 2, yPosition + 5)
                End If
                If i >= 10 Then
                    lblsaatler.Location = New Point(labelX - 2, yPosition + 5)
                End If

                lblsaatler.AutoSize = True
                lblsaatler.ForeColor = Color.Maroon
                LBL_CMRTS_NAME(i) = lblsaatler
                CMRTS_GROUPBOX.Controls.Add(lblsaatler)

                'TextBoxları oluştur
                Dim maskedtb As New MaskedTextBox
                maskedtb.Name = ("CUMARTESISAAT" & i.ToString)
                maskedtb.Mask = "00:00"
                maskedtb.Location = New Point(textBoxX, yPosition)
                maskedtb.Font = (New System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold))
                maskedtb.BackColor = Color.Azure
                maskedtb.ForeColor = Color.Black
                maskedtb.TextAlign = HorizontalAlignment.Center
                maskedtb.Width = 45
                maskedtb.Height = 22
                CMRTS_SAAT_MTB(i) = maskedtb
                CMRTS_GROUPBOX.Controls.Add(maskedtb)

                'ComboBoxlar oluştur
                Dim combo As New ComboBox
                combo.Name = (" CMRTS_ANONS" & i.ToString)
                combo.Location = New Point(textBoxX + 52, yPosition)
                combo.Font = (New System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold))
                combo.BackColor = Color.Azure
                combo.ForeColor = Color.Navy
                combo.Width = 45
                combo.Height = 22
                CMRTS_ANONS(i) = combo
                CMRTS_GROUPBOX.Controls.Add(combo)

                'Y pozisyonunu arttır
                yPosition = yPosition + spacing
            Next

            'X pozisyonunu arttır
            labelX = labelX + 140
            textBoxX = textBoxX + 140

            'Y pozisyonunu sıfırla
            yPosition = 30

            k = k + 8

        Next

        'ComboBoxların default seçili değerlerini ayarla
        For i As Integer = 1 To 32
            ' Same 34-entry list and "01" default as the CUMA combos.
            For b As Integer = 1 To 34
                If b < 10 Then
                    CMRTS_ANONS(i).Items.Add("0" & b)
                Else
                    CMRTS_ANONS(i).Items.Add(b)
                End If
            Next
            CMRTS_ANONS(i).SelectedIndex = 0
        Next

        ' The label's bounds, x 70 to 520 and y 75 to 125, overlap grid rows in the first three
        ' columns. It is kept in CT_TATIL so other code can reach it.
        Dim tatil As New Label
        tatil.Name = ("CT_TATIL")
        tatil.Text = ("CUMARTESI TATİL")
        tatil.Location = New Point(70, 75)
        tatil.Font = (New System.Drawing.Font("Microsoft Sans Serif", 30.3F, System.Drawing.FontStyle.Bold))
        tatil.BackColor = Color.Azure
        tatil.ForeColor = Color.Red
        tatil.TextAlign = ContentAlignment.TopCenter
        tatil.Width = 450
        tatil.Height = 50
        CT_TATIL = tatil
        CMRTS_GROUPBOX.Controls.Add(tatil)

    End Sub
    ''' <summary>
    ''' Same layout and reset rules as the CUMA builder, writing to the PAZAR arrays. At the end it
    ''' adds the P_TATIL label.
    ''' </summary>
    Private Sub PAZAR_DIZ()

        labelX = 10
        textBoxX = 30
        yPosition = 30
        spacing = 25
        k = 1
        Dim PAZAR_GR As New GroupBox
        PAZAR_GR.Text = "PAZAR"
        PAZAR_GR.Location = New Point(8, 185)
        PAZAR_GR.Size = New Size(560, 250)
        PAZAR_GROUPBOX = PAZAR_GR
        Controls.Add(PAZAR_GR)

        Dim comboLabelX = 33 : Dim comboLabelY = 17

        For l As Integer = 1 To 4
            Dim P_SAAT1 As New Label
            P_SAAT1.Text = ("SAAT")
            P_SAAT1.Name = ("P_SAAT" & l.ToString)
            P_SAAT1.Location = New Point(comboLabelX, comboLabelY)
            P_SAAT1.AutoSize = True
            P_SAAT1.ForeColor = Color.Black
            P_SAAT(l) = P_SAAT1
            PAZAR_GROUPBOX.Controls.Add(P_SAAT1)
            comboLabelX = comboLabelX + 140
        Next
        comboLabelX = 78
        For c As Integer = 1 To 4
            Dim P_ANONS1 As New Label
            P_ANONS1.Text = ("ANONS")
            P_ANONS1.Name = ("P_ANONS" & c.ToString)
            P_ANONS1.Location = New Point(comboLabelX, comboLabelY)
            P_ANONS1.AutoSize = True
            P_ANONS1.ForeColor = Color.Black
            P_ANONS(c) = P_ANONS1
            PAZAR_GROUPBOX.Controls.Add(P_ANONS1)
            comboLabelX = comboLabelX + 140
        Next

        ' Same column walk: slots k to k+7 per column, with x moving 140 px between columns.
        For p As Integer = 1 To 4

            For i As Integer = k To k + 7


                Dim lblsaatler As New Label

                If i < 10 Then
                    lblsaatler.Text = ("0" & i.ToString)
                Else
                    lblsaatler.Text = (i.ToString)
                End If

                lblsaatler.Name = ("PAZARLABEL" & i.ToString)

                If i < 10 Then
                    lblsaatler.Location = New Point(labelX - 2, yPosition + 5)
                End If
                If i >= 10 Then
                    lblsaatler.Location = New Point(labelX - 2, yPosition + 5)
                End If

                lblsaatler.AutoSize = True
                lblsaatler.ForeColor = Color.Maroon
                LBL_PAZAR_NAME(i) = lblsaatler
                PAZAR_GROUPBOX.Controls.Add(lblsaatler)

                'TextBoxları oluştur
                Dim maskedtb As New MaskedTextBox
                maskedtb.Name = ("PAZARSAAT" & i.ToString)
                maskedtb.Mask = "00:00"
                maskedtb.Location = New Point(textBoxX, yPosition)
                maskedtb.Font = (New System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold))
                maskedtb.BackColor = Color.Azure
                maskedtb.ForeColor = Color.Black
                maskedtb.TextAlign = HorizontalAlignment.Center
                maskedtb.Width = 45
                maskedtb.Height = 22
                PAZAR_SAAT_MTB(i) = maskedtb
                PAZAR_GROUPBOX.Controls.Add(maskedtb)

                'ComboBoxlar oluştur
                Dim combo As New ComboBox
                combo.Name = (" PAZAR_ANONS" & i.ToString)
                combo.Location = New Point(textBoxX + 52, yPosition)
                combo.Font = (New System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Bold))
                combo.BackColor = Color.Azure
                combo.ForeColor = Color.Navy
                combo.Width = 45
                combo.Height = 22
                PAZAR_ANONS(i) = combo
                PAZAR_GROUPBOX.Controls.Add(combo)

                'Y pozisyonunu arttır
                yPosition = yPosition + spacing

            Next

            'X pozisyonunu arttır
            labelX = labelX + 140
            textBoxX = textBoxX + 140

            'Y pozisyonunu sıfırla
            yPosition = 30

            k = k + 8

        Next

        'ComboBoxların default seçili değerlerini ayarla
        For i As Integer = 1 To 32
            ' Same 34-entry list and "01" default as the other grids.
            For b As Integer = 1 To 34
                If b < 10 Then
                    PAZAR_ANONS(i).Items.Add("0" & b)
                Else
                    PAZAR_ANONS(i).Items.Add(b)
                End If
            Next
            PAZAR_ANONS(i).SelectedIndex = 0
        Next

        ' Narrower than the CUMARTESI label (350 px at x 110, so x 110 to 460). TopCenter keeps
        ' the shorter text centred in it.
        Dim tatil As New Label
        tatil.Name = ("H_TATIL")
        tatil.Text = ("PAZAR TATİL")
        tatil.Location = New Point(110, 75)
        tatil.Font = (New System.Drawing.Font("Microsoft Sans Serif", 30.3F, System.Drawing.FontStyle.Bold))
        tatil.BackColor = Color.Azure
        tatil.ForeColor = Color.Red
        tatil.TextAlign = ContentAlignment.TopCenter
        tatil.Width = 350
        tatil.Height = 50
        P_TATIL = tatil
        PAZAR_GROUPBOX.Controls.Add(tatil)

    End Sub

    ''' <summary>
    ''' Refills the port list on each call and keeps a chosen port that is still listed. An exception
    ''' from GetPortNames is swallowed and leaves the count at 0, giving the same message as having no
    ''' ports.
    ''' </summary>
    Private Sub COMPORT_AYARLA()

        ' Saves the current choice before Clear and the blank Text wipe it, so it can be restored
        ' once the list is rebuilt.
        Dim SECILI As String = COMPORT.Text
        COMPORT.Items.Clear()

        Dim PORT_ADI As String
        Dim SAYI As Integer = 0
        COMPORT.Text = ("")

        Try

            ' SAYI counts the ports added, so after the loop it equals the item count. If
            ' GetPortNames throws part way, it counts only those added before the throw.
            For Each PORT_ADI In SerialPort.GetPortNames()
                SAYI = SAYI + 1
                COMPORT.Items.Add(PORT_ADI)
            Next
        Catch ex As Exception
        End Try

        If SAYI = 0 Then
            MsgBox("   COMPORT BULUNAMADI  " & vbNewLine & vbNewLine & "      TEKNIK DESTEK ICIN:" & vbNewLine & vbNewLine & "           0000 555 00 00", , "Comport Hata")
        End If

        ' Picks the last port in the list, index SAYI - 1, unless a listed port was chosen. With more
        ' than five ports and none chosen nothing is selected, the text stays empty and the send
        ' handler returns at the empty check without a message.
        If SAYI = 1 Then
            COMPORT.SelectedIndex = 0
        ElseIf SAYI = 2 Then
            COMPORT.SelectedIndex = 1
        ElseIf SAYI = 3 Then
            COMPORT.SelectedIndex = 2
        ElseIf SAYI = 4 Then
            COMPORT.SelectedIndex = 3
        ElseIf SAYI = 5 Then
            COMPORT.SelectedIndex = 4
        End If
        If COMPORT.Items.Contains(SECILI) Then COMPORT.SelectedItem = SECILI

    End Sub

    ''' <summary>
    ''' Refreshes the time, date and day-name fields on each tick; the shown code does not set the
    ''' interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        SAAT_TEXT.Text = TimeOfDay
        ' Day, month and four-digit year joined by colons instead of the usual separators.
        TARIH_TEXT.Text = DateTime.Now.ToString("dd:MM:yyyy")
        ' Maps DayOfWeek to fixed Turkish names, so the day text does not depend on the machine's
        ' culture settings.
        Select Case Now.DayOfWeek
            Case DayOfWeek.Sunday
                GUN_TEXT.Text = ("Pazar")
            Case DayOfWeek.Monday
                GUN_TEXT.Text = ("Pazartesi")
            Case DayOfWeek.Tuesday
                GUN_TEXT.Text = ("Salı")
            Case DayOfWeek.Wednesday
                GUN_TEXT.Text = ("Çarşamba")
            Case DayOfWeek.Thursday
                GUN_TEXT.Text = ("Perşembe")
            Case DayOfWeek.Friday
                GUN_TEXT.Text = ("Cuma")
            Case DayOfWeek.Saturday
                GUN_TEXT.Text = ("Cumartesi")
        End Select


    End Sub


    Private Sub GONDER_BUTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GONDER_BUTON.Click

        ' The save and transfer calls run before the port check, so they happen even when no port
        ' is found and the upload is skipped.
        HAFTA_ICI_KAYDET()
        CUMA_KAYDET()
        CUMARTESI_KAYDET()
        PAZAR_KAYDET()

        HAFTAICI_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
        CUMA_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
        CUMARTESI_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
        PAZAR_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()

        ' Runs on every click, so the port list is rebuilt before each upload; a chosen port that is
        ' still listed stays chosen.
        COMPORT_AYARLA()


        ' STATE ends up holding the reply size check below; SER only counts probe passes.
        Dim STATE As Integer
        Dim SER As Integer

        ' Empty when no port was found, or more than five were listed and none was chosen.
        If COMPORT.Text = "" Then

            Exit Sub

        Else

            ' Marks the button and status label as busy; every exit path below sets the button
            ' back to green.
            GONDER_BUTON.BackColor = Color.OrangeRed
            YUKLENIYOR.Visible = True
            YUKLENIYOR.Text = ("YUKLENİYOR")

            Try
                ' Opens at 9600 baud with a 3-second read timeout. If the port cannot be opened,
                ' Open throws into the generic catch.
                SerialPort1.PortName = COMPORT.Text
                SerialPort1.ReadTimeout = 3000
                SerialPort1.BaudRate = 9600
                SerialPort1.Open()

                System.Threading.Thread.Sleep(10)

                ' 16 passes of three writes send 48 "ANS" lines, each followed by 15 ms, so the
                ' probe takes about 720 ms plus write time before the buffer is checked.
                For SER = 0 To 15

                    SerialPort1.Write("ANS" & vbLf)
                    System.Threading.Thread.Sleep(15)
                    SerialPort1.Write("ANS" & vbLf)
                    System.Threading.Thread.Sleep(15)
                    SerialPort1.Write("ANS" & vbLf)
                    System.Threading.Thread.Sleep(15)

                Next

                STATE = 0


                ' The loop body is empty; it only sets STATE. After it, STATE is BytesToRead+1, or
                ' 1 when nothing arrived. For example, 3 bytes waiting gives STATE 4 and the
                ' upload runs; 2 bytes gives 3 and the connection message. The reply bytes are not
                ' read here and stay in the input buffer.
                For STATE = 1 To SerialPort1.BytesToRead
                Next


                If STATE > 3 Then

                    ProgressBar1.Visible = True
                    ' Six steps of 50 fill the bar exactly to its maximum of 300: one before each
                    ' of the five send calls and one after the last.
                    ProgressBar1.Maximum = 300
                    ProgressBar1.Value = 0

                    ProgressBar1.Value = ProgressBar1.Value + 50
                    ' Days go out in a fixed order: weekday, CUMA, CUMARTESI, PAZAR, then the time
                    ' settings. The device receives blocks in this order.
                    HAFTA_ICI_KAYITLARI_YOLLA()
                    ProgressBar1.Value = ProgressBar1.Value + 50
                    CUMA_KAYITLARI_YOLLA()
                    ProgressBar1.Value = ProgressBar1.Value + 50
                    CUMARTESI_KAYITLARI_YOLLA()
                    ProgressBar1.Value = ProgressBar1.Value + 50
                    PAZAR_KAYITLARI_YOLLA()
                    ProgressBar1.Value = ProgressBar1.Value + 50
                    ZAMAN_AYARLARI_YOLLA()
                    ProgressBar1.Value = ProgressBar1.Value + 50
                    ' These sleeps run inside the click handler on the UI thread, as do the
                    ' one-second waits inside each day's send method.
                    System.Threading.Thread.Sleep(1000)

                    YUKLENIYOR.Text = ("YÜKLEME BİTTİ")
                    MsgBox("YUKLEME TAMAMLANDI", , " YUKLEME ")
                    ProgressBar1.Visible = False
                    YUKLENIYOR.Visible = False
                    GONDER_BUTON.BackColor = Color.Green
                    ' Closed here and again after the Try; closing an already closed SerialPort
                    ' does nothing.
                    SerialPort1.Close()


                Else
                    YUKLENIYOR.Visible = False
                    MsgBox("Cihaz İle Baglantı Yok" & vbNewLine & vbNewLine & "TEKNIK DESTEK ICIN:" & vbNewLine & " 0000 555 00 00", , "BAGLANTI HATA")
                    GONDER_BUTON.BackColor = Color.Green

                    SerialPort1.Close()
                End If


            Catch ex As TimeoutException
                YUKLENIYOR.Visible = False
                MsgBox("Cihaz İle Baglantı Yok" & vbNewLine & vbNewLine & "TEKNIK DESTEK ICIN:" & vbNewLine & " 0000 555 00 00", , "TIME OUT")
                GONDER_BUTON.BackColor = Color.Green
                YUKLENIYOR.Visible = False


                SerialPort1.Close()
            Catch ex As Exception
                ' The port could not be opened, or failed during the upload.
                YUKLENIYOR.Visible = False
                MsgBox("Cihaz İle Baglantı Yok" & vbNewLine & vbNewLine & "TEKNIK DESTEK ICIN:" & vbNewLine & " 0000 555 00 00", , "BAGLANTI HATA")
                GONDER_BUTON.BackColor = Color.Green
            End Try

            ' Runs after every path out of the Try. For the generic catch this is the only Close,
            ' so a failure mid-upload still releases the port.
            SerialPort1.Close()

        End If

    End Sub

    ''' <summary>
    ''' Waits one second, then sends 32 frames. Each frame is "DTA" plus three characters: the hour,
    ''' minute and announcement index of slot i, each turned into one character by Chr. A last "DTA"
    ''' frame carries ZIL_ADET(1). Per day that is 32*6+4 = 196 characters.
    ''' </summary>
    Private Sub HAFTA_ICI_KAYITLARI_YOLLA()

        System.Threading.Thread.Sleep(1000)

        For i As Integer = 1 To 32
            SerialPort1.Write("DTA" & Chr(HICI_SAAT(i)) & Chr(HICI_DAK(i)) & Chr(HICI_ANONS_SIRA(i)))
        Next

        ' The count frame is only four characters long, unlike the six-character slot frames
        ' before it.
        SerialPort1.Write("DTA" & Chr(ZIL_ADET(1)))

    End Sub
    ''' <summary>
    ''' Same frame layout as the weekday block, using the CUMA arrays and ZIL_ADET(2).
    ''' </summary>
    Private Sub CUMA_KAYITLARI_YOLLA()

        System.Threading.Thread.Sleep(1000)

        For i As Integer = 1 To 32
            SerialPort1.Write("DTA" & Chr(CUMA_SAAT(i)) & Chr(CUMA_DAK(i)) & Chr(CUMA_ANONS_SIRA(i)))
        Next

        SerialPort1.Write("DTA" & Chr(ZIL_ADET(2)))

    End Sub
    ''' <summary>
    ''' Same frame layout, using the CMRTS arrays and ZIL_ADET(3).
    ''' </summary>
    Private Sub CUMARTESI_KAYITLARI_YOLLA()

        System.Threading.Thread.Sleep(1000)

        For i As Integer = 1 To 32
            SerialPort1.Write("DTA" & Chr(CMRTS_SAAT(i)) & Chr(CMRTS_DAK(i)) & Chr(CMRTS_ANONS_SIRA(i)))
        Next

        SerialPort1.Write("DTA" & Chr(ZIL_ADET(3)))

    End Sub
    ''' <summary>
    ''' Same frame layout, using the PAZAR arrays and ZIL_ADET(4). ZIL_ADET indices 1 to 4 follow
    ''' the send order of the four day blocks.
    ''' </summary>
    Private Sub PAZAR_KAYITLARI_YOLLA()

        System.Threading.Thread.Sleep(1000)

        For i As Integer = 1 To 32
            SerialPort1.Write("DTA" & Chr(PAZAR_SAAT(i)) & Chr(PAZAR_DAK(i)) & Chr(PAZAR_ANONS_SIRA(i)))
        Next

        SerialPort1.Write("DTA" & Chr(ZIL_ADET(4)))

    End Sub


End Class

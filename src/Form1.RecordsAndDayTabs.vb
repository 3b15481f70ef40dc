' Saves, shows and edits the Saturday and Sunday bell schedules, builds the weekday grid of time
' boxes and announcement combos at run time, switches between four day tabs, and sends a chosen
' announcement over the serial port. Each day keeps its rows in parallel 1-based arrays of 32
' entries: hour and minute variables, masked time boxes, announcement combos and their stored
' indexes, plus a bell-count combo whose index decides how many rows are shown. The
' ...MASKEDTEXTBOXA_AKTAR methods copy the variables into the controls, and the
' ...DEGISKENLERE_AKTAR methods copy them back. The controls are written to or read from text
' files under ANONS_KAYITLAR through file number 1, and every tab button saves the other days
' before it shows its own group box.
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    Private Sub CUMARTESI_KAYDET()
        ' File number 1 is shared with the other save and load methods, so no other file may still
        ' be open on it here. OpenMode.Output replaces the previous contents.
        FileOpen(1, Application.StartupPath + "\ANONS_KAYITLAR\CUMARTESI.txt", OpenMode.Output)
        ' Writes 32 pairs (time text, then announcement index) followed by the bell count, which
        ' gives 65 records. A loader must read them back in exactly this order, as PAZAR_YUKLEME
        ' does for its own file.
        For i = 1 To 32
            WriteLine(1, CMRTS_SAAT_MTB(i).Text)
            WriteLine(1, CMRTS_ANONS(i).SelectedIndex)
        Next i
        WriteLine(1, CMRTS_ZIL_ADET.SelectedIndex)
        FileClose(1)

    End Sub

    Private Sub CUMARTESI_GIZLE()
        ' Hides every row and every column header first, so that rows beyond a smaller new count
        ' do not stay visible.
        For i = 1 To 32
            CMRTS_SAAT_MTB(i).Visible = False
            CMRTS_ANONS(i).Visible = False
            LBL_CMRTS_NAME(i).Visible = False
        Next
        CT_SAAT(1).Visible = False
        CT_SAAT(2).Visible = False
        CT_SAAT(3).Visible = False
        CT_SAAT(4).Visible = False
        CT_ANONS(1).Visible = False
        CT_ANONS(2).Visible = False
        CT_ANONS(3).Visible = False
        CT_ANONS(4).Visible = False

        ' Shows only the first SelectedIndex rows; index 0 runs no pass and leaves the day empty.
        ' Header pair j appears once a row past 8*(j-1) is shown. For example, index 10 shows rows
        ' 1–10 and header pairs 1 and 2.
        For i = 1 To CMRTS_ZIL_ADET.SelectedIndex
            CMRTS_SAAT_MTB(i).Visible = True
            CMRTS_ANONS(i).Visible = True
            LBL_CMRTS_NAME(i).Visible = True
            ' Inside the loop i is at least 1, so the first header pair is shown whenever any row
            ' is.
            If i > 0 Then
                CT_SAAT(1).Visible = True
                CT_ANONS(1).Visible = True
            End If
            If i > 8 Then
                CT_SAAT(2).Visible = True
                CT_ANONS(2).Visible = True
            End If
            If i > 16 Then
                CT_SAAT(3).Visible = True
                CT_ANONS(3).Visible = True
            End If
            If i > 24 Then
                CT_SAAT(4).Visible = True
                CT_ANONS(4).Visible = True
            End If
        Next
    End Sub

    Private Sub CUMARTESI_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
        For i = 1 To 32
            ' The four tests split each value at 9/10 and zero-pad hours and minutes under 10 to
            ' two digits, always producing four digits. For example, hour 7 and minute 5 give
            ' "0705", and hour 14 and minute 30 give "1430".
            If CMRTS_SAAT(i) > 9 And CMRTS_DAK(i) > 9 Then CMRTS_SAAT_MTB(i).Text = CMRTS_SAAT(i) & CMRTS_DAK(i)
            If CMRTS_SAAT(i) < 10 And CMRTS_DAK(i) < 10 Then CMRTS_SAAT_MTB(i).Text = "0" & CMRTS_SAAT(i) & "0" & CMRTS_DAK(i)
            If CMRTS_SAAT(i) < 10 And CMRTS_DAK(i) > 9 Then CMRTS_SAAT_MTB(i).Text = "0" & CMRTS_SAAT(i) & CMRTS_DAK(i)
            If CMRTS_SAAT(i) > 9 And CMRTS_DAK(i) < 10 Then CMRTS_SAAT_MTB(i).Text = CMRTS_SAAT(i) & "0" & CMRTS_DAK(i)
        Next
        For i = 1 To 32
            ' Restores each row's announcement from the stored index, so that the stored index
            ' must lie within the combo's item range.
            CMRTS_ANONS(i).SelectedIndex = CMRTS_ANONS_SIRA(i)
        Next
        ' Slot 3 of the shared ZIL_ADET array belongs to this day; the reverse method writes the
        ' same slot back.
        CMRTS_ZIL_ADET.SelectedIndex = ZIL_ADET(3)
    End Sub


    Private Sub CUMARTESI_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
        For i = 1 To 32
            ' TextBox1 and TextBox2 act only as scratch buffers for the hour and minute digits,
            ' and their contents are overwritten on each row.
            TextBox1.Text = ""
            TextBox2.Text = ""
            ' Expects Text shaped like hh:mm, with the hour at positions 0–1 and the minutes at
            ' 3–4, skipping the separator at 2. For example, "08:45" gives "08" and "45". Text
            ' shorter than five characters makes Chars throw.
            For Q = 0 To 4
                If Q = 0 Or Q = 1 Then TextBox1.Text += CMRTS_SAAT_MTB(i).Text.Chars(Q)
                If Q = 3 Or Q = 4 Then TextBox2.Text += CMRTS_SAAT_MTB(i).Text.Chars(Q)
            Next
            ' The digit strings are stored through implicit conversion into the hour and minute
            ' arrays.
            CMRTS_SAAT(i) = TextBox1.Text
            CMRTS_DAK(i) = TextBox2.Text
        Next
        For i = 1 To 32
            CMRTS_ANONS_SIRA(i) = CMRTS_ANONS(i).SelectedIndex
        Next
        ZIL_ADET(3) = CMRTS_ZIL_ADET.SelectedIndex
    End Sub


    Private Sub PAZAR_YUKLEME()

        ' Reads the file in the order that PAZAR_KAYDET writes it: 32 pairs of time text and
        ' announcement index, then the bell count.
        FileOpen(1, Application.StartupPath + "\ANONS_KAYITLAR\PAZAR.txt", OpenMode.Input)
        For i = 1 To 32
            Input(1, PAZAR_SAAT_MTB(i).Text)
            Input(1, PAZAR_ANONS(i).SelectedIndex)
        Next
        ' The count is loaded into the combo itself; the variables are updated only by
        ' PAZAR_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR.
        Input(1, PAZAR_ZIL_ADET.SelectedIndex)
        FileClose(1)
    End Sub

    Private Sub PAZAR_KAYDET()
        FileOpen(1, Application.StartupPath + "\ANONS_KAYITLAR\PAZAR.txt", OpenMode.Output)
        For i = 1 To 32
            WriteLine(1, PAZAR_SAAT_MTB(i).Text)
            WriteLine(1, PAZAR_ANONS(i).SelectedIndex)
        Next i
        WriteLine(1, PAZAR_ZIL_ADET.SelectedIndex)
        FileClose(1)
    End Sub

    Private Sub PAZAR_GIZLE()
        For i = 1 To 32
            PAZAR_SAAT_MTB(i).Visible = False
            PAZAR_ANONS(i).Visible = False
            LBL_PAZAR_NAME(i).Visible = False
        Next
        P_SAAT(1).Visible = False
        P_SAAT(2).Visible = False
        P_SAAT(3).Visible = False
        P_SAAT(4).Visible = False
        P_ANONS(1).Visible = False
        P_ANONS(2).Visible = False
        P_ANONS(3).Visible = False
        P_ANONS(4).Visible = False
        ' The same rule as the Saturday method applies: the first SelectedIndex rows are shown,
        ' and header pair j is shown once a row past 8*(j-1) is visible.
        For i = 1 To PAZAR_ZIL_ADET.SelectedIndex
            PAZAR_SAAT_MTB(i).Visible = True
            PAZAR_ANONS(i).Visible = True
            LBL_PAZAR_NAME(i).Visible = True
            If i > 0 Then
                P_SAAT(1).Visible = True
                P_ANONS(1).Visible = True
            End If
            If i > 8 Then
                P_SAAT(2).Visible = True
                P_ANONS(2).Visible = True
            End If
            If i > 16 Then
                P_SAAT(3).Visible = True
                P_ANONS(3).Visible = True
            End If
            If i > 24 Then
                P_SAAT(4).Visible = True
                P_ANONS(4).Visible = True
            End If
        Next
    End Sub

    Private Sub PAZAR_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
        For i = 1 To 32
            If PAZAR_SAAT(i) > 9 And PAZAR_DAK(i) > 9 Then PAZAR_SAAT_MTB(i).Text = PAZAR_SAAT(i) & PAZAR_DAK(i)
            If PAZAR_SAAT(i) < 10 And PAZAR_DAK(i) < 10 Then PAZAR_SAAT_MTB(i).Text = "0" & PAZAR_SAAT(i) & "0" & PAZAR_DAK(i)
            If PAZAR_SAAT(i) < 10 And PAZAR_DAK(i) > 9 Then PAZAR_SAAT_MTB(i).Text = "0" & PAZAR_SAAT(i) & PAZAR_DAK(i)
            If PAZAR_SAAT(i) > 9 And PAZAR_DAK(i) < 10 Then PAZAR_SAAT_MTB(i).Text = PAZAR_SAAT(i) & "0" & PAZAR_DAK(i)
        Next
        For i = 1 To 32
            PAZAR_ANONS(i).SelectedIndex = PAZAR_ANONS_SIRA(i)
        Next
        ' Slot 4 of ZIL_ADET holds the Sunday bell count.
        PAZAR_ZIL_ADET.SelectedIndex = ZIL_ADET(4)
    End Sub


    Private Sub PAZAR_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
        For i = 1 To 32
            TextBox1.Text = ""
            TextBox2.Text = ""
            ' Takes positions 0–1 as the hour and 3–4 as the minutes, so "19:05" yields "19" and
            ' "05".
            For Q = 0 To 4
                If Q = 0 Or Q = 1 Then TextBox1.Text += PAZAR_SAAT_MTB(i).Text.Chars(Q)
                If Q = 3 Or Q = 4 Then TextBox2.Text += PAZAR_SAAT_MTB(i).Text.Chars(Q)
            Next
            PAZAR_SAAT(i) = TextBox1.Text
            PAZAR_DAK(i) = TextBox2.Text
        Next


        For i = 1 To 32
            PAZAR_ANONS_SIRA(i) = PAZAR_ANONS(i).SelectedIndex
        Next
        ' Writes the count back to slot 4, which
        ' PAZAR_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR reads.
        ZIL_ADET(4) = PAZAR_ZIL_ADET.SelectedIndex

    End Sub

    Private Sub SECILENI_YOLLA()
        ' COMPORT_AYARLA runs before the check, and an empty COMPORT.Text then ends the method
        ' without touching the port.
        COMPORT_AYARLA()
        If COMPORT.Text = "" Then
            Exit Sub
        Else
            Try
                SerialPort1.PortName = COMPORT.Text
                SerialPort1.ReadTimeout = 3000
                SerialPort1.BaudRate = 9600
                SerialPort1.Open()
                System.Threading.Thread.Sleep(10)
                ' Sends "ANS" 48 times in total (16 passes of 3), sleeping 15 ms after each one.
                ' This blocks the calling thread for roughly 720 ms before the reply check.
                For n = 0 To 15
                    SerialPort1.Write("ANS" & Chr(20))
                    System.Threading.Thread.Sleep(15)
                    SerialPort1.Write("ANS" & Chr(20))
                    System.Threading.Thread.Sleep(15)
                    SerialPort1.Write("ANS" & Chr(20))
                    System.Threading.Thread.Sleep(15)
                Next
                Dim i As Integer = 0
                ' The empty loop only leaves i set from BytesToRead. With 5 bytes waiting, i ends
                ' at 6; with 2 it ends at 3; with none the body never runs and i is 1. The test
                ' below therefore passes only when at least 3 bytes have arrived.
                For i = 1 To SerialPort1.BytesToRead
                Next
                If i > 3 Then
                    System.Threading.Thread.Sleep(15)
                    For n = 0 To 5
                        ' Chr turns MAN_ANONS_SIRA into one character after "DTA", and the frame
                        ' is sent 6 times in a row.
                        SerialPort1.Write("DTA" & Chr(MAN_ANONS_SIRA))
                    Next
                    SerialPort1.Close()
                Else
                    MsgBox("Cihaz İle Baglantı Yok" & vbCrLf & vbCrLf & "TEKNIK DESTEK ICIN:" & vbCrLf & " 0000 000 00 00", , "BAGLANTI HATA")
                    SerialPort1.Close()
                End If

            Catch ex As TimeoutException
                MsgBox("Cihaz İle Baglantı Yok" & vbCrLf & vbCrLf & "TEKNIK DESTEK ICIN:" & vbCrLf & " 0000 000 00 00", , "TIME OUT")
                SerialPort1.Close()
            Catch ex As Exception
                ' The port could not be opened, or failed while sending.
                MsgBox("Cihaz İle Baglantı Yok" & vbCrLf & vbCrLf & "TEKNIK DESTEK ICIN:" & vbCrLf & " 0000 000 00 00", , "BAGLANTI HATA")
            End Try
            ' Reached on every path through the Try, so the port is closed after the catch blocks
            ' as well.
            SerialPort1.Close()
        End If
    End Sub

    Private Sub HAFTAICI_DIZ()
        '////////////////////////////////////////////////////////////////////////////////////////
        '////////////////////////////////////////////////////////////////////////////////////////
        'HAFTAICI GROUPBOX
        '////////////////////////////////////////////////////////////////////////////////////////
        '////////////////////////////////////////////////////////////////////////////////////////
        Dim yeniGrup As New System.Windows.Forms.GroupBox
        ' The group box is stored in HICI_GROUPBOX before any child is added, because the later
        ' steps add to it through that field.
        yeniGrup.Text = "HAFTAICI"
        yeniGrup.Location = New System.Drawing.Point(8, 185)
        yeniGrup.Size = New System.Drawing.Size(560, 250)
        Me.HICI_GROUPBOX = yeniGrup
        Me.Controls.Add(yeniGrup)

        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'SAAT VE ANONS ETİKETLERİNİ ÇİZER
        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim saatLabel As System.Windows.Forms.Label
        Dim anonsLabel As System.Windows.Forms.Label

        Dim sutun As Integer = 0
        Dim comboLabelX As Integer = 33
        Dim comboLabelY As Integer = 17
        ' Puts four "SAAT" headers 140 pixels apart at x 33, 173, 313 and 453, matching the column
        ' step used for the boxes.
        For sutun = 1 To 4
            saatLabel = New System.Windows.Forms.Label
            saatLabel.Text = "SAAT"
            saatLabel.Name = "H_SAAT" & sutun.ToString
            saatLabel.Location = New Point(comboLabelX, comboLabelY)
            saatLabel.AutoSize = True
            saatLabel.ForeColor = Drawing.Color.Black
            H_SAAT(sutun) = saatLabel
            HICI_GROUPBOX.Controls.Add(saatLabel)
            comboLabelX = comboLabelX + 140

        Next
        comboLabelX = 78
        ' The "ANONS" headers start 45 pixels right of the "SAAT" ones, at x 78, 218, 358 and 498.
        For sutun = 1 To 4
            anonsLabel = New System.Windows.Forms.Label
            anonsLabel.Text = "ANONS"
            anonsLabel.Name = "H_ANONS" & sutun.ToString
            anonsLabel.Location = New Point(comboLabelX, comboLabelY)
            anonsLabel.AutoSize = True
            anonsLabel.ForeColor = Drawing.Color.Black
            H_ANONS(sutun) = anonsLabel
            HICI_GROUPBOX.Controls.Add(anonsLabel)
            comboLabelX = comboLabelX + 140
        Next
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'SAAT VE ANONS KUTULARINI ÇİZER
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////

        Dim label As System.Windows.Forms.Label
        Dim saat As System.Windows.Forms.MaskedTextBox
        Dim combo As System.Windows.Forms.ComboBox

        ' Builds four columns of eight rows each. k is a form-level index that advances by 8 per
        ' column, so the rows get indexes k through k+31 from its starting value.
        For i = 1 To 4

            For x = k To k + 7
                label = New System.Windows.Forms.Label
                ' Pads single-digit row numbers, so row 7 is labelled "07".
                If x < 10 Then
                    label.Text = "0" & x.ToString
                Else
                    label.Text = x.ToString
                End If

                label.Name = "HAFTAICILABEL" & x.ToString

                If x < 10 Then
                    label.Location = New Point(labelX - 2, yPosition + 5)
                End If
                If x >= 10 Then
                    label.Location = New Point(labelX - 2, yPosition + 5)
                End If

                label.AutoSize = True
                label.ForeColor = Drawing.Color.Maroon
                LBL_HICI_NAME(x) = label
                HICI_GROUPBOX.Controls.Add(label)

                saat = New System.Windows.Forms.MaskedTextBox
                saat.Name = "HAFTAICISAAT" & x.ToString
                ' The mask "00:00" gives the hh:mm text whose characters 0–1 and 3–4 are read back
                ' as hour and minute.
                saat.Mask = "00:00"
                saat.Location = New Point(textBoxX, yPosition)
                saat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
                saat.BackColor = Drawing.Color.Azure
                saat.ForeColor = Drawing.Color.Black
                saat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
                saat.Width = 45
                saat.Height = 22
                HICI_SAAT_MTB(x) = saat
                HICI_GROUPBOX.Controls.Add(saat)

                combo = New System.Windows.Forms.ComboBox
                combo.Name = "HICI_ANONS" & x.ToString
                combo.Location = New Point(textBoxX + 52, yPosition)
                combo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
                combo.BackColor = Drawing.Color.Azure
                combo.ForeColor = Drawing.Color.Navy
                combo.Width = 45
                combo.Height = 22
                HICI_ANONS(x) = combo
                HICI_GROUPBOX.Controls.Add(combo)


                yPosition = yPosition + spacing

            Next

            labelX = labelX + 140
            textBoxX = textBoxX + 140
            ' Only yPosition is reset for the next column. labelX, textBoxX and k keep their
            ' advanced values after the method, so a second run would continue from them.
            yPosition = 30
            k = k + 8

        Next
        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        'COMBOBOX NUMARA DOLDURMA
        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        '////////////////////////////////////////////////////////////////////////////////////////////////////////////////

        For c = 1 To 32
            ' Adds announcement numbers 1 to 34, with padding below 10. Index n therefore shows
            ' number n+1; for example, index 11 shows 12.
            For x = 1 To 34
                If x < 10 Then
                    HICI_ANONS(c).Items.Add("0" & x)
                Else
                    HICI_ANONS(c).Items.Add(x)
                End If
            Next
            HICI_ANONS(c).SelectedIndex = 0
        Next

    End Sub

    Private Sub HAFTAICI_BT_Click(sender As System.Object, e As System.EventArgs) Handles HAFTAICI_BT.Click

        ' Saves the other three days and the announcement names before switching. The weekday grid
        ' is left unsaved here, because it is the one being shown.
        CUMA_KAYDET()
        CUMARTESI_KAYDET()
        PAZAR_KAYDET()
        ANONS_ISIM_KAYDETME()
        ' Only the visible day's bell-count combo stays enabled. The active button turns OrangeRed
        ' and the rest turn green.
        HICI_ZIL_ADET.Enabled = True
        CUMA_ZIL_ADET.Enabled = False
        CMRTS_ZIL_ADET.Enabled = False
        PAZAR_ZIL_ADET.Enabled = False
        HAFTAICI_BT.BackColor = Color.OrangeRed
        CUMA_BT.BackColor = Color.Green
        CUMARTESI_BT.BackColor = Color.Green
        PAZAR_BT.BackColor = Color.Green
        HICI_GROUPBOX.Visible = True
        CUMA_GROUPBOX.Visible = False
        CMRTS_GROUPBOX.Visible = False
        PAZAR_GROUPBOX.Visible = False

    End Sub

    Private Sub CUMA_BT_Click(sender As System.Object, e As System.EventArgs) Handles CUMA_BT.Click

        HAFTA_ICI_KAYDET()
        CUMARTESI_KAYDET()
        PAZAR_KAYDET()
        ANONS_ISIM_KAYDETME()
        HICI_ZIL_ADET.Enabled = False
        CUMA_ZIL_ADET.Enabled = True
        CMRTS_ZIL_ADET.Enabled = False
        PAZAR_ZIL_ADET.Enabled = False
        HAFTAICI_BT.BackColor = Color.Green
        CUMA_BT.BackColor = Color.OrangeRed
        CUMARTESI_BT.BackColor = Color.Green
        PAZAR_BT.BackColor = Color.Green
        HICI_GROUPBOX.Visible = False
        CUMA_GROUPBOX.Visible = True
        CMRTS_GROUPBOX.Visible = False
        PAZAR_GROUPBOX.Visible = False
    End Sub

    Private Sub CUMARTESI_BT_Click(sender As System.Object, e As System.EventArgs) Handles CUMARTESI_BT.Click

        HAFTA_ICI_KAYDET()
        CUMA_KAYDET()
        PAZAR_KAYDET()
        ANONS_ISIM_KAYDETME()

        HICI_ZIL_ADET.Enabled = False
        CUMA_ZIL_ADET.Enabled = False
        CMRTS_ZIL_ADET.Enabled = True
        PAZAR_ZIL_ADET.Enabled = False
        HAFTAICI_BT.BackColor = Color.Green
        CUMA_BT.BackColor = Color.Green
        CUMARTESI_BT.BackColor = Color.OrangeRed
        PAZAR_BT.BackColor = Color.Green
        HICI_GROUPBOX.Visible = False
        CUMA_GROUPBOX.Visible = False
        CMRTS_GROUPBOX.Visible = True
        PAZAR_GROUPBOX.Visible = False
        ' A bell count index of 0 shows no rows in CUMARTESI_GIZLE, so the CT_TATIL label is shown
        ' in their place and is hidden for any higher count.
        If CMRTS_ZIL_ADET.SelectedIndex = 0 Then
            CT_TATIL.Visible = True
        End If
        If CMRTS_ZIL_ADET.SelectedIndex > 0 Then CT_TATIL.Visible = False
    End Sub

    Private Sub PAZAR_BT_Click(sender As System.Object, e As System.EventArgs) Handles PAZAR_BT.Click


        HAFTA_ICI_KAYDET()
        CUMA_KAYDET()
        CUMARTESI_KAYDET()

        ANONS_ISIM_KAYDETME()
        HICI_ZIL_ADET.Enabled = False
        CUMA_ZIL_ADET.Enabled = False
        CMRTS_ZIL_ADET.Enabled = False
        PAZAR_ZIL_ADET.Enabled = True
        HAFTAICI_BT.BackColor = Color.Green
        CUMA_BT.BackColor = Color.Green
        CUMARTESI_BT.BackColor = Color.Green
        PAZAR_BT.BackColor = Color.OrangeRed
        HICI_GROUPBOX.Visible = False
        CUMA_GROUPBOX.Visible = False
        CMRTS_GROUPBOX.Visible = False
        PAZAR_GROUPBOX.Visible = True
        ' The same rule holds for Sunday: index 0 shows P_TATIL, and any higher count hides it.
        If PAZAR_ZIL_ADET.SelectedIndex = 0 Then
            P_TATIL.Visible = True
        End If
        If PAZAR_ZIL_ADET.SelectedIndex > 0 Then P_TATIL.Visible = False
    End Sub

End Class

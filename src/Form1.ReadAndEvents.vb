' Reads a stored schedule from a serial-attached device into form-level arrays, then shows it in
' the form's masked text boxes, and handles the form's smaller UI events. The read handler opens
' SerialPort1 and probes the device with repeated "ANS" commands. It then sends "DTA" requests and
' reads four 32-entry blocks of three bytes each and a 4-byte block, in a fixed order. The arrays
' are shared with the *_AKTAR and *_GIZLE routines, which move values between variables and
' controls and adjust which fields show. The 34 buttons share one click handler that sends the
' chosen number through SECILENI_YOLLA.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Waits one second before writing, then sends the current clock as single characters after the
    ''' "DTA" prefix.
    ''' </summary>
    Private Sub ZAMAN_AYARLARI_YOLLA()
        Threading.Thread.Sleep(1000)


        Dim YILIRAKAM As Integer
        YILIRAKAM = Now.Year() - 2000
        ' The order is hour, minute, second, day-of-week number (0 for Sunday in .NET), month,
        ' day, then the year minus 2000, so every field fits in one byte.
        SerialPort1.Write("DTA" & Chr(Now.Hour) & Chr(Now.Minute) & Chr(Now.Second) & Chr(Now.DayOfWeek) & Chr(Now.Month) & Chr(Now.Day) & Chr(YILIRAKAM))


    End Sub

    ''' <summary>
    ''' Runs the whole read on the UI thread, so the form does not respond until every Sleep and
    ''' blocking ReadByte has finished.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        COMPORT_AYARLA()
        ' COMPORT_AYARLA runs first, so an empty port name after it means no port was chosen and
        ' nothing is opened.
        If COMPORT.Text = "" Then
            Exit Sub
        End If

        Button2.BackColor = Color.OrangeRed
        YUKLENIYOR.Visible = True
        YUKLENIYOR.Text = "OKUNUYOR"
        Try
            SerialPort1.PortName = COMPORT.Text
            ' Every ReadByte below waits up to 3000 ms for a byte; if it waits longer, it throws
            ' the TimeoutException caught further down.
            SerialPort1.ReadTimeout = 3000
            SerialPort1.BaudRate = 9600
            SerialPort1.Open()
            Threading.Thread.Sleep(10)
            Dim i As Integer
            ' Sixteen passes of three writes send the probe 48 times, about 10 ms apart, so the
            ' device has close to half a second to answer before the bytes are counted.
            For i = 0 To 15
                SerialPort1.Write("ANS" & Chr(15))
                Threading.Thread.Sleep(10)
                SerialPort1.Write("ANS" & Chr(15))
                Threading.Thread.Sleep(10)
                SerialPort1.Write("ANS" & Chr(15))
                Threading.Thread.Sleep(10)

            Next
            Dim okunanByte As Integer
            okunanByte = 0
            ' The empty loop only turns the received byte count into okunanByte. With 3 bytes
            ' waiting it ends at 4; with 2 it ends at 3; with none it stays at 1.
            For okunanByte = 1 To SerialPort1.BytesToRead
            Next
            ' The read goes ahead only if at least 3 bytes answered the probe.
            If okunanByte > 3 Then
                ProgressBar1.Visible = True
                ProgressBar1.Maximum = 300
                ProgressBar1.Value = 0


                ' After the pause, the probe replies are discarded so that the first ReadByte
                ' starts at the first schedule block and not at leftover answer bytes.
                Threading.Thread.Sleep(1200)
                SerialPort1.DiscardInBuffer()
                ProgressBar1.Value = ProgressBar1.Value + 50
                ' This first "DTA" request is sent without reading anything after it; each later
                ' request comes right before a block that is read.
                SerialPort1.Write("DTA" & Chr(10))
                Threading.Thread.Sleep(1000)
                ProgressBar1.Value = ProgressBar1.Value + 50
                SerialPort1.Write("DTA" & Chr(10))
                Dim hiciSira As Integer
                ' Each block is 32 entries of hour, minute and a sequence byte, which is 96 bytes
                ' read in that order. A short block ends in a timeout.
                For hiciSira = 1 To 32
                    HICI_SAAT(hiciSira) = SerialPort1.ReadByte
                    HICI_DAK(hiciSira) = SerialPort1.ReadByte
                    HICI_ANONS_SIRA(hiciSira) = SerialPort1.ReadByte

                Next

                Threading.Thread.Sleep(1000)
                ProgressBar1.Value = ProgressBar1.Value + 50
                SerialPort1.Write("DTA" & Chr(10))

                Dim cumaSira As Integer
                For cumaSira = 1 To 32
                    CUMA_SAAT(cumaSira) = SerialPort1.ReadByte
                    CUMA_DAK(cumaSira) = SerialPort1.ReadByte
                    CUMA_ANONS_SIRA(cumaSira) = SerialPort1.ReadByte

                Next

                Threading.Thread.Sleep(1000)
                ProgressBar1.Value = ProgressBar1.Value + 50
                SerialPort1.Write("DTA" & Chr(10))


                Dim cmrtsSira As Integer
                For cmrtsSira = 1 To 32
                    CMRTS_SAAT(cmrtsSira) = SerialPort1.ReadByte
                    CMRTS_DAK(cmrtsSira) = SerialPort1.ReadByte
                    CMRTS_ANONS_SIRA(cmrtsSira) = SerialPort1.ReadByte

                Next
                Threading.Thread.Sleep(1000)
                ProgressBar1.Value = ProgressBar1.Value + 50
                SerialPort1.Write("DTA" & Chr(10))


                Dim pazarSira As Integer
                For pazarSira = 1 To 32
                    PAZAR_SAAT(pazarSira) = SerialPort1.ReadByte
                    PAZAR_DAK(pazarSira) = SerialPort1.ReadByte
                    PAZAR_ANONS_SIRA(pazarSira) = SerialPort1.ReadByte

                Next
                Threading.Thread.Sleep(1000)
                ProgressBar1.Value = ProgressBar1.Value + 50
                SerialPort1.Write("DTA" & Chr(10))

                Dim zilSira As Integer
                ' The last request returns four single-byte counts, one per schedule group.
                For zilSira = 1 To 4
                    ZIL_ADET(zilSira) = SerialPort1.ReadByte
                Next


                ' Only the HICI_SAAT block is checked. Any hour byte above 100 is taken to mean
                ' the device holds no schedule.
                Dim kontrolSira As Integer
                For kontrolSira = 1 To 32
                    If HICI_SAAT(kontrolSira) > 100 Then
                        MsgBox("Cihaz Hafızası Bos", MsgBoxStyle.OkOnly, "UYARI")
                        ' In that case the current text box contents are copied into the
                        ' variables, so the screen stays as it was and the bytes just read are
                        ' overwritten.
                        HAFTAICI_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
                        CUMA_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
                        CUMARTESI_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
                        PAZAR_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()
                        ProgressBar1.Visible = False
                        YUKLENIYOR.Visible = False
                        Button2.BackColor = Color.Green
                        SerialPort1.Close()

                        Exit Sub

                    End If

                Next kontrolSira

                ' The device data is valid here, so it is written into the text boxes. Each
                ' *_GIZLE call then updates the visible fields of its group.
                HAFTAICI_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
                CUMA_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
                CUMARTESI_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
                PAZAR_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
                HAFTAICI_GIZLE()
                CUMA_GIZLE()
                CUMARTESI_GIZLE()
                PAZAR_GIZLE()

                YUKLENIYOR.Text = "OKUMA BİTTİ"
                MsgBox("OKUMA TAMAMLANDI", MsgBoxStyle.OkOnly, " OKUMA ")

                ProgressBar1.Visible = False
                YUKLENIYOR.Visible = False
                Button2.BackColor = Color.Green
                SerialPort1.Close()
            Else
                ' Fewer than 3 probe bytes arrived, so nothing is requested and the port is
                ' closed.
                YUKLENIYOR.Visible = False
                MsgBox("Cihaz İle Baglantı Yok" & vbCrLf & vbCrLf & "TEKNIK DESTEK ICIN:" & vbCrLf & " 0212 555 01 00", MsgBoxStyle.OkOnly, "BAGLANTI HATA")
                Button2.BackColor = Color.Green
                SerialPort1.Close()
            End If
        Catch ex As TimeoutException

            ' A ReadByte timed out partway through a block, so some arrays may already hold new
            ' bytes while others keep older values.
            YUKLENIYOR.Visible = False
            MsgBox("Cihaz İle Baglantı Yok" & vbCrLf & vbCrLf & "TEKNIK DESTEK ICIN:" & vbCrLf & " 0212 555 01 00", MsgBoxStyle.OkOnly, "TIME OUT")
            Button2.BackColor = Color.Green
            YUKLENIYOR.Visible = False
            SerialPort1.Close()
        Catch ex As Exception
            ' The port could not be opened, or failed during the read.
            YUKLENIYOR.Visible = False
            MsgBox("Cihaz İle Baglantı Yok" & vbCrLf & vbCrLf & "TEKNIK DESTEK ICIN:" & vbCrLf & " 0212 555 01 00", MsgBoxStyle.OkOnly, "BAGLANTI HATA")
            Button2.BackColor = Color.Green
        End Try

        ' The port is closed here on every path, including the general catch, which does not close
        ' it itself.
        SerialPort1.Close()

    End Sub

    ''' <summary>
    ''' The port settings are applied again whenever the port list closes, so a new selection takes
    ''' effect before the next read.
    ''' </summary>
    Private Sub COMPORT_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMPORT.DropDownClosed
        COMPORT_AYARLA()
    End Sub

    ''' <summary>
    ''' Changing a group's count re-runs that group's *_GIZLE routine, so the visible fields follow
    ''' the selection.
    ''' </summary>
    Private Sub HICI_ZIL_ADET_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HICI_ZIL_ADET.SelectedIndexChanged
        HAFTAICI_GIZLE()
    End Sub
    Private Sub CUMA_ZIL_ADET_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CUMA_ZIL_ADET.SelectedIndexChanged
        CUMA_GIZLE()

    End Sub

    Private Sub CMRTS_ZIL_ADET_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMRTS_ZIL_ADET.SelectedIndexChanged
        CUMARTESI_GIZLE()

        ' CT_TATIL is shown only when the first entry (index 0) is selected; any later entry hides
        ' it. A cleared selection (-1) leaves it unchanged.
        If CMRTS_ZIL_ADET.SelectedIndex = 0 Then
            CT_TATIL.Visible = True
        End If
        If CMRTS_ZIL_ADET.SelectedIndex > 0 Then
            CT_TATIL.Visible = False
        End If

    End Sub

    Private Sub PAZAR_ZIL_ADET_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAZAR_ZIL_ADET.SelectedIndexChanged
        PAZAR_GIZLE()

        ' P_TATIL follows the same rule as CT_TATIL: it is visible only at index 0.
        If PAZAR_ZIL_ADET.SelectedIndex = 0 Then
            P_TATIL.Visible = True
        End If
        If PAZAR_ZIL_ADET.SelectedIndex > 0 Then
            P_TATIL.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Shared by all 34 numbered buttons. The number is taken from the control's name, so renaming
    ''' a button changes what is sent.
    ''' </summary>
    Private Sub But1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But1.Click, But16.Click, But15.Click, But14.Click, But13.Click, But9.Click, But8.Click, But7.Click, But6.Click, But5.Click, But4.Click, But34.Click, But33.Click, But32.Click, But31.Click, But30.Click, But3.Click, But29.Click, But28.Click, But27.Click, But26.Click, But25.Click, But24.Click, But23.Click, But22.Click, But21.Click, But20.Click, But2.Click, But19.Click, But18.Click, But17.Click, But12.Click, But11.Click, But10.Click

        Dim buton As Button
        buton = sender
        Dim butonAdi As String

        butonAdi = buton.Name
        ' Removing "But" leaves only the digits; for example, But17 gives "17", which is stored
        ' before SECILENI_YOLLA sends the selection.
        MAN_ANONS_SIRA = butonAdi.Replace("But", "")
        SECILENI_YOLLA()

    End Sub

    ''' <summary>
    ''' Hovering turns the button black to mark it; the matching MouseLeave handler below restores
    ''' dark red, so both handlers must list the same buttons.
    ''' </summary>
    Private Sub But1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles But1.MouseHover, But9.MouseHover, But8.MouseHover, But7.MouseHover, But6.MouseHover, But5.MouseHover, But34.MouseHover, But33.MouseHover, But32.MouseHover, But31.MouseHover, But30.MouseHover, But3.MouseHover, But29.MouseHover, But28.MouseHover, But27.MouseHover, But26.MouseHover, But25.MouseHover, But24.MouseHover, But23.MouseHover, But22.MouseHover, But21.MouseHover, But20.MouseHover, But2.MouseHover, But19.MouseHover, But18.MouseHover, But17.MouseHover, But16.MouseHover, But15.MouseHover, But14.MouseHover, But13.MouseHover, But12.MouseHover, But11.MouseHover, But10.MouseHover, But4.MouseHover

        Dim buton As Button
        buton = sender
        buton.BackColor = Color.Black
    End Sub

    Private Sub But1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles But1.MouseLeave, But9.MouseLeave, But8.MouseLeave, But7.MouseLeave, But6.MouseLeave, But5.MouseLeave, But34.MouseLeave, But33.MouseLeave, But32.MouseLeave, But31.MouseLeave, But30.MouseLeave, But3.MouseLeave, But29.MouseLeave, But28.MouseLeave, But27.MouseLeave, But26.MouseLeave, But25.MouseLeave, But24.MouseLeave, But23.MouseLeave, But22.MouseLeave, But21.MouseLeave, But20.MouseLeave, But2.MouseLeave, But19.MouseLeave, But18.MouseLeave, But17.MouseLeave, But16.MouseLeave, But15.MouseLeave, But14.MouseLeave, But13.MouseLeave, But12.MouseLeave, But11.MouseLeave, But10.MouseLeave, But4.MouseLeave
        Dim buton As Button
        buton = sender
        buton.BackColor = Color.DarkRed
    End Sub

    ''' <summary>
    ''' Process.Start opens the fixed address with the system's default handler for it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://vendor.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://vendor.example/destek-merkezi/")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("https://vendor.example/docs/kullanim-klavuzu.pdf")
    End Sub
End Class

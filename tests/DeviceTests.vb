' Run inside stubs/line.sh: Form1 talks to the device stand-in on the line's end at /dev/ttyS0.
' The erased-memory read has to come before any upload, so the tests run by name.
<TestCaseOrderer("ANONS_SISTEMI.Tests.ByName", "ANONSSISTEMI.Tests")>
Public Class DeviceTests

    ' The device's lines that begin with start, from the newest back.
    Private Shared Function DeviceSaid(start As String) As String()
        ' Rereads the whole log on every call, so a polling loop sees lines written since its last
        ' look; with no match the array is empty and FirstOrDefault gives Nothing.
        Return File.ReadAllLines(Environment.GetEnvironmentVariable("DEVICE_LOG")).Where(Function(line) line.StartsWith(start)).Reverse().ToArray()
    End Function

    Private Shared Sub Line(signal As String)
        ' Sends -STOP or -CONT to the process whose id is in LINE_PID and waits for kill to exit,
        ' so the line is frozen or running again before the test goes on.
        Process.Start("kill", signal & " " & Environment.GetEnvironmentVariable("LINE_PID")).WaitForExit()
    End Sub

    ' Lists a second port, /dev/ttyUSB9, before the line's /dev/ttyS0, leading to target, and types
    ' its name into the form's port box as a user would; the caller deletes it.
    Private Shared Sub ChoosePort(form As ANONS_SISTEMI.Form1, target As String)
        ' -f replaces a link left by an earlier test; a target such as /nonexistent gives a port
        ' name the form can list but cannot open.
        Process.Start("ln", "-sfn " & target & " /dev/ttyUSB9").WaitForExit()
        form.COMPORT.Text = "/dev/ttyUSB9"
    End Sub

    ''' <summary>
    ''' The name sorts first under ByName, so no upload has filled the device's memory yet and every
    ''' byte reads back as 0xFF.
    ''' </summary>
    <Fact>
    Public Sub A_read_of_erased_memory_says_so_and_keeps_the_grids()
        Using form = Shown()
            Dim before = Grids(form)
            Assert.Equal("UYARI", ClickThroughMessage(form.Button2))
            Assert.Equal(before, Grids(form))
        End Using
    End Sub

    <Fact>
    Public Sub No_answer_on_a_cut_line_says_no_connection()
        ' Unlike a real port, a pseudo-terminal keeps the replies that an earlier upload left unread.
        Using port As New IO.Ports.SerialPort("/dev/ttyS0")
            port.Open()
            port.DiscardInBuffer()
        End Using
        Using form = Shown()
            ' With the line frozen the probe is never echoed; Finally lets the line run again even
            ' when the assertion fails, so later tests still have it.
            Line("-STOP")
            Try
                Assert.Equal("BAGLANTI HATA", ClickThroughMessage(form.But1))
            Finally
                Line("-CONT")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Numbered_button_plays_its_announcement()
        Using form = Shown()
            form.But27.PerformClick()
            Dim until As Date = Now.AddSeconds(5)
            Do Until DeviceSaid("announcement").FirstOrDefault() = "announcement 27 played" Or Now > until
                Threading.Thread.Sleep(100)
            Loop
            Assert.Equal("announcement 27 played", DeviceSaid("announcement").FirstOrDefault())
        End Using
    End Sub

    <Fact>
    Public Sub Port_that_cannot_be_opened_says_no_connection_on_upload_read_and_play()
        Using form = Shown()
            Try
                ChoosePort(form, "/nonexistent")
                Assert.Equal("BAGLANTI HATA", ClickThroughMessage(form.GONDER_BUTON))
                Assert.Equal("BAGLANTI HATA", ClickThroughMessage(form.Button2))
                Assert.Equal("BAGLANTI HATA", ClickThroughMessage(form.But1))
                ' After each failure both buttons must be green again and the loading label
                ' hidden.
                Assert.Equal({"Green", "Green"}, {form.GONDER_BUTON.BackColor.Name, form.Button2.BackColor.Name})
                Assert.False(form.YUKLENIYOR.Visible)
            Finally
                File.Delete("/dev/ttyUSB9")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Read_fills_the_grids_with_what_the_device_holds()
        Using form = Shown()
            ' Uploading first puts the grids in the device; the edits below change row 1's time,
            ' row 32's index and the ring count, and the read must put the uploaded values back.
            Assert.Equal(" YUKLEME ", ClickThroughMessage(form.GONDER_BUTON))
            Dim uploaded = Grids(form)
            For day = 0 To 3
                Times(form, day)(1).Text = "21:21"
                Indexes(form, day)(32).SelectedIndex = 21
                Count(form, day).SelectedIndex = 21
            Next

            Assert.Equal(" OKUMA ", ClickThroughMessage(form.Button2))
            Assert.Equal(uploaded, Grids(form))
        End Using
    End Sub

    <Fact>
    Public Sub Upload_leaves_the_grids_and_the_clock_in_the_device()
        Dim saved = SavedData()
        Try
            Using form = Shown()
                ' Saturday's first row with 1 ring and Sunday's last row with index 33 and 32
                ' rings cover both ends of the stored ranges.
                form.CMRTS_SAAT_MTB(1).Text = "07:45"
                form.CMRTS_ANONS(1).SelectedIndex = 5
                form.CMRTS_ZIL_ADET.SelectedIndex = 1
                form.PAZAR_SAAT_MTB(32).Text = "23:59"
                form.PAZAR_ANONS(32).SelectedIndex = 33
                form.PAZAR_ZIL_ADET.SelectedIndex = 32
                ChoosePort(form, "/dev/ttyS0")

                Assert.Equal(" YUKLEME ", ClickThroughMessage(form.GONDER_BUTON))
                Assert.Equal("/dev/ttyUSB9", form.COMPORT.Text)

                Dim names() As String = {"weekday", "Friday", "Saturday", "Sunday"}
                For day = 0 To 3
                    Assert.Equal(names(day) & " schedule stored: " & Grid(form, day), DeviceSaid(names(day) & " schedule stored").First())
                Next
                Dim clockSet As String = DeviceSaid("clock set: ").First()
                ' "clock set: " is 11 characters, followed by the 19-character date and time the
                ' device printed.
                Dim clock As Date = Date.ParseExact(clockSet.Substring(11, 19), "yyyy-MM-dd HH:mm:ss", Nothing)
                ' The device's clock must lie 0 to 30 seconds before now, and its day-of-week byte
                ' must equal DayOfWeek's number, 0 for Sunday.
                Assert.InRange((Now - clock).TotalSeconds, 0, 30)
                Assert.EndsWith("day of week " & CInt(clock.DayOfWeek), clockSet)
            End Using
        Finally
            Restore(saved)
            File.Delete("/dev/ttyUSB9")
        End Try
    End Sub
End Class

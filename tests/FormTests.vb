''' <summary>
''' Checks the form's startup state, its day buttons, its ring-count boxes and its clock by turning
''' the form's boxes and the data files into the same "N rings, hh:mm/ii" text with the shared
''' helpers and comparing the two. Tests that make the form write the data files save the files'
''' bytes first and put them back in Finally, so every test starts from the same files.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub Start_opens_on_the_weekday_panel_with_the_data_files()
        Using form = Shown()
            Assert.True(form.HICI_GROUPBOX.Visible)
            Assert.False(form.CUMA_GROUPBOX.Visible Or form.CMRTS_GROUPBOX.Visible Or form.PAZAR_GROUPBOX.Visible)
            Assert.True(form.HICI_ZIL_ADET.Enabled)
            ' Pins the shipped weekday file's start, so the comparisons below cannot pass on two
            ' empty grids.
            Assert.Equal("8 rings, 08:30/00 09:10/01", FileGrid(0).Substring(0, 26))
            For day = 0 To 3
                Assert.Equal(FileGrid(day), Grid(form, day))
            Next
            Assert.Equal(Fields("ANS_TEXT"), Names(form))
        End Using
    End Sub

    <Fact>
    Public Sub Day_buttons_show_their_day_and_write_the_other_days_and_the_names()
        Dim saved = SavedData()
        Try
            Using form = Shown()
                Dim panels() As GroupBox = {form.HICI_GROUPBOX, form.CUMA_GROUPBOX, form.CMRTS_GROUPBOX, form.PAZAR_GROUPBOX}
                ' Each round gives every day new values, for example Friday row 1 "11:30" when
                ' chosen is 3, so after the click the unchosen days must match their files,
                ' meaning they were written, and the chosen day must differ, meaning it was not.
                For chosen = 3 To 0 Step -1
                    For day = 0 To 3
                        Times(form, day)(1).Text = String.Format("{0:00}:{1:00}", 10 + day, 10 * chosen)
                        Indexes(form, day)(2).SelectedIndex = 30 + chosen
                    Next
                    form.TextB34.Text = "ANONS " & chosen

                    DayButton(form, chosen).PerformClick()

                    For day = 0 To 3
                        Assert.Equal(day = chosen, panels(day).Visible)
                        Assert.Equal(day = chosen, Count(form, day).Enabled)
                        If day <> chosen Then
                            Assert.Equal(Grid(form, day), FileGrid(day))
                        Else
                            Assert.NotEqual(Grid(form, day), FileGrid(day))
                        End If
                    Next
                    Assert.Equal(Names(form), Fields("ANS_TEXT"))
                Next
            End Using
        Finally
            Restore(saved)
        End Try
    End Sub

    <Fact>
    Public Sub Ring_count_shows_its_rows_and_headers_and_the_weekend_holiday_banner()
        Dim saved = SavedData()
        Try
            Using form = Shown()
                Dim headers()() As Label = {form.H_SAAT, form.C_SAAT, form.CT_SAAT, form.P_SAAT}
                Dim banners() As Label = {Nothing, Nothing, form.CT_TATIL, form.P_TATIL}
                For day = 0 To 3
                    DayButton(form, day).PerformClick()
                    For Each rings In {17, 0, 32}
                        Count(form, day).SelectedIndex = rings
                        For row = 1 To 32
                            Assert.Equal(row <= rings, Times(form, day)(row).Visible)
                            Assert.Equal(row <= rings, Indexes(form, day)(row).Visible)
                        Next
                        For column = 1 To 4
                            ' Column c's header shows once rings exceed 8 * (c - 1): 17 rings
                            ' shows columns 1 to 3 (17 > 0, 8, 16) but not 4 (17 > 24 fails).
                            Assert.Equal(rings > 8 * (column - 1), headers(day)(column).Visible)
                        Next
                        ' Only Saturday and Sunday have a holiday banner, shown just when the
                        ' count is 0.
                        If banners(day) IsNot Nothing Then Assert.Equal(rings = 0, banners(day).Visible)
                    Next
                Next
            End Using
        Finally
            Restore(saved)
        End Try
    End Sub

    <Fact>
    Public Sub Clock_tick_writes_the_time_the_date_and_the_turkish_day()
        Using form = Shown()
            Dim until As Date = Now.AddSeconds(5)
            ' The clock timer ticks on this thread, so DoEvents must pump messages until the first
            ' tick fills the day.
            Do While form.GUN_TEXT.Text = "" And Now < until
                Application.DoEvents()
            Loop
            Assert.Equal(Now.ToString("dd:MM:yyyy"), form.TARIH_TEXT.Text)
            ' DayOfWeek counts from Sunday as 0, which here is "Pazar".
            Assert.Equal({"Pazar", "Pazartesi", "Salı", "Çarşamba", "Perşembe", "Cuma", "Cumartesi"}(Now.DayOfWeek), form.GUN_TEXT.Text)
            Assert.InRange((TimeOfDay - CDate(form.SAAT_TEXT.Text)).TotalSeconds, 0, 5)
        End Using
    End Sub
End Class

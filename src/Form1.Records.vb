' Loads and saves announcement settings as text files in the ANONS_KAYITLAR folder beside the
' executable, and moves schedule data between the form's controls and parallel arrays. Every file
' routine uses file number 1 and closes it before returning, so these routines must run one after
' another, never nested. Each load routine reads fields in exactly the order its save counterpart
' writes them, so any change to one side must be made to the other. The visibility routines show
' the first N rows of a schedule, where N is the count list's SelectedIndex. The transfer routines
' convert between masked "hour-minute" text and separate hour and minute arrays, with ZIL_ADET(1)
' used for HAFTAICI and ZIL_ADET(2) for CUMA.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ANONS_ISIM_YUKLEME()

        ' The file must already exist and hold at least 34 fields, or Input raises an error.
        ' Passing a Text property to Input's ByRef parameter works because VB copies the value
        ' back into the property after the call.
        FileOpen(1, Application.StartupPath & "\ANONS_KAYITLAR\ANS_TEXT.txt", OpenMode.Input)
        Input(1, TextB1.Text)
        Input(1, TextB2.Text)
        Input(1, TextB3.Text)
        Input(1, TextB4.Text)
        Input(1, TextB5.Text)
        Input(1, TextB6.Text)
        Input(1, TextB7.Text)
        Input(1, TextB8.Text)
        Input(1, TextB9.Text)
        Input(1, TextB10.Text)
        Input(1, TextB11.Text)
        Input(1, TextB12.Text)
        Input(1, TextB13.Text)
        Input(1, TextB14.Text)
        Input(1, TextB15.Text)
        Input(1, TextB16.Text)
        Input(1, TextB17.Text)
        Input(1, TextB18.Text)
        Input(1, TextB19.Text)
        Input(1, TextB20.Text)
        Input(1, TextB21.Text)
        Input(1, TextB22.Text)
        Input(1, TextB23.Text)
        Input(1, TextB24.Text)
        Input(1, TextB25.Text)
        Input(1, TextB26.Text)
        Input(1, TextB27.Text)
        Input(1, TextB28.Text)
        Input(1, TextB29.Text)
        Input(1, TextB30.Text)
        Input(1, TextB31.Text)
        Input(1, TextB32.Text)
        Input(1, TextB33.Text)
        Input(1, TextB34.Text)
        FileClose(1)

    End Sub
    Private Sub ANONS_ISIM_KAYDETME()
        ' OpenMode.Output truncates the file. WriteLine puts quotes around each string, so a comma
        ' inside a text box stays part of one field when Input reads it back.
        FileOpen(1, Application.StartupPath & "\ANONS_KAYITLAR\ANS_TEXT.txt", OpenMode.Output)
        WriteLine(1, TextB1.Text)
        WriteLine(1, TextB2.Text)
        WriteLine(1, TextB3.Text)
        WriteLine(1, TextB4.Text)
        WriteLine(1, TextB5.Text)
        WriteLine(1, TextB6.Text)
        WriteLine(1, TextB7.Text)
        WriteLine(1, TextB8.Text)
        WriteLine(1, TextB9.Text)
        WriteLine(1, TextB10.Text)
        WriteLine(1, TextB11.Text)
        WriteLine(1, TextB12.Text)
        WriteLine(1, TextB13.Text)
        WriteLine(1, TextB14.Text)
        WriteLine(1, TextB15.Text)
        WriteLine(1, TextB16.Text)
        WriteLine(1, TextB17.Text)
        WriteLine(1, TextB18.Text)
        WriteLine(1, TextB19.Text)
        WriteLine(1, TextB20.Text)
        WriteLine(1, TextB21.Text)
        WriteLine(1, TextB22.Text)
        WriteLine(1, TextB23.Text)
        WriteLine(1, TextB24.Text)
        WriteLine(1, TextB25.Text)
        WriteLine(1, TextB26.Text)
        WriteLine(1, TextB27.Text)
        WriteLine(1, TextB28.Text)
        WriteLine(1, TextB29.Text)
        WriteLine(1, TextB30.Text)
        WriteLine(1, TextB31.Text)
        WriteLine(1, TextB32.Text)
        WriteLine(1, TextB33.Text)
        WriteLine(1, TextB34.Text)
        FileClose(1)
    End Sub

    Private Sub HAFTA_ICI_YUKLEME()
        FileOpen(1, Application.StartupPath & "\ANONS_KAYITLAR\HAFTAICI.txt", OpenMode.Input)
        ' Each row reads its time text and then its list index. The rows are indexed 1 to 32, and
        ' the count is read after all 64 row values.
        For i = 1 To 32
            Input(1, HICI_SAAT_MTB(i).Text)
            ' Setting SelectedIndex to a value outside the list's range, other than -1, throws
            ' ArgumentOutOfRangeException, so a stale file can break loading.
            Input(1, HICI_ANONS(i).SelectedIndex)
        Next
        Input(1, HICI_ZIL_ADET.SelectedIndex)
        FileClose(1)
    End Sub
    Private Sub HAFTA_ICI_KAYDET()
        FileOpen(1, Application.StartupPath & "\ANONS_KAYITLAR\HAFTAICI.txt", OpenMode.Output)
        For i = 1 To 32

            WriteLine(1, HICI_SAAT_MTB(i).Text)
            WriteLine(1, HICI_ANONS(i).SelectedIndex)
        Next
        ' The count goes last, giving 65 fields in total, which matches what HAFTA_ICI_YUKLEME
        ' reads.
        WriteLine(1, HICI_ZIL_ADET.SelectedIndex)
        FileClose(1)
    End Sub
    Private Sub HAFTAICI_GIZLE()
        ' All 32 rows and the four headers are hidden first, so lowering the count also hides rows
        ' that were shown before.
        For i = 1 To 32
            HICI_SAAT_MTB(i).Visible = False
            HICI_ANONS(i).Visible = False
            LBL_HICI_NAME(i).Visible = False
        Next
        H_SAAT(1).Visible = False
        H_SAAT(2).Visible = False
        H_SAAT(3).Visible = False
        H_SAAT(4).Visible = False
        H_ANONS(1).Visible = False
        H_ANONS(2).Visible = False
        H_ANONS(3).Visible = False
        H_ANONS(4).Visible = False

        ' SelectedIndex is used directly as the row count. Index 0 shows nothing, and index 10
        ' shows rows 1–10 together with header blocks 1 and 2. The value must not exceed 32.
        For i = 1 To HICI_ZIL_ADET.SelectedIndex
            HICI_SAAT_MTB(i).Visible = True
            HICI_ANONS(i).Visible = True
            LBL_HICI_NAME(i).Visible = True

            ' i is always at least 1 here, so block 1 appears whenever any row is shown. The
            ' blocks cover rows 1–8, 9–16, 17–24 and 25–32.
            If i > 0 Then
                H_SAAT(1).Visible = True
                H_ANONS(1).Visible = True
            End If
            If i > 8 Then
                H_SAAT(2).Visible = True
                H_ANONS(2).Visible = True
            End If
            If i > 16 Then
                H_SAAT(3).Visible = True
                H_ANONS(3).Visible = True
            End If
            If i > 24 Then
                H_SAAT(4).Visible = True
                H_ANONS(4).Visible = True
            End If
        Next
    End Sub
    Private Sub HAFTAICI_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
        For i = 1 To 32
            ' Exactly one of the four conditions matches any whole-number pair. Each part under 10
            ' gets a leading "0", so the mask always receives four digits: 7 and 5 become "0705",
            ' and 14 and 30 become "1430".
            If HICI_SAAT(i) > 9 And HICI_DAK(i) > 9 Then
                HICI_SAAT_MTB(i).Text = HICI_SAAT(i) & HICI_DAK(i)
            End If
            If HICI_SAAT(i) < 10 And HICI_DAK(i) < 10 Then
                HICI_SAAT_MTB(i).Text = "0" & HICI_SAAT(i) & "0" & HICI_DAK(i)
            End If
            If HICI_SAAT(i) < 10 And HICI_DAK(i) > 9 Then
                HICI_SAAT_MTB(i).Text = "0" & HICI_SAAT(i) & HICI_DAK(i)
            End If
            If HICI_SAAT(i) > 9 And HICI_DAK(i) < 10 Then
                HICI_SAAT_MTB(i).Text = HICI_SAAT(i) & "0" & HICI_DAK(i)
            End If
        Next

        For i = 1 To 32
            HICI_ANONS(i).SelectedIndex = HICI_ANONS_SIRA(i)
        Next
        ' Slot 1 of ZIL_ADET holds the HAFTAICI count.
        HICI_ZIL_ADET.SelectedIndex = ZIL_ADET(1)
    End Sub
    Private Sub HAFTAICI_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()

        For i = 1 To 32
            ' TextBox1 and TextBox2 serve as scratch buffers, so their visible contents are
            ' overwritten on every row.
            TextBox1.Text = "" : TextBox2.Text = ""
            ' Characters 0–1 are the hour and 3–4 are the minute. Position 2 is skipped because
            ' the mask's literal sits there when Text includes literals. A text shorter than five
            ' characters makes Chars throw.
            For k = 0 To 4
                If k = 0 Or k = 1 Then
                    TextBox1.Text += HICI_SAAT_MTB(i).Text.Chars(k)
                End If
                If k = 3 Or k = 4 Then
                    TextBox2.Text += HICI_SAAT_MTB(i).Text.Chars(k)
                End If
            Next
            ' The two-character strings are assigned as they are, so any conversion to the array's
            ' element type is implicit. For example, "08" becomes 8 if the element type is
            ' numeric.
            HICI_SAAT(i) = TextBox1.Text
            HICI_DAK(i) = TextBox2.Text
        Next
        For i = 1 To 32
            HICI_ANONS_SIRA(i) = HICI_ANONS(i).SelectedIndex
        Next

        ZIL_ADET(1) = HICI_ZIL_ADET.SelectedIndex
    End Sub
    Private Sub CUMA_YUKLEME()
        ' Reads CUMA.txt with the same 65-field layout as HAFTAICI.txt.
        FileOpen(1, Application.StartupPath & "\ANONS_KAYITLAR\CUMA.txt", OpenMode.Input)
        For i = 1 To 32
            Input(1, CUMA_SAAT_MTB(i).Text)
            Input(1, CUMA_ANONS(i).SelectedIndex)
        Next
        Input(1, CUMA_ZIL_ADET.SelectedIndex)
        FileClose(1)
    End Sub
    Private Sub CUMA_KAYDET()
        FileOpen(1, Application.StartupPath & "\ANONS_KAYITLAR\CUMA.txt", OpenMode.Output)
        For i = 1 To 32
            WriteLine(1, CUMA_SAAT_MTB(i).Text)
            WriteLine(1, CUMA_ANONS(i).SelectedIndex)
        Next
        WriteLine(1, CUMA_ZIL_ADET.SelectedIndex)
        FileClose(1)
    End Sub
    Private Sub CUMA_GIZLE()
        For i = 1 To 32
            CUMA_SAAT_MTB(i).Visible = False
            CUMA_ANONS(i).Visible = False
            LBL_CUMA_NAME(i).Visible = False
        Next
        C_SAAT(1).Visible = False
        C_SAAT(2).Visible = False
        C_SAAT(3).Visible = False
        C_SAAT(4).Visible = False
        C_ANONS(1).Visible = False
        C_ANONS(2).Visible = False
        C_ANONS(3).Visible = False
        C_ANONS(4).Visible = False
        ' Uses the same row and block rules as HAFTAICI_GIZLE, driven by CUMA_ZIL_ADET.
        For i = 1 To CUMA_ZIL_ADET.SelectedIndex
            CUMA_SAAT_MTB(i).Visible = True
            CUMA_ANONS(i).Visible = True
            LBL_CUMA_NAME(i).Visible = True

            If i > 0 Then
                C_SAAT(1).Visible = True
                C_ANONS(1).Visible = True
            End If
            If i > 8 Then
                C_SAAT(2).Visible = True
                C_ANONS(2).Visible = True
            End If
            If i > 16 Then
                C_SAAT(3).Visible = True
                C_ANONS(3).Visible = True
            End If
            If i > 24 Then
                C_SAAT(4).Visible = True
                C_ANONS(4).Visible = True
            End If
        Next
    End Sub
    Private Sub CUMA_DEGISKENLERDEKI_VERILERI_MASKEDTEXTBOXA_AKTAR()
        For i = 1 To 32
            ' Uses the same zero-padding as the HAFTAICI version, so 9 and 0 become "0900".
            If CUMA_SAAT(i) > 9 And CUMA_DAK(i) > 9 Then
                CUMA_SAAT_MTB(i).Text = CUMA_SAAT(i) & CUMA_DAK(i)
            End If
            If CUMA_SAAT(i) < 10 And CUMA_DAK(i) < 10 Then
                CUMA_SAAT_MTB(i).Text = "0" & CUMA_SAAT(i) & "0" & CUMA_DAK(i)
            End If
            If CUMA_SAAT(i) < 10 And CUMA_DAK(i) > 9 Then
                CUMA_SAAT_MTB(i).Text = "0" & CUMA_SAAT(i) & CUMA_DAK(i)
            End If
            If CUMA_SAAT(i) > 9 And CUMA_DAK(i) < 10 Then
                CUMA_SAAT_MTB(i).Text = CUMA_SAAT(i) & "0" & CUMA_DAK(i)
            End If
        Next
        For i = 1 To 32
            CUMA_ANONS(i).SelectedIndex = CUMA_ANONS_SIRA(i)
        Next
        ' Slot 2 of ZIL_ADET holds the CUMA count and is written back by
        ' CUMA_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR.
        CUMA_ZIL_ADET.SelectedIndex = ZIL_ADET(2)
    End Sub
    Private Sub CUMA_MASKEDTEXTBOXTAKI_VERILERI_DEGISKENLERE_AKTAR()

        For i = 1 To 32
            TextBox1.Text = "" : TextBox2.Text = ""
            ' Uses the same character positions as the HAFTAICI parser: the hour from 0–1 and the
            ' minute from 3–4.
            For k = 0 To 4
                If k = 0 Or k = 1 Then
                    TextBox1.Text += CUMA_SAAT_MTB(i).Text.Chars(k)
                End If
                If k = 3 Or k = 4 Then
                    TextBox2.Text += CUMA_SAAT_MTB(i).Text.Chars(k)
                End If
            Next
            CUMA_SAAT(i) = TextBox1.Text
            CUMA_DAK(i) = TextBox2.Text
        Next

        For i = 1 To 32
            CUMA_ANONS_SIRA(i) = CUMA_ANONS(i).SelectedIndex
        Next

        ZIL_ADET(2) = CUMA_ZIL_ADET.SelectedIndex
    End Sub
    Private Sub CUMARTESI_YUKLEME()
        ' Reads CUMARTESI.txt in the same 65-field order (32 time and index pairs, then the count)
        ' into the CMRTS controls.
        FileOpen(1, Application.StartupPath & "\ANONS_KAYITLAR\CUMARTESI.txt", OpenMode.Input)
        For i = 1 To 32
            Input(1, CMRTS_SAAT_MTB(i).Text)
            Input(1, CMRTS_ANONS(i).SelectedIndex)
        Next
        Input(1, CMRTS_ZIL_ADET.SelectedIndex)
        FileClose(1)
    End Sub


End Class

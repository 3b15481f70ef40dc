' Form1 is driven on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    Public ReadOnly DayFiles() As String = {"HAFTAICI", "CUMA", "CUMARTESI", "PAZAR"}
    Public ReadOnly Data As String = Path.Combine(Application.StartupPath, "ANONS_KAYITLAR")

    Function Shown() As ANONS_SISTEMI.Form1
        Dim form As New ANONS_SISTEMI.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function Times(form As ANONS_SISTEMI.Form1, day As Integer) As MaskedTextBox()
        Return {form.HICI_SAAT_MTB, form.CUMA_SAAT_MTB, form.CMRTS_SAAT_MTB, form.PAZAR_SAAT_MTB}(day)
    End Function

    Function Indexes(form As ANONS_SISTEMI.Form1, day As Integer) As ComboBox()
        Return {form.HICI_ANONS, form.CUMA_ANONS, form.CMRTS_ANONS, form.PAZAR_ANONS}(day)
    End Function

    Function Count(form As ANONS_SISTEMI.Form1, day As Integer) As ComboBox
        Return {form.HICI_ZIL_ADET, form.CUMA_ZIL_ADET, form.CMRTS_ZIL_ADET, form.PAZAR_ZIL_ADET}(day)
    End Function

    Function DayButton(form As ANONS_SISTEMI.Form1, day As Integer) As Button
        Return {form.HAFTAICI_BT, form.CUMA_BT, form.CUMARTESI_BT, form.PAZAR_BT}(day)
    End Function

    Function Grids(form As ANONS_SISTEMI.Form1) As String()
        Return Enumerable.Range(0, 4).Select(Function(day) Grid(form, day)).ToArray()
    End Function

    ' A day as "N rings, hh:mm/ii ..." for its 32 rows, the device stand-in's words, from the boxes.
    Function Grid(form As ANONS_SISTEMI.Form1, day As Integer) As String
        Dim text As String = Count(form, day).SelectedIndex & " rings,"
        For i = 1 To 32
            text &= " " & Times(form, day)(i).Text & "/" & Indexes(form, day)(i).SelectedIndex.ToString("00")
        Next
        Return text
    End Function

    ' The same from the day's file.
    Function FileGrid(day As Integer) As String
        Dim values() As String = Fields(DayFiles(day))
        Dim text As String = values(64) & " rings,"
        For i = 0 To 31
            text &= " " & values(2 * i) & "/" & CInt(values(2 * i + 1)).ToString("00")
        Next
        Return text
    End Function

    Function Fields(name As String) As String()
        Return File.ReadAllLines(Path.Combine(Data, name & ".txt")).Select(Function(line) line.Trim(""""c)).ToArray()
    End Function

    Function Names(form As ANONS_SISTEMI.Form1) As String()
        Return Enumerable.Range(1, 34).Select(Function(n) form.Controls.Find("TextB" & n, True)(0).Text).ToArray()
    End Function

    ' The data files' bytes, to put back once a test has had the form write them.
    Function SavedData() As Dictionary(Of String, Byte())
        Return Directory.GetFiles(Data).ToDictionary(Function(name) name, Function(name) File.ReadAllBytes(name))
    End Function

    Sub Restore(saved As Dictionary(Of String, Byte()))
        For Each item In saved
            File.WriteAllBytes(item.Key, item.Value)
        Next
    End Sub

    ' Clicks the button and closes the message box that it shows; returns the box's caption.
    Function ClickThroughMessage(button As Button) As String
        Dim caption As String = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(open) open.Modal)
                If box IsNot Nothing Then
                    caption = box.Text
                    box.Close()
                End If
            End Sub
        closer.Start()
        button.PerformClick()
        closer.Dispose()
        Return caption
    End Function
End Module

' Runs a class's tests in the order of their names.
Public Class ByName
    Implements Sdk.ITestCaseOrderer

    Public Function OrderTestCases(Of T As Abstractions.ITestCase)(testCases As IEnumerable(Of T)) As IEnumerable(Of T) Implements Sdk.ITestCaseOrderer.OrderTestCases
        Return testCases.OrderBy(Function(test) test.TestMethod.Method.Name)
    End Function
End Class

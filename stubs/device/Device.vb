' Stand-in for the announcement device at the far end of the serial line; it is not the real
' device's firmware. Written from what Form1 sends and reads: it answers the "ANS" probes,
' keeps an upload (four schedules, four ring counts) in a memory that starts erased, sends that
' memory back on a read in the order Form1 reads it, and prints one line for each thing it did.
' Usage: mono Device.exe PORT (line.sh starts it on its end of the line).
Module Device

    ' Four schedules of 32 x (hour, minute, announcement index 0-33): weekdays, Friday,
    ' Saturday, Sunday; then their four ring counts. An erased memory reads 0xFF.
    ReadOnly Memory(4 * 96 + 4 - 1) As Byte
    ReadOnly DayNames() As String = {"weekday", "Friday", "Saturday", "Sunday"}
    Dim Port As SerialPort

    Sub Main(args As String())
        For i = 0 To Memory.Length - 1
            Memory(i) = &HFF
        Next
        Port = New SerialPort(args(0), 9600)
        Port.Open()
        Console.WriteLine("device ready on " & args(0) & ", memory erased")

        ' The probe's last byte says what follows: Chr(20) play, vbLf upload, Chr(15) read.
        Dim mode As Integer = -1
        Dim frames As Integer = 0
        Dim played As Boolean = False
        Dim head As String = ""
        Do
            head = Right(head & Chr(Port.ReadByte()), 3)
            If head = "ANS" Then
                Dim probe As Integer = Port.ReadByte()
                If probe <> mode Or frames > 0 Then Console.WriteLine("probe answered, mode " & probe)
                mode = probe : frames = 0 : played = False
                Port.Write(New Byte() {CByte(probe)}, 0, 1)
            ElseIf head = "DTA" Then
                Select Case mode
                    Case 20 ' play: the same number comes six times and plays once
                        Dim number As Integer = Port.ReadByte()
                        If Not played Then Console.WriteLine("announcement " & number & " played")
                        played = True
                    Case 10 ' upload: per day 32 records and the ring count, then the clock
                        Dim day As Integer = frames \ 33
                        If day < 4 And frames Mod 33 < 32 Then
                            ReadFully(Memory, day * 96 + (frames Mod 33) * 3, 3)
                        ElseIf day < 4 Then
                            Memory(384 + day) = CByte(Port.ReadByte())
                            Console.WriteLine(DayNames(day) & " schedule stored: " & Schedule(day))
                        ElseIf day = 4 And frames Mod 33 = 0 Then
                            Dim c(6) As Byte
                            ReadFully(c, 0, 7)
                            Console.WriteLine(String.Format("clock set: 20{6:00}-{4:00}-{5:00} {0:00}:{1:00}:{2:00}, day of week {3}", c(0), c(1), c(2), c(3), c(4), c(5), c(6)))
                        End If
                        frames += 1
                    Case 15 ' read: each request after the first sends the next part
                        Port.ReadByte()
                        frames += 1
                        If frames >= 2 And frames <= 5 Then
                            Port.Write(Memory, (frames - 2) * 96, 96)
                            Console.WriteLine(DayNames(frames - 2) & " schedule sent")
                        ElseIf frames = 6 Then
                            Port.Write(Memory, 384, 4)
                            Console.WriteLine("ring counts sent")
                        End If
                End Select
            End If
        Loop
    End Sub

    Sub ReadFully(buffer As Byte(), offset As Integer, count As Integer)
        Do While count > 0
            Dim got As Integer = Port.Read(buffer, offset, count)
            offset += got : count -= got
        Loop
    End Sub

    ' "N rings, hh:mm/ii ..." for all 32 records of a day, as they stand in memory.
    Function Schedule(day As Integer) As String
        Dim text As String = Memory(384 + day) & " rings,"
        For i = 0 To 31
            Dim at As Integer = day * 96 + i * 3
            text &= String.Format(" {0:00}:{1:00}/{2:00}", Memory(at), Memory(at + 1), Memory(at + 2))
        Next
        Return text
    End Function
End Module

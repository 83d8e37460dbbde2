' Stand-in for the maker's USB (FTDI) interface library, the DC590B board it drives and the
' OBDEREN4156 demo board on the DC590B's I2C bus. The board is a text file named by the setting
' DC590B_BOARD: one line per I2C target, its write address then its bytes, in two-digit hex.
' 12 is the OBDEREN4156 (registers 0 to 6); C0 is the DC590B's GPIO port, whose bit 3 of the
' first byte is the chip's INTbar pin. The file is read at each send and written back after a
' write.
Imports System.IO

Namespace QuadeLia

    Public Class FTDIinterface

        Private Const ChipAddr As String = "12"
        Private Const GPIOAddr As String = "C0"

        Public strReadBuffer As String = ""
        Private boardFile As String
        Private replies As String = ""
        Private registerPointer As Integer

        Public Function FTDIopenbyname(ByVal description As String) As String
            boardFile = Environment.GetEnvironmentVariable("DC590B_BOARD")
            If String.IsNullOrEmpty(boardFile) OrElse Not File.Exists(boardFile) Then Return "Open failed"
            Return "Open success"
        End Function

        ''' <summary>
        ''' Runs a DC590B command string: s start, Sxx send a byte (the first after s is the
        ''' address), Q and R read a byte, p stop; MX empties the reply queue, MI changes nothing.
        ''' </summary>
        Public Sub FTDIsend(ByVal command As String)
            If command = "MX" Then
                replies = ""
                Return
            ElseIf command = "MI" Then
                Return
            ElseIf Not File.Exists(boardFile) Then
                replies &= "X"
                Return
            End If

            Dim board As New List(Of String())
            For Each line As String In File.ReadAllLines(boardFile)
                Dim fields As String() = line.ToUpper.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                If fields.Length > 0 Then board.Add(fields)
            Next

            Dim target As String() = Nothing
            Dim addressNext, reading, chip, dropped, written, pointerNext As Boolean
            Dim index As Integer
            Dim i As Integer = 0
            While i < command.Length
                Dim c As Char = command(i)
                i += 1
                If c = "s"c OrElse c = "p"c Then
                    addressNext = (c = "s"c)
                    dropped = False
                    target = Nothing
                ElseIf dropped Then
                    If c = "S"c Then i += 2
                ElseIf c = "S"c Then
                    Dim value As Byte = Convert.ToByte(command.Substring(i, 2), 16)
                    i += 2
                    If addressNext Then
                        addressNext = False
                        target = board.Find(Function(f) f(0) = (value And &HFE).ToString("X2"))
                        If target Is Nothing Then
                            replies &= "N"
                            dropped = True
                        Else
                            reading = (value And 1) = 1
                            chip = (target(0) = ChipAddr)
                            pointerNext = chip AndAlso Not reading
                            index = If(chip, registerPointer, 0)
                        End If
                    ElseIf target IsNot Nothing AndAlso Not reading Then
                        If pointerNext Then
                            pointerNext = False
                            registerPointer = value
                            index = value
                        Else
                            ' A pointer past the line's last byte wraps around to its first.
                            target(1 + index Mod (target.Length - 1)) = value.ToString("X2")
                            If chip AndAlso index = 6 Then ReleaseINTbar(board)
                            index += 1
                            If chip Then registerPointer = index
                            written = True
                        End If
                    End If
                ElseIf (c = "Q"c OrElse c = "R"c) AndAlso target IsNot Nothing AndAlso reading Then
                    replies &= target(1 + index Mod (target.Length - 1))
                    index += 1
                    If chip Then registerPointer = index
                End If
            End While

            If written Then
                Dim lines As New List(Of String)
                For Each fields As String() In board
                    lines.Add(String.Join(" ", fields))
                Next
                File.WriteAllLines(boardFile, lines)
            End If
        End Sub

        ' Writing register 6 of the chip clears its interrupt, which lets INTbar go high again.
        Private Shared Sub ReleaseINTbar(ByVal board As List(Of String()))
            Dim gpio As String() = board.Find(Function(f) f(0) = GPIOAddr)
            If gpio IsNot Nothing Then gpio(1) = (Convert.ToByte(gpio(1), 16) Or &H8).ToString("X2")
        End Sub

        ''' <summary>
        ''' Moves count queued characters (all of them when count is 0) into strReadBuffer.
        ''' </summary>
        Public Function FTDIreceive(ByVal count As Integer) As String
            If count = 0 Then count = replies.Length
            Dim taken As Integer = Math.Min(count, replies.Length)
            strReadBuffer = replies.Substring(0, taken)
            replies = replies.Substring(taken)
            If taken = count AndAlso taken > 0 Then Return "Read success"
            Return "Read failed"
        End Function

        Public Sub FTDIclose()
            replies = ""
            boardFile = Nothing
        End Sub

        ''' <summary>
        ''' Opens file with the desktop's opener, xdg-open; above 32 when that started, else 2
        ''' (not found).
        ''' </summary>
        Public Shared Function ShellExecuteA(ByVal hwnd As Integer, ByVal operation As String, ByVal file As String, ByVal parameters As String, ByVal directory As String, ByVal showCmd As Integer) As Integer
            Try
                Process.Start(New ProcessStartInfo("xdg-open", """" & file & """") With {.UseShellExecute = False})
                Return 42
            Catch ex As Exception
                Return 2
            End Try
        End Function

    End Class

End Namespace

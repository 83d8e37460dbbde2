Imports System.Reflection
Imports TellaLix.DemoBoards.DC1674AB

' One window at a time: the default instance, the board setting and the working folder are shared.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a folder of its own, holding its board file and the saved settings, and starts
''' the main window the way the program does: VB's default instance of D4156.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly BoardFile As String = Path.Combine(Folder, "board.txt")
    Private ReadOnly startDirectory As String = Environment.CurrentDirectory
    Protected Window As D4156

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        File.WriteAllText(BoardFile, "12 1F 1F F4 40 E0 7E FC" & vbLf & "C0 F7 00" & vbLf)
        Environment.SetEnvironmentVariable("DC590B_BOARD", BoardFile)
        Environment.CurrentDirectory = Folder
    End Sub

    Protected Function Start() As D4156
        Window = Global.TellaLix.DemoBoards.DC1674AB.My.MyProject.Forms.D4156
        Window.Show()
        Return Window
    End Function

    ''' <summary>Runs the message loop long enough for the window's timer to poll the board.</summary>
    Protected Shared Sub Poll()
        Dim until As Date = Date.Now.AddMilliseconds(350)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Protected Shared Sub UserClick(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>The byte at index (0 = first byte) of the board file's line for address.</summary>
    Protected Function Board(ByVal address As String, ByVal index As Integer) As String
        Return BoardLine(address)(index + 1)
    End Function

    Protected Sub SetBoard(ByVal address As String, ByVal index As Integer, ByVal value As String)
        Dim lines As String() = File.ReadAllLines(BoardFile)
        For n As Integer = 0 To lines.Length - 1
            Dim fields As String() = lines(n).Split(" "c)
            If fields(0) = address Then
                fields(index + 1) = value
                lines(n) = String.Join(" ", fields)
            End If
        Next
        File.WriteAllLines(BoardFile, lines)
    End Sub

    Private Function BoardLine(ByVal address As String) As String()
        For Each line As String In File.ReadAllLines(BoardFile)
            If line.StartsWith(address & " ") Then Return line.Split(" "c)
        Next
        Throw New InvalidDataException("no line for " & address)
    End Function

    ''' <summary>
    ''' Answers the next window that opens (a dialog or a message) from inside its message loop,
    ''' so that a test never waits on it.
    ''' </summary>
    Protected Shared Sub Answer(ByVal answerWith As Action(Of Form))
        Dim known As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, _
            Sub()
                Dim opened As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso Not known.Contains(f))
                If opened IsNot Nothing Then
                    watch.Dispose()
                    answerWith(opened)
                End If
            End Sub
        watch.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Window IsNot Nothing AndAlso Not Window.IsDisposed Then Window.Close()
        Environment.CurrentDirectory = startDirectory
        Directory.Delete(Folder, True)
    End Sub
End Class

' Starts the program once for the whole run, as it starts itself: My.Application on a thread of
' its own, which creates, shows and pumps the default Form1. A socat pseudo-terminal pair plays
' the board: the program's side is listed as PortName, and Send writes to the other side.
<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

Public Class ProgramFixture
    Implements IDisposable

    Public Const PortName As String = "/dev/ttyACM90"
    Private ReadOnly boardName As String = IO.Path.Combine(IO.Path.GetTempPath(), "syvaVik-board")
    Private ReadOnly socat As Diagnostics.Process
    Private ReadOnly board As IO.FileStream
    Public ReadOnly Form As syvaVik.Form1

    Public Sub New()
        RemoveLinks()
        socat = Diagnostics.Process.Start("socat", "pty,raw,echo=0,link=" & boardName & " pty,raw,echo=0,link=" & PortName)
        WaitFor(Function() IO.File.Exists(PortName) AndAlso IO.File.Exists(boardName))
        board = New IO.FileStream(boardName, IO.FileMode.Open, IO.FileAccess.Write)
        Dim program As New Threading.Thread(Sub() syvaVik.My.MyProject.Application.Run(New String() {})) With {.IsBackground = True}
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        WaitFor(Function() Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).IsHandleCreated)
        Form = CType(Application.OpenForms(0), syvaVik.Form1)
    End Sub

    ' Runs on the program's own thread, as the window's events do.
    Public Function Ui(Of T)(read As Func(Of T)) As T
        Return CType(Form.Invoke(read), T)
    End Function

    Public Sub Ui(act As Action)
        Form.Invoke(act)
    End Sub

    Public Sub Send(line As String)
        Dim bytes = Text.Encoding.ASCII.GetBytes(line & vbLf)
        board.Write(bytes, 0, bytes.Length)
        board.Flush()
    End Sub

    Public Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(10)
        Do Until condition()
            Assert.True(DateTime.Now < until, "timed out")
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' Form1's port, late bound: the stand-in off Windows, the real one on it.
    Public Function Serial() As Object
        Return GetType(syvaVik.Form1).GetField("Serial", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form)
    End Function

    Public Sub OpenPort()
        Ui(Sub()
               Form.portSelect.SelectedItem = PortName
               Form.btnOpen.PerformClick()
           End Sub)
    End Sub

    ' CLOSE closes the port at once, with no line from the board.
    Public Sub ClosePort()
        Ui(Sub() Form.btnClose.PerformClick())
        Assert.False(Serial().IsOpen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        board.Dispose()
        socat.Kill()
        RemoveLinks()
    End Sub

    ' A killed socat leaves its links behind.
    Private Sub RemoveLinks()
        IO.File.Delete(PortName)
        IO.File.Delete(boardName)
    End Sub
End Class

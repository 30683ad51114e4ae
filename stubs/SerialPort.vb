' Stand-in for System.IO.Ports.SerialPort, compiled into the program only off Windows (Mono).
' Mono's own SerialPort refuses a pseudo-terminal on Open and never raises DataReceived; this one
' opens the port's device file, reads it on a background thread and raises DataReceived there for
' each chunk of bytes that arrives; Close ends the reading at once. It holds only the members that
' Form1 calls.
Namespace Global.System.IO.Ports
    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Class SerialPort
        Private ReadOnly portName As String
        Private ReadOnly baudRate As Integer
        Private stream As IO.FileStream
        ' Text read from the port that ReadLine has not returned yet.
        Private ReadOnly pending As New Text.StringBuilder()

        Public Property ReadTimeout As Integer
        Public Property WriteTimeout As Integer
        ' Kept as set: a pseudo-terminal has no RTS line.
        Public Property RtsEnable As Boolean

        Public Event DataReceived(sender As Object, e As SerialDataReceivedEventArgs)

        Public Sub New(portName As String, baudRate As Integer)
            Me.portName = portName
            Me.baudRate = baudRate
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return stream IsNot Nothing
            End Get
        End Property

        Public Sub Open()
            ' The line runs at the given speed, raw and without echo, as the real port sets it.
            Dim info As New Diagnostics.ProcessStartInfo("stty", "-F """ & portName & """ " & baudRate & " raw -echo") With {
                .UseShellExecute = False, .RedirectStandardError = True}
            Using stty = Diagnostics.Process.Start(info)
                Dim errors = stty.StandardError.ReadToEnd()
                stty.WaitForExit()
                If stty.ExitCode <> 0 Then Throw New IO.IOException(errors)
            End Using
            stream = New IO.FileStream(portName, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
            Dim reader As New Threading.Thread(AddressOf ReadLoop) With {.IsBackground = True}
            reader.Start()
        End Sub

        Public Function ReadLine() As String
            Dim text = pending.ToString()
            Do While text.IndexOf(vbLf) < 0
                If ReadChunk() < 0 Then Throw New IO.EndOfStreamException()
                text = pending.ToString()
            Loop
            Dim length = text.IndexOf(vbLf)
            pending.Remove(0, length + 1)
            Return text.Substring(0, length)
        End Function

        ' Waits for a read in progress, so that no byte that comes after the close is taken.
        Public Sub Close()
            SyncLock pending
                If stream IsNot Nothing Then stream.Dispose()
                stream = Nothing
            End SyncLock
        End Sub

        Private Sub ReadLoop()
            Try
                Dim count As Integer
                Do
                    count = ReadChunk()
                    If count > 0 Then RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs())
                Loop While count >= 0
            Catch ex As IO.IOException
                ' The device went away, as when the board is unplugged: reading ends.
            End Try
        End Sub

        ' Waits up to 100 ms for bytes: gives how many came, 0 for none yet, -1 once the port is closed
        ' or the device is gone.
        Private Function ReadChunk() As Integer
            Dim current = stream
            If current Is Nothing Then Return -1
            Dim ready As New PollFd With {.fd = current.SafeFileHandle.DangerousGetHandle().ToInt32(), .events = 1}
            If poll(ready, 1, 100) <= 0 Then Return 0
            SyncLock pending
                If stream Is Nothing Then Return -1
                Dim buffer(4095) As Byte
                Dim count = stream.Read(buffer, 0, buffer.Length)
                pending.Append(Text.Encoding.ASCII.GetString(buffer, 0, count))
                Return If(count = 0, -1, count)
            End SyncLock
        End Function

        Private Structure PollFd
            Public fd As Integer
            Public events As Short
            Public revents As Short
        End Structure

        <Runtime.InteropServices.DllImport("libc")>
        Private Shared Function poll(ByRef fds As PollFd, count As UInteger, timeout As Integer) As Integer
        End Function
    End Class
End Namespace

''' <summary>
''' A window for choosing a serial port, opening it at 115200 baud and watching the lines a board
''' sends. Each line is read on the port's event thread, compared with the previous one, and handled
''' by its prefix. "Pb" and "Db" lines update the fourteen boxes and labels held in Module1, and "~"
''' lines go to the text monitor, with every control change run on the UI thread through Invoke. The
''' title bar, title label and icon share one drag state, so any of them moves the window. The reset
''' checkbox only takes effect on RTS when a port is opened.
''' </summary>
Public Class Form1
    ' Variables for dragging form
    Dim drag As Boolean
    ' mov X and Y
    Dim mousex As Integer
    Dim mousey As Integer

    ' Serial Var's
    Dim incoming As String = ""
    ''' <summary>
    ''' Holds the last line read, so an identical line that follows is skipped and a repeated "~"
    ''' message prints only once.
    ''' </summary>
    Dim oldincoming As String = ""
    Dim Serial As IO.Ports.SerialPort
    Dim isPortClose As Boolean = False
    ''' <summary>
    ''' Copied to RtsEnable only in btnOpen_Click, so changing the checkbox while a port is open has
    ''' no effect until it is reopened.
    ''' </summary>
    Dim Reset As Boolean = False

    ' Fn for drag and move
    Private Sub mDown()
        drag = True
        ' Stores where the form was grabbed: with the cursor at X=500 and Left=400, mousex is 100,
        ' and moving the cursor to 600 sets Left to 500, so the grab point stays under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub mMove()
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub mUp()
        drag = False
    End Sub

    ' Draggindg form
    Private Sub titleBar_MouseDown(sender As Object, e As MouseEventArgs) Handles titleBar.MouseDown
        mDown()
    End Sub

    Private Sub titleBar_MouseMove(sender As Object, e As MouseEventArgs) Handles titleBar.MouseMove
        mMove()
    End Sub

    Private Sub titleBar_MouseUp(sender As Object, e As MouseEventArgs) Handles titleBar.MouseUp
        mUp()
    End Sub

    Private Sub lblTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles lblTitle.MouseDown
        mDown()
    End Sub

    Private Sub lblTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitle.MouseMove
        mMove()
    End Sub

    Private Sub lblTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles lblTitle.MouseUp
        mUp()
    End Sub

    Private Sub icon_MouseDown(sender As Object, e As MouseEventArgs) Handles iconForm.MouseDown
        mDown()
    End Sub

    Private Sub icon_MouseMove(sender As Object, e As MouseEventArgs) Handles iconForm.MouseMove
        mMove()
    End Sub

    Private Sub icon_MouseUp(sender As Object, e As MouseEventArgs) Handles iconForm.MouseUp
        mUp()
    End Sub

    ' Exit form
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        End
    End Sub

    ' Receive serial info
    Private Sub SerialPort_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs)
        Dim sp As IO.Ports.SerialPort = CType(sender, IO.Ports.SerialPort)
        Try
            ' ReadLine waits for a newline or the 500 ms ReadTimeout; on a timeout incoming keeps
            ' its old value, which equals oldincoming and so is skipped below.
            incoming = sp.ReadLine
        Catch ex As TimeoutException
        End Try
        ' The close button closes the port itself and leaves isPortClose False.
        If isPortClose = True Then
            sp.Close()
            isPortClose = False
        End If
        ' Input port status
        If incoming <> oldincoming Then
            If (incoming.StartsWith("Pb") AndAlso incoming.Length >= 16) Then
                ' A shorter line, cut off on the way, is passed over. In "Pb00000000000001",
                ' the 14 flags start at index 2, and flag i drives stateBoxs(i).
                Dim flags = incoming.Substring(2, 14)
                ' loop to set values for port information
                For i As Integer = 0 To 13
                    ' DataReceived runs off the UI thread, so controls are changed through Invoke;
                    ' Invoke waits for the lambda to finish, so i still holds this iteration's
                    ' value when it runs.
                    Me.Invoke(Sub()
                                  If (flags.Substring(i, 1) = "1") Then
                                      Module1.stateBoxs(i).Visible = True
                                  Else
                                      Module1.stateBoxs(i).Visible = False
                                  End If
                              End Sub)
                Next
            ElseIf (incoming.StartsWith("Db") AndAlso incoming.Length >= 16) Then
                ' Uses the same 14-flag layout as "Pb": a '1' marks the pin as output "O",
                ' anything else as input "I".
                Dim flags = incoming.Substring(2, 14)
                ' loop to set values for port information
                For i As Integer = 0 To 13
                    Me.Invoke(Sub()
                                  If (flags.Substring(i, 1) = "1") Then
                                      Module1.dirLabels(i).Text = "O"
                                  Else
                                      Module1.dirLabels(i).Text = "I"
                                  End If
                              End Sub)
                Next
                ' print ln
            ElseIf incoming.StartsWith("~ln") Then
                ' Must be tested before the plain "~" case, since "~ln" also starts with "~"; this
                ' case adds a newline after the text.
                Me.Invoke(Sub()
                              TextBox1.Text += incoming.Substring(3)
                          End Sub)
                Me.Invoke(Sub()
                              TextBox1.Text += Environment.NewLine
                          End Sub)
                ' print
            ElseIf incoming.StartsWith("~") Then
                ' No newline is added, so the next printed text continues on the same row.
                Me.Invoke(Sub()
                              TextBox1.Text += incoming.Substring(1)
                          End Sub)
            End If
            Me.Invoke(Sub()
                          TextBox1.AppendText("")
                      End Sub)
        End If
        ' Updated even for lines that match no prefix, so a line is compared only with the one
        ' just before it.
        oldincoming = incoming
    End Sub

    ' Open serial
    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        ' Any failure in building or opening the port, such as a busy or invalid name, jumps to
        ' EH, which restores the controls disabled below.
        On Error GoTo EH

        TextBox1.SelectionStart = 0
        btnOpen.Enabled = False
        btnRefresh.Enabled = False

        ' The combo box text is the port name; the board must use the same 115200 baud.
        Serial = New System.IO.Ports.SerialPort(portSelect.Text, 115200)
        Serial.ReadTimeout = 500
        Serial.WriteTimeout = 500
        Serial.Open()

        If (Serial.IsOpen) Then
            Serial.RtsEnable = Reset
            ' Each open builds a new SerialPort, so the handler is attached once per port object.
            AddHandler Serial.DataReceived, AddressOf SerialPort_DataReceived
        End If

        portSelect.Enabled = False
        btnOpen.Visible = False
        btnClose.Enabled = True
        btnClose.Visible = True
        Exit Sub

EH:
        MsgBox("Can't connect to port.", vbOKOnly, "Error")
        portSelect.Enabled = True
        btnOpen.Enabled = True
        btnRefresh.Enabled = True
    End Sub

    ' Close serial
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        TextBox1.SelectionStart = 0
        btnClose.Enabled = False

        Try
            ' btnClose is shown only after a successful open, so Serial has been set by then.
            Serial.Close()
        Catch ex As TimeoutException
            MsgBox("Problems closing port.", vbOKOnly, "Error")
        End Try

        portSelect.Enabled = True
        btnClose.Visible = False
        btnOpen.Enabled = True
        btnOpen.Visible = True
        btnRefresh.Enabled = True
    End Sub

    ' load ports
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.None

        For Each portName As String In My.Computer.Ports.SerialPortNames
            portSelect.Items.Add(portName)
        Next

        If portSelect.Items.Count > 0 Then
            ' Selects the first port by default; with no ports the text stays as it was.
            portSelect.Text = portSelect.Items(0)
        End If
    End Sub

    ' Clear serial
    Private Sub txtClear_Click(sender As Object, e As EventArgs) Handles txtClear.Click
        TextBox1.Text = ""
    End Sub

    ' sync ports
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Clearing first keeps a refresh from listing ports twice.
        portSelect.Items.Clear()

        For Each portName As String In My.Computer.Ports.SerialPortNames
            portSelect.Items.Add(portName)
        Next

        If portSelect.Items.Count > 0 Then
            portSelect.Text = portSelect.Items(0)
        End If
    End Sub

    ' auto scroll serial monitor
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        'set the current caret position to the end
        Try
            With TextBox1
                ' With empty text this gives -1, and the negative SelectionStart throws; the empty
                ' Catch ignores it, so clearing the monitor doesn't fail.
                .SelectionStart = Len(.Text) - 1
                .ScrollToCaret()
            End With
        Catch ex As Exception
        End Try
    End Sub

    ' reset check
    Private Sub rstBoard_CheckedChanged(sender As Object, e As EventArgs) Handles rstBoard.CheckedChanged
        ' The value is only stored here; it is applied to RTS on the next open.
        If rstBoard.Checked Then
            Reset = True
        Else
            Reset = False
        End If
    End Sub
End Class

''' <summary>
''' Checks the main window that the shared fixture started: how it looks at start, how its port list
''' is filled, clearing the monitor, and dragging the window. Controls are read and changed through
''' program.Ui, so the work runs on the window's own thread. The "program" collection runs these
''' tests one at a time, on the same window that SerialTests uses, so each test puts back anything
''' it moves.
''' </summary>
<Collection("program")>
Public Class ProgramTests
    Private ReadOnly program As ProgramFixture
    Private ReadOnly Form As syvaVik.Form1

    Public Sub New(program As ProgramFixture)
        Me.program = program
        Form = program.Form
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsImagesAndIcon()
        Assert.True(program.Ui(Function() Form.Visible))
        Assert.Equal("syvaVik", Form.Text)
        Assert.NotNull(Form.Icon)
        Assert.NotNull(Form.iconForm.Image)
        Assert.NotNull(Form.btnExit.Image)
        Assert.NotNull(Form.btnRefresh.BackgroundImage)
        ' At start only Open shows; Close is expected to replace it once a port opens.
        Assert.True(program.Ui(Function() Form.btnOpen.Visible AndAlso Not Form.btnClose.Visible))
    End Sub

    <Fact>
    Public Sub PortListIsFilledOnLoadAndRefreshedWithoutDuplicates()
        ' Sorted, since the order of the names may change from one listing to the next.
        Dim expected = New Microsoft.VisualBasic.Devices.Ports().SerialPortNames.OrderBy(Function(name) name).ToArray()
        ' The fixture's socat link must be among the names the system lists, or later port tests
        ' could not select it.
        Assert.Contains(ProgramFixture.PortName, expected)
        Dim listed = Function() program.Ui(Function() Form.portSelect.Items.Cast(Of String)().OrderBy(Function(name) name).ToArray())
        Assert.Equal(expected, listed())
        ' With no selection, Refresh must relist the same names with none doubled, and then select
        ' the first one, so the box's text equals Items(0).
        program.Ui(Sub() Form.portSelect.SelectedIndex = -1)
        program.Ui(Sub() Form.btnRefresh.PerformClick())
        Assert.Equal(expected, listed())
        Assert.Equal(program.Ui(Function() Form.portSelect.Items(0)), program.Ui(Function() Form.portSelect.Text))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheSerialMonitor()
        program.Ui(Sub() Form.TextBox1.Text = "some text")
        program.Ui(Sub() Form.txtClear.PerformClick())
        Assert.Equal("", program.Ui(Function() Form.TextBox1.Text))
    End Sub

    <Fact>
    Public Sub DraggingTheTitleBarItsLabelOrItsIconMovesTheWindow()
        For Each part As Control In {Form.titleBar, Form.lblTitle, Form.iconForm}
            Dim start = program.Ui(Function() Form.Location)
            program.Ui(Sub()
                           ' The cursor goes to the part's point (2,2), the same point the Mouse
                           ' helper's arguments carry.
                           Cursor.Position = part.PointToScreen(New Point(2, 2))
                           Mouse(part, "OnMouseDown")
                           Cursor.Position += New Size(30, 20)
                           Mouse(part, "OnMouseMove")
                       End Sub)
            ' With the button held, a move of 30 by 20 must move the window by that same offset.
            Assert.Equal(start + New Size(30, 20), program.Ui(Function() Form.Location))
            program.Ui(Sub()
                           Mouse(part, "OnMouseUp")
                           ' After the button is released, moving back must leave the window where
                           ' it is.
                           Cursor.Position -= New Size(30, 20)
                           Mouse(part, "OnMouseMove")
                       End Sub)
            Assert.Equal(start + New Size(30, 20), program.Ui(Function() Form.Location))
            ' Restored so that the next part, and later tests, start from the same place.
            program.Ui(Sub() Form.Location = start)
        Next
    End Sub

    ' Raises a mouse event on a control as the window system would.
    Private Shared Sub Mouse(part As Control, handler As String)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        ' Calling the protected On method raises the control's event, so the form's handlers run
        ' as they would for a real mouse message.
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(part, {args})
    End Sub
End Class

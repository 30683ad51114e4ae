''' <summary>
''' Drives Form1 through the socat pair. Each test opens the port through the fixture, writes lines
''' to it as the board would, and waits until the window shows them. Each test closes the port again
''' at its end, so the next test finds it closed. The "program" collection shares the one window
''' with ProgramTests and runs the tests one after another.
''' </summary>
<Collection("program")>
Public Class SerialTests
    Private ReadOnly program As ProgramFixture
    Private ReadOnly Form As syvaVik.Form1

    Public Sub New(program As ProgramFixture)
        Me.program = program
        Form = program.Form
    End Sub

    <Fact>
    Public Sub OpenOpensThePortAt115200AndSwapsTheControls()
        program.OpenPort()
        Assert.True(program.Serial().IsOpen)
        Assert.Equal({False, True, True, False, False},
                     program.Ui(Function() {Form.btnOpen.Visible, Form.btnClose.Visible, Form.btnClose.Enabled, Form.portSelect.Enabled, Form.btnRefresh.Enabled}))
        Dim stty = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("stty", "-F " & ProgramFixture.PortName & " speed") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Equal("115200", stty.StandardOutput.ReadToEnd().Trim())
        program.ClosePort()
    End Sub

    <Fact>
    Public Sub OpenOnAPortThatCannotBeOpenedSaysSoAndGivesTheControlsBack()
        ' With no port selected, Open has to fail.
        program.Ui(Sub() Form.portSelect.SelectedIndex = -1)
        ' BeginInvoke rather than Ui: the error box is modal, so Invoke would block until it
        ' closed. The box runs its own message loop, which lets the later Ui calls through.
        Form.BeginInvoke(Sub() Form.btnOpen.PerformClick())
        ProgramFixture.WaitFor(Function() Application.OpenForms.Count > 1)
        Dim box = Application.OpenForms(1)
        Assert.Equal("Error", box.Text)
        program.Ui(Sub() box.Close())
        ' The test expects the controls back only after the box is closed, so it waits for them.
        ProgramFixture.WaitFor(Function() program.Ui(Function() Form.btnOpen.Enabled))
        Assert.Equal({True, True, True}, program.Ui(Function() {Form.btnOpen.Visible, Form.portSelect.Enabled, Form.btnRefresh.Enabled}))
    End Sub

    <Fact>
    Public Sub PinStatesLightTheStateBoxesFromD13ToD0()
        Dim boxes As Control() = {Form.PortDLed13, Form.PortDLed12, Form.PortDLed11, Form.PortDLed10, Form.PortDLed9, Form.PortDLed8,
            Form.PortBLed7, Form.PortBLed6, Form.PortBLed5, Form.PortBLed4, Form.PortBLed3, Form.PortBLed2, Form.PortBLedRx, Form.PortBLedTx}
        program.OpenPort()
        ' A line cut off on the way is passed over, and reading goes on.
        program.Send("Pb1")
        ' The pause lets the short line be read on its own before the first pattern follows it.
        Threading.Thread.Sleep(300)
        For Each flags In Patterns()
            program.Send("Pb" & flags)
            ' Each box's visibility becomes "1" or "0", in D13-to-D0 order. For "10000000000000",
            ' only PortDLed13 may be visible.
            ProgramFixture.WaitFor(Function() program.Ui(Function() String.Concat(boxes.Select(Function(b) If(b.Visible, "1", "0")))) = flags)
        Next
        program.ClosePort()
    End Sub

    <Fact>
    Public Sub PinDirectionsShowOutForOneAndInForAnythingElse()
        Dim labels As Label() = {Form.PortDDir13Label, Form.PortDDir12Label, Form.PortDDir11Label, Form.PortDDir10Label, Form.PortDDir9Label, Form.PortDDir8Label,
            Form.PortBDir7Label, Form.PortBDir6Label, Form.PortBDir5Label, Form.PortBDir4Label, Form.PortBDir3Label, Form.PortBDir2Label, Form.PortBDir1Label, Form.PortBDir0Label}
        program.OpenPort()
        program.Send("Db1")
        Threading.Thread.Sleep(300)
        For Each flags In Patterns().Append("x1111111111111")
            program.Send("Db" & flags)
            ' '1' maps to O, and '0' or 'x' map to I. So "x1111111111111" expects
            ' "IOOOOOOOOOOOOO", which shows that any flag but '1' reads as in.
            Dim expected = flags.Replace("1", "O").Replace("0", "I").Replace("x", "I")
            ProgramFixture.WaitFor(Function() program.Ui(Function() String.Concat(labels.Select(Function(l) l.Text))) = expected)
        Next
        program.ClosePort()
    End Sub

    <Fact>
    Public Sub SerialMonitorShowsTextLinesAndIgnoresARepeatedLine()
        program.OpenPort()
        ' Only the end of the text is compared, since text from earlier lines or tests may still
        ' be there.
        Dim shows = Function(text As String) program.Ui(Function() Form.TextBox1.Text).EndsWith(text)
        ' A "~ln" line is expected to add its text and a line break. A plain "~" line adds its
        ' text with no break, as the next wait shows.
        program.Send("~lnhello")
        ProgramFixture.WaitFor(Function() shows("hello" & Environment.NewLine))
        program.Send("~world")
        ProgramFixture.WaitFor(Function() shows("hello" & Environment.NewLine & "world"))
        ' The repeat shows nothing to wait for; the pause keeps it apart from the next line.
        program.Send("~world")
        Threading.Thread.Sleep(300)
        ' Had the repeated line been shown, the text would end in "worldworld!" and this wait
        ' would time out.
        program.Send("~!")
        ProgramFixture.WaitFor(Function() shows("hello" & Environment.NewLine & "world!"))
        program.ClosePort()
    End Sub

    <Fact>
    Public Sub CloseClosesThePortAndGivesTheControlsBackAtOnce()
        program.OpenPort()
        program.ClosePort()
        Assert.Equal({True, True, True, False}, program.Ui(Function() {Form.btnOpen.Visible, Form.portSelect.Enabled, Form.btnRefresh.Enabled, Form.btnClose.Visible}))
    End Sub

    <Fact>
    Public Sub ResetBoardSetsRtsOnlyWhenChecked()
        For Each checked In {True, False}
            program.Ui(Sub() Form.rstBoard.Checked = checked)
            program.OpenPort()
            ' RtsEnable is read late bound from whichever port object Form1 holds. Each state gets
            ' a fresh open and close.
            Assert.Equal(checked, CBool(program.Serial().RtsEnable))
            program.ClosePort()
        Next
    End Sub

    ' All flags set, then each flag alone, D13 first: a pin wired to the wrong control fails.
    Private Shared Function Patterns() As IEnumerable(Of String)
        ' 15 patterns: all fourteen set, then i zeros, a '1' and 13-i zeros. i=0 gives "1" and 13
        ' zeros (D13 alone), and i=13 gives 13 zeros and "1" (D0 alone).
        Return {New String("1"c, 14)}.Concat(Enumerable.Range(0, 14).Select(Function(i) New String("0"c, i) & "1" & New String("0"c, 13 - i)))
    End Function
End Class

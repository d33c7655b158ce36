Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading
Imports WindowsApplication1
Imports Xunit

''' <summary>
''' Runs the program's real entry point, which blocks until its main form closes, so the form is
''' inspected and closed from a timer tick inside that message loop.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheProgramOpensItsWindowWithPortsPicturesAndIcon()
        ' Set inside the tick handler and asserted only after Main returns, because the assertions
        ' cannot run while the loop is still going.
        Dim shown As DRV8801EVM = Nothing
        Dim visible, pictures As Boolean
        Dim ports As Object() = Nothing
        Dim selected As Integer
        ' A Windows Forms timer ticks on the thread that runs the message loop, so its handler can
        ' touch the form directly; 100 ms lets the form appear first.
        Dim look As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler look.Tick, Sub()
                                  ' Stopped first so there is exactly one inspection; a later tick
                                  ' would find no open panel, and Single would throw.
                                  look.Stop()
                                  shown = Application.OpenForms.OfType(Of DRV8801EVM)().Single()
                                  visible = shown.Visible
                                  ports = shown.cmbComPorts.Items.Cast(Of Object)().ToArray()
                                  selected = shown.cmbComPorts.SelectedIndex
                                  pictures = shown.PictureBox3.Image IsNot Nothing AndAlso shown.PictureBox1.Image IsNot Nothing AndAlso shown.Icon IsNot Nothing
                                  ' Closing the only main form ends Main's message loop, which
                                  ' lets the test continue to its assertions.
                                  shown.Close()
                              End Sub
        look.Start()
        ' The program's own start: My.Application creates the main form and runs it until it closes.
        WindowsApplication1.My.MyApplication.Main(New String() {})

        Assert.True(visible)
        Assert.True(pictures)
        Assert.Equal("DRV 8800-01 EVM", shown.Text)
        ' The combo box must list exactly the system's port names, in the same order.
        Assert.Equal(SerialPort.GetPortNames(), ports)
        ' With any ports the first is preselected; with an empty list SelectedIndex stays at -1.
        Assert.Equal(If(ports.Length > 0, 0, -1), selected)
    End Sub
End Class

' Each test runs the panel against a pseudo-terminal pair made by socat: the panel opens PortName,
' which SerialPort.GetPortNames lists, and the test plays the board at the other end. The modem-line
' library must be preloaded (tests/run.sh does it).
Public Class PanelTests
    Implements IDisposable

    ''' <summary>
    ''' Both names become symlinks that socat creates; they are deleted before and after each test,
    ''' so a stale link from an earlier run cannot satisfy the wait in the constructor.
    ''' </summary>
    Const PortName As String = "/dev/ttyUSB-test"
    Const PeerName As String = "/tmp/drv8801-test-peer"

    ReadOnly socat As Process
    ''' <summary>
    ''' The 50 ms read timeout keeps PlayBoard from blocking forever, so it rechecks running often
    ''' and Dispose's Join returns quickly.
    ''' </summary>
    ReadOnly peer As New SerialPort(PeerName, 9600) With {.ReadTimeout = 50}
    ReadOnly board As Thread
    ''' <summary>
    ''' Hands each received command from the board thread to the test thread as a hex string.
    ''' </summary>
    ReadOnly received As New Collections.Concurrent.BlockingCollection(Of String)
    ''' <summary>
    ''' Cleared by a test to make the board take commands but stay silent.
    ''' </summary>
    Dim answering As Boolean = True
    Dim running As Boolean = True
    ''' <summary>
    ''' Ticks only while the test thread pumps messages, either in Pump or inside a modal dialog's
    ''' own loop.
    ''' </summary>
    ReadOnly dismisser As New Windows.Forms.Timer With {.Interval = 50}
    ReadOnly dialogs As New List(Of Form)
    ReadOnly panel As New DRV8801EVM()

    ''' <summary>
    ''' Order matters: the links must exist before peer opens, the board must be reading before the
    ''' panel can send, and the dismisser must run before any dialog appears. If socat has not made
    ''' both links within 3 s, peer.Open fails and so does the test.
    ''' </summary>
    Public Sub New()
        IO.File.Delete(PortName)
        IO.File.Delete(PeerName)
        ' raw and echo=0 pass bytes through unchanged and keep each end from echoing what it sends
        ' back to itself.
        socat = Process.Start("socat", "PTY,link=" & PortName & ",raw,echo=0 PTY,link=" & PeerName & ",raw,echo=0")
        Dim clock As Stopwatch = Stopwatch.StartNew()
        While Not (IO.File.Exists(PortName) AndAlso IO.File.Exists(PeerName)) AndAlso clock.ElapsedMilliseconds < 3000
            Thread.Sleep(10)
        End While
        peer.Open()
        ' As a background thread it cannot keep the process alive if a test fails before Dispose
        ' stops it.
        board = New Thread(AddressOf PlayBoard) With {.IsBackground = True}
        board.Start()
        AddHandler dismisser.Tick, AddressOf DismissDialogs
        dismisser.Start()
        ' Show rather than ShowDialog, so the constructor returns and each test drives the form by
        ' pumping messages itself.
        panel.Show()
    End Sub

    ''' <summary>
    ''' The panel closes first so it lets go of its port while socat is still running; then the
    ''' board loop stops, and only after that is its port closed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ExitClosesTheWindowAndThePort has already disposed the panel, and closing a disposed
        ' form would throw.
        If Not panel.IsDisposed Then panel.Close()
        dismisser.Stop()
        running = False
        ' Returns within about one 50 ms read timeout once running is false.
        board.Join()
        peer.Close()
        socat.Kill()
        socat.WaitForExit()
        IO.File.Delete(PortName)
        IO.File.Delete(PeerName)
    End Sub

    ' Takes each five-byte command and, while answering, replies as the board does: the command
    ' byte and the two bytes after it.
    Sub PlayBoard()
        ' Kept outside the loop so a command that arrives across several reads is put together;
        ' for example, reads of 2 and then 3 bytes take count to 2 and then to 5.
        Dim msg(4) As Byte
        Dim count As Integer
        While running
            Try
                count += peer.Read(msg, count, 5 - count)
            Catch ex As TimeoutException
                ' A timeout only means no bytes have arrived yet, so the loop goes back to check
                ' running.
                Continue While
            End Try
            If count = 5 Then
                count = 0
                ' BitConverter.ToString gives upper-case hex pairs joined by dashes, so {1, 128,
                ' 0, 0, 0} becomes "01-80-00-00-00", the form the tests compare against.
                received.Add(BitConverter.ToString(msg))
                If answering Then peer.Write(msg, 0, 3)
            End If
        End While
    End Sub

    ' Closes each modal dialog that the panel opens, and keeps it for the test to read.
    Sub DismissDialogs(ByVal sender As Object, ByVal e As EventArgs)
        ' Handles at most one new dialog per tick and then leaves the loop, so the loop never goes
        ' on enumerating OpenForms after a dialog has been told to close.
        For Each dialog As Form In Application.OpenForms
            ' A dialog that is closing can still be listed on the next tick; the Contains check
            ' stops it from being counted twice.
            If dialog.Modal AndAlso Not dialogs.Contains(dialog) Then
                dialogs.Add(dialog)
                ' Setting DialogResult on a modal form closes it, so the panel's ShowDialog call
                ' returns.
                dialog.DialogResult = DialogResult.OK
                Exit For
            End If
        Next
    End Sub

    ' The text of each message box, as Mono's MessageBox form keeps it.
    Function Messages() As String()
        ' Only message boxes are kept, so schematic dialogs are skipped; the text is read by
        ' reflection from a non-public field of Mono's form.
        Return dialogs.Where(Function(d) d.GetType().Name = "MessageBoxForm").Select(Function(d) CStr(d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d))).ToArray()
    End Function

    ''' <summary>
    ''' Pumps messages every 10 ms until done is true or 3 s pass; a timeout returns quietly, so the
    ''' caller's own assertion is what fails.
    ''' </summary>
    Sub Pump(ByVal done As Func(Of Boolean))
        Dim clock As Stopwatch = Stopwatch.StartNew()
        While Not done() AndAlso clock.ElapsedMilliseconds < 3000
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ' Pumps the message loop, so that the panel's timers tick, until the board takes a command.
    Function NextCommand() As String
        Dim command As String = Nothing
        ' TryTake fills command through the lambda's ByRef capture; if nothing arrives in 3 s,
        ' Nothing is returned.
        Pump(Function() received.TryTake(command))
        Return command
    End Function

    Function Connect() As String()
        panel.cmbComPorts.SelectedItem = PortName
        panel.ConnectToolStripMenuItem.PerformClick()
        ' Connecting sends three commands, but their order is not fixed, so callers sort them
        ' before comparing.
        Return {NextCommand(), NextCommand(), NextCommand()}
    End Function

    Shared Sub Click(ByVal box As Control)
        ' Shapes and picture boxes have no PerformClick, so the protected OnClick is invoked to
        ' raise Click just as a mouse click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    Shared Sub Slide(ByVal slider As TrackBar, ByVal value As Integer)
        slider.Value = value
        ' Setting Value alone does not raise Scroll, so OnScroll is invoked to raise the event
        ' that a user's drag would.
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(slider, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ConnectOpensThePortAndSendsThePinStateThenDisconnectCloses()
        Dim sent As String() = Connect()
        Assert.Equal("Disconnect", panel.ConnectToolStripMenuItem.Text)
        Assert.True(panel.SerialPort.IsOpen)
        Assert.Equal(9600, panel.SerialPort.BaudRate)
        ' GPIO byte 1 sets bit 0 (nSleep), so the pin state starts awake with both modes low;
        ' enable and phase both start at 0.
        Assert.Equal({"00-01-00-00-00", "01-00-00-00-00", "02-00-00-00-00"}, sent.OrderBy(Function(c) c))

        ' Disconnect sends nothing more, and a reconnect resends partial slider values as they are.
        Slide(panel.numPWMenable, 128)
        ' 128 is &H80 and 200 is &HC8, the second bytes of the expected commands.
        Slide(panel.numPWMphase, 200)
        Assert.Equal({"01-80-00-00-00", "02-C8-00-00-00"}, {NextCommand(), NextCommand()})
        panel.ConnectToolStripMenuItem.PerformClick()
        Assert.Equal("Connect", panel.ConnectToolStripMenuItem.Text)
        Assert.False(panel.SerialPort.IsOpen)
        ' No timer is left running, so nothing is sent to the closed port.
        Assert.False(panel.Timer1.Enabled OrElse panel.Timer2.Enabled OrElse panel.Timer3.Enabled)
        Assert.Equal({"00-01-00-00-00", "01-80-00-00-00", "02-C8-00-00-00"}, Connect().OrderBy(Function(c) c))
    End Sub

    <Fact>
    Public Sub PinsAndDecaySendTheGpioBits()
        Connect()
        Click(panel.rctnSleep)
        ' Bit 0 is nSleep, bit 1 is Mode2 and bit 2 is Mode1: clicking nSleep clears bit 0,
        ' leaving 0.
        Assert.Equal("00-00-00-00-00", NextCommand())
        Click(panel.rctMode1)
        Assert.True(panel.rdSlow.Checked)
        ' Mode1 high adds 4 and selects slow decay.
        Assert.Equal("00-04-00-00-00", NextCommand())
        Click(panel.rctMode2)
        Assert.Equal("00-06-00-00-00", NextCommand())
        Click(panel.rctnSleep)
        ' Now all three bits are set: 4 + 2 + 1 = 7.
        Assert.Equal("00-07-00-00-00", NextCommand())
        panel.rdFast.PerformClick()
        Assert.Equal(Color.DarkGray, panel.rctMode2.BackColor)
        ' Fast decay drops Mode1 and Mode2 together, leaving only nSleep, which is 1.
        Assert.Equal("00-01-00-00-00", NextCommand())

        ' Mode2 is no control pin while Mode1 is low: its clicks change and send nothing.
        Click(panel.rctMode2)
        Assert.Equal(Color.DarkGray, panel.rctMode2.BackColor)
        Assert.False(panel.Timer1.Enabled)

        panel.rdSlow.PerformClick()
        Assert.Equal(Color.LimeGreen, panel.rctMode1.BackColor)
        ' Slow decay raises Mode1 but leaves Mode2 low: 4 + 1 = 5.
        Assert.Equal("00-05-00-00-00", NextCommand())
    End Sub

    <Fact>
    Public Sub DirectionSendsFullPhase()
        Connect()
        panel.rdForward.PerformClick()
        ' Full phase sets both data bytes to FF, unlike a slider value, which fills only the
        ' first.
        Assert.Equal("02-FF-FF-00-00", NextCommand())
        Assert.Equal("100% Duty Cycle", panel.lblPWMphase.Text)
        Click(panel.rctPhase)
        Assert.True(panel.rdReverse.Checked)
        Assert.Equal("02-00-00-00-00", NextCommand())
        Assert.Equal("0% Duty Cycle", panel.lblPWMphase.Text)
    End Sub

    <Fact>
    Public Sub MotorEnableSendsFullEnable()
        Connect()
        panel.btnENABLE.PerformClick()
        Assert.Equal("01-FF-FF-00-00", NextCommand())
        Assert.Equal("Disable Motor", panel.btnENABLE.Text)
        Click(panel.rctEnable)
        Assert.Equal("01-00-00-00-00", NextCommand())
        Assert.Equal("Enable Motor", panel.btnENABLE.Text)
    End Sub

    <Fact>
    Public Sub SlidersSendTheirValueAndTheButtonsSwitchWhichIsLive()
        Connect()
        Slide(panel.numPWMenable, 128)
        ' 128 of 255 is shown as 50%, and a partial duty makes the pin orange.
        Assert.Equal("01-80-00-00-00", NextCommand())
        Assert.Equal("50% Duty Cycle", panel.lblPWMenable.Text)
        Assert.Equal(Color.Orange, panel.rctEnable.BackColor)

        ' Making the phase slider live snaps enable to full.
        panel.btnPWMenable.PerformClick()
        ' The snap sends FF in the first byte only, unlike the enable button's FF-FF.
        Assert.Equal("01-FF-00-00-00", NextCommand())
        Assert.True(panel.numPWMphase.Enabled)
        Assert.False(panel.numPWMenable.Enabled)

        Slide(panel.numPWMphase, 200)
        Assert.Equal("02-C8-00-00-00", NextCommand())
        Assert.True(panel.rdForward.Checked)

        ' Back to the enable slider: phase above 122 snaps to 255, keeping the direction.
        panel.btnPWMphase.PerformClick()
        ' 200 is above 122, so it becomes 255 and forward is kept.
        Assert.Equal("02-FF-00-00-00", NextCommand())
        Assert.Equal(Color.LimeGreen, panel.rctPhase.BackColor)
        Assert.True(panel.numPWMenable.Enabled)

        ' An Orange pin clicked goes low.
        Slide(panel.numPWMenable, 100)
        ' Takes away the slider's command so that the next one read is the click's.
        NextCommand()
        Click(panel.rctEnable)
        Assert.Equal(Color.Red, panel.rctEnable.BackColor)
        Assert.Equal("01-00-00-00-00", NextCommand())
    End Sub

    <Fact>
    Public Sub DebugPanelShowsAndSendsTheTypedBytes()
        Connect()
        Click(panel.PictureBox5)
        Assert.True(panel.grpBoxDebug.Visible)
        panel.txtByte0.Text = "1"
        panel.txtByte1.Text = "0"
        ' The boxes are read as hex, so "FF" becomes 255 in byte 2.
        panel.txtByte2.Text = "FF"
        panel.txtByte3.Text = "0"
        panel.txtByte4.Text = "0"
        panel.btnDebugSend.PerformClick()
        Assert.Equal("01-00-FF-00-00", NextCommand())
        ' The three reply bytes are shown in hex without zero padding, each followed by " - ".
        Assert.Equal("1 - 0 - FF - ", panel.stsComAck.Text)
        Click(panel.PictureBox5)
        Assert.False(panel.grpBoxDebug.Visible)
        Assert.False(panel.StatusStrip1.Visible)
    End Sub

    <Fact>
    Public Sub SchematicsOpenTheirDialogWithItsPicture()
        panel.DRV880001ToolStripMenuItem.PerformClick()
        ' Each click returns only after the dismisser has closed its dialog, so dialogs holds them
        ' in click order.
        panel.DRV8801ToolStripMenuItem.PerformClick()
        Dim opened As Form() = dialogs.ToArray()
        Assert.IsType(Of DRV8800Schematic)(opened(0))
        Assert.NotNull(DirectCast(opened(0), DRV8800Schematic).PictureBox1.Image)
        Assert.IsType(Of DRV8801Schematic)(opened(1))
        Assert.NotNull(DirectCast(opened(1), DRV8801Schematic).PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndThePort()
        Connect()
        panel.ExitToolStripMenuItem.PerformClick()
        Assert.True(panel.IsDisposed)
        Assert.False(panel.SerialPort.IsOpen)
    End Sub

    <Fact>
    Public Sub ErrorsAreReported()
        ' No port chosen. A failed Connect arms no timer, so nothing is sent to the closed port.
        panel.cmbComPorts.SelectedIndex = -1
        panel.ConnectToolStripMenuItem.PerformClick()
        Assert.False(panel.Timer1.Enabled OrElse panel.Timer2.Enabled OrElse panel.Timer3.Enabled)
        Assert.StartsWith("Please Select COM Port from Drop Down List", Messages()(0))
        Assert.Equal("Connect", panel.ConnectToolStripMenuItem.Text)

        ' A port that cannot open.
        panel.cmbComPorts.Items.Add("/dev/ttyUSB-missing")
        panel.cmbComPorts.SelectedItem = "/dev/ttyUSB-missing"
        dialogs.Clear()
        panel.ConnectToolStripMenuItem.PerformClick()
        ' The message joins "Com" directly to the chosen port name.
        Assert.StartsWith("Com/dev/ttyUSB-missing is not available.", Messages()(0))
        Assert.Equal("Connect", panel.ConnectToolStripMenuItem.Text)

        ' Send with the port closed.
        dialogs.Clear()
        Click(panel.PictureBox5)
        panel.btnDebugSend.PerformClick()
        ' Exactly one message box opens, and no other dialog appears with it.
        Assert.Equal({"No COM Port Open."}, Messages())
        Assert.Equal("Connect Error", dialogs(0).Text)

        ' No reply.
        Connect()
        ' From here on the board takes commands but sends no reply, so the panel gets no answer to
        ' check.
        answering = False
        panel.btnDebugSend.PerformClick()
        Assert.Equal("No Reception From Previous Message", panel.stsComAck.Text)
    End Sub
End Class

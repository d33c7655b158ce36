' Drives a DRV8801 evaluation board over a serial port from a Windows form whose indicator colours
' hold the driver's input state: LimeGreen is high, Red is low, Orange is a partial PWM level, and
' DarkGray marks Mode2 as ignored. Clicks on indicators, radio buttons and motor buttons change
' those colours and arm one of three one-shot timers. Each timer tick turns itself off, turns the
' colours into a command in the five hex text boxes, and calls btnDebugSend_Click. Trackbar
' scrolls skip the timers and fill and send the boxes at once. btnDebugSend_Click parses the boxes
' into a five-byte frame, writes it, and shows the three-byte reply in the status strip, so the
' port must first be opened through the Connect menu item.
Imports System.IO.Ports

Public Class DRV8801EVM
    '*******************************************************************************
    ' Local variables
    '*******************************************************************************
    Dim EnableValue As Boolean
    ''' <summary>
    ''' Mode1Value, Mode2Value and SleepValue are scratch bits that each Timer1_Tick rebuilds from
    ''' the indicator colours. True counts as -1 in VB arithmetic, which is why the packing in
    ''' Timer1_Tick negates them.
    ''' </summary>
    Dim Mode1Value As Boolean
    Dim Mode2Value As Boolean
    Dim SleepValue As Boolean
    Dim PhaseValue As Boolean
    ''' <summary>
    ''' Gates every automatic send and is set only at the end of DRV8801EVM_Load. Handlers that run
    ''' before then still fill the boxes but transmit nothing.
    ''' </summary>
    Dim InitComplete As Boolean
    Dim CommError As Boolean
    '*******************************************************************************
    ' UART Buffers
    '*******************************************************************************
    Dim newMsg() As Byte = {0, 0, 0, 0, 0}
    ''' <summary>
    ''' The upper bound is 2, so this holds three bytes, the reply length that btnDebugSend_Click
    ''' waits for.
    ''' </summary>
    Dim buffer(2) As Byte
    '*******************************************************************************
    ' Common Status Variables
    '*******************************************************************************
    Dim MS_Resolution As Integer

    '*******************************************************************************
    ' UART MCU
    '*******************************************************************************
    'I/O Pending commands to MSP430
    Const SET_GPIO As Integer = &H00
    ''' <summary>
    ''' Command codes sent as byte 0. SET_GPIO carries the packed pin bits in byte 1, while
    ''' PWM_ENABLE and PWM_PHASE carry a level from 0 to 255 in byte 1.
    ''' </summary>
    Const PWM_ENABLE As Integer = &H01
    Const PWM_PHASE As Integer = &H02


    ' Toolbar Button Functions
    Const RESET_MCU As Integer = &HF1
    '*******************************************************************************
    '*******************************************************************************
    'This function executes when user closes the window --- generally event called "user_closing"
    Private Sub DRV8801EVM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'Close COM Port
        If (SerialPort.IsOpen = True) Then
            ' This also runs after ExitToolStripMenuItem_Click, so the port is released however
            ' the window is closed.
            SerialPort.Close()

        End If

    End Sub

    Private Sub DRV8801EVM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim PortIndex As Integer
        Dim SelectedPortIndex As Integer

        ' Falls back to the first listed port when COM4 is not present.
        SelectedPortIndex = 0

        Dim COMListing As String() = IO.Ports.SerialPort.GetPortNames()
        ' GetPortNames returns an empty array when there are no ports, UBound is then -1, the loop
        ' does not run, and no item is selected below.
        For PortIndex = 0 To (UBound(COMListing))
            cmbComPorts.Items.Add(COMListing(PortIndex))
            If COMListing(PortIndex) = "COM4" Then
                SelectedPortIndex = PortIndex
            End If


        Next
        If cmbComPorts.Items.Count > 0 Then
            cmbComPorts.SelectedIndex = SelectedPortIndex
        End If

        MS_Resolution = 4

        InitComplete = True
        CommError = False

        'disable all Interrupt Timers
        Timer1.Enabled = False
        ' The timers stay off until ConnectToolStripMenuItem_Click opens the port. Clicks can
        ' still arm them before then, but the resulting sends fail in btnDebugSend_Click.
        Timer2.Enabled = False
        Timer3.Enabled = False

    End Sub

    '*******************************************************************************
    ' Control Panel Actions
    '*******************************************************************************
    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        'If port is not already open, configured port settings and open it
        If ConnectToolStripMenuItem.Text = "Connect" Then
            ' Resume Next lets each setup step be checked through Err instead of throwing. It
            ' stays in force for the rest of this handler, so errors in the box assignments below
            ' are also ignored.
            On Error Resume Next
            With SerialPort
                'Configure Serial Port
                .DataBits = 8
                .Parity = Parity.None
                .StopBits = StopBits.One
                .BaudRate = 9600
                ' SelectedItem is Nothing when no port is listed or chosen. Nothing or an invalid
                ' name raises an error here, which the Err check below reports.
                .PortName = cmbComPorts.SelectedItem

                'Check for valid COM ports
                If (Err.Number <> 0) Then
                    MsgBox("Please Select COM Port from Drop Down List" & vbNewLine & Err.Description)
                    Err.Clear()
                Else
                    ' Open is tried only if configuration raised no error. A failure leaves the
                    ' menu text at Connect, so the next click tries again.
                    .Open()
                    If (Err.Number <> 0) Then
                        MsgBox("Com" & SerialPort.PortName & " is not available." & vbNewLine & Err.Description)
                        Err.Clear()
                    Else
                        ' The menu text is the only record of connection state, and the next click
                        ' branches on it.
                        ConnectToolStripMenuItem.Text = "Disconnect"
                    End If
                End If
            End With
            ' Loads a reset command into the debug boxes, so a manual Send right after connecting
            ' transmits F1 00 00 00 00. The timer ticks armed below, once the port is open, overwrite
            ' these boxes.
            txtByte0.Text = Int2Hex(RESET_MCU)
            txtByte1.Text = 0
            txtByte2.Text = 0
            txtByte3.Text = 0
            txtByte4.Text = 0
        Else
            'It is already open, so close it
            SerialPort.Close()
            ConnectToolStripMenuItem.Text = "Connect"
        End If

        '*******************************************************************************
        'Enable all serial port interrupts
        '*******************************************************************************
        If (SerialPort.IsOpen = True) Then
            ' Arming all three timers after a successful open sends the current GPIO, enable and
            ' phase state from the indicators, so the board matches the form. Nothing is armed
            ' after a disconnect or a failed open.
            Timer1.Enabled = True
            Timer2.Enabled = True
            Timer3.Enabled = True
        End If

    End Sub

    '*******************************************************************************
    ' DRV8801 Customer Software
    '*******************************************************************************
    Public Function Int2Hex(ByVal Value As Integer) As String
        ' Output has no padding: 1 becomes "1" and 255 becomes "FF". btnDebugSend_Click parses
        ' either form back, so values must stay within 0 to 255 to fit in a byte.
        Return Value.ToString("X")
    End Function
    Private Sub rctMode1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctMode1.Click

        'Interrupt to raise the events in the timer
        Timer1.Enabled = True

        ' Toggles between fast mode (Mode1 red, Mode2 gray and ignored) and slow mode (Mode1
        ' green, Mode2 red). A change to rdFast's check raises rdFast_CheckedChanged, which sets
        ' the same colours again and re-arms Timer1.
        If (rctMode1.BackColor = Color.LimeGreen) Then
            rctMode1.BackColor = Color.Red
            rdFast.Checked = True
            rctMode2.BackColor = Color.DarkGray
        Else
            rctMode1.BackColor = Color.LimeGreen
            rdSlow.Checked = True
            rctMode2.BackColor = Color.Red
        End If
    End Sub

    Private Sub rctPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctPhase.Click
        ' Timer3 reads the indicator colour, and for green or red not the trackbar, so the colour
        ' set below decides what is sent.
        Timer3.Enabled = True

        ' Green goes to red (reverse, 0%), red goes to green (forward, 100%), and any other
        ' colour, such as Orange from a partial level, goes to red. Setting numPWMphase.Value in
        ' code does not raise Scroll, so the label is written by hand.
        If (rctPhase.BackColor = Color.LimeGreen) Then
            rctPhase.BackColor = Color.Red
            rdReverse.Checked = True
            numPWMphase.Value = 0
            lblPWMphase.Text = "0% Duty Cycle"
        ElseIf (rctPhase.BackColor = Color.Red) Then
            rctPhase.BackColor = Color.LimeGreen
            rdForward.Checked = True
            numPWMphase.Value = 255
            lblPWMphase.Text = "100% Duty Cycle"
        Else
            rctPhase.BackColor = Color.Red
            numPWMphase.Value = 0
            rdReverse.Checked = True
            lblPWMphase.Text = "0% Duty Cycle"
        End If

    End Sub

    Private Sub rctnSleep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctnSleep.Click
        ' Any colour other than green or red is left unchanged, yet Timer1 still sends the current
        ' state.
        Timer1.Enabled = True

        If (rctnSleep.BackColor = Color.LimeGreen) Then
            rctnSleep.BackColor = Color.Red
        ElseIf (rctnSleep.BackColor = Color.Red) Then
            rctnSleep.BackColor = Color.LimeGreen

        End If
    End Sub

    Private Sub rctEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctEnable.Click
        Timer2.Enabled = True

        ' Same cycle as rctPhase_Click: green goes to red, red goes to green, and any other colour
        ' goes to red. The button text is kept as the action that would reverse the state.
        If (rctEnable.BackColor = Color.LimeGreen) Then
            rctEnable.BackColor = Color.Red
            btnENABLE.Text = "Enable Motor"
            numPWMenable.Value = 0
            lblPWMenable.Text = "0% Duty Cycle"
        ElseIf (rctEnable.BackColor = Color.Red) Then
            rctEnable.BackColor = Color.LimeGreen
            btnENABLE.Text = "Disable Motor"
            numPWMenable.Value = 255
            lblPWMenable.Text = "100% Duty Cycle"
        Else
            rctEnable.BackColor = Color.Red
            numPWMenable.Value = 0
            btnENABLE.Text = "Enable Motor"
            lblPWMenable.Text = "0% Duty Cycle"
        End If
    End Sub

    Private Sub rctMode2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rctMode2.Click
        'only let it toggle if rctMode2 is the direction believed to be HI

        If (rctMode1.BackColor = Color.LimeGreen) Then
            Timer1.Enabled = True
            If (rctMode2.BackColor = Color.LimeGreen) Then
                rctMode2.BackColor = Color.Red
            ElseIf (rctMode2.BackColor = Color.Red) Then
                rctMode2.BackColor = Color.LimeGreen
            End If

        End If
    End Sub

    Private Sub btnENABLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnENABLE.Click
        Timer2.Enabled = True

        ' The button text holds the state, where "Enable Motor" means the motor is off. Timer2
        ' then sends FF FF for green and 00 00 for red.
        If (btnENABLE.Text = "Enable Motor") Then
            rctEnable.BackColor = Color.LimeGreen
            btnENABLE.Text = "Disable Motor"
            'set PWM modulator to 100%
            numPWMenable.Value = 255
            lblPWMenable.Text = "100% Duty Cycle"
        Else
            rctEnable.BackColor = Color.Red
            btnENABLE.Text = "Enable Motor"
            'set PWM modulator to 0%
            numPWMenable.Value = 0
            lblPWMenable.Text = "0% Duty Cycle"
        End If
    End Sub

    ''' <summary>
    ''' Bound to Click, so setting Checked in code, as numPWMphase_Scroll and rctPhase_Click do,
    ''' does not re-enter this handler.
    ''' </summary>
    Private Sub rdForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdForward.Click, rdReverse.Click
        'Run Timer3
        Timer3.Enabled = True

        ' Runs for clicks on either radio button after the click has updated Checked, so the
        ' branch follows the button just chosen.
        If (rdForward.Checked = True) Then
            rctPhase.BackColor = Color.LimeGreen

            numPWMphase.Value = 255
            lblPWMphase.Text = "100% Duty Cycle"
        ElseIf (rdReverse.Checked = True) Then
            rctPhase.BackColor = Color.Red

            numPWMphase.Value = 0
            lblPWMphase.Text = "0% Duty Cycle"
        End If



    End Sub

    ''' <summary>
    ''' Bound to CheckedChanged, so this also runs when rdFast is set in code or is unchecked by
    ''' choosing rdSlow. Its colours must agree with those set in rctMode1_Click.
    ''' </summary>
    Private Sub rdFast_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdFast.CheckedChanged

        ' Runs on both the check and the uncheck, so switching between Fast and Slow arms Timer1
        ' twice. The one-shot timer still sends once per tick.
        Timer1.Enabled = True
        If (rdFast.Checked = True) Then
            rctMode1.BackColor = Color.Red
            rctMode2.BackColor = Color.DarkGray
        Else
            rctMode1.BackColor = Color.LimeGreen
            rctMode2.BackColor = Color.Red

        End If

    End Sub

    Private Sub btnPWMenable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPWMenable.Click
        ' The two buttons choose which trackbar is live. This branch makes numPWMenable live and
        ' freezes numPWMphase at full forward or full reverse.
        If btnPWMenable.Text = "Enable" Then
            btnPWMenable.Text = "Disable"
            btnPWMphase.Text = "Enable"
            numPWMenable.Enabled = True
            numPWMphase.Enabled = False
            ' Snaps the frozen phase to the side it was on: 122 and below go to 0, and 123 and
            ' above go to 255. Scroll is called by hand because setting Value in code does not
            ' raise it, so this sends 02 00 00 00 00 or 02 FF 00 00 00 at once.
            If numPWMphase.Value <= 122 Then
                numPWMphase.Value = 0
                numPWMphase_Scroll(sender, e)
            Else
                numPWMphase.Value = 255
                numPWMphase_Scroll(sender, e)
            End If

        Else
            ' Hands control back to numPWMphase and holds enable at 255, so the motor stays on
            ' while phase is modulated. The direct call sends 01 FF 00 00 00 and turns rctEnable
            ' green.
            btnPWMenable.Text = "Enable"
            numPWMenable.Enabled = False
            numPWMenable.Value = 255
            lblPWMenable.Text = "100% Duty Cycle"
            numPWMenable_Scroll(sender, e)
            btnPWMphase.Text = "Disable"
            numPWMphase.Enabled = True

        End If
    End Sub

    Private Sub btnPWMphase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPWMphase.Click
        ' Mirror of btnPWMenable_Click with the two branches swapped, so either button flips the
        ' same mode. After any click on either button, their texts are opposite.
        If btnPWMphase.Text = "Enable" Then
            btnPWMenable.Text = "Enable"
            numPWMenable.Enabled = False
            numPWMenable.Value = 255
            lblPWMenable.Text = "100% Duty Cycle"
            numPWMenable_Scroll(sender, e)
            btnPWMphase.Text = "Disable"
            numPWMphase.Enabled = True

        Else
            btnPWMenable.Text = "Disable"
            btnPWMphase.Text = "Enable"
            numPWMenable.Enabled = True
            numPWMphase.Enabled = False
            If numPWMphase.Value <= 122 Then
                numPWMphase.Value = 0
                numPWMphase_Scroll(sender, e)
            Else
                numPWMphase.Value = 255
                numPWMphase_Scroll(sender, e)
            End If

        End If
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' Shows or hides the debug boxes and the status strip together. The boxes still carry
        ' every command while hidden.
        If (grpBoxDebug.Visible = True) Then
            grpBoxDebug.Visible = False
            StatusStrip1.Visible = False
        Else
            grpBoxDebug.Visible = True
            StatusStrip1.Visible = True
        End If
    End Sub

    '*******************************************************************************
    ' Interrupt Timers to Print to COM
    '*******************************************************************************
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim ModeValue As Integer
        'Timer1 = Set GPIO Control
        Timer1.Enabled = False

        txtByte0.Text = Int2Hex(SET_GPIO)

        ModeValue = 0

        ' Each indicator counts as high only when LimeGreen, so red and DarkGray both give 0.
        If (rctnSleep.BackColor = Color.LimeGreen) Then
            SleepValue = 1

        Else
            SleepValue = 0
        End If

        If (rctMode2.BackColor = Color.LimeGreen) Then
            Mode2Value = 1

        Else
            Mode2Value = 0
        End If

        If (rctMode1.BackColor = Color.LimeGreen) Then
            Mode1Value = 1

        Else
            Mode1Value = 0
        End If
        ' Negating the -1 that True yields puts Sleep in bit 0, Mode2 in bit 1 and Mode1 in bit 2.
        ' For example, Sleep green, Mode2 red and Mode1 green give 1 + 0 + 4 = 5, sent as 00 05 00
        ' 00 00.
        ModeValue = -SleepValue * 2 ^ 0 - Mode2Value * 2 ^ 1 - Mode1Value * 2 ^ 2
        txtByte1.Text = ModeValue.ToString("X")

        txtByte2.Text = 0
        txtByte3.Text = 0
        txtByte4.Text = 0

        If (InitComplete = True) Then
            btnDebugSend_Click(sender, e)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Turning itself off first makes each arming produce one send, however many clicks armed
        ' it before the tick.
        Timer2.Enabled = False
        txtByte0.Text = Int2Hex(PWM_ENABLE)

        ' Green sends FF in both bytes, Orange sends the trackbar level followed by 00, and
        ' anything else sends 00 00. For example, connecting with numPWMenable at 200 (Orange)
        ' makes this tick send 01 C8 00 00 00.
        If (rctEnable.BackColor = Color.LimeGreen) Then
            txtByte1.Text = Int2Hex(255)
            txtByte2.Text = Int2Hex(255)
        ElseIf (rctEnable.BackColor = Color.Orange) Then
            txtByte1.Text = Int2Hex(numPWMenable.Value)
            txtByte2.Text = 0
        Else
            txtByte1.Text = 0
            txtByte2.Text = 0
        End If
        txtByte3.Text = 0
        txtByte4.Text = 0

        If (InitComplete = True) Then
            btnDebugSend_Click(sender, e)
        End If

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False
        txtByte0.Text = Int2Hex(PWM_PHASE)

        ' Unlike Timer2, the fallback here is the trackbar level, so Orange and any colour other
        ' than green or red send it.
        If (rctPhase.BackColor = Color.LimeGreen) Then
            txtByte1.Text = Int2Hex(255)
            txtByte2.Text = Int2Hex(255)
        ElseIf (rctPhase.BackColor = Color.Red) Then
            txtByte1.Text = 0
            txtByte2.Text = 0
        Else
            txtByte1.Text = Int2Hex(numPWMphase.Value)
            txtByte2.Text = 0
        End If

        txtByte3.Text = 0
        txtByte4.Text = 0

        If (InitComplete = True) Then
            btnDebugSend_Click(sender, e)
        End If


    End Sub

    Private Sub numPWMenable_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPWMenable.Scroll

        ' Only 255 and 0 show as fully on or off. Anything in between is Orange, which Timer2 and
        ' Timer3 read as a partial level.
        If numPWMenable.Value = 255 Then
            rctEnable.BackColor = Color.LimeGreen
            btnENABLE.Text = "Disable Motor"

        ElseIf numPWMenable.Value = 0 Then
            rctEnable.BackColor = Color.Red
            btnENABLE.Text = "Enable Motor"


        Else
            rctEnable.BackColor = Color.Orange
            btnENABLE.Text = "Disable Motor"
        End If

        ' A scroll sends straight away rather than through Timer2. Byte 1 holds the raw level and
        ' byte 2 holds 00, even at 255.
        txtByte0.Text = Int2Hex(PWM_ENABLE)
        txtByte1.Text = Int2Hex(numPWMenable.Value)
        txtByte2.Text = 0
        txtByte3.Text = 0
        txtByte4.Text = 0

        If (InitComplete = True) Then
            'Send Command
            btnDebugSend_Click(sender, e)
        End If


        ' CInt rounds the percentage: 128 gives 50.2 and shows 50%, while 200 gives 78.4 and shows
        ' 78%.
        lblPWMenable.Text = CInt((numPWMenable.Value / 255) * 100) & "% Duty Cycle"
    End Sub

    Private Sub numPWMphase_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPWMphase.Scroll

        ' Values above 122 count as forward and the rest as reverse. Setting the radio buttons
        ' here does not run rdForward_Click.
        If numPWMphase.Value > 122 Then
            rdForward.Checked = True
        ElseIf numPWMphase.Value <= 122 Then
            rdReverse.Checked = True
        End If

        ' Colours follow the same rule as numPWMenable_Scroll, and Timer3 reads them later.
        If numPWMphase.Value = 255 Then
            rctPhase.BackColor = Color.LimeGreen

        ElseIf numPWMphase.Value = 0 Then
            rctPhase.BackColor = Color.Red


        Else
            rctPhase.BackColor = Color.Orange

        End If


        txtByte0.Text = Int2Hex(PWM_PHASE)
        txtByte1.Text = Int2Hex(numPWMphase.Value)
        txtByte2.Text = 0
        txtByte3.Text = 0
        txtByte4.Text = 0


        If (InitComplete = True) Then
            'Send Command
            btnDebugSend_Click(sender, e)
        End If

        lblPWMphase.Text = CInt((numPWMphase.Value / 255) * 100) & "% Duty Cycle"

    End Sub

    '*******************************************************************************
    ' Debugger SOftware
    '*******************************************************************************
    Private Sub btnDebugSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDebugSend.Click
        Dim i As Integer
        ' Each box must hold a hex value from 0 to FF, as written by Int2Hex. A bad entry goes to
        ' BadByte and nothing is sent.
        On Error GoTo BadByte
        ' Base-16 parsing accepts "FF" or "ff". A value above FF fails in ToByte with an overflow,
        ' which also lands at BadByte.
        newMsg(0) = Convert.ToByte(Convert.ToInt32(txtByte0.Text, 16))
        newMsg(1) = Convert.ToByte(Convert.ToInt32(txtByte1.Text, 16))
        newMsg(2) = Convert.ToByte(Convert.ToInt32(txtByte2.Text, 16))
        newMsg(3) = Convert.ToByte(Convert.ToInt32(txtByte3.Text, 16))
        newMsg(4) = Convert.ToByte(Convert.ToInt32(txtByte4.Text, 16))

        ' Writing to a closed port raises an error, which is reported as no open port.
        On Error GoTo ComError

        SerialPort.Write(newMsg, 0, 5)
        ' From here on, any read error, such as a timeout if the port has one, is shown as no
        ' reply instead of a message box.
        On Error GoTo ComNoAck
        ' The board is expected to answer each five-byte command with three bytes, which may
        ' arrive over more than one read.
        i = 0
        Do While i < 3
            ' Read returns between 1 and 3 - i bytes, so the offset grows and the count shrinks
            ' until all three bytes are in.
            i += SerialPort.Read(buffer, i, 3 - i)
        Loop

        stsComAck.Text = ""
        For i = 0 To 2
            ' Each byte is shown as unpadded hex with separators, so a reply of 1, 0, 10 shows as
            ' "1 - 0 - A - ".
            stsComAck.Text = stsComAck.Text & buffer(i).ToString("X") & " - "
        Next

        Exit Sub


ComError:
        ' Shown for any write error, such as writing before Connect has opened the port.
        MsgBox("No COM Port Open.", , "Connect Error")
        CommError = True

        Exit Sub
ComNoAck:
        ' Any bytes read before the error stay in buffer, and this text replaces the last reply
        ' shown.
        stsComAck.Text = "No Reception From Previous Message"

        Exit Sub
BadByte:
        MsgBox("Please enter each byte as a hex value from 0 to FF." & vbNewLine & Err.Description)

        Exit Sub

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises FormClosed, which closes the serial port.
        Me.Close()
    End Sub

    Private Sub DRV880001ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRV880001ToolStripMenuItem.Click
        Dim DRV_schem As DRV8800Schematic

        ' Each menu click creates a new schematic window and shows it modally.
        DRV_schem = New DRV8800Schematic()
        DRV_schem.ShowDialog()

    End Sub

    Private Sub DRV8801ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRV8801ToolStripMenuItem.Click
        Dim DRV_schem As DRV8801Schematic
        DRV_schem = New DRV8801Schematic()
        DRV_schem.ShowDialog()

    End Sub
End Class

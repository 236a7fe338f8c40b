' Runs a Windows form that drives two motor channels of a controller over one serial port, using
' ASCII commands framed as ':' plus text plus '#'. Replies are hex strings ending in '#', and
' second-channel commands carry a '2' after the colon. On load the form lists ports, takes a scale
' from ScaleChooser and derives the travel limits. Connecting opens SelectedSerial, reads a few
' settings and starts timer1. Each tick polls temperature, both positions and both moving flags,
' and pulls channel two back inside BotLimit and TopLimit. Jog and go-to handlers send a target as
' ":SN" plus four hex digits plus "#", followed by ":FG#".
Imports System.Threading
Imports System.IO.Ports


Partial Public Class Focuser
    Inherits System.Windows.Forms.Form

    Private WithEvents SetPoint1Btn As System.Windows.Forms.Button
    Private WithEvents button_zero As System.Windows.Forms.Button
    Private WithEvents button_ln As System.Windows.Forms.Button
    Private WithEvents Button_tp As System.Windows.Forms.Button
    Private WithEvents button_mn As System.Windows.Forms.Button
    Private WithEvents button_sn As System.Windows.Forms.Button
    Private WithEvents Button_tn As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Private WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents BN1 As System.Windows.Forms.Button
    Private WithEvents BN5 As System.Windows.Forms.Button
    Private WithEvents Goto2 As System.Windows.Forms.Button
    Private WithEvents BN10 As System.Windows.Forms.Button
    Private WithEvents BN15 As System.Windows.Forms.Button
    Private WithEvents GotoText2 As System.Windows.Forms.TextBox
    Private WithEvents BN45 As System.Windows.Forms.Button
    Private WithEvents TextBox2 As System.Windows.Forms.TextBox
    Private WithEvents BP15 As System.Windows.Forms.Button
    Private WithEvents BP45 As System.Windows.Forms.Button
    Private WithEvents BP1 As System.Windows.Forms.Button
    Private WithEvents BP5 As System.Windows.Forms.Button
    Private WithEvents BP10 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Probes every port by opening it and asking for a temperature. A port is listed only if the
    ''' reply converts through CDbl to a non-zero number. A reply that cannot be converted, or a
    ''' read on a port that failed to open, throws and is caught, so that port is skipped. Each
    ''' probed port is closed again, so SelectedSerial ends up closed. NoValidFocusers is set to
    ''' True only when no port qualifies, and the first listed port is selected.
    ''' </summary>
    Private Sub FindSerialPorts()
        ' Get a list of serial port names.
        ' For checking if serial focuser controllers are connected
        Dim i As Integer
        SerialListBox.Items.Clear()
        Dim names As String() = System.IO.Ports.SerialPort.GetPortNames()
        i = 0

        For Each s As String In names
            Dim valid As Boolean = False
            ' Close comes before changing PortName because SerialPort rejects a name change while
            ' the port is open.
            SelectedSerial.Close()
            SelectedSerial.PortName = s
            Try
                SelectedSerial.Open()
            Catch ex As Exception
                MsgBox("Port is already open")
            End Try

            TransmitString(":C#")
            Thread.Sleep(10)
            TransmitString(":GT#")

            Try
                If CDbl(SelectedSerial.ReadTo("#")) <> 0 Then
                    SerialListBox.Items.Add(s)
                    i += 1
                    Me.NoValidFocusers = False
                End If
                SelectedSerial.Close()
            Catch ex As Exception
                SelectedSerial.Close()
            End Try

        Next
        If i = 0 Then
            MsgBox("No Valid Focus Controllers" + vbCrLf + "Make sure you have power applied to the Controller.")
            Me.NoValidFocusers = True
        Else
            SerialListBox.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Lists every port name without talking to any of them. NoValidFocusers becomes False as soon
    ''' as at least one name exists.
    ''' </summary>
    Private Sub ListSerialPorts()
        ' Get a list of serial port names.
        ' For checking if serial focuser controllers are connected
        Dim i As Integer
        SerialListBox.Items.Clear()
        Dim names As String() = System.IO.Ports.SerialPort.GetPortNames()
        i = 0
        NoValidFocusers = True
        For Each s As String In names
            SerialListBox.Items.Add(s)
            i += 1
        Next
        If i = 0 Then
            MsgBox("No Valid Focus Controllers" + vbCrLf + "Make sure you have power applied to the Controller.")
        Else
            NoValidFocusers = False
        End If
    End Sub
    ''' <summary>
    ''' Moves channel one by a relative number of steps. It reads the current hex position, adds
    ''' JogValue, clamps below at 0 and sends the result as a go-to. For example, a reply of "7FFF"
    ''' (32767) with JogValue 1000 gives 33767, sent as "83E7". A reply of "0005" with JogValue -10
    ''' is clamped to "0000". The read uses ReadTo directly rather than ReceiveString, so it is not
    ''' echoed, and a failed read throws to the caller instead of closing the port.
    ''' </summary>
    Private Sub JogButton(ByVal JogValue As Integer)
        'input jog value and updates controller position
        If SelectedSerial.IsOpen = True Then

            Dim NewPosition As Integer
            ' TransmitString discards the input buffer before every write, so the reply must be
            ' read right after its query and before anything else is sent.
            TransmitString(":GP#")
            SerialRxString = SelectedSerial.ReadTo("#")
            NewPosition = UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber) + JogValue 'convert received hex string to decimal string
            If NewPosition < 0 Then
                NewPosition = 0
            End If
            TransmitString(":SN")
            TransmitString(NewPosition.ToString("X4"))
            TransmitString("#")
            TransmitString(":FG#")

        End If
    End Sub
    ''' <summary>
    ''' Does the same as JogButton for channel two, using the '2'-prefixed position and go-to
    ''' commands.
    ''' </summary>
    Private Sub JogButton2(ByVal JogValue As Integer)
        'input jog value and updates controller position
        If SelectedSerial.IsOpen = True Then
            Dim NewPosition As Integer
            TransmitString(":2GP#")
            SerialRxString = SelectedSerial.ReadTo("#")
            NewPosition = UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber) + JogValue 'convert received hex string to decimal string
            If NewPosition < 0 Then
                NewPosition = 0
            End If
            TransmitString(":2SN")
            TransmitString(NewPosition.ToString("X4"))
            TransmitString("#")
            TransmitString(":2FG#")

        End If
    End Sub

    ''' <summary>
    ''' Shows the default label "SPn" for any set point still at 0; otherwise it shows the caption
    ''' stored at the same index of spButtonText.
    ''' </summary>
    Private Sub UpdateButtonText()
        If SetPoint(0) = 0 Then
            Me.SetPoint1Btn.Text = "SP1"
        Else
            Me.SetPoint1Btn.Text = Me.spButtonText(0)
        End If
        If SetPoint(1) = 0 Then
            SetPoint2Btn.Text = "SP2"
        Else
            SetPoint2Btn.Text = spButtonText(1)
        End If
        If SetPoint(2) = 0 Then
            SetPoint3Btn.Text = "SP3"
        Else
            SetPoint3Btn.Text = spButtonText(2)
        End If
        If SetPoint(3) = 0 Then
            SetPoint4Btn.Text = "SP4"
        Else
            SetPoint4Btn.Text = spButtonText(3)
        End If
        If SetPoint(4) = 0 Then
            SetPoint5Btn.Text = "SP5"
        Else
            SetPoint5Btn.Text = spButtonText(4)
        End If
        If SetPoint(5) = 0 Then
            SetPoint6Btn.Text = "SP6"
        Else
            SetPoint6Btn.Text = spButtonText(5)
        End If
        If SetPoint(6) = 0 Then
            SetPoint7Btn.Text = "SP7"
        Else
            SetPoint7Btn.Text = spButtonText(6)
        End If
        If SetPoint(7) = 0 Then
            SetPoint8Btn.Text = "SP8"
        Else
            SetPoint8Btn.Text = spButtonText(7)
        End If
    End Sub
    ''' <summary>
    ''' Enables the connect button only when a usable port was found, and labels it by the port's
    ''' current open state.
    ''' </summary>
    Private Sub ConnectButtonStatus()
        If NoValidFocusers = True Then
            connect_button.Enabled = False
        Else
            connect_button.Enabled = True
        End If
        If SelectedSerial.IsOpen Then
            connect_button.Text = "DISCONNECT"
        Else
            connect_button.Text = "CONNECT"
        End If
    End Sub
    ''' <summary>
    ''' Clears both serial buffers and then writes. Any exception is swallowed, so writing to a
    ''' closed port does nothing. Because the echo comes after Write, a failed write also leaves
    ''' nothing in SerialDataBox.
    ''' </summary>
    Public Sub TransmitString(ByVal StringData As String)
        'writes string to serial port
        Try
            SelectedSerial.DiscardInBuffer()
            SelectedSerial.DiscardOutBuffer()
            SelectedSerial.Write(StringData)
            SerialDataBox.AppendText(StringData & " ")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the text before the next '#' and echoes it to SerialDataBox. On any read failure it
    ''' stops polling, closes the port and returns "0", because assigning the number 0 to the string
    ''' gives "0". Callers therefore parse a failed read as zero.
    ''' </summary>
    Private Function ReceiveString() As String
        'reads inbound data from serial port
        Dim RxString As String
        Try

            RxString = SelectedSerial.ReadTo("#")
            SerialDataBox.AppendText(RxString & " ")
        Catch ex As Exception
            timer1.Enabled = False
            RxString = 0
            Try
                SelectedSerial.Close()
            Catch ex0 As Exception

            End Try
            ConnectButtonStatus()

        End Try

        Return RxString
    End Function

    ''' <summary>
    ''' Starts with NoValidFocusers True. Setting SelectedIndex to 0 throws when the list is empty,
    ''' and the empty catch turns that into "no port selected". If the scale dialog is cancelled,
    ''' the limit controls and Scaling2 keep their prior values before FindLimits runs.
    ''' </summary>
    Private Sub Focuser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        NoValidFocusers = True
        'set up program here
        Try
            ListSerialPorts()
            ConnectButtonStatus()
            SerialListBox.SelectedIndex = 0
        Catch ex As Exception

        End Try
        If ScaleChooser.ShowDialog() = DialogResult.OK Then
            Me.NumericUpDown5.Value = ScaleChooser.ChosenScale
            Scaling2 = ScaleChooser.ChosenScale
            ' Places the travel limits at +200 and -200 units either side of the centre position.
            Me.NumericUpDown6.Value = 200
            Me.NumericUpDown7.Value = -200
        End If
        FindLimits()
        UpdateButtonText()
        Panel5.Enabled = False
    End Sub
    ''' <summary>
    ''' Sends an unsigned target to channel one with the same ":SN"/":FG#" sequence the other go-to
    ''' paths use, and only while the port is open.
    ''' </summary>
    Private Sub GotoPosition(ByVal NewPosition As UInteger)

        If SelectedSerial.IsOpen = True Then
            TransmitString(":SN")
            TransmitString(NewPosition.ToString("X4"))
            TransmitString("#")
            TransmitString(":FG#")
        End If
    End Sub
    ''' <summary>
    ''' Converts the limit controls into absolute positions around the centre 32767, with Scaling2
    ''' as positions per unit. For example, Scaling2 = 10 with limits -200 and 200 gives BotLimit
    ''' 30767 and TopLimit 34767.
    ''' </summary>
    Private Sub FindLimits()
        BotLimit = CSng(NumericUpDown7.Value) * Scaling2 + 32767
        TopLimit = CSng(NumericUpDown6.Value) * Scaling2 + 32767
    End Sub
    Private Sub Focuser_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        If SelectedSerial.IsOpen = True Then
            SelectedSerial.Close()
        End If
    End Sub

    ''' <summary>
    ''' Any exception from assigning the new name, such as no selected item, is reported rather than
    ''' raised.
    ''' </summary>
    Private Sub SerialListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialListBox.SelectedIndexChanged
        Try
            SelectedSerial.PortName = SerialListBox.SelectedItem
        Catch ex As Exception
            MsgBox("No Serial Ports Found" + vbCrLf + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the connection. If Open fails, the later writes are swallowed and each ReceiveString
    ''' returns "0", so IsFull becomes False, Speed becomes 0, and the timer starts but finds the
    ''' port closed.
    ''' </summary>
    Private Sub connect_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connect_button.Click
        If SelectedSerial.IsOpen <> True Then 'connect port
            Try
                SelectedSerial.Open()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ConnectButtonStatus()
            TransmitString(":C#")
            Thread.Sleep(10)
            ' The reply to ":GB#" is never read. The DiscardInBuffer inside the next
            ' TransmitString drops whatever has arrived.
            TransmitString(":GB#")
            TransmitString(":GH#")
            ' A ":GH#" reply of "FF" (255) sets IsFull; any other value clears it.
            If Integer.Parse(ReceiveString(), System.Globalization.NumberStyles.HexNumber) = 255 Then
                IsFull = True
            Else
                IsFull = False
            End If
            TransmitString(":GD#")
            Speed = Integer.Parse(ReceiveString(), System.Globalization.NumberStyles.HexNumber)
            timer1.Enabled = True ' begin polling loop
        Else 'disconnect port
            SelectedSerial.Close()
            TextBox1.Text = "NO DATA"
            TextBox2.Text = "NO DATA"
            TempText.Text = "NO DATA"
            ConnectButtonStatus()
            timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Takes a decimal step count for channel one and sends it as four hex digits, so 1000 goes out
    ''' as "03E8". Text that is not an integer, or is negative, is rejected: the box is reset to 0
    ''' and nothing is sent.
    ''' </summary>
    Private Sub Goto1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Goto1.Click
        If SelectedSerial.IsOpen = True Then
            Dim NewPosition As Integer
            If Not Integer.TryParse(GotoText1.Text, NewPosition) OrElse NewPosition < 0 Then
                MessageBox.Show("Value Must be Greater than 0")
                GotoText1.Text = 0
                NewPosition = 0
            Else
                TransmitString(":SN")
                TransmitString(NewPosition.ToString("X4"))
                TransmitString("#")
                TransmitString(":FG#")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves channel two to an angle in degrees within 0 up to but not including 360. Values of 360
    ''' or more are reset to 0 silently without a move. The same angle can be reached on either side
    ''' of centre, so two candidates are computed and one is chosen against the limit controls.
    ''' </summary>
    Private Sub Goto2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Goto2.Click
        If SelectedSerial.IsOpen = True Then
            Dim NewPosition As Integer
            Dim PosDegrees As Single
            Dim BestPosition As Integer
            Dim BestPositionNeg As Integer

            If Not Single.TryParse(GotoText2.Text, PosDegrees) OrElse PosDegrees < 0 Then
                MessageBox.Show("Value Must be Greater than 0")
                GotoText2.Text = 0
                PosDegrees = 0
            ElseIf PosDegrees >= 360 Then
                GotoText2.Text = 0
                PosDegrees = 0
            Else
                'convert degrees to whole steps
                BestPosition = PosDegrees * Scaling2 + 32767
                ' Assigning the Single result to an Integer rounds it to the nearest whole
                ' position. For example, with Scaling2 = 10, 300 degrees gives BestPosition 35767
                ' and BestPositionNeg 32167.
                BestPositionNeg = (PosDegrees - 360) * Scaling2 + 32767

                ' With limits -200 and 200, angles below 160 use the positive candidate, and
                ' angles above 200 use the negative candidate. Angles from 160 to 200 are
                ' reachable both ways, so the candidate nearer the last polled Position2 wins, and
                ' a tie goes to the positive one. For example, at 180 degrees with Position2 =
                ' 32767, both candidates are 1800 away, so the positive one is chosen.
                If 0 <= PosDegrees And PosDegrees < (360 + NumericUpDown7.Value) Then
                    NewPosition = BestPosition
                ElseIf 360 > PosDegrees And PosDegrees > NumericUpDown6.Value Then
                    NewPosition = BestPositionNeg
                ElseIf Math.Abs(BestPosition - Position2) <= Math.Abs(BestPositionNeg - Position2) Then
                    NewPosition = BestPosition
                Else
                    NewPosition = BestPositionNeg
                End If

                TransmitString(":2SN")
                ' The target is sent as an unsigned 16-bit value in four hex digits.
                TransmitString(CUShort(NewPosition).ToString("X4"))
                TransmitString("#")
                TransmitString(":2FG#")

            End If


        End If
    End Sub

    ''' <summary>
    ''' Each query is followed at once by its read, because the next TransmitString would discard an
    ''' unread reply.
    ''' </summary>
    Private Sub timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer1.Tick

        If SelectedSerial.IsOpen = True Then

            TransmitString(":C#")
            TransmitString(":GT#")
            SerialRxString = ReceiveString()
            ' Int16 hex parsing reads the reply as two's complement, and the raw value is in
            ' half-degree units. For example, "0032" gives 25.0 C and "FFF6" gives -5.0 C.
            TemperatureRaw = Int16.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber)
            Temperature = TemperatureRaw / 2
            TempText.Text = Temperature.ToString("N1") + " C"


            'Checks and updates CurrentPosition Value
            TransmitString(":GP#")
            SerialRxString = ReceiveString()
            TextBox1.Text = UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber)
            Position = UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber)

            'Checks and updates CurrentPosition Value
            TransmitString(":2GP#")
            SerialRxString = ReceiveString()
            TextBox2.Text = UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber)
            Position2 = UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber)


            TransmitString(":GI#")
            SerialRxString = ReceiveString()
            If UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber) = 0 Then
                IsMoving = False
            Else
                IsMoving = True
            End If

            TransmitString(":2GI#")
            SerialRxString = ReceiveString()
            If UInteger.Parse(SerialRxString, System.Globalization.NumberStyles.HexNumber) = 0 Then
                IsMoving2 = False
            Else
                IsMoving2 = True
            End If

            ' Equality binds tighter than Or here, so the stop button is enabled when either
            ' channel reports it is moving.
            If IsMoving Or IsMoving2 = True Then
                StopButton.Enabled = True
                StopButton.BackColor = Color.Red
            Else
                StopButton.Enabled = False
                StopButton.BackColor = Color.DarkRed
            End If

            ' A limit breach on channel two sends ":2FQ#" first and then a go-to at the breached
            ' limit itself. The message box appears only when the last poll showed the channel
            ' stopped.
            If Not SelectedSerial.IsOpen Then
                ' A failed read closed the port, so the zero read is no position.
            ElseIf Position2 < BotLimit Then
                TransmitString(":2FQ#")
                TransmitString(":2SN")
                Dim NewPosition As Integer
                NewPosition = BotLimit
                TransmitString(NewPosition.ToString("X4"))
                TransmitString("#")
                TransmitString(":2FG#")
                If IsMoving2 = False Then
                    MsgBox("Lower Mechanical Limit")
                End If
            ElseIf Position2 > TopLimit Then
                TransmitString(":2FQ#")
                TransmitString(":2SN")
                Dim NewPosition As Integer
                NewPosition = TopLimit
                TransmitString(NewPosition.ToString("X4"))
                TransmitString("#")
                TransmitString(":2FG#")
                If IsMoving2 = False Then
                    MsgBox("Upper Mechanical Limit")
                End If
            End If
        End If
        ' The repaint happens on every tick, whether or not the port is open.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' The positive jog handlers move channel one by 1000, 100, 10 and 1 steps, and the handlers
    ''' below mirror them with negative values.
    ''' </summary>
    Private Sub button_lp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_lp.Click
        JogButton(1000)
    End Sub

    Private Sub button_mp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_mp.Click
        JogButton(100)
    End Sub

    Private Sub button_sp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_sp.Click
        JogButton(10)
    End Sub

    Private Sub Button_tp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_tp.Click
        JogButton(1)
    End Sub

    ''' <summary>
    ''' Sends ":SP0000#" without checking IsOpen; on a closed port, TransmitString's catch makes it
    ''' a no-op.
    ''' </summary>
    Private Sub button_zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_zero.Click
        TransmitString(":SP0000#")
    End Sub

    Private Sub Button_tn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_tn.Click
        JogButton(-1)
    End Sub

    Private Sub button_sn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_sn.Click
        JogButton(-10)
    End Sub

    Private Sub button_mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_mn.Click
        JogButton(-100)
    End Sub

    Private Sub button_ln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_ln.Click
        JogButton(-1000)
    End Sub

End Class

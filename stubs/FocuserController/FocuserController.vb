' Stand-in for the two-motor focuser and rotator controller, a device that is not rebuilt here.
' It answers the controller's serial protocol on standard input and output, so that ZenleNo can
' be run and tested against it through a pseudo-terminal (see ../with-controller.sh).
' Usage: mono FocuserController.exe [temperature in degrees C, default 20; 0 is not a controller] [port]

Module FocuserController

    ' One stepper motor: it moves from its last position toward the target at 500 / Delay steps a second.
    Class Motor
        Public Delay As Integer = 2
        Public Half As Boolean
        Public NextTarget As Integer
        Private Start As Integer
        Private Target As Integer
        Private Since As Date

        Sub New(ByVal position As Integer)
            Start = position
            Target = position
        End Sub

        Function Position() As Integer
            Dim steps As Double = Math.Floor((Date.Now - Since).TotalSeconds * 500 / Delay)
            If Math.Abs(Target - Start) <= steps Then Return Target
            Return Start + Math.Sign(Target - Start) * CInt(steps)
        End Function

        Function Moving() As Boolean
            Return Position() <> Target
        End Function

        Sub MoveTo(ByVal newTarget As Integer)
            Start = Position()
            Target = newTarget
            Since = Date.Now
        End Sub

        ' A new delay takes effect from the present position on.
        Sub SetDelay(ByVal newDelay As Integer)
            MoveTo(Target)
            Delay = newDelay
        End Sub

        Sub SetPosition(ByVal position As Integer)
            Start = position
            Target = position
        End Sub
    End Class

    Private ReadOnly Motors() As Motor = {New Motor(0), New Motor(&H7FFF)}
    Private Temperature As Double = 20
    Private Backlight As Integer
    Private ReadOnly Led(2) As Integer

    ' The program discards unread input before each write. On a pseudo-terminal Mono's discard of
    ' the output also loses bytes just written, so with-controller.sh turns both discards off, and
    ' the stand-in drops here, from the program's port, the replies left unread for 250 ms.
    Private LastReply As Date
    <DllImport("libc")> Private Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function ioctl(ByVal fd As Integer, ByVal request As Integer, ByRef count As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function tcflush(ByVal fd As Integer, ByVal queue As Integer) As Integer
    End Function

    Sub DropUnreadReplies(ByVal port As String)
        Const O_RDWR_NOCTTY As Integer = &H102, FIONREAD As Integer = &H541B, TCIFLUSH As Integer = 0
        Dim fd As Integer = open(port, O_RDWR_NOCTTY)
        Dim unread As Integer
        While True
            Thread.Sleep(50)
            If ioctl(fd, FIONREAD, unread) = 0 AndAlso unread > 0 AndAlso (Date.Now - LastReply).TotalMilliseconds > 250 Then
                tcflush(fd, TCIFLUSH)
            End If
        End While
    End Sub

    Function Hex(ByVal text As String) As Integer
        Return Integer.Parse(text, NumberStyles.HexNumber)
    End Function

    ' Answers one command body (the text between ":" and "#"); returns Nothing where no reply is due.
    Function Answer(ByVal body As String) As String
        Dim motor As Motor = Motors(0)
        If body.StartsWith("2") Then
            motor = Motors(1)
            body = body.Substring(1)
        End If
        If body.Length < 2 Then Return Nothing
        Dim arg As String = body.Substring(2)
        Select Case body.Substring(0, 2)
            Case "GT"
                Return CShort(Math.Round(Temperature * 2)).ToString("X4")
            Case "GP"
                Return motor.Position().ToString("X4")
            Case "GI"
                Return If(motor.Moving(), "01", "00")
            Case "GD"
                Return motor.Delay.ToString("X2")
            Case "GH"
                Return If(motor.Half, "FF", "00")
            Case "GB"
                Return Backlight.ToString("X2")
            Case "SN"
                motor.NextTarget = Hex(arg)
            Case "FG"
                motor.MoveTo(motor.NextTarget)
            Case "FQ"
                motor.MoveTo(motor.Position())
            Case "SP"
                motor.SetPosition(Hex(arg))
            Case "SD"
                motor.SetDelay(Hex(arg))
            Case "SF", "SH"
                motor.Half = body.StartsWith("SH")
            Case "SB"
                Backlight = Hex(arg)
            Case "PR", "PG", "PB"
                Led("RGB".IndexOf(body(1))) = Hex(arg)
        End Select
        Return Nothing
    End Function

    Sub Main(ByVal args() As String)
        If args.Length > 0 Then Temperature = Double.Parse(args(0), CultureInfo.InvariantCulture)
        If args.Length > 1 Then
            Dim watcher As New Thread(Sub() DropUnreadReplies(args(1)))
            watcher.IsBackground = True
            watcher.Start()
        End If
        Dim input As IO.Stream = Console.OpenStandardInput()
        Dim output As IO.Stream = Console.OpenStandardOutput()
        Dim body As Text.StringBuilder = Nothing
        Dim c As Integer = input.ReadByte()
        While c >= 0
            If c = AscW(":"c) Then
                body = New Text.StringBuilder()
            ElseIf c = AscW("#"c) AndAlso body IsNot Nothing Then
                Dim reply As String = Answer(body.ToString())
                body = Nothing
                If reply IsNot Nothing Then
                    Dim bytes() As Byte = Text.Encoding.ASCII.GetBytes(reply & "#")
                    output.Write(bytes, 0, bytes.Length)
                    output.Flush()
                    LastReply = Date.Now
                End If
            ElseIf body IsNot Nothing Then
                body.Append(ChrW(c))
            End If
            c = input.ReadByte()
        End While
    End Sub
End Module

' Find controllers, connect and disconnect, live readouts, stop, speed and stepping, LED colour,
' terminal.
Public Class ControllerTests

    <Fact>
    Public Sub FindControllers_ListsOnlyPortsThatReadATemperature()
        ResetController()
        Using zero As New ExtraController("/dev/ttyUSB1", "0")
            Dim window As Focuser = Open()
            Try
                Press(window, "RefreshButton")
                WaitUntil(Function() Find(Of ComboBox)(window, "SerialListBox").Items.Count = 1)
                Assert.Equal("/dev/ttyUSB0", Run(Function() Find(Of ComboBox)(window, "SerialListBox").Items(0)))
                Assert.Equal("CONNECT", Shown(window, "connect_button"))
                Assert.True(Run(Function() Find(Of Button)(window, "connect_button").Enabled))

                ' With the only controller gone, the port that reads 0 is no controller either.
                IO.File.Move("/dev/ttyUSB0", "/dev/hidden0")
                ' The Finally restores the device even when an assertion fails, so later tests
                ' still find the controller.
                Try
                    Press(window, "RefreshButton")
                    Assert.StartsWith("No Valid Focus Controllers", Answer())
                    Assert.Equal(0, Run(Function() Find(Of ComboBox)(window, "SerialListBox").Items.Count))
                    ' The button changes once the message box has closed.
                    WaitUntil(Function() Not Find(Of Button)(window, "connect_button").Enabled)
                    Assert.Equal("CONNECT", Shown(window, "connect_button"))
                Finally
                    IO.File.Move("/dev/hidden0", "/dev/ttyUSB0")
                End Try
            Finally
                Close(window)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ConnectAndDisconnect_OpensPollsAndCloses()
        Dim window As Focuser = Connected()
        Try
            ' The port is taken straight from the form's field, so the test can still check it
            ' after the form closes it.
            Dim port As IO.Ports.SerialPort = Member(window, "SelectedSerial")
            Assert.True(port.IsOpen)
            Assert.Equal("DISCONNECT", Shown(window, "connect_button"))
            Press(window, "connect_button")
            WaitUntil(Function() Shown(window, "connect_button") = "CONNECT")
            Assert.False(port.IsOpen)
            ' Disconnecting resets each live readout to NO DATA instead of leaving the last values
            ' shown.
            For Each readout As String In {"TextBox1", "TextBox2", "TempText"}
                Assert.Equal("NO DATA", Shown(window, readout))
            Next
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub LiveReadouts_ShowTemperaturePositionsAndStopWhileMoving()
        Dim window As Focuser = Connected()
        Try
            Assert.Equal("0", Shown(window, "TextBox1"))
            Type(window, "GotoText1", "500")
            Press(window, "Goto1")
            WaitUntil(Function() Find(Of Button)(window, "StopButton").Enabled)
            Assert.Equal(Color.Red, Run(Function() Find(Of Button)(window, "StopButton").BackColor))
            WaitUntil(Function() Shown(window, "TextBox1") = "500")
            WaitUntil(Function() Not Find(Of Button)(window, "StopButton").Enabled)
            Assert.Equal(Color.DarkRed, Run(Function() Find(Of Button)(window, "StopButton").BackColor))
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub LiveReadouts_TemperatureBelowZeroIsSigned()
        Using cold As New ExtraController("/dev/ttyUSB1", "-5")
            Dim window As Focuser = Open()
            Try
                Run(Sub() Find(Of ComboBox)(window, "SerialListBox").SelectedItem = cold.Link)
                Press(window, "connect_button")
                WaitUntil(Function() Shown(window, "TempText") = "-5.0 C")
            Finally
                Close(window)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Stop_HaltsBothMotors()
        Dim window As Focuser = Connected()
        Try
            Type(window, "GotoText1", "5000")
            Press(window, "Goto1")
            Press(window, "BP45")
            WaitUntil(Function() Find(Of Button)(window, "StopButton").Enabled)
            Press(window, "StopButton")
            WaitUntil(Function() Not Find(Of Button)(window, "StopButton").Enabled)
            ' Both readouts are captured and compared a second later, so a motor that was still
            ' moving would change the text.
            Dim first As String = Shown(window, "TextBox1") & " " & Shown(window, "TextBox2")
            Thread.Sleep(1000)
            Assert.Equal(first, Shown(window, "TextBox1") & " " & Shown(window, "TextBox2"))
            Assert.True(CInt(Shown(window, "TextBox1")) < 5000)
            ' 33217 is 450 counts past the origin 32767, where the jog would have ended, so both
            ' bounds show the moves were cut short.
            Assert.True(CInt(Shown(window, "TextBox2")) < 33217)
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub SpeedAndStepping_SlowerSpeedTakesLongerOnBothMotors()
        Dim window As Focuser = Connected()
        Try
            ShowTab(window, 1)
            Run(Sub() Find(Of RadioButton)(window, "RadioButton7").Checked = True)
            Run(Sub() Find(Of RadioButton)(window, "RadioButton8").Checked = True)
            ShowTab(window, 0)
            Press(window, "button_mp")
            Press(window, "BP10")
            ' At 15 PPS, 100 steps take over 6 s; at 250 PPS they take 0.4 s.
            Thread.Sleep(2000)
            ' After 2 s about 31 of the 100 steps are done, so each axis must lie strictly between
            ' its start and its target.
            Assert.InRange(CInt(Shown(window, "TextBox1")), 1, 99)
            Assert.InRange(CInt(Shown(window, "TextBox2")), 32768, 32866)
            ShowTab(window, 1)
            Run(Sub() Find(Of RadioButton)(window, "RadioButton1").Checked = True)
            ' Changing to SD02 mid-move restarts the motion from the present position at 250 steps
            ' a second. The remaining steps then finish well inside the wait.
            Run(Sub() Find(Of RadioButton)(window, "RadioButton12").Checked = True)
            WaitUntil(Function() Shown(window, "TextBox1") = "100" AndAlso Shown(window, "TextBox2") = "32867", 3)

            Run(Sub() Find(Of RadioButton)(window, "RadioButton3").Checked = True)
            Run(Sub() Find(Of RadioButton)(window, "RadioButton13").Checked = True)
        Finally
            Close(window)
        End Try
        ' These queries run after Close and read the last settings the form sent: half stepping on
        ' both axes and delay 2 on the second axis.
        Assert.Equal("FF", Ask(":GH#", True))
        Assert.Equal("FF", Ask(":2GH#", True))
        Assert.Equal("02", Ask(":2GD#", True))
    End Sub

    <Fact>
    Public Sub LedColour_SpinnersSendTheColour()
        Dim window As Focuser = Connected()
        Try
            ShowTab(window, 1)
            ' Each value goes out as two hex digits, so 10, 20 and 30 become 0A, 14 and 1E.
            Run(Sub() Find(Of NumericUpDown)(window, "NumericUpDown1").Value = 10)
            Run(Sub() Find(Of NumericUpDown)(window, "NumericUpDown2").Value = 20)
            Run(Sub() Find(Of NumericUpDown)(window, "NumericUpDown3").Value = 30)
            Dim log As String = Shown(window, "SerialDataBox")
            Assert.Contains(":PR0A#", log)
            Assert.Contains(":PG14#", log)
            Assert.Contains(":PB1E#", log)
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub Terminal_SendsTypedCommandAndLogsTraffic()
        Dim window As Focuser = Connected()
        Try
            ShowTab(window, 1)
            Type(window, "ParamBox", "SP0100")
            Press(window, "Button1")
            ' The typed text is framed as :SP0100#, which sets the first axis to hex 0100. The
            ' readout shows 256 once a GP poll returns 0100.
            WaitUntil(Function() Shown(window, "TextBox1") = "256")
            Dim log As String = Shown(window, "SerialDataBox")
            Assert.Contains(": SP0100 # ", log)
            Assert.Contains(":GP# 0100 ", log)
        Finally
            Close(window)
        End Try
    End Sub
End Class

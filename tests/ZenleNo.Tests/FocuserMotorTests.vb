' Motor 1, the focuser: GOTO, jogs, NULL, set points, save and load set points.
Public Class FocuserMotorTests

    <Fact>
    Public Sub Goto_MovesThereByButtonOrEnterAndRefusesNegative()
        Dim window As Focuser = Connected()
        Try
            Type(window, "GotoText1", "300")
            ' Enter in the GOTO box is raised as a KeyDown on the UI thread. The Goto1 press
            ' further down starts the same kind of move.
            PressEnter(window, "GotoText1")
            WaitUntil(Function() Shown(window, "TextBox1") = "300")
            ' A negative number and text both get the same message. Press is posted, so the test
            ' thread stays free to answer the modal box, after which the GOTO box should read 0.
            For Each text As String In {"-5", "abc"}
                Type(window, "GotoText1", text)
                Press(window, "Goto1")
                Assert.Equal("Value Must be Greater than 0", Answer())
                WaitUntil(Function() Shown(window, "GotoText1") = "0")
            Next
            Type(window, "GotoText1", "200")
            Press(window, "Goto1")
            WaitUntil(Function() Shown(window, "TextBox1") = "200")
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub Jogs_AddToThePositionAndClampAtZero()
        Dim window As Focuser = Connected()
        Try
            Press(window, "button_mp")
            WaitUntil(Function() Shown(window, "TextBox1") = "100")
            Press(window, "button_sn")
            WaitUntil(Function() Shown(window, "TextBox1") = "90")
            Press(window, "button_ln")
            ' From 90, the button_ln jog would go below zero. A fixed wait and a single read check
            ' that the position stops at 0.
            Thread.Sleep(1500)
            Assert.Equal("0", Shown(window, "TextBox1"))
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub Null_MakesThePresentPositionZero()
        Dim window As Focuser = Connected()
        Try
            Press(window, "button_sp")
            WaitUntil(Function() Shown(window, "TextBox1") = "10")
            Press(window, "button_zero")
            WaitUntil(Function() Shown(window, "TextBox1") = "0")
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub SetPoints_StoreKeepsThePositionUnderItsOwnButtonAndGoesBack()
        Dim window As Focuser = Connected()
        Try
            Type(window, "GotoText1", "400")
            Press(window, "Goto1")
            WaitUntil(Function() Shown(window, "TextBox1") = "400")
            ' With StoreButton checked, the next set point press stores the present position, 400,
            ' as that button's caption instead of moving.
            Run(Sub() Find(Of CheckBox)(window, "StoreButton").Checked = True)
            Press(window, "SetPoint6Btn")
            WaitUntil(Function() Shown(window, "SetPoint6Btn") = "400")
            Assert.Equal("SP5", Shown(window, "SetPoint5Btn"))
            ' Only the pressed button changes, and storing unchecks StoreButton. So the second
            ' SetPoint6Btn press moves to 400 from the NULLed 0.
            Assert.False(Run(Function() Find(Of CheckBox)(window, "StoreButton").Checked))
            Press(window, "button_zero")
            WaitUntil(Function() Shown(window, "TextBox1") = "0")
            Press(window, "SetPoint6Btn")
            WaitUntil(Function() Shown(window, "TextBox1") = "400")
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub SaveSetPoints_WritesEightLines()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "setpoints-saved.txt")
        ' The file is deleted first so the wait below can only be met by the file this test
        ' writes.
        IO.File.Delete(file)
        Dim window As Focuser = Connected()
        Try
            Type(window, "GotoText1", "250")
            Press(window, "Goto1")
            WaitUntil(Function() Shown(window, "TextBox1") = "250")
            Run(Sub() Find(Of CheckBox)(window, "StoreButton").Checked = True)
            Press(window, "SetPoint7Btn")
            ShowTab(window, 1)
            Press(window, "Button3")
            AnswerFile(file)
            ' The save follows posted presses, so the test polls until the file has all eight
            ' lines before comparing them.
            WaitUntil(Function() IO.File.Exists(file) AndAlso IO.File.ReadAllLines(file).Length = 8)
            Assert.Equal({"SP1 0", "SP2 0", "SP3 0", "SP4 0", "SP5 0", "SP6 0", "SP7 250", "SP8 0"}, IO.File.ReadAllLines(file))
        Finally
            Close(window)
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub LoadSetPoints_CaptionsAndPositionsReachEveryButtonAndBadLinesAreSkipped()
        Dim file As String = IO.Path.GetTempFileName()
        ' B has no value, C x has a non-number, and I 90 would be a ninth set point. So A to H
        ' fill the eight buttons in order.
        IO.File.WriteAllLines(file, {"A 10", "B", "C x", "B 20", "C 30", "D 40", "E 50", "F 60", "G 70", "H 80", "I 90"})
        Dim window As Focuser = Connected()
        Try
            ShowTab(window, 1)
            Press(window, "Button16")
            AnswerFile(file)
            ' The first box shows the chosen path, then one box comes up per skipped line, in file
            ' order.
            Assert.Equal(file, Answer())
            For Each line As String In {"B", "C x", "I 90"}
                Assert.Equal("Line " & line & " is not valid and will be skipped.", Answer())
            Next
            WaitUntil(Function() Shown(window, "SetPoint8Btn") = "H")
            For n As Integer = 1 To 8
                ' ChrW(64 + n) gives A for n = 1 up to H for n = 8, the captions read from the
                ' file.
                Assert.Equal(ChrW(64 + n).ToString(), Shown(window, "SetPoint" & n & "Btn"))
            Next
            ShowTab(window, 0)
            ' Find also matches by name, so SetPoint7Btn is found though its caption is now G, and
            ' it holds 70.
            Press(window, "SetPoint7Btn")
            WaitUntil(Function() Shown(window, "TextBox1") = "70")
        Finally
            Close(window)
            IO.File.Delete(file)
        End Try
    End Sub
End Class

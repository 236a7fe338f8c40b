' Motor 2, the rotator: GOTO in degrees, jogs, NULL, limits.
Public Class RotatorTests

    <Fact>
    Public Sub Goto_DegreesToStepsInsideTheLimits()
        Dim window As Focuser = Connected(10)
        Try
            Type(window, "GotoText2", "90")
            PressEnter(window, "GotoText2")
            ' At scale 10, with 0 degrees at 32767, 90 degrees is 32767 + 90 × 10 = 33667 steps.
            WaitUntil(Function() Shown(window, "TextBox2") = "33667")
            ' Past MAX 200, 350 degrees is reached the other way round, as -10.
            Type(window, "GotoText2", "350")
            Press(window, "Goto2")
            ' 350 degrees would be 32767 + 3500 = 36267, above TopLimit 34767, so -10 gives 32767
            ' - 100.
            WaitUntil(Function() Shown(window, "TextBox2") = "32667", 15)
            ' 180 degrees lies inside both limits: -180 is the nearer from -10.
            Type(window, "GotoText2", "180")
            Press(window, "Goto2")
            ' -180 degrees is 32767 - 1800 = 30967.
            WaitUntil(Function() Shown(window, "TextBox2") = "30967", 15)
            For Each text As String In {"-10", "abc"}
                Type(window, "GotoText2", text)
                Press(window, "Goto2")
                Assert.Equal("Value Must be Greater than 0", Answer())
                WaitUntil(Function() Shown(window, "GotoText2") = "0")
            Next
            ' 360 draws no message box, but the box still resets to 0 and the rotator does not
            ' move, which is checked after a fixed wait.
            Type(window, "GotoText2", "360")
            Press(window, "Goto2")
            WaitUntil(Function() Shown(window, "GotoText2") = "0")
            Thread.Sleep(1000)
            Assert.Equal("30967", Shown(window, "TextBox2"))
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub JogsAndNull_MoveByDegreesTimesScaleAndResetToZero()
        Dim window As Focuser = Connected(10)
        Try
            Press(window, "BP45")
            ' BP45 adds 45 × 10 = 450 steps, and BN1 takes away 10. Button2, the NULL, returns to
            ' 32767, not 0.
            WaitUntil(Function() Shown(window, "TextBox2") = "33217")
            Press(window, "BN1")
            WaitUntil(Function() Shown(window, "TextBox2") = "33207")
            Press(window, "Button2")
            WaitUntil(Function() Shown(window, "TextBox2") = "32767")
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub Limits_PastALimitTheRotatorGoesBackAndSaysSo()
        Dim window As Focuser = Connected(10)
        Try
            Type(window, "GotoText2", "100")
            Press(window, "Goto2")
            WaitUntil(Function() Shown(window, "TextBox2") = "33767")
            ' Lowering the upper limit to 50 degrees while at 100 sends the rotator back to 32767
            ' + 500 once the message is answered.
            Run(Sub() Find(Of NumericUpDown)(window, "NumericUpDown6").Value = 50)
            Assert.Equal("Upper Mechanical Limit", Answer())
            WaitUntil(Function() Shown(window, "TextBox2") = "33267")

            Run(Sub() Find(Of NumericUpDown)(window, "NumericUpDown6").Value = 200)
            ' With the upper limit back at 200, a lower limit of 60 degrees lies above the present
            ' 50, so the rotator moves up to 33367.
            Run(Sub() Find(Of NumericUpDown)(window, "NumericUpDown7").Value = 60)
            Assert.Equal("Lower Mechanical Limit", Answer())
            WaitUntil(Function() Shown(window, "TextBox2") = "33367")
        Finally
            Close(window)
        End Try
    End Sub
End Class

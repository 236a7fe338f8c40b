' Start, Ghost and Top, help, close.
Public Class StartTests

    <Fact>
    Public Sub Start_ScaleDialogOkSetsScaleLimitsAndLists()
        ' Open answers the scale dialog with 10 and OK. Limits of ±200 degrees then become 32767 ∓
        ' 2000 steps, that is 30767 and 34767.
        Dim window As Focuser = Open(10)
        Try
            Assert.Equal(10D, Find(Of NumericUpDown)(window, "NumericUpDown5").Value)
            Assert.Equal(10.0F, Member(window, "Scaling2"))
            Assert.Equal(-200D, Find(Of NumericUpDown)(window, "NumericUpDown7").Value)
            Assert.Equal(200D, Find(Of NumericUpDown)(window, "NumericUpDown6").Value)
            Assert.Equal(30767.0F, Member(window, "BotLimit"))
            Assert.Equal(34767.0F, Member(window, "TopLimit"))
            Assert.Contains("/dev/ttyUSB0", Run(Function() Find(Of ComboBox)(window, "SerialListBox").Items.Cast(Of String)().ToList()))
            Assert.True(Run(Function() Find(Of Button)(window, "connect_button").Enabled))
            For n As Integer = 1 To 8
                Assert.Equal("SP" & n, Shown(window, "SetPoint" & n & "Btn"))
            Next
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub Start_ScaleDialogCancelLeavesScaleAndLimits()
        Dim window As Focuser = Open(10, "Cancel")
        Try
            ' After Cancel the scale stays 1, so the same ±200 degrees give limits of 32767 ∓ 200.
            Assert.Equal(1D, Find(Of NumericUpDown)(window, "NumericUpDown5").Value)
            Assert.Equal(32567.0F, Member(window, "BotLimit"))
            Assert.Equal(32967.0F, Member(window, "TopLimit"))
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub GhostAndTop_CheckBoxesSetOpacityAndTopMost()
        Dim window As Focuser = Open()
        Try
            Run(Sub() Find(Of CheckBox)(window, "ghostBox1").Checked = True)
            Run(Sub() Find(Of CheckBox)(window, "topBox1").Checked = True)
            ' Ghost sets Opacity to 0.6, compared to 2 decimal places, and Top sets TopMost.
            ' Unchecking both gives back 1.0 and False.
            Assert.Equal(0.6, Run(Function() window.Opacity), 2)
            Assert.True(Run(Function() window.TopMost))
            Run(Sub() Find(Of CheckBox)(window, "ghostBox1").Checked = False)
            Run(Sub() Find(Of CheckBox)(window, "topBox1").Checked = False)
            Assert.Equal(1.0, Run(Function() window.Opacity), 2)
            Assert.False(Run(Function() window.TopMost))
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub Help_TitleBarButtonOpensHelpForm()
        Dim window As Focuser = Open()
        Try
            ' What the title bar's help button does; under Xvfb there is no title bar to click.
            Post(Sub() GetType(Form).GetMethod("OnHelpButtonClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(window, {New ComponentModel.CancelEventArgs()}))
            ' The help form is found among the open forms once it is visible. Its build label
            ' carries the version of the program's assembly.
            Dim help As Form = OpenForm("HelpForm")
            Assert.Equal("BUILD: " & GetType(Focuser).Assembly.GetName().Version.ToString(), Shown(help, "Label2"))
            Assert.Contains("Config tab", Shown(help, "Label1"))
            Assert.Contains("jane@mail.example", Shown(help, "Contact"))
            Close(help)
        Finally
            Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub Close_ClosesThePort()
        Dim window As Focuser = Connected()
        ' SelectedSerial is read as a private field or member of the window.
        Dim port As IO.Ports.SerialPort = Member(window, "SelectedSerial")
        ' It starts True so the assert fails if the FormClosed handler never ran.
        Dim openWhenClosed As Boolean = True
        ' Read as the window closes, before disposing it closes the port anyway.
        Run(Sub() AddHandler window.FormClosed, Sub() openWhenClosed = port.IsOpen)
        Assert.True(port.IsOpen)
        Close(window)
        ' The port must already be closed by the time FormClosed is raised.
        Assert.False(openWhenClosed)
    End Sub
End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's windows on one UI thread, as the program does, and lets the tests use them as
' a user would: type, press, read what is shown, and answer the modal boxes the program opens.
' The tests run through stubs/with-controller.sh, with the controller stand-in on /dev/ttyUSB0.
Public Module Ui
    Private Owner As Control

    Private Sub Start()
        If Owner IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     Owner = New Control()
                                     Dim handle As IntPtr = Owner.Handle
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
    End Sub

    Function Run(Of T)(ByVal work As Func(Of T)) As T
        Start()
        Return CType(Owner.Invoke(work), T)
    End Function

    Sub Run(ByVal work As Action)
        Start()
        Owner.Invoke(work)
    End Sub

    ' For a step that may open a modal box: the test goes on and answers the box.
    Sub Post(ByVal work As Action)
        Start()
        Owner.BeginInvoke(work)
    End Sub

    Sub WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        While Not Run(condition)
            If Date.Now > deadline Then Throw New TimeoutException("still not so after " & seconds & " s")
            Thread.Sleep(100)
        End While
    End Sub

    Function OpenForm(ByVal typeName As String) As Form
        Dim found As Form = Nothing
        WaitUntil(Function()
                      found = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.GetType().Name = typeName AndAlso f.Visible)
                      Return found IsNot Nothing
                  End Function)
        Return found
    End Function

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ' A control by its name, or a button by its caption.
    Function Find(Of T As Control)(ByVal form As Control, ByVal name As String) As T
        Return Run(Function() AllControls(form).OfType(Of T)().First(Function(c) c.Name = name OrElse c.Text = name))
    End Function

    Function Shown(ByVal form As Control, ByVal name As String) As String
        Return Run(Function() Find(Of Control)(form, name).Text)
    End Function

    Sub Type(ByVal form As Control, ByVal name As String, ByVal text As String)
        Run(Sub() Find(Of Control)(form, name).Text = text)
    End Sub

    Sub Press(ByVal form As Control, ByVal name As String)
        Dim button As Object = Find(Of Control)(form, name)
        Post(Sub() button.PerformClick())
    End Sub

    Sub PressEnter(ByVal form As Control, ByVal name As String)
        Dim box As Control = Find(Of Control)(form, name)
        Post(Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)}))
    End Sub

    ' Answers the message box that the program shows, and returns its text.
    Function Answer(Optional ByVal button As String = "OK") As String
        Dim box As Form = OpenForm("MessageBoxForm")
        ' Mono's message box draws its text, kept in this field, instead of showing it in a control.
        Dim text As String = Run(Function() CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
        Press(box, button)
        Return text
    End Function

    ' Answers an open or save file dialog with a path.
    Sub AnswerFile(ByVal path As String)
        Dim dialog As Form = OpenForm("DialogForm")
        Run(Sub() AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path)
        Press(dialog, If(Run(Function() dialog.Text) = "Open", "Open", "Save"))
    End Sub

    ' A private field or a designer-declared member of the window.
    Function Member(ByVal form As Object, ByVal name As String) As Object
        Const flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Return Run(Function()
                       Dim field As FieldInfo = form.GetType().GetField(name, flags)
                       Return If(field IsNot Nothing, field.GetValue(form), form.GetType().GetProperty(name, flags).GetValue(form))
                   End Function)
    End Function

    ' Sends commands to the controller stand-in itself and returns its reply, if one is read.
    Function Ask(ByVal commands As String, Optional ByVal reply As Boolean = False) As String
        Using port As New IO.Ports.SerialPort("/dev/ttyUSB0")
            port.ReadTimeout = 2000
            port.Open()
            port.Write(commands)
            Thread.Sleep(100)
            Return If(reply, port.ReadTo("#"), Nothing)
        End Using
    End Function

    ' Puts the controller stand-in back as it starts: motors at 0 and 7FFF, 250 PPS, full steps.
    Sub ResetController()
        Ask(":FQ#:2FQ#:SP0000#:2SP7FFF#:SD02#:2SD02#:SF#:2SF#")
    End Sub

    ' Opens the program's main window as the program does, and answers its scale dialog.
    Function Open(Optional ByVal scale As Decimal = 10, Optional ByVal button As String = "OK") As Focuser
        Dim window As Focuser = Nothing
        Post(Sub()
                 window = New Focuser()
                 window.Show()
             End Sub)
        Dim chooser As Form = OpenForm("ScaleChooser")
        Run(Sub() Find(Of NumericUpDown)(chooser, "ScaleBox").Value = scale)
        Press(chooser, button)
        WaitUntil(Function() window IsNot Nothing AndAlso Not Find(Of Panel)(window, "Panel5").Enabled)
        Return window
    End Function

    ' Opens the window on a reset controller and connects to it.
    Function Connected(Optional ByVal scale As Decimal = 10) As Focuser
        ResetController()
        Dim window As Focuser = Open(scale)
        Press(window, "connect_button")
        WaitUntil(Function() Shown(window, "TempText") = "20.0 C" AndAlso Shown(window, "TextBox2") = "32767")
        Return window
    End Function

    Sub Close(ByVal window As Form)
        Run(Sub() window.Close())
    End Sub

    Sub ShowTab(ByVal window As Form, ByVal index As Integer)
        Run(Sub() Find(Of TabControl)(window, "TabControl1").SelectedIndex = index)
    End Sub
End Module

' Another controller stand-in, on a port of its own, with the temperature it reads.
Public Class ExtraController
    Implements IDisposable
    Public ReadOnly Link As String
    Private ReadOnly Socat As Process

    Sub New(ByVal link As String, ByVal temperature As String)
        Me.Link = link
        Socat = Process.Start("socat", "pty,raw,echo=0,link=" & link & " EXEC:""mono " & Environment.GetEnvironmentVariable("FOCUSER_CONTROLLER") & " " & temperature & " " & link & """")
        WaitUntil(Function() IO.File.Exists(link))
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Socat.Kill()
        Socat.WaitForExit()
        IO.File.Delete(Link)
    End Sub
End Class

' Most handlers here turn a click, key press or value change into a colon-prefixed,
' hash-terminated text command for TransmitString; the rest change form state such as opacity or
' open the help form. Eight preset slots are held in SetPoint and spButtonText. The preset buttons
' either capture Position into a slot or pass the slot to GotoPosition, and the load and save
' handlers move both arrays through a space-delimited text file, with UpdateButtonText refreshing
' the labels afterwards. Position2 and Scaling2 drive the painted compass and the jog step sizes.
' Changing the scaling or either of two other numeric inputs reruns FindLimits.
Imports System.Math
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Focuser
    Inherits System.Windows.Forms.Form

    ' Position variables
    Private Position As UInt32
    ''' <summary>
    ''' Rotator count: the compass treats 32767 as 0 degrees and divides the offset from it by
    ''' Scaling2.
    ''' </summary>
    Private Position2 As UInt32
    ''' <summary>
    ''' Counts per degree: PictureBox1_Paint divides by it and the jog buttons multiply by it; set
    ''' from NumericUpDown5.
    ''' </summary>
    Private Scaling2 As Single
    ' Rotator limits in steps, as FindLimits computes them
    Private BotLimit As Single
    Private TopLimit As Single

    ' Controller state read over the serial port
    Private NoValidFocusers As Boolean
    Private SerialRxString As String
    Private IsFull As Boolean
    Private Speed As Integer
    Private TemperatureRaw As Int16
    Private Temperature As Single
    Private IsMoving As Boolean
    Private IsMoving2 As Boolean

    ' Setpoint Position array
    Private SetPoint(7) As UInt32

    ' Text for setpoint buttons
    Private spButtonText(7) As String

    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ParamBox As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Private WithEvents ghostBox1 As System.Windows.Forms.CheckBox
    Private WithEvents topBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Checked means the next preset button stores instead of moving; each preset handler unchecks
    ''' it after storing, so one check allows one store.
    ''' </summary>
    Friend WithEvents StoreButton As System.Windows.Forms.CheckBox
    Private WithEvents Goto1 As System.Windows.Forms.Button

    ' Slider control for DAC
    Private Sub LightSliderBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DAC light value is variable with 0 - 255
        TransmitString(":SB")
        ' X2 gives two upper-case hex digits, so 10 becomes 0A and 255 becomes FF, making the full
        ' command for 255 :SBFF#; the three pieces are sent as separate writes.
        Dim tmpInt As Integer = sender.Value
        TransmitString(tmpInt.ToString("X2"))
        TransmitString("#")
    End Sub

    ' Check box for ghost 
    Private Sub ghostBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ghostBox1.CheckedChanged
        ' At 0.6 the form is 60 percent opaque and what lies beneath shows through; unchecking
        ' restores full opacity.
        If ghostBox1.Checked Then
            Me.Opacity = 0.6
        Else
            Me.Opacity = 1
        End If
    End Sub

    ' Check box for AlwaysOnTop
    Private Sub topBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles topBox1.CheckedChanged
        If topBox1.Checked Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    ' Help button button
    Private Sub Help_Clicked(sender As System.Object, e As System.EventArgs) Handles MyBase.HelpButtonClicked
        ' Each click creates and shows a new modeless HelpForm, so repeated clicks open several
        ' copies.
        Dim newform As New HelpForm()
        newform.Show()
    End Sub

    ' Stop motor
    Private Sub StopButton_Click(sender As System.Object, e As System.EventArgs) Handles StopButton.Click
        ' Both stop commands go out in one string: the plain form and its 2-prefixed twin, the
        ' prefix the rotator-side radio buttons and the origin reset also use.
        TransmitString(":FQ#:2FQ#")
    End Sub

    ' Load setpoints
    Protected Sub FileLoadButton_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        ' currentRow stays Nothing until the first ReadFields succeeds; myCount is the next preset
        ' slot to fill.
        Dim currentRow As String()
        Dim myCount As Integer = 0
        Dim setpointNumber As Integer = 0

        ' Cancel leaves the presets untouched; on OK the chosen path is echoed in a message box
        ' before parsing starts.
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            MsgBox(OpenFileDialog.FileName)

            ' Open the file using a text field parser.
            Using MyReader As FileIO.TextFieldParser = My.Computer.FileSystem.OpenTextFieldParser(OpenFileDialog.FileName)
                ' Single space character delimited
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                ' Fields split on single spaces, matching what the save handler writes, so the
                ' line SP3 12000 gives label SP3 and position 12000. A label containing a space
                ' leaves only its first word in field 0.
                MyReader.Delimiters = New String() {" "}

                ' Loop through all fields in the file. 
                ' If any lines are corrupt, report an error and continue parsing. 
                While Not MyReader.EndOfData
                    ' Slots the file never reaches keep their earlier values, so a three-line file
                    ' changes only presets 1 to 3. When myCount reaches 8, a ninth good line fails
                    ' at the label assignment with IndexOutOfRangeException and is reported as
                    ' skipped.
                    Try
                        currentRow = MyReader.ReadFields()
                        ' Rows fill the presets in file order. Skipped lines, malformed, short,
                        ' not a position or past the eighth, do not advance the index.
                        spButtonText(myCount) = currentRow(0)
                        ' The label is already written when this conversion runs. A line whose
                        ' second field is missing, non-numeric, negative or beyond UInteger range
                        ' therefore leaves its label in the slot beside the old position, until
                        ' the next good line overwrites that slot.
                        SetPoint(myCount) = CType(currentRow(1), UInteger)
                        myCount += 1
                    Catch ex As FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & "is not valid and will be skipped.")
                    Catch ex As Exception When TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                        ' currentRow holds the row just read here, because each of these exception
                        ' types can only arise after ReadFields has returned.
                        MsgBox("Line " & String.Join(" ", currentRow) & " is not valid and will be skipped.")
                    End Try
                End While
            End Using
            ' Labels refresh once, after the whole file, even when every line was rejected.
            UpdateButtonText()
        End If
    End Sub
    ' Save setpoints
    Private Sub FileSaveButton_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The first write passes False to replace any existing file and the seven after it
            ' append, giving eight lines, SP1 to SP8, in slot order. Reloading that file labels
            ' each slot with its SP name, whereas storing from a button labels the slot with the
            ' position number.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP1 " & SetPoint(0).ToString() & vbCrLf, False)
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP2 " & SetPoint(1).ToString() & vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP3 " & SetPoint(2).ToString() & vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP4 " & SetPoint(3).ToString() & vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP5 " & SetPoint(4).ToString() & vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP6 " & SetPoint(5).ToString() & vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP7 " & SetPoint(6).ToString() & vbCrLf, True)
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "SP8 " & SetPoint(7).ToString() & vbCrLf, True)
        End If
    End Sub

    ' Setpoint buttons
    Private Sub SetPoint1Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint1Btn.Click
        ' In store mode the live Position is copied into slot 0 and shown as the label, for
        ' example 15230. Otherwise the stored count is handed to GotoPosition.
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint
            SetPoint(0) = Position
            spButtonText(0) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(0))
        End If
        ' Runs in both branches, so the button labels match spButtonText right after a store.
        UpdateButtonText()
    End Sub
    ''' <summary>
    ''' Same logic as SetPoint1Btn_Click for slot 1; the handlers for buttons 3 to 8 repeat it for
    ''' slots 2 to 7.
    ''' </summary>
    Private Sub SetPoint2Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint2Btn.Click
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint.
            SetPoint(1) = Position
            spButtonText(1) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(1))
        End If
        UpdateButtonText()
    End Sub
    Private Sub SetPoint3Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint3Btn.Click
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint.
            SetPoint(2) = Position
            spButtonText(2) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(2))
        End If
        UpdateButtonText()
    End Sub
    Private Sub SetPoint4Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint4Btn.Click
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint.
            SetPoint(3) = Position
            spButtonText(3) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(3))
        End If
        UpdateButtonText()
    End Sub
    Private Sub SetPoint5Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint5Btn.Click
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint.
            SetPoint(4) = Position
            spButtonText(4) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(4))
        End If
        UpdateButtonText()
    End Sub
    Private Sub SetPoint6Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint6Btn.Click
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint.
            SetPoint(5) = Position
            spButtonText(5) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(5))
        End If
        UpdateButtonText()
    End Sub
    Private Sub SetPoint7Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint7Btn.Click
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint.
            SetPoint(6) = Position
            spButtonText(6) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(6))
        End If
        UpdateButtonText()
    End Sub
    Private Sub SetPoint8Btn_Click(sender As System.Object, e As System.EventArgs) Handles SetPoint8Btn.Click
        If StoreButton.CheckState = CheckState.Checked Then
            'Store the Current Position as a Setpoint.
            SetPoint(7) = Position
            spButtonText(7) = Position.ToString()
            StoreButton.CheckState = CheckState.Unchecked
        Else
            GotoPosition(SetPoint(7))
        End If
        UpdateButtonText()
    End Sub

    ' Find serial ports for connection
    Private Sub RefreshButton_Click(sender As System.Object, e As System.EventArgs) Handles RefreshButton.Click
        ' The port list is rebuilt first, so ConnectButtonStatus works from the current ports.
        FindSerialPorts()
        ConnectButtonStatus()
    End Sub

    ' Terminal command send
    Private Sub SendButton_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The framing is added here, so the box holds only the command body: typing FQ sends :FQ#.
        TransmitString(":")
        TransmitString(ParamBox.Text)
        TransmitString("#")
    End Sub

    ' Paint Compass
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Angle is the signed offset of Position2 from 32767, in degrees. With Scaling2 at 10, a
        ' Position2 of 33667 gives 90 and 32467 gives -30. The subtraction is done in Long and the
        ' division in Double, so counts below 32767 come out negative rather than wrapping.
        Dim StrPos As String
        Dim Angle As Single
        Dim CompassAngle As Single
        Dim CenterP As Point
        Dim NewFont As Font
        ' The pen, font and StringFormat are created on each paint and disposed at the end; the
        ' stock Brushes and Pens are shared and not disposed.
        Dim MyPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Red, 3)

        Dim i As Integer

        ' Fix the scaling
        Angle = (Position2 - 32767) / Scaling2


        ' Determine the center of the compass
        CenterP = New Point((PictureBox1.Width - 2) / 2, (PictureBox1.Height - 2) / 2)

        NewFont = New Font("Arial", 8)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        ' Make the compass go from -180 to +180
        If (Angle < 0) Then
            ' Negative angles are wrapped into 0 to 360 for the label only, so -30 shows as 330.0.
            ' The pointer uses Angle directly, which draws in the same place.
            CompassAngle = 360 + Angle
        Else
            CompassAngle = Angle
        End If

        ' Draw the background
        e.Graphics.FillEllipse(Brushes.Black, 0, 0, PictureBox1.Width - 1, PictureBox1.Height - 1)

        ' Draw the hash marks
        For i = 0 To 360 Step 10
            ' Each mark is drawn at the top edge in rotated space, 8 px long toward the center,
            ' then the transform is cleared so rotations don't build up. Stepping 0 to 360
            ' inclusive draws 37 marks, the last on top of the first.
            e.Graphics.TranslateTransform(CenterP.X, CenterP.Y)
            e.Graphics.RotateTransform(i)
            e.Graphics.DrawLine(Pens.Gray, 0, 0 - (CenterP.Y), 0, 8 - (CenterP.Y))
            e.Graphics.ResetTransform()
        Next i

        ' Draw the cardinal directions
        For i = 0 To 360 Step 90

            ' Translate our point of reference to the center of the control...
            e.Graphics.TranslateTransform(CenterP.X, CenterP.Y)

            ' Rotate
            e.Graphics.RotateTransform(i)

            ' Draw Line
            e.Graphics.DrawLine(Pens.White, 0, 0 - (CenterP.Y), 0, 10 - (CenterP.Y))

            ' Reset the transform back to original to get ready for the next draw
            e.Graphics.ResetTransform()
        Next i

        ' Draw Pointer
        e.Graphics.TranslateTransform(CenterP.X, CenterP.Y)
        ' Positive degrees turn clockwise on screen, so 0 points straight up and 90 points right;
        ' the 30 px needle starts at the center.
        e.Graphics.RotateTransform(Angle)
        e.Graphics.DrawLine(MyPen, 0, 0, 0, -30)
        e.Graphics.ResetTransform()


        ' Shifting the origin 16 px up and left centers a 32 px gray disc with a 30 px black disc
        ' inside it, leaving a 1 px ring that covers the base of the needle.
        e.Graphics.TranslateTransform(CenterP.X - 16, CenterP.Y - 16)
        e.Graphics.FillEllipse(Brushes.DarkGray, 0, 0, 32, 32)
        e.Graphics.FillEllipse(Brushes.Black, 1, 1, 30, 30)
        e.Graphics.ResetTransform()

        ' Stringformat for title  (make a local variable)
        Dim stringFormat As StringFormat = New StringFormat()

        ' Set the text to be in the far region of the rectangle
        stringFormat.Alignment = StringAlignment.Far

        ' Draw Angle
        Dim DrawHere As System.Drawing.Point
        ' With Far alignment this point is the right edge of the text, so the one-decimal reading
        ' ends 16 px right of center, inside the hub, starting 6 px above center.
        DrawHere.X = CenterP.X + 16
        DrawHere.Y = CenterP.Y - 6
        e.Graphics.DrawString(CompassAngle.ToString("F1"), NewFont, Brushes.White, DrawHere, stringFormat)
        MyPen.Dispose()
        NewFont.Dispose()
        stringFormat.Dispose()

    End Sub

    ' Scaling changed
    Private Sub NumericUpDown5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown5.ValueChanged
        ' Changing counts per degree alters both the compass reading and the jog sizes, and the
        ' limits are recomputed straight away.
        Scaling2 = Convert.ToSingle(NumericUpDown5.Value)
        FindLimits()
    End Sub

    ' Jog buttons
    Private Sub BP45_Click(sender As System.Object, e As System.EventArgs) Handles BP45.Click
        ' Degrees become counts here. CType to Integer rounds halves to even, so with Scaling2 at
        ' 2.5 this 45 degree jog is 112 counts (from 112.5) and the 1 degree jogs are 2 and -2
        ' (from ±2.5); the negative buttons pass the same magnitudes with a minus sign.
        JogButton2(CType(45 * Scaling2, Integer))
    End Sub

    Private Sub BP15_Click(sender As System.Object, e As System.EventArgs) Handles BP15.Click
        JogButton2(CType(15 * Scaling2, Integer))
    End Sub

    Private Sub BP10_Click(sender As System.Object, e As System.EventArgs) Handles BP10.Click
        JogButton2(CType(10 * Scaling2, Integer))
    End Sub

    Private Sub BP5_Click(sender As System.Object, e As System.EventArgs) Handles BP5.Click
        JogButton2(CType(5 * Scaling2, Integer))
    End Sub

    Private Sub BP1_Click(sender As System.Object, e As System.EventArgs) Handles BP1.Click
        JogButton2(CType(1 * Scaling2, Integer))
    End Sub

    Private Sub BN45_Click(sender As System.Object, e As System.EventArgs) Handles BN45.Click
        JogButton2(CType(-45 * Scaling2, Integer))
    End Sub

    Private Sub BN15_Click(sender As System.Object, e As System.EventArgs) Handles BN15.Click
        JogButton2(CType(-15 * Scaling2, Integer))
    End Sub

    Private Sub BN10_Click(sender As System.Object, e As System.EventArgs) Handles BN10.Click
        JogButton2(CType(-10 * Scaling2, Integer))
    End Sub

    Private Sub BN5_Click(sender As System.Object, e As System.EventArgs) Handles BN5.Click
        JogButton2(CType(-5 * Scaling2, Integer))
    End Sub

    Private Sub BN1_Click(sender As System.Object, e As System.EventArgs) Handles BN1.Click
        JogButton2(CType(-1 * Scaling2, Integer))
    End Sub

    ' Reset Origin
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' 7FFF is hex for 32767, the count PictureBox1_Paint treats as 0 degrees, so once
        ' Position2 reflects it the needle points straight up.
        TransmitString(":2SP7FFF#")
    End Sub

    ' Calibrate encoder
    Private Sub NumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Convert.ToByte rounds the decimal value and throws OverflowException outside 0 to 255;
        ' X2 then gives two hex digits, so 200 sends :PRC8#. The 100 ms sleep holds the UI thread
        ' after each change, spacing out commands while the value is spun; the G and B handlers
        ' below do the same.
        TransmitString(":PR" & Convert.ToByte(NumericUpDown1.Value).ToString("X2") & "#")
        Thread.Sleep(100)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        TransmitString(":PG" & Convert.ToByte(NumericUpDown2.Value).ToString("X2") & "#")
        Thread.Sleep(100)
    End Sub

    Private Sub NumericUpDown3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        TransmitString(":PB" & Convert.ToByte(NumericUpDown3.Value).ToString("X2") & "#")
        Thread.Sleep(100)
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the one being set, so the
        ' Checked test sends one command per selection; setting Checked from code also sends it.
        If RadioButton1.Checked Then
            TransmitString(":SD02#")
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            TransmitString(":SD04#")
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            TransmitString(":SD08#")
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            TransmitString(":SD10#")
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then
            TransmitString(":SD20#")
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            TransmitString(":SF#")
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            TransmitString(":SH#")
        End If
    End Sub

    Private Sub RadioButton12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton12.CheckedChanged
        ' Buttons 8 to 14 send the 2-prefixed twins of buttons 1 to 7: 12, 11, 10, 9 and 8 mirror
        ' 1, 2, 5, 6 and 7, and 14 and 13 mirror 4 and 3.
        If RadioButton12.Checked Then
            TransmitString(":2SD02#")
        End If
    End Sub

    Private Sub RadioButton11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked Then
            TransmitString(":2SD04#")
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked Then
            TransmitString(":2SD08#")
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked Then
            TransmitString(":2SD10#")
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked Then
            TransmitString(":2SD20#")
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked Then
            TransmitString(":2SF#")
        End If
    End Sub

    Private Sub RadioButton13_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked Then
            TransmitString(":2SH#")
        End If
    End Sub

    ''' <summary>
    ''' Like NumericUpDown5, these inputs rerun FindLimits, but they leave Scaling2 unchanged.
    ''' </summary>
    Private Sub NumericUpDown7_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        FindLimits()
    End Sub

    Private Sub NumericUpDown6_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown6.ValueChanged
        FindLimits()
    End Sub
 
    ' Handle next button press
    Private Sub GotoText2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GotoText2.KeyDown
        ' Suppressing the Enter key keeps it from reaching the text box before the button is clicked.
        If e.KeyCode = Keys.Enter Then
            ' To prevent ding
            e.SuppressKeyPress = True
            ' PerformClick runs Goto2's Click handler as if the button had been pressed.
            Goto2.PerformClick()
        End If
    End Sub

    ' Handle next button press
    Private Sub GotoText1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GotoText1.KeyDown
        ' Same Enter handling as GotoText2_KeyDown, but it clicks Goto1.
        If e.KeyCode = Keys.Enter Then
            ' To prevent ding
            e.SuppressKeyPress = True
            Goto1.PerformClick()
        End If
    End Sub

End Class

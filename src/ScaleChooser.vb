Public Class ScaleChooser

    ' The rotator's scale in steps per degree, as set in the spinner.
    Public ReadOnly Property ChosenScale() As Decimal
        Get
            Return ScaleBox.Value
        End Get
    End Property
End Class

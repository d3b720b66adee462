' Stand-in for the Firmata library's DigitalPinControl: a slider over one pin's PWM range, 0 to 255.
' Moving it raises PWMSend with the pin's number and the slider's value.
Public Class DigitalPinControl
    Inherits UserControl

    Public Enum OutputModes
        Digital
    End Enum

    Public Enum LEDStates
        Output
    End Enum

    Public Enum PinModes
        PWM
    End Enum

    Public Event PWMSend(PinNumber As Integer, PWMValue As Integer)

    Public Property DigitalOutputMode As OutputModes
    Public Property LED As LEDStates
    Public Property MyPortReporting As Boolean
    Public Property PinMode As PinModes
    Public Property PinNumber As Integer
    Public Property Port As Integer

    Private WithEvents Slider As New TrackBar With {.Dock = DockStyle.Fill, .Maximum = 255}

    Public Sub New()
        Controls.Add(Slider)
    End Sub

    Private Sub Slider_ValueChanged(sender As Object, e As EventArgs) Handles Slider.ValueChanged
        RaiseEvent PWMSend(PinNumber, Slider.Value)
    End Sub
End Class

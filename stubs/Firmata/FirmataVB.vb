' Stand-in for the Firmata library's FirmataVB: the link to the board, which can't be had here.
' It keeps the link's settings that the form sets and opens no port.
Public Class FirmataVB
    Inherits Component

    Public Enum Board
        VB_Communicator
    End Enum

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property Baud As Integer
    Public Property BoardType As Board
    Public Property COMPortName As String
    Public Property WithAnalogReceiveEvents As Boolean
    Public Property WithDigitalReceiveEvents As Boolean
    Public Property WithVersionReceieveEvents As Boolean
End Class

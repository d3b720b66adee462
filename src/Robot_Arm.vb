''' <summary>
''' Shows in a text box the value that each of four PWM controls sends through its PWMSend event,
''' after capping it. D3, D5 and D6 are capped at 180 and D9 at 90, and the pin number is not read.
''' The Load and TextChanged handlers are empty, so the text boxes only display values.
''' </summary>
Public Class Robot_Arm

    Private Sub D3ctrl_Load(sender As Object, e As EventArgs) Handles D3ctrl.Load

    End Sub


    Private Sub D3ctrl_PWMSend(PinNumber As Integer, PWMValue As Integer) Handles D3ctrl.PWMSend

        ' Only the upper bound is enforced, so values at or below 180, including negatives, pass
        ' through unchanged.
        If PWMValue > 180 Then PWMValue = 180
        ' The Integer is converted to text on assignment, so an input of 200 shows as "180".
        D3dsply.Text = PWMValue
    End Sub

    Private Sub Robot_Arm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub D3dsply_TextChanged(sender As Object, e As EventArgs) Handles D3dsply.TextChanged

    End Sub

    Private Sub D6dsply_TextChanged(sender As Object, e As EventArgs) Handles D6dsply.TextChanged

    End Sub

    Private Sub D5dsply_TextChanged(sender As Object, e As EventArgs) Handles D5dsply.TextChanged

    End Sub

    Private Sub D9dsply_TextChanged(sender As Object, e As EventArgs) Handles D9dsply.TextChanged

    End Sub

    Private Sub D5ctrl_Load(sender As Object, e As EventArgs) Handles D5ctrl.Load

    End Sub

    Private Sub D5ctrl_PWMSend(PinNumber As Integer, PWMValue As Integer) Handles D5ctrl.PWMSend
        If PWMValue > 180 Then PWMValue = 180
        D5dsply.Text = PWMValue
    End Sub

    Private Sub D6ctrl_Load(sender As Object, e As EventArgs) Handles D6ctrl.Load

    End Sub

    Private Sub D6ctrl_PWMSend(PinNumber As Integer, PWMValue As Integer) Handles D6ctrl.PWMSend
        If PWMValue > 180 Then PWMValue = 180
        D6dsply.Text = PWMValue
    End Sub

    Private Sub D9ctrl_Load(sender As Object, e As EventArgs) Handles D9ctrl.Load

    End Sub


    Private Sub D9ctrl_PWMSend(PinNumber As Integer, PWMValue As Integer) Handles D9ctrl.PWMSend
        ' This channel has a lower cap than the other three: 120 becomes 90, while 75 shows as 75.
        If PWMValue > 90 Then PWMValue = 90
        D9dsply.Text = PWMValue


    End Sub

End Class

Public Class RobotArmTests

    ' Moves a pin's slider on the program's own form and reads the box beside it:
    ' a value under the pin's cap is shown as it is, one over it is shown as the cap.
    <Theory>
    <InlineData("D3", 180)>
    <InlineData("D5", 180)>
    <InlineData("D6", 180)>
    <InlineData("D9", 90)>
    Public Sub SliderValueIsShownCappedInItsBox(pin As String, cap As Integer)
        Using form As New Robot_Arm.Robot_Arm()
            form.Show()
            Dim slider = form.Controls(pin & "ctrl").Controls.OfType(Of TrackBar)().Single()
            Dim box = form.Controls(pin & "dsply")

            slider.Value = 45
            Assert.Equal("45", box.Text)
            slider.Value = 255
            Assert.Equal(cap.ToString(), box.Text)
        End Using
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Robot_Arm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FirmataVB1 = New Firmata.FirmataVB(Me.components)
        Me.D3ctrl = New Firmata.DigitalPinControl()
        Me.D3dsply = New System.Windows.Forms.TextBox()
        Me.D9dsply = New System.Windows.Forms.TextBox()
        Me.D9ctrl = New Firmata.DigitalPinControl()
        Me.D6dsply = New System.Windows.Forms.TextBox()
        Me.D6ctrl = New Firmata.DigitalPinControl()
        Me.D5dsply = New System.Windows.Forms.TextBox()
        Me.D5ctrl = New Firmata.DigitalPinControl()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'FirmataVB1
        '
        Me.FirmataVB1.Baud = 115200
        Me.FirmataVB1.BoardType = Firmata.FirmataVB.Board.VB_Communicator
        Me.FirmataVB1.COMPortName = "COM5"
        Me.FirmataVB1.WithAnalogReceiveEvents = True
        Me.FirmataVB1.WithDigitalReceiveEvents = True
        Me.FirmataVB1.WithVersionReceieveEvents = True
        '
        'D3ctrl
        '
        Me.D3ctrl.DigitalOutputMode = Firmata.DigitalPinControl.OutputModes.Digital
        Me.D3ctrl.LED = Firmata.DigitalPinControl.LEDStates.Output
        Me.D3ctrl.Location = New System.Drawing.Point(101, 140)
        Me.D3ctrl.Margin = New System.Windows.Forms.Padding(0)
        Me.D3ctrl.MyPortReporting = False
        Me.D3ctrl.Name = "D3ctrl"
        Me.D3ctrl.PinMode = Firmata.DigitalPinControl.PinModes.PWM
        Me.D3ctrl.PinNumber = 3
        Me.D3ctrl.Port = 5
        Me.D3ctrl.Size = New System.Drawing.Size(464, 50)
        Me.D3ctrl.TabIndex = 0
        '
        'D3dsply
        '
        Me.D3dsply.Location = New System.Drawing.Point(599, 153)
        Me.D3dsply.Name = "D3dsply"
        Me.D3dsply.Size = New System.Drawing.Size(100, 20)
        Me.D3dsply.TabIndex = 2
        '
        'D9dsply
        '
        Me.D9dsply.Location = New System.Drawing.Point(599, 363)
        Me.D9dsply.Name = "D9dsply"
        Me.D9dsply.Size = New System.Drawing.Size(100, 20)
        Me.D9dsply.TabIndex = 4
        '
        'D9ctrl
        '
        Me.D9ctrl.DigitalOutputMode = Firmata.DigitalPinControl.OutputModes.Digital
        Me.D9ctrl.LED = Firmata.DigitalPinControl.LEDStates.Output
        Me.D9ctrl.Location = New System.Drawing.Point(101, 350)
        Me.D9ctrl.Margin = New System.Windows.Forms.Padding(0)
        Me.D9ctrl.MyPortReporting = False
        Me.D9ctrl.Name = "D9ctrl"
        Me.D9ctrl.PinMode = Firmata.DigitalPinControl.PinModes.PWM
        Me.D9ctrl.PinNumber = 9
        Me.D9ctrl.Port = 5
        Me.D9ctrl.Size = New System.Drawing.Size(464, 50)
        Me.D9ctrl.TabIndex = 3
        '
        'D6dsply
        '
        Me.D6dsply.Location = New System.Drawing.Point(599, 293)
        Me.D6dsply.Name = "D6dsply"
        Me.D6dsply.Size = New System.Drawing.Size(100, 20)
        Me.D6dsply.TabIndex = 6
        '
        'D6ctrl
        '
        Me.D6ctrl.DigitalOutputMode = Firmata.DigitalPinControl.OutputModes.Digital
        Me.D6ctrl.LED = Firmata.DigitalPinControl.LEDStates.Output
        Me.D6ctrl.Location = New System.Drawing.Point(101, 280)
        Me.D6ctrl.Margin = New System.Windows.Forms.Padding(0)
        Me.D6ctrl.MyPortReporting = False
        Me.D6ctrl.Name = "D6ctrl"
        Me.D6ctrl.PinMode = Firmata.DigitalPinControl.PinModes.PWM
        Me.D6ctrl.PinNumber = 6
        Me.D6ctrl.Port = 5
        Me.D6ctrl.Size = New System.Drawing.Size(464, 50)
        Me.D6ctrl.TabIndex = 5
        '
        'D5dsply
        '
        Me.D5dsply.Location = New System.Drawing.Point(599, 223)
        Me.D5dsply.Name = "D5dsply"
        Me.D5dsply.Size = New System.Drawing.Size(100, 20)
        Me.D5dsply.TabIndex = 8
        '
        'D5ctrl
        '
        Me.D5ctrl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.D5ctrl.DigitalOutputMode = Firmata.DigitalPinControl.OutputModes.Digital
        Me.D5ctrl.LED = Firmata.DigitalPinControl.LEDStates.Output
        Me.D5ctrl.Location = New System.Drawing.Point(101, 210)
        Me.D5ctrl.Margin = New System.Windows.Forms.Padding(0)
        Me.D5ctrl.MyPortReporting = False
        Me.D5ctrl.Name = "D5ctrl"
        Me.D5ctrl.PinMode = Firmata.DigitalPinControl.PinModes.PWM
        Me.D5ctrl.PinNumber = 5
        Me.D5ctrl.Port = 5
        Me.D5ctrl.Size = New System.Drawing.Size(464, 50)
        Me.D5ctrl.TabIndex = 7
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.Location = New System.Drawing.Point(163, 22)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(521, 25)
        Me.LblInfo.TabIndex = 9
        Me.LblInfo.Text = "Robot Arm Controller made by LORVEDOR software"
        '
        'Robot_Arm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.D5dsply)
        Me.Controls.Add(Me.D5ctrl)
        Me.Controls.Add(Me.D6dsply)
        Me.Controls.Add(Me.D6ctrl)
        Me.Controls.Add(Me.D9dsply)
        Me.Controls.Add(Me.D9ctrl)
        Me.Controls.Add(Me.D3dsply)
        Me.Controls.Add(Me.D3ctrl)
        Me.Name = "Robot_Arm"
        Me.Text = "Robot Arm by CYSATIX"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FirmataVB1 As Firmata.FirmataVB
    Friend WithEvents D3ctrl As Firmata.DigitalPinControl
    Friend WithEvents D3dsply As TextBox
    Friend WithEvents D9dsply As TextBox
    Friend WithEvents D9ctrl As Firmata.DigitalPinControl
    Friend WithEvents D6dsply As TextBox
    Friend WithEvents D6ctrl As Firmata.DigitalPinControl
    Friend WithEvents D5dsply As TextBox
    Friend WithEvents D5ctrl As Firmata.DigitalPinControl
    Friend WithEvents LblInfo As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalibDetails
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
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelCO2CalibMethod = New System.Windows.Forms.Label()
        Me.LabelCO2ZeroPoint = New System.Windows.Forms.Label()
        Me.LabelCO2CalibDate = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelFlowSensor = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelFactoryCalibration = New System.Windows.Forms.Label()
        Me.LabelO2Sensor = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelManufactureDate = New System.Windows.Forms.Label()
        Me.LabelSerialNumber = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(384, 420)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LabelCO2CalibMethod)
        Me.Panel1.Controls.Add(Me.LabelCO2ZeroPoint)
        Me.Panel1.Controls.Add(Me.LabelCO2CalibDate)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(18, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(323, 144)
        Me.Panel1.TabIndex = 1
        '
        'LabelCO2CalibMethod
        '
        Me.LabelCO2CalibMethod.AutoSize = True
        Me.LabelCO2CalibMethod.Location = New System.Drawing.Point(26, 83)
        Me.LabelCO2CalibMethod.Name = "LabelCO2CalibMethod"
        Me.LabelCO2CalibMethod.Size = New System.Drawing.Size(113, 13)
        Me.LabelCO2CalibMethod.TabIndex = 3
        Me.LabelCO2CalibMethod.Text = "LabelCO2CalibMethod"
        '
        'LabelCO2ZeroPoint
        '
        Me.LabelCO2ZeroPoint.AutoSize = True
        Me.LabelCO2ZeroPoint.Location = New System.Drawing.Point(26, 61)
        Me.LabelCO2ZeroPoint.Name = "LabelCO2ZeroPoint"
        Me.LabelCO2ZeroPoint.Size = New System.Drawing.Size(100, 13)
        Me.LabelCO2ZeroPoint.TabIndex = 2
        Me.LabelCO2ZeroPoint.Text = "LabelCO2ZeroPoint"
        '
        'LabelCO2CalibDate
        '
        Me.LabelCO2CalibDate.AutoSize = True
        Me.LabelCO2CalibDate.Location = New System.Drawing.Point(26, 39)
        Me.LabelCO2CalibDate.Name = "LabelCO2CalibDate"
        Me.LabelCO2CalibDate.Size = New System.Drawing.Size(100, 13)
        Me.LabelCO2CalibDate.TabIndex = 1
        Me.LabelCO2CalibDate.Text = "LabelCO2CalibDate"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CO2 Sensor Calibration"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LabelFlowSensor)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(18, 170)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(323, 71)
        Me.Panel2.TabIndex = 3
        '
        'LabelFlowSensor
        '
        Me.LabelFlowSensor.AutoSize = True
        Me.LabelFlowSensor.Location = New System.Drawing.Point(26, 39)
        Me.LabelFlowSensor.Name = "LabelFlowSensor"
        Me.LabelFlowSensor.Size = New System.Drawing.Size(88, 13)
        Me.LabelFlowSensor.TabIndex = 1
        Me.LabelFlowSensor.Text = "LabelFlowSensor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(172, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Flow Sensor Calibration"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LabelFactoryCalibration)
        Me.Panel3.Controls.Add(Me.LabelO2Sensor)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(18, 247)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(323, 95)
        Me.Panel3.TabIndex = 4
        '
        'LabelFactoryCalibration
        '
        Me.LabelFactoryCalibration.AutoSize = True
        Me.LabelFactoryCalibration.Location = New System.Drawing.Point(26, 61)
        Me.LabelFactoryCalibration.Name = "LabelFactoryCalibration"
        Me.LabelFactoryCalibration.Size = New System.Drawing.Size(117, 13)
        Me.LabelFactoryCalibration.TabIndex = 2
        Me.LabelFactoryCalibration.Text = "LabelFactoryCalibration"
        '
        'LabelO2Sensor
        '
        Me.LabelO2Sensor.AutoSize = True
        Me.LabelO2Sensor.Location = New System.Drawing.Point(26, 39)
        Me.LabelO2Sensor.Name = "LabelO2Sensor"
        Me.LabelO2Sensor.Size = New System.Drawing.Size(80, 13)
        Me.LabelO2Sensor.TabIndex = 1
        Me.LabelO2Sensor.Text = "LabelO2Sensor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "O2 Sensor Calibration"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.LabelManufactureDate)
        Me.Panel4.Controls.Add(Me.LabelSerialNumber)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Location = New System.Drawing.Point(18, 348)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(323, 95)
        Me.Panel4.TabIndex = 5
        '
        'LabelManufactureDate
        '
        Me.LabelManufactureDate.AutoSize = True
        Me.LabelManufactureDate.Location = New System.Drawing.Point(26, 61)
        Me.LabelManufactureDate.Name = "LabelManufactureDate"
        Me.LabelManufactureDate.Size = New System.Drawing.Size(116, 13)
        Me.LabelManufactureDate.TabIndex = 2
        Me.LabelManufactureDate.Text = "LabelManufactureDate"
        '
        'LabelSerialNumber
        '
        Me.LabelSerialNumber.AutoSize = True
        Me.LabelSerialNumber.Location = New System.Drawing.Point(26, 39)
        Me.LabelSerialNumber.Name = "LabelSerialNumber"
        Me.LabelSerialNumber.Size = New System.Drawing.Size(96, 13)
        Me.LabelSerialNumber.TabIndex = 1
        Me.LabelSerialNumber.Text = "LabelSerialNumber"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "ZENLEREX Information"
        '
        'frmCalibDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 473)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCalibDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calibration Details"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelCO2CalibDate As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelCO2ZeroPoint As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelFlowSensor As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelFactoryCalibration As System.Windows.Forms.Label
    Friend WithEvents LabelO2Sensor As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelManufactureDate As System.Windows.Forms.Label
    Friend WithEvents LabelSerialNumber As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelCO2CalibMethod As System.Windows.Forms.Label
End Class

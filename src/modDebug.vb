''' <summary>
''' Shows or hides debug-only controls on the test, flow-calibration and gas-calibration forms
''' according to one flag. The gas form is also widened to 830 or narrowed to 506 pixels to fit its
''' raw-data frame.
''' </summary>
Module modDebug
	
	Public Sub enableTestingDebugMode(ByRef debugMode As Boolean)
		frmTest.DebugPanel.Visible = debugMode
		frmTest.TestDebugInfoBtn.Visible = debugMode
	End Sub
	
	Public Sub enableFlowCalibrationDebugMode(ByRef debugMode As Boolean)
		With frmFlowCalibration
			.frameRawMachineData.Visible = debugMode
            .combMachines.Visible = debugMode
			.cmdManualProgram.Visible = debugMode
		End With
	End Sub
	
	Public Sub enableGasCalibrationDebugMode(ByRef debugMode As Boolean)
		
		With frmGasCalibration
			.frameRawData.Visible = debugMode
        End With
        If Not debugMode Then
            frmGasCalibration.Width = 506
        Else
            frmGasCalibration.Width = 830
        End If
	End Sub
End Module

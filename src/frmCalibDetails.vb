''' <summary>
''' Form that reads calibration and identity values from the connected device's EEPROM and shows
''' them in labels. loadDetails opens a connection handle, turns steering on, reads each value and
''' fills its label, then turns steering off and closes the handle. If opening or steering fails, it
''' shows a message and closes the form. ParseDateFromEeprom turns the stored date strings into
''' displayable dates.
''' </summary>
Public Class frmCalibDetails

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Function ParseDateFromEeprom(ByVal dateFromEeprom As String) As String
       Try
            ' Expects digits in day, month, year order: "25122019" gives day 25, month 12, year
            ' 2019. A string that is too short, or digits that make an invalid date (month "00"
            ' gives 0), throw and fall to "not set".
            Dim year As Short = CShort(Val(dateFromEeprom.Substring(4, 4)))
            Dim month As Short = CShort(Val(dateFromEeprom.Substring(2, 2)))
            Dim day As Short = CShort(Val(dateFromEeprom.Substring(0, 2)))

            Dim formattedDateTime As DateTime = New DateTime(year, month, day)

            ' CStr formats by the current culture, and a midnight time leaves only the date.
            Return CStr(formattedDateTime)
        Catch ex As Exception

            Return "not set"

        End Try

    End Function

    Public Sub loadDetails()
        Dim calibMode As frmGasCalibration.CalibrationType
        Dim stCalibMethod As String
        Dim hComm As Integer

        If Not modMicrochip.eepromOpen(hComm) Then
            MsgBox("Connection to ZENLEREX has failed")

            Me.Close()

            Exit Sub
        End If

        If Not modMicrochip.eepromSetSteering(hComm, True) Then
            ' The handle is already open here, so it is closed before leaving.
            eepromClose(hComm)
            MsgBox("Connection to ZENLEREX has failed")

            Me.Close()

            Exit Sub
        End If

        ' Finally resets steering and closes the handle even when a read throws, but the exception
        ' still reaches the caller.
        Try
            LabelCO2CalibDate.Text = "Calibration Date: " & ParseDateFromEeprom(readLCCDate(hComm))
            LabelCO2ZeroPoint.Text = "Calibration Constant (Zero Point): " & readCO2CalibrationResult(hComm).ToString()

            Try
                calibMode = CType(readCO2CalibMethod(hComm), frmGasCalibration.CalibrationType)
            Catch ex As Exception
                calibMode = frmGasCalibration.CalibrationType.UnknownCalibration
            End Try

            ' Any stored number that is not one of these four members falls to "Unknown".
            Select Case calibMode
                Case frmGasCalibration.CalibrationType.ZeroPercentCalibration
                    stCalibMethod = "Calibrated in 0% CO2 (e.g. N2)"
                Case frmGasCalibration.CalibrationType.AirCalibration
                    stCalibMethod = "Calibrated in fresh air"
                Case frmGasCalibration.CalibrationType.FourPercentCalibration
                    stCalibMethod = "Calibrated in 4% CO2"
                Case frmGasCalibration.CalibrationType.FivePercentCalibration
                    stCalibMethod = "Calibrated in 5% CO2"
                Case Else
                    stCalibMethod = "Unknown"
            End Select

            LabelCO2CalibMethod.Text = "CO2 Calibration Technique: " + stCalibMethod

            LabelFlowSensor.Text = "Flow Sensor Calibration Value: " & readFlowConst(hComm).ToString()

            LabelO2Sensor.Text = "O2 Sensor Autocalibration Constant: " & readO2CorrectionFactor(hComm).ToString()
            LabelFactoryCalibration.Text = "Date of Last Factory Calibration: " & ParseDateFromEeprom(readLMCDate(hComm))

            LabelSerialNumber.Text = "Serial Number: " + readDeviceSerialNumber(hComm)
            LabelManufactureDate.Text = "Manufacturing Date: " & ParseDateFromEeprom(readManufacturedDate(hComm))

        Finally
            eepromSetSteering(hComm, False)
            eepromClose(hComm)
        End Try
    End Sub
End Class

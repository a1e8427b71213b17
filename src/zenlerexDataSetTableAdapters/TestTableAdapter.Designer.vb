Option Strict Off
Option Explicit On

Namespace zenlerexDataSetTableAdapters
    
    Partial Public Class TestTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert(ByVal TestId As String, ByVal ClientId As String, ByVal DateTime As Global.System.Nullable(Of Date), ByVal Height As Global.System.Nullable(Of Double), ByVal Weight As Global.System.Nullable(Of Double), ByVal FIO2 As Global.System.Nullable(Of Double), ByVal FICO2 As Global.System.Nullable(Of Double), ByVal BarPress As Global.System.Nullable(Of Double), ByVal RMR As Global.System.Nullable(Of Double), ByVal FeO2 As Global.System.Nullable(Of Double), ByVal FeCO2 As Global.System.Nullable(Of Double), ByVal Note As String, ByVal RQ As Global.System.Nullable(Of Double), ByVal REP As Global.System.Nullable(Of Short), ByVal BR As Global.System.Nullable(Of Double), ByVal BV As Global.System.Nullable(Of Double), ByVal Lipid As Global.System.Nullable(Of Double), ByVal Glucose As Global.System.Nullable(Of Double), ByVal MeasurementDeviceID As String, ByVal MeasurementCompanyID As String, ByVal PractitionerSummary As String, ByVal Questionaires As String, ByVal Validation As String, ByVal ActiveTissueMass As Global.System.Nullable(Of Double), ByVal AnthropometricData As Boolean, ByVal BodyFat As Global.System.Nullable(Of Double), ByVal HipCircumference As Global.System.Nullable(Of Double), ByVal Hydration As Global.System.Nullable(Of Double), ByVal LeftMidBicep As Global.System.Nullable(Of Double), ByVal LeftThigh As Global.System.Nullable(Of Double), ByVal RightMidBicep As Global.System.Nullable(Of Double), ByVal RightThigh As Global.System.Nullable(Of Double), ByVal TotalBodyNumber As Global.System.Nullable(Of Double), ByVal WaistCircumference As Global.System.Nullable(Of Double), ByVal ActiveTissueMassPercent As Global.System.Nullable(Of Double), ByVal BodyFatPercent As Global.System.Nullable(Of Double), ByVal CO2ZeroPoint As Global.System.Nullable(Of Integer), ByVal FirmwareVersion As String, ByVal FlowCalibrationConstant As Global.System.Nullable(Of Double), ByVal LastCalibrationBaroPressure As Global.System.Nullable(Of Double), ByVal LastCalibrationDate As Global.System.Nullable(Of Date), ByVal LastCalibrationHumidity As Global.System.Nullable(Of Double), ByVal LastCalibrationTemp As Global.System.Nullable(Of Double), ByVal NeckCircumference As Global.System.Nullable(Of Double), ByVal O2CalibrationConstant As Global.System.Nullable(Of Double), ByVal SensorChamberHumidity As Global.System.Nullable(Of Double), ByVal SensorChamberTemp As Global.System.Nullable(Of Double), ByVal SoftwareVersion As String, ByVal WaistToHipRatio As Global.System.Nullable(Of Double), ByVal CO2CalibMethod As String, ByVal FastingPeriod As Global.System.Nullable(Of Double)) As Integer
            If (TestId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(TestId, String)
            End If
            If (ClientId Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClientId, String)
            End If
            If (DateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Height.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Height.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Weight.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Weight.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (FIO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(FIO2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (FICO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FICO2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (BarPress.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(BarPress.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (RMR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(RMR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (FeO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FeO2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (FeCO2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(FeCO2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Note, String)
            End If
            If (RQ.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RQ.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (REP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(REP.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (BR.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(BR.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (BV.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(BV.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Lipid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Lipid.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Glucose.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Glucose.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MeasurementDeviceID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MeasurementDeviceID, String)
            End If
            If (MeasurementCompanyID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MeasurementCompanyID, String)
            End If
            If (PractitionerSummary Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PractitionerSummary, String)
            End If
            If (Questionaires Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Questionaires, String)
            End If
            If (Validation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Validation, String)
            End If
            If (ActiveTissueMass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ActiveTissueMass.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(AnthropometricData,Boolean)
            If (BodyFat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(BodyFat.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (HipCircumference.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(HipCircumference.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Hydration.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Hydration.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LeftMidBicep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LeftMidBicep.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (LeftThigh.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(LeftThigh.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (RightMidBicep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(RightMidBicep.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (RightThigh.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(RightThigh.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TotalBodyNumber.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(TotalBodyNumber.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (WaistCircumference.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(WaistCircumference.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (ActiveTissueMassPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ActiveTissueMassPercent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (BodyFatPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(BodyFatPercent.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (CO2ZeroPoint.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CO2ZeroPoint.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FirmwareVersion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FirmwareVersion, String)
            End If
            If (FlowCalibrationConstant.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FlowCalibrationConstant.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LastCalibrationBaroPressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LastCalibrationBaroPressure.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (LastCalibrationDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(LastCalibrationDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (LastCalibrationHumidity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(LastCalibrationHumidity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (LastCalibrationTemp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(LastCalibrationTemp.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (NeckCircumference.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(NeckCircumference.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (O2CalibrationConstant.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(O2CalibrationConstant.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SensorChamberHumidity.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SensorChamberHumidity.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SensorChamberTemp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SensorChamberTemp.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SoftwareVersion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SoftwareVersion, String)
            End If
            If (WaistToHipRatio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(WaistToHipRatio.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (CO2CalibMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(CO2CalibMethod, String)
            End If
            If (FastingPeriod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FastingPeriod.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace

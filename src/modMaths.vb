Option Strict Off
Option Explicit On


Module modMaths


	Public bHundreds As Boolean

	''' <summary>
	''' This is the sample standard deviation (n - 1). Fewer than two values return 0.
	''' </summary>
	Public Function StandardDeviation(ByRef dataArray() As Double) As Double
		'Calculates the standard deviation (SD) for the array of data
		Dim iLoop As Integer, dTotal As Double, dMean As Double
		Dim iCount As Integer, dSumSq As Double, SD As Double

		dTotal = 0
		dMean = 0
		dSumSq = 0
		iCount = dataArray.Count()

		For iLoop = 0 To iCount - 1
			dTotal = dTotal + dataArray(iLoop)
		Next iLoop

		If iCount > 0 Then
			dMean = dTotal / iCount
		End If

		For iLoop = 0 To iCount - 1
			dSumSq = dSumSq + ((dataArray(iLoop) - dMean) ^ 2)
		Next iLoop

		If iCount > 1 Then
			SD = Math.Sqrt(dSumSq / (iCount - 1))
		Else
			SD = 0
		End If

		StandardDeviation = SD
	End Function

	''' <summary>
	''' The total is kept in an Integer, so summing many Short values cannot overflow a Short.
	''' </summary>
	Public Function StandardDeviation(ByRef dataArray() As Short) As Double
		'Calculates the standard deviation (SD) for the array of data
		Dim iLoop As Integer, dMean As Double
		Dim iCount As Integer, dSumSq As Double, SD As Double

		Dim iTotal As Integer    'for changes to letting it work even when less then max number of breaths
		iTotal = 0  'for changes to letting it work even when less then max number of breaths

		dMean = 0
		dSumSq = 0
		iCount = dataArray.Count()

		For iLoop = 0 To iCount - 1
			iTotal = iTotal + dataArray(iLoop)
		Next iLoop

		If iCount > 0 Then
			dMean = iTotal / iCount
		End If

		For iLoop = 0 To iCount - 1
			dSumSq = dSumSq + ((dataArray(iLoop) - dMean) ^ 2)
		Next iLoop

		If iCount > 1 Then
			SD = Math.Sqrt(dSumSq / (iCount - 1))
		Else
			SD = 0
		End If

		StandardDeviation = SD
	End Function

	Public Function VEBTPS(ByRef Volume As Double, ByRef Time As Object, ByRef Sampletemp As Object, ByRef ambientP As Object) As Double
		'will convert the volume measured to BTPS
		'standard temp (Kelvin) = 273 + C

		If Time <> 0 Then
			' Volume / Time * 60 gives a per-minute rate. The exponential is the saturated water
			' vapour pressure in mmHg at the sample temperature, the same expression as PH2O at
			' 100% humidity. A zero Time returns 0 rather than failing.
			VEBTPS = Volume / Time * 60 * ((273 + 37) / (273 + Sampletemp)) * ((ambientP - (Math.Exp((20.8455 - 5270 / (273 + Sampletemp))))) / (ambientP - 47.08))
		Else
			VEBTPS = 0
		End If

	End Function

	''' <summary>
	''' 0.8806451612903226 = 273 / 310, the ratio of standard to body temperature in Kelvin.
	''' </summary>
	Public Function VESTPD(ByRef VEBTPS As Double, ByRef AmbientPressure As Double) As Double
		'converts the VEBTPS to VESTPD correcting for the water vapor pressure
		VESTPD = VEBTPS * 0.8806451612903226 * ((AmbientPressure - 47.08) / 760)
	End Function

	''' <summary>
	''' RelativeHumidity is in percent, so 0.01 scales it to a fraction.
	''' </summary>
	Public Function PH2O(ByRef Temperature As Double, ByRef RelativeHumidity As Double) As Double
		'will calculate the humidity correction factore from the gas temp and relative humidity and keep it in units of mmHg
		PH2O = Math.Exp((20.8455 - (5270 / (273 + Temperature)))) * RelativeHumidity * 0.01
	End Function

	''' <summary>
	''' Inspired volume is inferred from expired volume by the inert-gas ratio. Fractions are passed
	''' as percentages. Example: VE 10, FIO2 20.93, FICO2 0.04, FEO2 16, FECO2 4 gives 10 * 0.2093 *
	''' (0.80 / 0.7903) - 1.6 = about 0.52.
	''' </summary>
	Public Function VO2STPD(ByRef VE As Double, ByRef FEO2 As Double, ByRef FECO2 As Double, ByRef FIO2 As Double, ByRef FICO2 As Double) As Double
		'Corrects VO2 to STPD
		VO2STPD = (VE * (FIO2 / 100) * ((1 - ((FEO2 / 100) + (FECO2 / 100))) / (1 - ((FIO2 / 100) + (FICO2 / 100))))) - (VE * (FEO2 / 100))
	End Function

	Public Function VCO2STPD(ByRef VE As Double, ByRef FEO2 As Double, ByRef FECO2 As Double, ByRef FIO2 As Double, ByRef FICO2 As Double) As Double
		'Corrects VCO2 to STPD
		VCO2STPD = (VE * (FECO2 / 100)) - (VE * (FICO2 / 100) * ((1 - (((FEO2 / 100) + (FECO2 / 100)))) / (1 - (((FIO2 / 100) + (FICO2 / 100))))))
	End Function

	Public Function RQ(ByRef VCO2 As Double, ByRef VO2 As Double) As Double
		'calculates VCO2 / VO2 to determine Respiratory quotient
		If VO2 <> 0 Then
			RQ = VCO2 / VO2
		Else
			RQ = 0
		End If

	End Function

	Public Function EnergyRate(ByRef VO2 As Double, ByRef VCO2 As Double) As Double
		'Calculates the energy expenditure per minute using updated Weir Equation
		EnergyRate = (15.88 * VO2) + (4.87 * VCO2)
	End Function

	''' <summary>
	''' The result goes negative when RQ is below about 0.706 (2.91 / 4.12).
	''' </summary>
	Public Function CHORate(ByRef VO2 As Double, ByRef VCO2 As Double) As Double
		'function for the carbohydrate usage
		CHORate = (4.12 * VCO2) - (2.91 * VO2)
	End Function

	''' <summary>
	''' The result goes negative when VCO2 exceeds VO2 (RQ above 1).
	''' </summary>
	Public Function FatRate(ByRef VO2 As Double, ByRef VCO2 As Double) As Double
		'Will calculate the fat usage rate
		FatRate = (1.689 * VO2) - (1.689 * VCO2)
	End Function

	Public Function sum(ByRef arr() As Double) As Double
		'simply calculates the sum of an array
		Dim i As Short
		Dim total As Double
		total = 0
		For i = 0 To UBound(arr)
			total = total + arr(i)
		Next i
		sum = total
	End Function

	Public Function max(ByRef arr() As Double) As Double
		'will return the maximum number of the array
		Dim i As Double
		' An empty array returns 0, which looks the same as a real 0.
		If UBound(arr) >= 0 Then
			max = arr(0)
		Else
			max = 0
		End If
		For i = 0 To UBound(arr)
			If arr(i) > max Then
				max = arr(i)
			End If
		Next i
	End Function

	Public Function min(ByRef arr() As Double) As Double
		'will return the minimum number of the array
		Dim i As Double
		If UBound(arr) >= 0 Then
			min = arr(0)
		Else
			min = 0
		End If
		For i = 0 To UBound(arr)
			If arr(i) < min Then
				min = arr(i)
			End If
		Next i
	End Function

	Public Function mean(ByRef arr() As Short) As Double
		'calculates the mean of the array
		Dim i As Integer
		Dim ub As Integer
		Dim sumTotal As Integer
		ub = UBound(arr)
		sumTotal = 0
		If ub < 0 Then
			mean = 0
			Exit Function
		End If
		For i = 0 To ub
			sumTotal = sumTotal + arr(i)
		Next i
		mean = sumTotal / (ub + 1)
	End Function

	''' <summary>
	''' An array that is Nothing makes UBound fail, and that error is raised again. After that,
	''' errors are ignored, so an empty array returns 0.
	''' </summary>
	Public Function mean(ByRef NumericArray() As Double) As Double
		' Calculates the mean of the array
		Dim iCount As Integer
		Dim dTotal As Double
		Dim iElement As Integer

		' The First Element may not be numeric
		On Error GoTo ErrorExit
		iCount = UBound(NumericArray)
		On Error Resume Next
		iCount = 0

		Dim Elem As Object
		Elem = NumericArray(0)

		Dim LBoundValue As Integer
		LBoundValue = LBound(NumericArray)

		Dim UBoundValue As Integer
		UBoundValue = UBound(NumericArray)

		For iElement = LBoundValue To UBoundValue
			Elem = NumericArray(iElement)
			If IsNumeric(Elem) Then
				iCount = iCount + 1
				dTotal = dTotal + CDbl(Elem)
			End If
		Next iElement

		If iCount > 1 Then
			mean = dTotal / iCount
		Else
			mean = dTotal
		End If
		Exit Function

ErrorExit:
		Err.Raise(Err.Number)

	End Function

	''' <summary>
	''' Slots are in a fixed order: 0 RQ, 1 MRMR, 2 Fat, 3 Breath. Slot 4 is left at its defaults.
	''' An empty TestResult gives zeros everywhere.
	''' </summary>
	Public Function GasExchange(ByRef TestResult() As TestResultType) As GasExchangeType()
		' Routine to get Gas Exchange precision data
		' returns Std Dev, Mean, Max & Min of the following parameters
		' RQ, MRMR, Fat and Breath
		Dim RQ() As Double, MRMR() As Double, Fat() As Double, Breath() As Double

		Dim arraySize As Integer
		arraySize = TestResult.Length

		ReDim RQ(arraySize - 1)
		ReDim MRMR(arraySize - 1)
		ReDim Fat(arraySize - 1)
		ReDim Breath(arraySize - 1)

		Dim iCount As Short
		For iCount = 0 To arraySize - 1
			RQ(iCount) = TestResult(iCount).RQ
			MRMR(iCount) = TestResult(iCount).MRMR
			Fat(iCount) = TestResult(iCount).Fat
			Breath(iCount) = TestResult(iCount).Breath
		Next iCount


		Dim tempGasExchange() As GasExchangeType
		ReDim tempGasExchange(4)

		' fill the Gas exchange wilth the requested parameters
		tempGasExchange(0).SD = zenlerex.modMaths.StandardDeviation(RQ)
		tempGasExchange(0).mean = zenlerex.modMaths.mean(RQ)
		tempGasExchange(0).max = zenlerex.modMaths.max(RQ)
		tempGasExchange(0).min = zenlerex.modMaths.min(RQ)

		tempGasExchange(1).SD = zenlerex.modMaths.StandardDeviation(MRMR)
		tempGasExchange(1).mean = zenlerex.modMaths.mean(MRMR)
		tempGasExchange(1).max = zenlerex.modMaths.max(MRMR)
		tempGasExchange(1).min = zenlerex.modMaths.min(MRMR)

		tempGasExchange(2).SD = zenlerex.modMaths.StandardDeviation(Fat)
		tempGasExchange(2).mean = zenlerex.modMaths.mean(Fat)
		tempGasExchange(2).max = zenlerex.modMaths.max(Fat)
		tempGasExchange(2).min = zenlerex.modMaths.min(Fat)

		tempGasExchange(3).SD = zenlerex.modMaths.StandardDeviation(Breath)
		tempGasExchange(3).mean = zenlerex.modMaths.mean(Breath)
		tempGasExchange(3).max = zenlerex.modMaths.max(Breath)
		tempGasExchange(3).min = zenlerex.modMaths.min(Breath)

		GasExchange = CType(Microsoft.VisualBasic.Compatibility.VB6.CopyArray(tempGasExchange), GasExchangeType())

	End Function

	''' <summary>
	''' Orifice-flow equation: Cd / sqrt(1 - beta^4) * pipe area * sqrt(2 * pressure / density),
	''' then *1000*60 turns cubic metres per second into litres per minute. pi is taken as 22/7.
	''' </summary>
	Public Function Flow(ByRef rawMachineData As Double) As Double
		' turns the raw machine flow reading into a corrected readig in LPM
		Dim discharge_coef As Double
		discharge_coef = 0.606

		Dim pipe_ID As Double
		pipe_ID = 0.009225

		Dim bs_ratio As Double
		bs_ratio = Math.Sqrt(72.096) / 138.93

		Dim eq_result As Double

		Dim density As Double
		density = 1.176

		Dim pi As Double
		pi = 22 / 7

		Dim kpa_uncaliberated As Double
		kpa_uncaliberated = 996.3

		' rawMachineData is ByRef, so this overwrites the caller's reading with its absolute
		' value. Flow direction is lost in both places.
		rawMachineData = Math.Abs(rawMachineData)

		eq_result = (discharge_coef / Math.Sqrt(1 - (bs_ratio ^ 4))) * (pi / 4) * (pipe_ID ^ 2) * Math.Sqrt((2 / density) * (rawMachineData / (200 * (40 / kpa_uncaliberated)))) * (1000) * (60)

		Flow = eq_result
	End Function

	''' <summary>
	''' gender 0 uses the men's formula and any other value uses the women's. A non-positive weight,
	''' height or age returns 0.
	''' </summary>
	Public Function predictedRMR(ByRef gender As Integer, ByRef weightInKg As Double, ByRef heightInCm As Double, ByRef ageInYears As Integer) As Double
		' Calculates the Predicted RMR
		' Harris & Benedict Equation for Kcal/24 Hours
		' Men: 66.47 + (13.75 x Wt) + (5 x Ht) - (6.76 x Age)
		' Women: 655.1 + (9.56 x Wt) + (1.85 x Ht) - (4.68 x Age)

		If (weightInKg <= 0 Or heightInCm <= 0 Or ageInYears <= 0) Then
			predictedRMR = 0
		ElseIf (gender = 0) Then
			predictedRMR = 66.47 + (13.75 * weightInKg) + (5 * heightInCm) - (6.76 * ageInYears)
		Else
			predictedRMR = 655.1 + (9.56 * weightInKg) + (1.85 * heightInCm) - (4.68 * ageInYears)
		End If
	End Function

	''' <summary>
	''' Coefficients differ from EnergyRate. *60*24 scales a per-minute value to 24 hours.
	''' </summary>
	Public Function measuredRMR(ByRef VO2 As Object, ByRef VCO2 As Object) As Object
		' Calculates the Measured RMR based on VO2 and VCO2

		measuredRMR = ((3.941 * VO2) + (1.11 * VCO2)) * 60 * 24
	End Function

	''' <summary>
	''' The result is rounded to a whole number, and Math.Round rounds halves to even. Example: 70
	''' kg at 175 cm gives 70 / 3.0625 = 22.86, which becomes 23.
	''' </summary>
	Public Function calculateBMI(ByRef personWeight As Object, ByRef personHeight As Object) As Object
		' Calculates the BMI for height in cm
		' BMI = weight (in Kgs) / Height^2 (in metres)

		Dim personHeightInMetres As Object
		personHeightInMetres = personHeight / 100

		Dim personHeightSQInMetres As Object
		personHeightSQInMetres = CDbl(personHeightInMetres) * CDbl(personHeightInMetres)

		If Not (IsNothing(personWeight)) AndAlso Not (IsNothing(personHeightSQInMetres)) AndAlso IsNumeric(personWeight) AndAlso IsNumeric(personHeightSQInMetres) AndAlso CDbl(personWeight) > 0 AndAlso CDbl(personHeightSQInMetres) > 0 Then
			calculateBMI = Math.Round(personWeight / personHeightSQInMetres, 0)
		Else
			calculateBMI = 0
		End If
	End Function

	''' <summary>
	''' Bin(5) = "101" and Bin(5, 8) = "00000101". Zero still runs the loop once and returns "0". A
	''' negative value sets bit 31 and returns all 32 characters.
	''' </summary>
	Public Function Bin(ByVal value As Integer, Optional ByRef digits As Integer = -1) As String
		'top down
		Dim padding, result As String
		Dim count As Short
		padding = New String("0"c, 32)
		Do
			If (value And Power2(count)) Then
				Mid(padding, 32 - count, 1) = "1"
				value = value Xor Power2(count)
			End If
			count = count + 1
		Loop Until value = 0
		If digits < 0 Then
			result = Mid(padding, 33 - count)
		Else
			result = Right(padding, digits)
		End If
		Return result
	End Function

	''' <summary>
	''' The rightmost character is bit 0. Any character other than 0 or 1 raises error 5, and so
	''' does a string longer than 32 characters, through Power2. An empty string returns 0.
	''' </summary>
	Public Function BinToDec(ByRef value As String) As Integer
		Dim exponent As Short
		Dim length As Short
		Dim result As Integer
		For length = Len(value) To 1 Step -1
			Select Case Asc(Mid(value, length, 1))
				Case 48
					'do nothing
				Case 49
					result = result Or Power2(exponent)
				Case Else
					Err.Raise(5)
			End Select
			exponent = exponent + 1
		Next length
		BinToDec = result
	End Function

	''' <summary>
	''' Entries are built by doubling only up to 30, because 2^31 does not fit in an Integer. Entry
	''' 31 is the sign bit. A zero in lookup(0) means the table has not been filled yet.
	''' </summary>
	Public Function Power2(ByVal exponent As Integer) As Integer
		Static lookup(31) As Integer
		Dim count As Integer
		If exponent < 0 Or exponent > 31 Then
			Err.Raise(5)
		End If
		If lookup(0) = 0 Then
			lookup(0) = 1
			For count = 1 To 30
				lookup(count) = lookup(count - 1) * 2
			Next count
			lookup(31) = &H80000000
		End If
		Power2 = lookup(exponent)
	End Function

	''' <summary>
	''' value must not be longer than totalbits, or the Mid length goes negative.
	''' </summary>
	Public Function padbin(ByRef totalbits As Short, ByRef value As String) As String
		Dim zeros As Object
		zeros = New String("0"c, totalbits)
		padbin = Mid(zeros, 1, totalbits - Len(value)) & value
	End Function

	''' <summary>
	''' lMs is ByRef and is reduced in place, so the caller's variable ends up holding the leftover
	''' milliseconds, not the input.
	''' </summary>
	Public Sub Calc_Elapsed_Time(ByRef lMs As Integer, ByRef sHour As String, ByRef sMin As String, ByRef sSec As String, ByRef sHund As String, ByRef sThou As String, ByRef sFHund As String, ByRef sFThou As String)


		Dim hours As Int32, minutes As Int32
		Dim seconds As Int32, hundreds As Int32
		Dim work As Int32
		sHour = ""
		sMin = ""
		sSec = ""
		sHund = ""
		sThou = ""
		sFHund = ""
		sFThou = ""
		hours = 0
		minutes = 0
		seconds = 0
		hundreds = 0

		If lMs >= 3600000 Then
			hours = Int(lMs / 3600000)
			work = lMs - 3600000 * hours
			lMs = work
		Else
			hours = 0
		End If
		If lMs >= 60000 Then '60000
			minutes = Int(lMs / 60000)
			work = lMs - 60000 * minutes
			lMs = work
		Else
			minutes = 0
		End If
		If lMs >= 1000 Then
			seconds = Int(lMs / 1000)
			work = lMs - 1000 * seconds
			lMs = work
		Else
			seconds = 0
		End If
		If lMs <= 0 Then
			hundreds = 0
		Else
			' bHundreds picks the precision. With 3723456 ms the result is 1 h, 2 min, 3 s and 456
			' ms left. If bHundreds is set, hundreds = Int(45.6 + 0.5) = 46. If not, 456 becomes
			' 4560 and hundreds = 456.
			If modMaths.bHundreds Then      'bHundreds
				' lMs / 10 below already gives hundredths, so no scaling is needed here
			Else
				If lMs < 1000 Then lMs = lMs * 10
			End If
		End If

		hundreds = Int((lMs / 10) + 0.5)

		sHour = hours.ToString() & " Hours"
		sMin = minutes.ToString() & " Minutes"
		sSec = seconds.ToString() & " Seconds"
		sHund = hundreds.ToString("D2") & " Hundreds"
		sThou = hundreds.ToString("D3") & " Thousands"
		sFHund = hours.ToString("D2") & ":" & minutes.ToString("D2") & ":" & seconds.ToString("D2") & "." & hundreds.ToString
		sFThou = hours.ToString("D2") & ":" & minutes.ToString("D2") & ":" & seconds.ToString("D2") & "." & hundreds.ToString("D3")

	End Sub

	Public Function mbar2mmHg(ByVal bar As Double) As Double
		Return bar / 1.33322
	End Function

	''' <summary>
	''' A zero ExVol gives infinity or NaN, not an error.
	''' </summary>
	Public Function CalcEnergyIndex(ByVal height As Double, ByVal FEO2 As Double, ByVal ExVol As Double) As Double
		CalcEnergyIndex = (height - 1.2) * FEO2 * FEO2 * 100 / ExVol
	End Function

	Public Function CalculateAge(ByVal DOB As DateTime) As Integer
		Dim age As Integer
		age = Today.Year - DOB.Year
		' And binds tighter than Or, so one year is taken off when the birthday has not yet come
		' this year. Someone born on 29 February counts as not yet a year older on 28 February.
		If DOB.Month > Today.Month Or DOB.Month = Today.Month And DOB.Day > Today.Day Then
			age = age - 1
		End If
		Return age
	End Function

	Public Function CalculateAgeAsOfDate(ByVal DOB As DateTime, ByVal EffectiveData As DateTime) As Integer
		Dim age As Integer
		age = EffectiveData.Year - DOB.Year
		If DOB.Month > EffectiveData.Month Or DOB.Month = EffectiveData.Month And DOB.Day > EffectiveData.Day Then
			age = age - 1
		End If
		Return age
	End Function

End Module

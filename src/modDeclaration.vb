Imports System.Math

''' <summary>
''' GetTickCount below counts milliseconds since Windows started; as a 32-bit Integer it turns
''' negative after about 24.9 days of uptime and wraps after about 49.7.
''' </summary>
Module modDeclaration
    'This module stores globals that are shared between applications. Individual modules should not store globals in their local module unless they are truely private to that module.
    Public Declare Function GetTickCount Lib "kernel32" () As Integer 'Includes time that computer has not been active, which would overflow if we used it in our application
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    'Licence details shown in Help > About
    Public ExpiryDate As Date
    Public AllowedSerialNumberList As New List(Of String)

    Public Const ReleaseCompanyName = "ZENLEREX" 'Default company name if compiled as release software.
    ''' <summary>
    ''' Passed to FT_SetBaudRate in establishUSBConnection, so the device must run at this same
    ''' rate.
    ''' </summary>
    Public Const ZenlerexBaudRate = 115200  'Setting for the communication to the Zenlerex
    ''' <summary>
    ''' setZenlerexPumpSpeed sends a speed in a 12-digit binary field, so pump constants must stay
    ''' within 0-4095; 80, 180 and 1000 all fit.
    ''' </summary>
    Public Const ZenlerexPumpLow As Short = 80  'Pump speed
    Public Const ZenlerexDefaultPumpHigh As Short = 180


    'Factory settings
    Public Const airO2Level = 20.98 'mean from 5 readings using 2008 VE 5-05
    Public Const airCO2Level = 0.04 'from Federal standards
    Public Const flowSampleRate As Short = 30 'secs
    Public Const CO2SampleRate As Short = 30 'how often the CO2 is checked.
    Public Const O2SampleRate As Short = 30
    Public Const barPressSampleRate As Short = 150 'secs
    Public Const tempSampleRate As Short = 300 'secs
    Public Const humidSampleRate As Short = 300
    Public Const flushPumpSpeed As Short = 1000  'How fast to operate the pump during flush
    '-----------------------------------------------------------------------------------------------
    'FTDI Driver settings
    Public Const FDTIReadTimeout As Short = 300
    ''' <summary>
    ''' establishUSBConnection passes 300 to FT_SetTimeouts directly, so changing these timeout
    ''' constants does not change the connection's timeouts.
    ''' </summary>
    Public Const FDTIWriteTimeout As Short = 300
    Public Const flowMaxValue As Short = 4050 'this is not 2^12 but it will be the largest value the machine code can give.
    Public Const FDTILatency As Short = 16
    '------------------------------------------------------------------------------------------------

    'Zenlerex calibration constants, used to calculate O2CorrFact
    'O2CorrFact=((AmbientPressure-Zenlerex.barPressure)*FIO2-Fico2*(AmbientPressure-47))/(AmbientPressure-Sampletemp)
    Public O2CorrFactor As Double
    'O2 correction factor
    Public Const Sampletemp As Short = 37
    Public Const AmbientPressure As Short = 760
    'Following variables are not calibration constants, but are used in the calculation of O2CorrFact
    Public FIO2 As Double
    'Fraction of input O2 to sensor (scrubbed air, DT-725 20%)
    Public FICO2 As Double 'Fraction of input CO2 to sensor (scrubbed air, DT-725 0%)
    Public FWVersion As String 'Firmware version of the connected Zenlerex, saved with each test

    'General structure for storing the 'factory' data
    Public Structure CALDATA
        ''' <summary>
        ''' A Structure is a value type: assigning a CALDATA copies every field, so changing the
        ''' copy leaves the original as it was.
        ''' </summary>
        Public Temp As Double
        Public BarPress As Double
        Public Humid As Double
        Public Pump As Double
        Public FactoryDate As String
        Public SelfCalDate As Short
        Public O2Offset As Double
        Public CO2Offset As Double
        Public LowSpeed As Short
        Public HighSpeed As Short
        Public Constant As Double
    End Structure

    'Used to store the calculated O2 and CO2 values of O2 and CO2 from the following formulas:
    'O2%=(88.5a-76.2-160.7b)/(7.04a-20.98b)
    'CO2%=(-28.2a+160.7b)/(7.04a-20.98b)
    'Created to keep the calculate values for the plotting of the O2 and CO2 rather then the raw values created by the Zenlerex.
    '----------------------------------------------------------------------------
    Public Structure GasExchangeType
        Public mean As Double
        Public SD As Double
        Public min As Double
        Public max As Double
    End Structure

    ''' <summary>
    ''' Two 32-bit Integers in declared order, the same layout as the Win32 POINT structure.
    ''' </summary>
    Public Structure POINTAPI
        Public x As Integer
        Public Y As Integer
    End Structure

    Public Structure TestResultType
        Public RQ As Double
        Public MRMR As Double
        Public Fat As Double
        ''' <summary>
        ''' Dim inside a Structure declares a Public field, so Breath is as accessible as the fields
        ''' above it.
        ''' </summary>
        Dim Breath As Double
    End Structure

End Module

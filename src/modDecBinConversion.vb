Imports System.Math

Module modDecBinConversion
    ''' <summary>
    ''' Returns 32 characters: sign, 8 exponent bits and 23 fraction bits. For 5.75 the integer bits
    ''' are "101" and the fraction bits "11", so the exponent is 2+127=129 ("10000001") and the
    ''' fraction "0111" followed by zeros. An input of 0 gives 32 zeros. Bits past the 23rd are cut
    ''' off, not rounded.
    ''' </summary>
    Public Function ConvertDecToBin(ByVal decimalNumber As String) As String
        'Converts Decimal to Binary (32 bit)
        Dim BinaryFriend As String
        Dim valueExp As Double 'Exponent value
        Dim ConvertBinaryNo As String 'String value
        Dim ConvertBinaryFraction As String 'String value
        Dim valueW As Object
        Dim valueIntPart As Double 'Double type value
        Dim valueFracPart As Double 'Double type value
        Dim valuebinaryIp As String 'String values
        Dim valuebinaryFp As String 'String values
        Dim valueSign As Short 'Short type value
        Dim valueRemainder As Short 'Short type value

        Dim Value As String

        Value = decimalNumber

        valueIntPart = Fix(CDbl(decimalNumber)) 'Gets the integer part
        valueFracPart = Abs(CDbl(decimalNumber)) - Abs(valueIntPart) 'Gets the fraction part

        valueSign = getSign(Value) 'Gets the sign of the number

        ' Fix keeps the sign, so the integer part is made positive before conversion; the sign is
        ' carried only by valueSign.
        If valueSign = 1 Then
            valueIntPart = valueIntPart * -1
        End If

        valuebinaryIp = DecimalToBinary(valueIntPart) 'Obtains the binary value for the integer part of the number
        valuebinaryFp = DecimalToBinary2((valueFracPart)) 'Obtains the binary value for the fraction part of the number

        valueRemainder = InStr(1, valuebinaryIp, "1", CompareMethod.Text) 'Finds the location of the first 1 in the binary representation of integer part

        valueW = Len(valuebinaryIp) - 1

        'Checks to eliminate the conditions where integer part is zero
        If Not (valueFracPart - valueIntPart = 0) Then
            If valueRemainder = 0 Then 'Inside this if... integer part is zero
                valueRemainder = InStr(1, valuebinaryFp, "1", CompareMethod.Text)
                ' For 0.375 the fraction bits are "011" and the first 1 is at position 2, so the
                ' shift is -2 and the exponent 125.
                valueW = valueRemainder * -1

            End If

            valueExp = valueW + 127 'Calculates the exponent value by adding 127 to the bit shift amount
        Else
            valueExp = 0
        End If

        ConvertBinaryNo = DecimalToBinary(valueExp) 'Obtains the binary representation of the exponent value


        'Stores the significand bits for a single precision float in a 23-bit array

        If valueExp >= 127 Then
            ' The leading 1 of the integer bits is implicit in the format, so it is dropped before
            ' the fraction bits are appended.
            ConvertBinaryFraction = Left(Right(valuebinaryIp, Len(valuebinaryIp) - 1) & valuebinaryFp, 23)
        Else
            ' Adding the negative shift to the length drops every digit up to and including the
            ' first 1; for "011" with -2 only "1" is kept.
            ConvertBinaryFraction = Right(valuebinaryFp, Len(valuebinaryFp) + valueW)
        End If

        While Len(ConvertBinaryFraction) < 23
            ConvertBinaryFraction = ConvertBinaryFraction & "0"
        End While

        BinaryFriend = CStr(valueSign) & ConvertBinaryNo.PadLeft(8, CChar(CStr(0))) & ConvertBinaryFraction
        ConvertDecToBin = BinaryFriend

    End Function

    ''' <summary>
    ''' Called with a String; "-0" converts to zero and so gets sign 0.
    ''' </summary>
    Private Function getSign(ByVal dblNumber As Double) As Byte
        'Gets the sign of the number and assigns 0 to +ve & 1 to -ve numbers

        If dblNumber >= 0 Then
            getSign = 0
        Else
            getSign = 1
        End If
    End Function

    ''' <summary>
    ''' Expects a non-negative whole number. 5 gives "101"; 0 gives "0", because the first digit is
    ''' written before the loop.
    ''' </summary>
    Public Function DecimalToBinary(ByRef DecimalNum As Double) As String
        'Converts Decimal values to it's binary equivalent for Integer parts 

        Dim BinaryNum As String
        Dim LaDecimalNum As Double

        LaDecimalNum = DecimalNum
        BinaryNum = Trim(Str(LaDecimalNum Mod 2)) 'Bitwise AND 1

        LaDecimalNum = LaDecimalNum \ 2 '\ does rounding

        Do While LaDecimalNum <> 0
            BinaryNum = Trim(Str(LaDecimalNum Mod 2)) & BinaryNum
            LaDecimalNum = LaDecimalNum \ 2
        Loop

        Return BinaryNum
    End Function

    ''' <summary>
    ''' DecimalNum is ByRef and ends holding the last doubled value, so the caller's variable
    ''' changes. Stops after 23 digits or once a doubled value reaches 1; 0.75 gives "11", 0 gives
    ''' 23 zeros.
    ''' </summary>
    Public Function DecimalToBinary2(ByRef DecimalNum As Double) As String
        'Converts Decimal values to it's binary equivalent for Fraction parts

        Dim Binary As String = ""
        Dim value As Double = 1
        Dim lFraction As Object

        Do
            lFraction = DecimalNum * 2

            Binary = Binary & Fix(lFraction / value)

            ' With > rather than >=, a doubled value of exactly 1 stays at 1, which is what ends
            ' the loop for exact fractions.
            If lFraction > value Then
                lFraction = lFraction - value
            End If

            DecimalNum = lFraction

        Loop While Len(Binary) <= 22 AndAlso lFraction < value

        Return Binary

    End Function

    ''' <summary>
    ''' txtExp is the 8-bit exponent field. For "10000001" the exponent is 2, so "1" plus the first
    ''' two fraction bits "01" gives the integer 5, and the remaining "11..." adds 0.75.
    ''' </summary>
    Public Function ConvertBinToDec(ByVal txtS As String, ByVal txtExp As String, ByVal txtFraction As String) As String
        'Given the sign, exponent and Fraction parts of the floating point, it returns
        'the decimal equivalent of these values in it's full description

        Dim lstrOut As String
        Dim lExp As Short
        Dim lFractFraction As String
        Dim lIntregerDec As String
        Dim lcount As Short
        Dim lTempStr As String
        Dim lvalueBin As Double
        Dim liNegPow As Short
        Dim lookCtr As Short 'Loop counter

        lTempStr = ""
        lExp = CShort(BinaryToDecimal(txtExp) - 127) 'Calculates value as per the floating point representation

        lstrOut = CStr(txtFraction * (10 ^ lExp))

        If (lExp >= 0) Then 'When the exponent is greater than zero... decimal part is greater than 1.xxx..x

            lIntregerDec = Mid(txtFraction, 1, lExp) 'Stores the integer part for which we need the decimal equivalent
            lIntregerDec = CStr(BinaryToDecimal("1" & lIntregerDec)) 'Gets the integer's decimal value
            'Following function can be used to calculate the decimal equivalent

            lFractFraction = CStr(Mid(txtFraction, lExp + 1, Len(txtFraction) - lExp))
            'Stores the fraction part for which decimal equi. is to be calculated

        Else
            lIntregerDec = CStr(0)


            lIntregerDec = CStr(BinaryToDecimal(lIntregerDec)) '=0

            ' For exponent -2 one zero is prepended, then the implicit 1, so "0" & "1" & fraction
            ' bits gives 0.25 plus the smaller bits.
            For lcount = 1 To Abs(lExp) - 1 '-1 included because as per the floating point rep., in first place after decimal
                lTempStr = "0" & lTempStr 'There needs to be one zero to the right of the decimal mark before exponent place
            Next

            lFractFraction = lTempStr & "1" & Mid(txtFraction, 1, Len(txtFraction))
        End If

        'Gets the binary binary value of fraction# for which decimal equi.
        'will be calculated
        lvalueBin = Len(lFractFraction)
        'Length of the binary string
        Dim lResFract As Double

        lResFract = 0
        liNegPow = -1
        lookCtr = 1

        For lookCtr = 1 To lvalueBin
            'Converts the binary # to its decimal equivalent
            lResFract = lResFract + CDbl(Mid(lFractFraction, lookCtr, 1)) * (2 ^ liNegPow)
            liNegPow = liNegPow - 1
        Next

        ' txtS "0" gives a positive result; any other sign value adds a minus sign.
        If (txtS = 0) Then
            ConvertBinToDec = CStr(CDbl(lIntregerDec) + Round(lResFract, 15))
        Else
            ConvertBinToDec = ("-" & CStr(CDbl(lIntregerDec) + Round(lResFract, 15)))
        End If
    End Function

    ''' <summary>
    ''' Reads from the right, weighting each digit by 2^(position-1); "10000001" gives 129, and an
    ''' empty string gives 0.
    ''' </summary>
    Private Function BinaryToDecimal(ByRef BinaryStr As String) As Double
        'Converts Binary To It's Decimal Equivalent

        Dim LintCount As Short
        Dim LdblTemp As Double

        For LintCount = 1 To Len(BinaryStr)
            LdblTemp = LdblTemp + (Mid(BinaryStr, Len(BinaryStr) - LintCount + 1, 1) * (2 ^ (LintCount - 1)))
        Next

        BinaryToDecimal = LdblTemp

    End Function
End Module

''' <summary>
''' Reads locale settings of the current user through the Windows GetLocaleInfo API.
''' GetUserLocaleInfo first calls it with an empty buffer and length 0 to learn the needed size,
''' which counts the terminating null. It then fills a buffer of that many spaces and keeps all but
''' that last character, so a size of 2 yields one character such as ",". If either call returns 0,
''' the function never assigns a result, so it returns Nothing. DecimalPoint and Language pass the
''' user default LCID with the decimal-separator and language-name codes. keyIsNumeric relies on
''' DecimalPoint to decide which decimal key to accept.
''' </summary>
Module modLocales
	
	' GetLocaleInfo constants
	Public Declare Function GetThreadLocale Lib "KERNEL32" () As Integer
	Public Declare Function GetUserDefaultLCID Lib "KERNEL32" () As Integer
	Public Declare Function GetSystemDefaultLCID Lib "KERNEL32" () As Integer
	Public Declare Function GetLocaleInfo Lib "kernel32" Alias "GetLocaleInfoA" (ByVal Locale As Integer, ByVal LCType As Integer, ByVal lpLCData As String, ByVal cchData As Integer) As Integer
	Public Declare Function EnumDateFormats Lib "kernel32" Alias "EnumDateFormatsA" (ByVal lpDateFmtEnumProc As Integer, ByVal Locale As Integer, ByVal dwFlags As Integer) As Integer
	Public Const DATE_LONGDATE As Integer = &H2
	Public Const DATE_SHORTDATE As Integer = &H1
	Public Const LOCALE_SLANGUAGE As Integer = &H2
	Public Const LOCALE_SSHORTDATE As Integer = 31 ' short date format string
	Public Const LOCALE_SLONGDATE As Integer = 32 ' long date format string
	Public Const LOCALE_IDATE As Integer = 33 ' short date format ordering
	Public Const LOCALE_SDECIMAL As Integer = 14 ' decimal separator
	Public Const LOCALE_STHOUSAND As Integer = 15 ' thousand separator
	Public Const LOCALE_SGROUPING As Integer = 16 ' digit grouping
	Public Const LOCALE_IDIGITS As Integer = 17 ' number of fractional digits
	Public Const LOCALE_ILZERO As Integer = 18 ' leading zeros for decimal
	Public Const LOCALE_INEGNUMBER As Integer = 4112 ' negative number mode (Windows 2000 and later)
	Public Const LOCALE_SNATIVEDIGITS As Integer = 19 ' native ascii 0-9
	Public Const LOCALE_SPOSITIVESIGN As Integer = 80 ' positive sign
	Public Const LOCALE_SNEGATIVESIGN As Integer = 81 ' negative sign
	
	Public Function GetUserLocaleInfo(ByVal dwLocaleID As Integer, ByVal dwLCType As Integer) As String
		Dim tmp As String
		Dim csize As Integer
		tmp = ""
		csize = GetLocaleInfo(dwLocaleID, dwLCType, tmp, Len(tmp))
		If (csize <> 0) Then
			tmp = Space(csize)
			csize = GetLocaleInfo(dwLocaleID, dwLCType, tmp, Len(tmp))
			If (csize <> 0) Then
				GetUserLocaleInfo = Left(tmp, csize - 1)
			End If
		End If
	End Function
	
	Function DecimalPoint() As String
		Dim UserLcid As Integer
		UserLcid = GetUserDefaultLCID
		DecimalPoint = GetUserLocaleInfo(UserLcid, LOCALE_SDECIMAL)
	End Function
	
	Public Function Language() As String
		Dim UserLcid As Integer
		UserLcid = GetUserDefaultLCID
		Language = GetUserLocaleInfo(UserLcid, LOCALE_SLANGUAGE)
	End Function
	
End Module

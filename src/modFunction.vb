''' <summary>
''' Wraps a few user32 calls and two lookup conversions that share no state; the module holds only
''' constants and API declarations, no fields. LockWindow freezes or releases repainting of a window
''' through LockWindowUpdate, so callers must pair each lock with an unlock. EnumFunc is the
''' per-window step of an EnumWindows walk: it reads each top-level window's class name and title
''' into fixed buffers and sends WM_CLOSE to any window whose title contains a fixed text.
''' ConvertCountry maps a stored index to a place name, and getGlucose turns a respiratory quotient
''' into a carbohydrate percentage by table lookup up to 1.0 and a log curve above it.
''' </summary>
Module modFunction

    ''' <summary>
    ''' Buffer size in characters for the window class and title reads. GetClassName and
    ''' GetWindowText copy at most 259 characters plus the terminating null, so longer titles come
    ''' back cut short.
    ''' </summary>
    Private Const MAX_PATH As Short = 260
    ''' <summary>
    ''' Standard Windows message number 16. It asks a window to close the same way its close button
    ''' does, and the window's own handler decides whether it is actually destroyed.
    ''' </summary>
    Private Const WM_CLOSE As Integer = &H10

    ''' <summary>
    ''' The lParam value is handed unchanged to every callback call as its second argument, which is
    ''' how EnumFunc would receive lpData. The callback decides, through its return value, whether
    ''' the walk goes on to the next top-level window.
    ''' </summary>
    Private Declare Function EnumWindows Lib "user32" (ByVal lpEnumFunc As Integer, ByVal lParam As Integer) As Integer
    ''' <summary>
    ''' The A alias selects the ANSI entry point. A ByVal String in a Declare is passed as a buffer
    ''' the API writes into, and the runtime copies the written characters back into the String
    ''' after the call, which is why EnumFunc fills its strings with spaces first.
    ''' </summary>
    Private Declare Function GetClassName Lib "user32" Alias "GetClassNameA" (ByVal hWnd As Integer, ByVal lpClassName As String, ByVal nMaxCount As Integer) As Integer
    ''' <summary>
    ''' Same buffer convention as GetClassName, with cch counting room for the terminating null. For
    ''' a window owned by another process, this returns the caption text the system stores for that
    ''' window.
    ''' </summary>
    Private Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hWnd As Integer, ByVal lpString As String, ByVal cch As Integer) As Integer
    ''' <summary>
    ''' The Integer result is the target window procedure's own return value. For WM_CLOSE both
    ''' wParam and lParam carry no meaning and are passed as 0.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
    ''' <summary>
    ''' Public so other code can also call it directly. It returns nonzero on success and zero on
    ''' failure, for example when another window is already locked.
    ''' </summary>
    Public Declare Function LockWindowUpdate Lib "user32" (ByVal hWnd As Integer) As Integer

    ''' <summary>
    ''' Only one window can be locked at a time, so locking a second one needs an unlock first. Each
    ''' lock should be paired with a call passing False, or that window stops repainting. hWnd and
    ''' blnValue are ByRef but never changed here.
    ''' </summary>
    Public Sub LockWindow(ByRef hWnd As Integer, ByRef blnValue As Boolean)
        ' The API's return value is discarded in both branches, so a lock that fails because
        ' another window is still locked is not reported back to the caller.
        If blnValue Then
            ' If hWnd is 0 this call acts as an unlock rather than a lock, because
            ' LockWindowUpdate treats a 0 handle as a release of the current lock.
            Call LockWindowUpdate(hWnd)
        Else
            ' A handle of 0 releases whichever window is currently locked, so the unlock does not
            ' depend on hWnd.
            Call LockWindowUpdate(0)
        End If
    End Sub

    ''' <summary>
    ''' Callback in the shape EnumWindows expects, called once per top-level window. hWnd is the
    ''' window being visited and lpData is the value passed as lParam to EnumWindows.
    ''' </summary>
    Public Function EnumFunc(ByVal hWnd As Integer, ByVal lpData As Integer) As Integer

        ' In VB.NET both names take the String type. The buffers are local to each callback call,
        ' so nothing carries over from one visited window to the next.
        Dim sClass_Name, sText As String
        ' nLen is reused for both reads, so each length has to be applied through Left before the
        ' next API call overwrites it; swapping those steps would trim one string with the other's
        ' length.
        Dim nLen As Integer

        ' A nonzero return tells EnumWindows to keep going, so every matching window is visited,
        ' not just the first. Set before the API calls so the callback still continues if a read
        ' fails.
        EnumFunc = 1

        ' The ANSI calls write into a buffer the caller supplies, so the string must already hold
        ' MAX_PATH characters before the call.
        sClass_Name = Space(MAX_PATH)
        ' Both buffers are sized before either read. sClass_Name is trimmed right after its own
        ' read, so it could not be reused as the title buffer without being refilled first.
        sText = Space(MAX_PATH)

        ' The class name is read and trimmed, but the match below tests only the title. Two
        ' windows of different classes whose captions hold the same text are therefore treated
        ' alike.
        nLen = GetClassName(hWnd, sClass_Name, MAX_PATH)
        ' The returned length excludes the null, and it is 0 on failure, which leaves an empty
        ' string rather than a run of spaces.
        sClass_Name = Left(sClass_Name, nLen)


        ' For a window with no caption this returns 0 and sText becomes empty. InStr on an empty
        ' string then yields 0, so captionless windows are always left open.
        nLen = GetWindowText(hWnd, sText, MAX_PATH)
        ' Left keeps exactly the copied characters and drops the padding spaces, so InStr sees
        ' only the real caption. For a caption made of "Report.doc - " followed by the searched
        ' text, InStr returns 14, the position just after those 13 characters.
        sText = Left(sText, nLen)

        ' Any title containing this text matches, wherever it appears in the title.
        If InStr(sText, "Microsoft Word") > 0 Then

            ' WM_CLOSE asks the window to close itself, so the application can still prompt to
            ' save or refuse. SendMessage does not return until that window has handled the
            ' message.
            Call SendMessage(hWnd, WM_CLOSE, 0, 0)

        End If
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is an Object holding a String. Each index maps to
    ''' a fixed name, so reordering or inserting entries changes the name returned for any index
    ''' already stored elsewhere.
    ''' </summary>
    Public Function ConvertCountry(ByVal vIndex As Int16)

        ' Any index outside 0 to 265 falls through the Select and returns this single space, not
        ' an empty string.
        ConvertCountry = " "

        ' vIndex is Int16, so only values from -32768 to 32767 can be passed. Every value other
        ' than -1 and 0 through 265 hits no Case and keeps the default set above. For example, 42
        ' returns "Canada" and 266 returns " ".
        Select Case vIndex
            ' -1 gets the same single space as an out-of-range index.
            Case -1
                ConvertCountry = " "
            ' Indexes follow the order of this list, which is not strictly alphabetical: Armenia
            ' at 10 comes before Arctic Ocean at 11, and Denmark at 62 before Democratic Republic
            ' of the Congo at 63. Sorting the names would therefore not reproduce these indexes.
            Case 0
                ConvertCountry = "Afghanistan"
            Case 1
                ConvertCountry = "Albania"
            Case 2
                ConvertCountry = "Algeria"
            Case 3
                ConvertCountry = "American Samoa"
            Case 4
                ConvertCountry = "Andorra"
            Case 5
                ConvertCountry = "Angola"
            Case 6
                ConvertCountry = "Anguilla"
            Case 7
                ConvertCountry = "Antarctica"
            Case 8
                ConvertCountry = "Antigua and Barbuda"
            Case 9
                ConvertCountry = "Argentina"
            Case 10
                ConvertCountry = "Armenia"
            Case 11
                ConvertCountry = "Arctic Ocean"
            Case 12
                ConvertCountry = "Aruba"
            Case 13
                ConvertCountry = "Ashmore and Cartier Islands"
            Case 14
                ConvertCountry = "Atlantic Ocean"
            Case 15
                ConvertCountry = "Australia"
            Case 16
                ConvertCountry = "Austria"
            Case 17
                ConvertCountry = "Azerbaijan"
            Case 18
                ConvertCountry = "Bahamas"
            Case 19
                ConvertCountry = "Bahrain"
            Case 20
                ConvertCountry = "Baker Island"
            Case 21
                ConvertCountry = "Bangladesh"
            Case 22
                ConvertCountry = "Barbados"
            Case 23
                ConvertCountry = "Bassas da India"
            Case 24
                ConvertCountry = "Belarus"
            Case 25
                ConvertCountry = "Belgium"
            Case 26
                ConvertCountry = "Belize"
            Case 27
                ConvertCountry = "Benin"
            Case 28
                ConvertCountry = "Bermuda"
            Case 29
                ConvertCountry = "Bhutan"
            Case 30
                ConvertCountry = "Bolivia"
            Case 31
                ConvertCountry = "Bosnia and Herzegovina"
            Case 32
                ConvertCountry = "Botswana"
            Case 33
                ConvertCountry = "Bouvet Island"
            Case 34
                ConvertCountry = "Brazil"
            Case 35
                ConvertCountry = "British Virgin Islands"
            Case 36
                ConvertCountry = "Brunei"
            Case 37
                ConvertCountry = "Bulgaria"
            Case 38
                ConvertCountry = "Burkina Faso"
            Case 39
                ConvertCountry = "Burundi"
            Case 40
                ConvertCountry = "Cambodia"
            Case 41
                ConvertCountry = "Cameroon"
            Case 42
                ConvertCountry = "Canada"
            Case 43
                ConvertCountry = "Cape Verde"
            Case 44
                ConvertCountry = "Cayman Islands"
            Case 45
                ConvertCountry = "Central African Republic"
            Case 46
                ConvertCountry = "Chad"
            Case 47
                ConvertCountry = "Chile"
            Case 48
                ConvertCountry = "China"
            Case 49
                ConvertCountry = "Christmas Island"
            Case 50
                ConvertCountry = "Clipperton Island"
            Case 51
                ConvertCountry = "Cocos Islands"
            Case 52
                ConvertCountry = "Colombia"
            Case 53
                ConvertCountry = "Comoros"
            Case 54
                ConvertCountry = "Cook Islands"
            Case 55
                ConvertCountry = "Coral Sea Islands"
            Case 56
                ConvertCountry = "Costa Rica"
            Case 57
                ConvertCountry = "Cote d 'Ivoire"
            Case 58
                ConvertCountry = "Croatia"
            Case 59
                ConvertCountry = "Cuba"
            Case 60
                ConvertCountry = "Cyprus"
            Case 61
                ConvertCountry = "Czech Republic"
            Case 62
                ConvertCountry = "Denmark"
            Case 63
                ConvertCountry = "Democratic Republic of the Congo"
            Case 64
                ConvertCountry = "Djibouti"
            Case 65
                ConvertCountry = "Dominica"
            Case 66
                ConvertCountry = "Dominican Republic"
            Case 67
                ConvertCountry = "East Timor"
            Case 68
                ConvertCountry = "Ecuador"
            Case 69
                ConvertCountry = "Egypt"
            Case 70
                ConvertCountry = "El Salvador"
            Case 71
                ConvertCountry = "Equatorial Guinea"
            Case 72
                ConvertCountry = "Eritrea"
            Case 73
                ConvertCountry = "Estonia"
            Case 74
                ConvertCountry = "Ethiopia"
            Case 75
                ConvertCountry = "Europa Island"
            Case 76
                ConvertCountry = "Falkland Islands (Islas Malvinas)"
            Case 77
                ConvertCountry = "Faroe Islands"
            Case 78
                ConvertCountry = "Fiji"
            Case 79
                ConvertCountry = "Finland"
            Case 80
                ConvertCountry = "France"
            Case 81
                ConvertCountry = "French Guiana"
            Case 82
                ConvertCountry = "French Polynesia"
            Case 83
                ConvertCountry = "French Southern and Antarctic Lands"
            Case 84
                ConvertCountry = "Gabon"
            Case 85
                ConvertCountry = "Gambia"
            Case 86
                ConvertCountry = "Gaza Strip"
            Case 87
                ConvertCountry = "Georgia"
            Case 88
                ConvertCountry = "Germany"
            Case 89
                ConvertCountry = "Ghana"
            Case 90
                ConvertCountry = "Gibraltar"
            Case 91
                ConvertCountry = "Glorioso Islands"
            Case 92
                ConvertCountry = "Greece"
            Case 93
                ConvertCountry = "Greenland"
            Case 94
                ConvertCountry = "Grenada"
            Case 95
                ConvertCountry = "Guadeloupe"
            Case 96
                ConvertCountry = "Guam"
            Case 97
                ConvertCountry = "Guatemala"
            Case 98
                ConvertCountry = "Guernsey"
            Case 99
                ConvertCountry = "Guinea"
            Case 100
                ConvertCountry = "Guinea -Bissau"
            Case 101
                ConvertCountry = "Guyana"
            Case 102
                ConvertCountry = "Haiti"
            Case 103
                ConvertCountry = "Heard Island and McDonald Islands"
            Case 104
                ConvertCountry = "Honduras"
            Case 105
                ConvertCountry = "Hong Kong"
            Case 106
                ConvertCountry = "Howland Island"
            Case 107
                ConvertCountry = "Hungary"
            Case 108
                ConvertCountry = "Iceland"
            Case 109
                ConvertCountry = "India"
            Case 110
                ConvertCountry = "Indian Ocean"
            Case 111
                ConvertCountry = "Indonesia"
            Case 112
                ConvertCountry = "Iran"
            Case 113
                ConvertCountry = "Iraq"
            Case 114
                ConvertCountry = "Ireland"
            Case 115
                ConvertCountry = "Isle of Man"
            Case 116
                ConvertCountry = "Israel"
            Case 117
                ConvertCountry = "Italy"
            Case 118
                ConvertCountry = "Jamaica"
            Case 119
                ConvertCountry = "Jan Mayen"
            Case 120
                ConvertCountry = "Japan"
            Case 121
                ConvertCountry = "Jarvis Island"
            Case 122
                ConvertCountry = "Jersey"
            Case 123
                ConvertCountry = "Johnston Atoll"
            Case 124
                ConvertCountry = "Jordan"
            Case 125
                ConvertCountry = "Juan de Nova Island"
            Case 126
                ConvertCountry = "Kazakhstan"
            Case 127
                ConvertCountry = "Kenya"
            Case 128
                ConvertCountry = "Kingman Reef"
            Case 129
                ConvertCountry = "Kiribati"
            Case 130
                ConvertCountry = "Kerguelen Archipelago"
            Case 131
                ConvertCountry = "Kuwait"
            Case 132
                ConvertCountry = "Kyrgyzstan"
            Case 133
                ConvertCountry = "Laos"
            Case 134
                ConvertCountry = "Latvia"
            Case 135
                ConvertCountry = "Lebanon"
            Case 136
                ConvertCountry = "Lesotho"
            Case 137
                ConvertCountry = "Liberia"
            Case 138
                ConvertCountry = "Libya"
            Case 139
                ConvertCountry = "Liechtenstein"
            Case 140
                ConvertCountry = "Lithuania"
            Case 141
                ConvertCountry = "Luxembourg"
            Case 142
                ConvertCountry = "Macau"
            Case 143
                ConvertCountry = "Macedonia"
            Case 144
                ConvertCountry = "Madagascar"
            Case 145
                ConvertCountry = "Malawi"
            Case 146
                ConvertCountry = "Malaysia"
            Case 147
                ConvertCountry = "Maldives"
            Case 148
                ConvertCountry = "Mali"
            Case 149
                ConvertCountry = "Malta"
            Case 150
                ConvertCountry = "Marshall Islands"
            Case 151
                ConvertCountry = "Martinique"
            Case 152
                ConvertCountry = "Mauritania"
            Case 153
                ConvertCountry = "Mauritius"
            Case 154
                ConvertCountry = "Mayotte"
            Case 155
                ConvertCountry = "Mexico"
            Case 156
                ConvertCountry = "Micronesia"
            Case 157
                ConvertCountry = "Midway Islands"
            Case 158
                ConvertCountry = "Moldova"
            Case 159
                ConvertCountry = "Monaco"
            Case 160
                ConvertCountry = "Mongolia"
            Case 161
                ConvertCountry = "Montserrat"
            Case 162
                ConvertCountry = "Morocco"
            Case 163
                ConvertCountry = "Mozambique"
            Case 164
                ConvertCountry = "Myanmar"
            Case 165
                ConvertCountry = "Namibia"
            Case 166
                ConvertCountry = "Nauru"
            Case 167
                ConvertCountry = "Navassa Island"
            Case 168
                ConvertCountry = "Nepal"
            Case 169
                ConvertCountry = "Netherlands"
            Case 170
                ConvertCountry = "Netherlands Antilles"
            Case 171
                ConvertCountry = "New Caledonia"
            Case 172
                ConvertCountry = "New Zealand"
            Case 173
                ConvertCountry = "Nicaragua"
            Case 174
                ConvertCountry = "Niger"
            Case 175
                ConvertCountry = "Nigeria"
            Case 176
                ConvertCountry = "Niue"
            Case 177
                ConvertCountry = "Norfolk Island"
            Case 178
                ConvertCountry = "North Korea"
            Case 179
                ConvertCountry = "Northern Mariana Islands"
            Case 180
                ConvertCountry = "Norway"
            Case 181
                ConvertCountry = "Oman"
            Case 182
                ConvertCountry = "Pacific Ocean"
            Case 183
                ConvertCountry = "Pakistan"
            Case 184
                ConvertCountry = "Palau"
            Case 185
                ConvertCountry = "Palmyra Atoll"
            Case 186
                ConvertCountry = "Panama"
            Case 187
                ConvertCountry = "Papua New Guinea"
            Case 188
                ConvertCountry = "Paracel Islands"
            Case 189
                ConvertCountry = "Paraguay"
            Case 190
                ConvertCountry = "Peru"
            Case 191
                ConvertCountry = "Philippines"
            Case 192
                ConvertCountry = "Pitcairn Islands"
            Case 193
                ConvertCountry = "Poland"
            Case 194
                ConvertCountry = "Portugal"
            Case 195
                ConvertCountry = "Puerto Rico"
            Case 196
                ConvertCountry = "Qatar"
            Case 197
                ConvertCountry = "Reunion"
            Case 198
                ConvertCountry = "Republic of the Congo"
            Case 199
                ConvertCountry = "Romania"
            Case 200
                ConvertCountry = "Russia"
            Case 201
                ConvertCountry = "Rwanda"
            Case 202
                ConvertCountry = "Saint Helena"
            Case 203
                ConvertCountry = "Saint Kitts And Nevis"
            Case 204
                ConvertCountry = "Saint Lucia"
            Case 205
                ConvertCountry = "Saint Pierre And Miquelon"
            Case 206
                ConvertCountry = "Saint Vincent and the Grenadines"
            Case 207
                ConvertCountry = "Samoa"
            Case 208
                ConvertCountry = "San Marino"
            Case 209
                ConvertCountry = "Sao Tome And Principe"
            Case 210
                ConvertCountry = "Saudi Arabia"
            Case 211
                ConvertCountry = "Senegal"
            Case 212
                ConvertCountry = "Serbia and Montenegro"
            Case 213
                ConvertCountry = "Seychelles"
            Case 214
                ConvertCountry = "Sierra Leone"
            Case 215
                ConvertCountry = "Singapore"
            Case 216
                ConvertCountry = "Slovakia"
            Case 217
                ConvertCountry = "Slovenia"
            Case 218
                ConvertCountry = "Solomon Islands"
            Case 219
                ConvertCountry = "Somalia"
            Case 220
                ConvertCountry = "South Africa"
            Case 221
                ConvertCountry = "South Georgia and the South Sandwich Islands"
            Case 222
                ConvertCountry = "South Korea"
            Case 223
                ConvertCountry = "Spain"
            Case 224
                ConvertCountry = "Spratly Islands"
            Case 225
                ConvertCountry = "Sri Lanka"
            Case 226
                ConvertCountry = "Sudan"
            Case 227
                ConvertCountry = "Suriname"
            Case 228
                ConvertCountry = "Svalbard"
            Case 229
                ConvertCountry = "Swaziland"
            Case 230
                ConvertCountry = "Sweden"
            Case 231
                ConvertCountry = "Switzerland"
            Case 232
                ConvertCountry = "Syria"
            Case 233
                ConvertCountry = "Taiwan"
            Case 234
                ConvertCountry = "Tajikistan"
            Case 235
                ConvertCountry = "Tanzania"
            Case 236
                ConvertCountry = "Thailand"
            Case 237
                ConvertCountry = "Togo"
            Case 238
                ConvertCountry = "Tokelau"
            Case 239
                ConvertCountry = "Tonga"
            Case 240
                ConvertCountry = "Trinidad and Tobago"
            Case 241
                ConvertCountry = "Tromelin Island"
            Case 242
                ConvertCountry = "Tunisia"
            Case 243
                ConvertCountry = "Turkey"
            Case 244
                ConvertCountry = "Turkmenistan"
            Case 245
                ConvertCountry = "Turks and Caicos Islands"
            Case 246
                ConvertCountry = "Tuvalu"
            Case 247
                ConvertCountry = "Uganda"
            Case 248
                ConvertCountry = "Ukraine"
            Case 249
                ConvertCountry = "United Arab Emirates"
            Case 250
                ConvertCountry = "United Kingdom"
            Case 251
                ' Index 251 returns the short form "USA" rather than a spelled-out name like most
                ' entries, so any code comparing the returned text must match this exact spelling.
                ConvertCountry = "USA"
            Case 252
                ConvertCountry = "Uruguay"
            Case 253
                ConvertCountry = "Uzbekistan"
            Case 254
                ConvertCountry = "Vanuatu"
            Case 255
                ConvertCountry = "Venezuela"
            Case 256
                ConvertCountry = "Viet Nam"
            Case 257
                ConvertCountry = "Virgin Islands"
            Case 258
                ConvertCountry = "Wake Island"
            Case 259
                ConvertCountry = "Wallis and Futuna"
            Case 260
                ConvertCountry = "West Bank"
            Case 261
                ConvertCountry = "Western Sahara"
            Case 262
                ConvertCountry = "Yemen"
            Case 263
                ConvertCountry = "Yugoslavia"
            Case 264
                ConvertCountry = "Zambia"
            Case 265
                ' 265 is the highest mapped index, so the table holds 266 named entries from 0
                ' upward. A name added at 266 needs its own Case; without one, that index falls
                ' through to the single-space default.
                ConvertCountry = "Zimbabwe"

        End Select


    End Function

    ''' <summary>
    ''' Turns a respiratory quotient into a carbohydrate percentage. RQ is ByRef but is only read.
    ''' </summary>
    Public Function getGlucose(ByRef RQ As Double) As Double

        ' tCHO holds RQ times 100 in the table branch and the raw curve value in the upper branch.
        ' It is never returned directly, only through the table or after rounding.
        Dim tCHO As Double
        ' Starting at 0 means any RQ that reaches the table but matches no Case returns 0, with no
        ' error raised.
        getGlucose = 0

        ' At or below 0.703 the result is 0.
        If RQ <= 0.703 Then
            getGlucose = 0
            ' Zero and negative RQ also end here, so Math.Log in the upper branch is only ever
            ' given values above 1 and never sees a non-positive input.
            Exit Function
        End If

        ' From just above 0.703 up to 1.0 the result comes from a table with one entry per
        ' hundredth of RQ.
        If RQ <= 1 Then
            ' RQ just above 0.703, such as 0.704, scales to 70.4 and rounds to 70, which has no
            ' Case and returns the starting 0. Because RQ is a binary double, a scaled value that
            ' should sit exactly on .5, such as one near 0.705, can land on either side when
            ' rounded.
            tCHO = RQ * 100
            ' RQ is scaled to hundredths and rounded to a whole number before lookup. For example,
            ' 0.856 becomes 85.6, then "86", which gives 55.1. The text is converted to a number
            ' to compare with each Case. A value that rounds to 70 matches no case and returns 0.
            Select Case tCHO.ToString("F0")
                ' Neighbouring entries mostly differ by 3.2 to 3.7 points, for example 2.3 at 71
                ' and 6.0 at 72, with only 2.0 between 99 and 100. Rounding RQ to whole hundredths
                ' can therefore move the result by up to about half of one step.
                Case 71
                    getGlucose = 2.3
                Case 72
                    getGlucose = 6
                Case 73
                    getGlucose = 9.6
                Case 74
                    getGlucose = 13.2
                Case 75
                    getGlucose = 16.8
                Case 76
                    getGlucose = 20.4
                Case 77
                    getGlucose = 23.9
                Case 78
                    getGlucose = 27.4
                Case 79
                    getGlucose = 31.0
                Case 80
                    getGlucose = 34.5
                Case 81
                    getGlucose = 38.0
                Case 82
                    getGlucose = 41.4
                Case 83
                    getGlucose = 44.9
                Case 84
                    getGlucose = 48.3
                Case 85
                    getGlucose = 51.7
                Case 86
                    getGlucose = 55.1
                Case 87
                    getGlucose = 58.5
                Case 88
                    getGlucose = 61.9
                Case 89
                    getGlucose = 65.3
                Case 90
                    getGlucose = 68.6
                Case 91
                    getGlucose = 71.9
                Case 92
                    getGlucose = 75.3
                Case 93
                    getGlucose = 78.6
                Case 94
                    getGlucose = 81.8
                Case 95
                    getGlucose = 85.1
                Case 96
                    getGlucose = 88.4
                Case 97
                    getGlucose = 91.6
                Case 98
                    getGlucose = 94.8
                Case 99
                    getGlucose = 98.0
                Case 100
                    ' RQ 1.0 scales to 100 and gives exactly 100 here. RQ 1.001 goes to the curve
                    ' instead and gives 287.47 * 0.0009995 + 99.339, about 99.6, so the output
                    ' drops below 100 just past 1.0 before it rises again. RQ 0.999 still rounds
                    ' to "100" and gives 100.
                    getGlucose = 100.0
            End Select
        Else
            ' Above 1.0 a log curve is used instead of the table, and its result can exceed 100.
            ' At 1.0 the curve gives 99.339, close to the table's 100. For example, 1.1 gives
            ' 287.47 * 0.09531 + 99.339, about 126.74.
            tCHO = 287.47 * Math.Log(RQ) + 99.339
            ' Rounds to one decimal, so 126.74 becomes 126.7. ToString and CDbl both use the
            ' current culture, so the round trip also works where the decimal separator is a
            ' comma.
            getGlucose = CDbl(tCHO.ToString("F1"))
        End If

    End Function

    Public Sub updateLastUseDate()

    End Sub

    Public Function checkLastUseDate() As Boolean
        checkLastUseDate = True
    End Function

End Module

''' <summary>
''' Translates a three-character status code into message text through a two-level Select Case: the
''' first character picks a code family, then the full code picks the text. Family 1 holds
''' validation errors, confirmation questions, labels and sentence fragments (101 to 191). Family 6
''' holds add, update and delete confirmations (601 to 603), and family 7 holds database errors and
''' optimization notices (700 to 711). Families 2 to 5, every other leading character and every
''' unlisted code fall through to a single space. The function keeps no state, so it can be called
''' in any order.
''' </summary>
Module modStatus


    Public Function Status(ByVal statusCode As String) As String

        '***************************************************************************************************
        'PROGRAM DESCRIPTION

        'This function will give the return message based on the status code passed in from the data tier.
        '
        'PARAMETERS
        '        statusCode     - (string) - 3 digits
        '***************************************************************************************************
        'LOCAL VARIABLES

        Dim firstDigit As String
        Dim message As String


        '*****************************************************************************************************
        'PROGRAM CODE
        '*****************************************************************************************************

        'DETERMINE RETURN MESSAGE
        firstDigit = Microsoft.VisualBasic.Left$(statusCode, 1)
        ' The fallback is a single space, not an empty string. Any code not matched below, such as
        ' "199", "250" or "999", returns this value, so the result is never empty even when no
        ' message exists.
        message = " "
        ' The inner selects compare the whole string, so the code must match exactly. A code of
        ' another length, such as "1010" or "10", passes the outer "1" test but matches no inner
        ' Case and returns the single space.
        Select Case firstDigit
            Case "1"
                ' Family 1 runs without gaps from 101 to 191. There is no 100, so "100" falls
                ' through to the single space.
                Select Case statusCode
                    Case "101"
                        message = "No Record found, please try again!"
                    Case "102"
                        message = "Please enter all the required fields (marked with *)"
                    Case "103"
                        message = "Please enter a number"
                    Case "104"
                        ' Ends with a colon and a space, so it reads as a prefix that expects
                        ' further text after it rather than a complete message.
                        message = "Error: "
                    Case "105"
                        message = "ZENLEREX is already running!"
                    Case "106"
                        message = "Please Run Database Upgrade Utility!"
                    Case "107"
                        ' Begins with a full stop and a space, so it reads as the tail of a longer
                        ' sentence; 189 and 190 follow the same pattern.
                        message = ". Exit?"
                    ' A bare word with no sentence punctuation, like 112 ("Login").
                    Case "108"
                        message = "Biograph"
                    Case "109"
                        message = "Amount cannot be Negative"
                    Case "110"
                        message = "Please Enter A Short Description!"
                    Case "111"
                        message = "Invalid Username Or Password, try again!"
                    Case "112"
                        message = "Login"
                    Case "113"
                        message = "Gram Weight cannot be Negative."
                    Case "114"
                        message = "Please close the system and try again!"
                    Case "115"
                        message = "Please select a test data."
                    Case "116"
                        message = "Please select a client"
                    Case "117"
                        message = "Please enter the Subject"
                    Case "118"
                        ' Ends with a space, and 130 starts with one, so each can sit next to
                        ' other text with a space in between; neither is a full sentence alone.
                        message = "Please fill in all details."
                    Case "119"
                        message = "Time Spent cannot be Negative."
                    Case "120"
                        message = "No instrument found. Please make sure that the E-Cal machine is connected to the computer."
                    Case "121"
                        message = "E-Cal machine detected"
                    Case "122"
                        message = "successfull"
                    Case "123"
                        message = "failed"
                    Case "124"
                        message = "Connection error!"
                    Case "125"
                        message = "Warning! Unable to stabilize."
                    Case "126"
                        message = "Exercise conductance"
                    Case "127"
                        message = "You are not allow to change Nutrient Description or Unit!"
                    Case "128"
                        message = "Please select at least 1 client."
                    Case "129"
                        message = "Can Not Open COM Port "
                    Case "130"
                        message = " Please Reconfigure under Tools"
                    Case "131"
                        message = "Value must between 0 to 255"
                    Case "132"
                        message = "Should start Resting Test."
                    ' Ends with "on " and no date after it, so on its own the question is
                    ' incomplete.
                    Case "133"
                        message = "Should start Exercise Test."
                    Case "134"
                        message = "Should start Fat Burning Test."
                    Case "135"
                        message = "Should start MSP Profile Test."
                    Case "136"
                        message = "No Measurement under this client!"
                    Case "137"
                        ' A label ending in a colon and a space, as 182 does; 183 and 184 instead
                        ' end in a colon with no trailing space.
                        message = "Please select a valid client."
                    ' Ends with a space, and 169 and 170 each start with one, so this opening and
                    ' either ending join around other text with the spacing kept.
                    Case "138"
                        message = "You are not allow to change the data!"
                    Case "139"
                        message = "The Height value is invalid, please try again!"
                    Case "140"
                        message = "The Weight value is invalid, please try again!"
                    Case "141"
                        message = "Height cannot be Negative."
                    Case "142"
                        message = "Weight cannot be Negative."
                    Case "143"
                        message = "Please select a category to print"
                    Case "144"
                        message = "You must create a client before you can add new hormone information"
                    Case "145"
                        message = "You must create a client before you can add new medical history information"
                    Case "146"
                        message = "The Date you pick is a future date. "
                    Case "147"
                        ' These lower-case nouns, unlike the other texts, fit in the middle of a
                        ' sentence rather than standing alone.
                        message = "You have changed one or more fields."
                    Case "148"
                        message = "Are you sure you want to delete the current appointment?"
                    Case "149"
                        message = "Are you sure you want to delete this Weight Data?"
                    Case "150"
                        message = "You must save the Food Item before you can fill in the nutrient information"
                    Case "151"
                        message = "Nutrient Value cannot be Negative"
                    Case "152"
                        message = "Would you like to save first?"
                    Case "153"
                        message = "Please enter value between 0 ~ 100"
                    Case "154"
                        message = "Please enter value > 0"
                    Case "155"
                        message = "Please enter value between 0.70 ~ 2.00"
                    Case "156"
                        message = "Hormone and Mood's record cannot be saved."
                    Case "157"
                        message = "Are you sure you want to delete this Exercise Log data?"
                    Case "158"
                        message = "Are you sure you want to delete this hormone & mood data on "
                    Case "159"
                        message = "Are you sure you want to delete this physiological data?"
                    Case "160"
                        message = "Are you sure you want to delete this Food Intake data?"
                    Case "161"
                        message = "Are you sure you want to delete this Food Item?"
                    Case "162"
                        message = "Problem Loading E-Cal Software! Please Contact Support"
                    Case "163"
                        message = "Unable to create the file. Please make sure that the file is not already opened and the destination directory is writable."
                    Case "164"
                        message = "System Information Is Unavailable At This Time"
                    Case "165"
                        message = "Sorry for the inconvenience - "
                    Case "166"
                        message = "Unable to create the file"
                    Case "167"
                        message = "Page: "
                    Case "168"
                        message = "Please choose the "
                    Case "169"
                        message = " record you want to edit."
                    Case "170"
                        message = " record you want to remove."
                    Case "171"
                        message = "You must back to [Main Menu] for the Language setting to take effect!"
                    Case "172"
                        message = "Do you want to save it?"
                    Case "173"
                        message = "Do you want to save the record now?"
                    Case "174"
                        message = "Do you want to save the changes"
                    Case "175"
                        message = "Please select your 'Happiness' level."
                    Case "176"
                        message = "Please select your 'Stress' level."
                    Case "177"
                        message = "Please select your 'Anger' level."
                    Case "178"
                        message = "Please select your 'Energy' level."
                    Case "179"
                        message = "Please select your 'Clarity' level."
                    Case "180"
                        message = "Please select your 'Hunger' level."
                    Case "181"
                        message = "Please select your 'Health' level."
                    Case "182"
                        message = "Mood: "
                    Case "183"
                        message = "Hormone (Male) :"
                    Case "184"
                        message = "Hormone (Female) :"
                    Case "185"
                        message = "Please fill in all details for Hormone Female"
                    Case "186"
                        message = "Please fill in all details for Hormone Male"
                    Case "187"
                        message = "physiological data"
                    Case "188"
                        message = "hormone/mood data"
                    Case "189"
                        message = ". To add more food entries, please select a food item again."
                    Case "190"
                        message = ". To add more exercise entries, please select an exercise again."
                    Case "191"
                        message = "Please select at least 1 test record."
                End Select
            ' An explicit empty Case: families 2 to 5 have no messages, so the single-space
            ' default is returned for them.
            Case "2", "3", "4", "5"
            ' Only 601 to 603 exist; other 6xx codes such as "600" or "604" return the single
            ' space.
            Case "6"
                Select Case statusCode
                    Case "601"
                        message = "Your entry has been added to the database"
                    Case "602"
                        message = "Your entry has been updated."
                    Case "603"
                        message = "The selected entry has been deleted."
                End Select
            Case "7"
                Select Case statusCode
                    ' Unlike families 1 and 6, family 7 starts at x00. Code 700 carries the plain
                    ' "Database Error" text, and 701 to 711 follow without gaps.
                    Case "700"
                        message = "Database Error"
                    Case "701"
                        message = "Database Connection Error"
                    Case "702"
                        message = "Your entry already exists in the database."
                    Case "703"
                        message = "You already have an entry on this date."
                    Case "704"
                        message = "Invalid username and password."
                    Case "705"
                        message = "No record found"
                    Case "706"
                        message = "The current entry conflicted with the existing entry"
                    Case "707"
                        message = "We have a problem updating - State = open"
                    Case "708"
                        message = "Database file doesn't exist!"
                    Case "709"
                        message = "Optimizing Database..."
                    Case "710"
                        message = "The database was sucessfully optimized"
                    Case "711"
                        message = "An un-known error occurred while Compacting the Database!"
                End Select
        End Select

        ' The result is always a non-Nothing string: either one of the texts above or the single
        ' space set before the Select.
        Return message

    End Function

End Module

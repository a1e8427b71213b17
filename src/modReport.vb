''' <summary>
''' Builds the HTML results letter for a resting metabolic test, for either a practitioner or a
''' client, by appending fixed text, values read from the open forms and stored advice to one ByRef
''' string. updateReport writes the head and stylesheet, then calls the Insert helpers in a fixed
''' order, and each helper appends its own section. buildReport must fill sectionArray and
''' questionArray before any advice is written, because InsertAdvice and InsertQuestionText index
''' into those arrays without checking. A questionnaire string of '1' and '0' characters drives the
''' advice: positions 1–70 hold answers to questions and positions 71–77 switch on the seven topic
''' sections.
''' </summary>
Module modReport
    Const GENERATE_ALL_TEXT As Boolean = False
    ''' <summary>
    ''' Seven topic sections, indexed 1–7; slot 0 is never filled. buildReport stores each one as a
    ''' two-item array: item 0 is the heading and item 1 is ready-made HTML. Section n is printed
    ''' when character 70+n of the questionnaire string is '1', so section 4 follows character 74.
    ''' The array is declared without a type, so its elements are Object and the nested (n)(0)
    ''' access is resolved late.
    ''' </summary>
    Public sectionArray(7)
    ''' <summary>
    ''' Question entries 1–70; slot 0 is unused. Each entry is a five-item array in the order
    ''' question, health data, advice, topic subject and topic text, and InsertQuestionText reads
    ''' the items by position. The index is also the character position of the client's answer in
    ''' the questionnaire string, so entry 12 prints only when character 12 is '1'.
    ''' </summary>
    Public questionArray(70)
    ''' <summary>
    ''' Question numbers printed, in this order, under section 1 (character 71). Each list prints in
    ''' stored order, not numeric order. The same number can sit in several lists, and every list
    ''' that contains it prints it again when that list's section is switched on.
    ''' </summary>
    Dim LowRepQuestions = {1, 2, 3, 4, 5, 6, 7, 8, 9, _
                           10, 11, 12, 13, 14, 15, 16, 17, 18, 19}
    ''' <summary>
    ''' Section 2 list (character 72). Numbers 2–10 are also in the section 1 and section 4 lists.
    ''' When more than one of those sections is switched on, each of those questions answered '1'
    ''' appears under every one of them.
    ''' </summary>
    Dim HighRepQuestions = {20, 21, 22, 2, 3, 4, 5, 6, 7, _
                            8, 9, 10, 23, 24, 25, 26, 27, 28, _
                            29, 30, 31}
    ''' <summary>
    ''' Section 3 list (character 73). Only these three questions can appear under it.
    ''' </summary>
    Dim NormalRepQuestions = {32, 33, 34}

    ''' <summary>
    ''' Section 4 list (character 74). Question 45 prints third, ahead of the shared 2–10 block,
    ''' because lists print in stored order. Number 37 is in none of the seven lists, so
    ''' InsertAdvice never prints it.
    ''' </summary>
    Dim HighRqQuestions As Object = {35, 36, 45, 2, 3, 4, 5, 6, 7, _
                                    8, 9, 10, 38, 39, 40, 41, 42, 43, 44}
    ''' <summary>
    ''' Section 5 list (character 75). Entries 61–64 are also in the section 6 list, so they print
    ''' under both sections when characters 75 and 76 are both '1'.
    ''' </summary>
    Dim LowMaleRqQuestions As Object = {46, 47, 53, 48, 49, 50, 51, 61, _
                                 62, 63, 64, 52}
    ''' <summary>
    ''' Section 6 list (character 76). Entry 66 prints third and entry 60 prints last, because
    ''' stored order is kept rather than numeric order.
    ''' </summary>
    Dim LowFemaleRqQuestions As Object = {54, 55, 66, 56, 57, 58, 59, 61, _
                                   62, 63, 64, 65, 60}
    ''' <summary>
    ''' Section 7 list (character 77), made up of the last four question entries.
    ''' </summary>
    Dim NormalRqQuestions As Object = {67, 68, 69, 70}

    ''' <summary>
    ''' Build a final results letter in ready for seen by either a client
    ''' or a practitioner
    ''' </summary>
    ''' <param name="letter"></param>
    ''' <param name="practitioner"></param>
    ''' <param name="rmrSummary"></param>
    ''' <param name="anthrodata"></param>
    ''' <param name="detailedNotes"></param>
    ''' <remarks></remarks>
    Public Sub updateReport(ByRef letter As String, _
                            ByVal practitioner As Boolean, _
                            ByVal referringLetter As Boolean, _
                            ByVal rmrSummary As Boolean, _
                            ByVal detailedNotes As Boolean, _
                            ByVal anthrodata As Boolean)
        ' code to generate final results based on questionnaire data
        ' made up of input metrics (from frmResult) and test questionnaires (from client)
        ' For client, blurb on assessment, test results and analysis
        Dim dateString As String
        ' Holds the questionnaire flag string that is later passed to InsertAdvice. It is fetched
        ' on every call, but it is only used when the practitioner and detailed-notes flags are
        ' both set.
        Dim questionnaires As String
        Dim DOB As DateTime
        ' Reads from the row currently selected in the results grid. If no row is selected,
        ' CurrentRow is Nothing and this line throws before any HTML is written, so letter keeps
        ' its old contents. The cell Value is an Object and is converted implicitly to String.
        questionnaires = zenlerex.frmResult.TestDataGridView.CurrentRow.Cells("ResultQuestionnairesCol").Value
        ' Despite its name, this variable holds the test's date and time from ResultDateTimeCol,
        ' not the client's birth date. Its only use is building the title. The title is formatted
        ' to the minute, so tests taken at different minutes get different titles.
        DOB = zenlerex.frmResult.TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value

        ' Determine the title for the letter
        dateString = zenlerex.frmClient.SNameTextBox.Text & "_" & zenlerex.frmClient.FNameTextBox.Text & "_" & _
            DOB.ToString("yyyyMMdd_HHmm")

        ' add top matter
        letter = "<!DOCTYPE html>"
        ' The DOCTYPE assignment just before this line overwrites letter rather than appending to
        ' it. Any text the caller passed in is discarded, and the result always starts as a fresh
        ' document.
        letter = letter & "<HTML><HEAD>" & vbCrLf

        ' Asks renderers based on Internet Explorer, such as the WinForms WebBrowser control, to
        ' use IE9 document mode. Without it that control can fall back to an older mode in which
        ' some of this stylesheet may not apply.
        letter = letter & "<meta http-equiv=""X-UA-Compatible"" content=""IE=9"" >"

        ' The whole stylesheet is embedded, so the letter renders and prints without any external
        ' file. Every section helper relies on these element and class rules rather than on inline
        ' styles.
        letter = letter & "<style type=""text/css"">" & vbCrLf
        letter = letter & "body { background-color:white;  font-family:""Arial""; }" & vbCrLf
        ' Every <hr> the section helpers append pushes the printed letter onto a new page. This is
        ' how updateReport and the client sections separate pages.
        letter = letter & "HR { page-break-after:always; }" & vbCrLf
        letter = letter & "P { font-family:""Arial""; font-size: 11pt; margin-top:0cm; }" & vbCrLf
        letter = letter & "center { font-family:""Arial""; }" & vbCrLf
        ' H1 styles the centred page titles written by InsertRMRSummary and the background and
        ' summary helpers. page-break-after:avoid keeps each heading on the same printed page as
        ' the content under it.
        letter = letter & "H1 { font-family:""Arial""; color:rgb(49,132,155); page-break-after:avoid; margin-bottom:.0001pt; margin-bottom:0cm; -webkit-margin-before: 0px; " & _
            " -webkit-margin-after: 0px;}" & vbCrLf
        ' H2 carries the section titles such as Referral, Recommendations and Background.
        ' text-transform capitalizes the first letter of each word, however the source string is
        ' cased.
        letter = letter & "H2 { font-family:""Arial""; font-size: 18pt; font-weight: bold;" & _
            "text-transform: capitalize; color:rgb(49,132,155); page-break-after:avoid; margin-bottom:.0001pt; margin-bottom:0cm; -webkit-margin-before: 0px; " & _
            " -webkit-margin-after: 0px;}" & vbCrLf
        ' H3 styles the topic headings, including the RMR and RQ introductions in InsertAdvice and
        ' the topic block InsertQuestionText writes before some questions.
        letter = letter & "H3 { font-family:""Arial""; font-size: 12pt; font-variant: small-caps; " & _
            "text-transform: capitalize; color:rgb(49,132,155); page-break-after:avoid; margin-bottom:.0001pt; margin-bottom:0cm; -webkit-margin-before: 0px; " & _
            " -webkit-margin-after: 0px;}" & vbCrLf
        ' H4 styles the RQ introduction heading written by InsertAllAdvice.
        letter = letter & "H4 { font-family:""Arial""; font-size: 11pt; font-weight: bold; font-style: italic;" & _
            "color:rgb(49,132,155); page-break-after:avoid; margin-bottom:.0001pt; margin-bottom:0cm; -webkit-margin-before: 0px; " & _
            " -webkit-margin-after: 0px;}" & vbCrLf
        ' H5 styles the Recommendations label that InsertQuestionText writes before each non-empty
        ' advice string. It uses a darker colour and an underline to set it apart from the
        ' question title.
        letter = letter & "H5 { font-family:""Arial""; font-size: 11pt; font-weight: normal; " & _
            "font-style: italic; text-decoration: underline; " & _
            "color:rgb(36,63,96); page-break-after:avoid; margin-bottom:.0001pt; margin-bottom:0cm; -webkit-margin-before: 0px; " & _
            " -webkit-margin-after: 0px; margin-top: 0px;}" & vbCrLf
        ' H6 styles each question title written by InsertQuestionText.
        letter = letter & "H6 { font-family:""Arial""; font-size: 11pt; font-weight: bold; " & _
            "color:rgb(49,132,155); page-break-after:avoid; margin-bottom:.0001pt; margin-bottom:0cm; -webkit-margin-before: 0px; " & _
            " -webkit-margin-after: 0px; margin-top: 0px;}" & vbCrLf
        ' H7 is not a standard HTML element, but this rule still matches it by tag name. It styles
        ' the section headings taken from sectionArray in InsertAdvice and InsertAllAdvice.
        letter = letter & "H7 { font-family:""Arial""; font-size: 14pt; font-weight: bold; " & _
               "text-transform: capitalize; color:rgb(49,132,155); page-break-after:avoid; margin-bottom:.0001pt; margin-bottom:0cm; -webkit-margin-before: 0px; " & _
               " -webkit-margin-after: 0px;}" & vbCrLf
        ' image200 wraps each 200-pixel gauge image in InsertClientEnergyProfile.
        ' position:relative makes the wrapper the containing block, so its absolutely positioned
        ' .text child is placed at a percentage of the image's box. The measured value therefore
        ' appears printed over the lower part of the image.
        letter = letter & ".image200 { position:relative; float:center; width:200; z-index:1; }" & vbCrLf
        letter = letter & ".image200 .text { position:absolute; top:75%; left:41%; color:white; font:12px arial,sans-serif; z-index:2; }" & vbCrLf
        ' text_right is a second overlay position further to the right. The profile helper in this
        ' module writes only the .text class.
        letter = letter & ".image200 .text_right { position:absolute; top:77%; left:70%; color:white; font:12px arial,sans-serif; z-index:2; }" & vbCrLf
        letter = letter & ".image300 { position:relative; float:center; width:300; }" & vbCrLf
        letter = letter & ".image300 .text { position:absolute; top:77%; left:41%; color:white; font:16px arial,sans-serif; }" & vbCrLf
        letter = letter & ".image300 .text_right { position:absolute; top:77%; left:70%; color:white; font:16px arial,sans-serif; }" & vbCrLf
        ' edgedbox draws the bordered, centred range boxes written by InsertPractitionerSummary.
        letter = letter & "p.edgedbox { border-width:thin; border-style:solid; font-family:""Arial""; text-align:center; }" & vbCrLf
        ' nobreak keeps a block from splitting across printed pages. InsertQuestionText wraps its
        ' topic, question and recommendation parts in separate nobreak divs, so each part stays
        ' whole but a page break can still fall between parts.
        letter = letter & ".nobreak { page-break-inside: avoid; }" & vbCrLf
        letter = letter & "</style>" & vbCrLf
        ' The title is the surname, first name and test time joined by underscores, built above.
        ' It is the document title a browser shows for the letter.
        letter = letter & "<TITLE>" & dateString & "</TITLE>" & vbCrLf
        letter = letter & "</HEAD><BODY>" & vbCrLf

        ' The cover letter is written only for a practitioner letter that also asks for referral
        ' text. A client letter never includes it, whatever referringLetter holds.
        If practitioner And referringLetter Then
            ' Add cover letter
            InsertCoverLetter(letter)
            ' Add a page break if there is practitioner data
            If rmrSummary Or anthrodata Or detailedNotes Then
                ' The page break is added only when another practitioner section will follow, so a
                ' letter that holds only the cover does not end with a blank page.
                letter = letter & "<hr>"
            End If
        End If

        ' The summary, anthropometric table and notes each need their own flag. They are appended
        ' in this fixed order: cover, RMR summary, anthropometric data, then notes and advice.
        If practitioner And rmrSummary Then
            ' add energy report summary content
            InsertRMRSummary(letter, practitioner)
        End If


        ' InsertAnthroData can return without appending anything if the selected row cannot be
        ' read. In that case the letter continues without the table.
        If practitioner And anthrodata Then
            InsertAnthroData(letter)
        End If


        ' The notes come before the advice. InsertAdvice is the only code here that uses the
        ' questionnaire string read at the top.
        If practitioner And detailedNotes Then
            InsertPractitionerFurtherExplanation(letter)
            InsertAdvice(letter, questionnaires)
        End If
        ' For a client letter the four section flags are ignored. The summary, background and
        ' personal profile are always written, in that order.
        If practitioner = False Then

            ' With practitioner False, the summary uses plainer labels and leaves out the RQ,
            ' FECO2, breathing rate and breathing volume rows.
            InsertRMRSummary(letter, practitioner)
            InsertEnergyProductionBackgroundInfo(letter)
            InsertClientEnergyProfile(letter)
        End If

        ' The closing body and html tags are added once here. None of the section helpers writes
        ' them.
        letter = letter & "</BODY></HTML>"

    End Sub

    ''' <summary>
    ''' Insert the advice to the practitioner into the results letter
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub InsertAdvice(ByRef text As String, ByVal questionnaireData As String)

        ' One loop variable per group of lists; q_rep is used for all three REP lists.
        Dim q_rep As Integer
        Dim q_rq As Integer
        Dim q_lmrq As Integer
        Dim q_lfrq As Integer
        Dim q_nrq As Integer

        ' Insert the client's name
        text = text & "<p><H2>Recommendations for " & zenlerex.frmClient.FNameTextBox.Text.ToString & _
                   " " & zenlerex.frmClient.SNameTextBox.Text.ToString & "</H2></p>" & _
                   vbCrLf

        ' The RMR introduction is written unconditionally, before any section test. It appears
        ' even when none of characters 71–73 is '1'.
        text = text & "<h3>Resting Metabolic Rate (RMR)</h3>" & vbCrLf
        text = text & "<p>Resting Metabolic Rate (RMR) or Resting Energy Production (REP) as it is also known, is the amount "
        text = text & "of energy expended while at rest. The release of energy in this state is sufficient to keep your body functioning, "
        text = text & "including your heart beating, lungs breathing, and body temperature normal.  Various factors influence RMR including age, body "
        text = text & "composition and hormones. [Haugen, Chan & Li, 2007]</p> "

        text = text & "<p>ZENLEREX can accurately measure your RMR and compare this against standard predictive equations.</p>"


        ' Step through through the low REP questions
        If String.Compare(Mid$(questionnaireData, 71, 1), "1", True) = 0 Then ' Is this a low REP
            ' add the low RMR topic overview
            text = text & "<H7>" + sectionArray(1)(0) + "</H7>" + vbCrLf
            ' Item 0 of the section array went into the H7 heading above. Item 1 is stored HTML
            ' and is appended as it is, straight after the heading.
            text = text & sectionArray(1)(1) + vbCrLf
            ' Insert the low REP check questions
            For Each q_rep In LowRepQuestions
                ' InsertQuestionText checks the question's own answer character, so a listed
                ' question prints only if the client answered it '1'. For example, with characters
                ' 71, 1 and 3 set and every other answer '0', this block prints the section text
                ' and then only questions 1 and 3, in list order.
                InsertQuestionText(questionnaireData, q_rep, text)
            Next
        End If

        ' Step through the questions for a high REP
        If String.Compare(Mid$(questionnaireData, 72, 1), "1", True) = 0 Then ' Is this a high REP
            ' Section 2 depends on character 72. Mid$ returns an empty string when the position
            ' lies past the end of the string, so a flag string shorter than 72 characters skips
            ' this section rather than raising an error.
            text = text & "<H7>" + sectionArray(2)(0) + "</H7>" + vbCrLf
            text = text & sectionArray(2)(1) + vbCrLf
            ' Insert the high REP check questions
            For Each q_rep In HighRepQuestions
                ' Questions 2–10 are in this list and also in the section 1 list. With characters
                ' 71 and 72 both '1', each of those questions answered '1' prints twice, once
                ' under each section heading.
                InsertQuestionText(questionnaireData, q_rep, text)
            Next
        End If

        ' Step through the questions for a normal REP
        If String.Compare(Mid$(questionnaireData, 73, 1), "1", True) = 0 Then ' Is this a normal REP
            ' Character 73 switches on the normal REP section. It is tested independently of 71
            ' and 72, so several REP sections can appear together if the flag string sets them.
            text = text & "<H7>" + sectionArray(3)(0) + "</H7>" + vbCrLf
            text = text & sectionArray(3)(1) + vbCrLf
            ' Insert the normal REP check questions
            For Each q_rep In NormalRepQuestions
                InsertQuestionText(questionnaireData, q_rep, text)
            Next
        End If

        ' Like the RMR introduction, the RQ introduction is unconditional and always comes before
        ' any RQ section.
        text = text & "<h3>Respiratory Quotient (RQ)</h3>" & vbCrLf
        text = text & "<p>RQ is a measure of which fuels are being used to generate energy and indicates the ratio of fat to "
        text = text & "glucose. RQ "
        text = text & "scores of greater than 1.00 suggests excess glucose supply and fat storage. RQ scores of less than 0.70 "
        text = text & "indicate the body is not using glucose for fuel. If this result is repeated over several visits, further "
        text = text & "investigation to exclude the possibility of diabetes may be warranted [Matares,  1997; Perseghin, 2001].</p>" & vbCrLf
        text = text & "<p>As RQ levels vary throughout the day in response to food and fuel use, researchers consider a 'mean' RQ "
        text = text & "level of 0.80 [Burke, 2009; Forrette, 2005] which reflects a mix of glucose and fat being used to generate energy.</p>" & vbCrLf

        ' Character 74 switches on the high RQ section. The case-insensitive comparison makes no
        ' difference for '1'. Any other character, including '0' or a space, leaves the section
        ' out.
        If String.Compare(Mid$(questionnaireData, 74, 1), "1", True) = 0 Then

            text = text & "<H7>" + sectionArray(4)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(4)(1) + vbCrLf

            ' This list shares questions 2–10 with the REP lists, so those questions can print
            ' again here.
            For Each q_rq In HighRqQuestions
                InsertQuestionText(questionnaireData, q_rq, text)
            Next
        End If

        ' Insert text for low RQ for males
        If String.Compare(Mid$(questionnaireData, 75, 1), "1", True) = 0 Then

            ' Character 75. The choice between the male and female low RQ sections rests entirely
            ' on which character is set; this method reads no sex field itself.
            text = text & "<H7>" + sectionArray(5)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(5)(1) + vbCrLf

            For Each q_lmrq In LowMaleRqQuestions
                ' Questions 61–64 are in both low RQ lists, so they can appear under each of them.
                InsertQuestionText(questionnaireData, q_lmrq, text)
            Next
        End If

        ' Insert text for low RQ for females
        If String.Compare(Mid$(questionnaireData, 76, 1), "1", True) = 0 Then
            ' Character 76 switches on the female low RQ section.
            text = text & "<H7>" + sectionArray(6)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(6)(1) + vbCrLf

            For Each q_lfrq In LowFemaleRqQuestions
                InsertQuestionText(questionnaireData, q_lfrq, text)
            Next
        End If

        'Inserts text for normal RQs for both sexes
        If String.Compare(Mid$(questionnaireData, 77, 1), "1", True) = 0 Then
            ' Character 77 switches on the normal RQ section, the last one this method can write.
            text = text & "<H7>" + sectionArray(7)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(7)(1) + vbCrLf

            For Each q_nrq In NormalRqQuestions
                InsertQuestionText(questionnaireData, q_nrq, text)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Inserts the text for the cover letter
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub InsertCoverLetter(ByRef report As String)

        ' The whole cover is built in this local string and appended to report only at the end. If
        ' any step throws, report is left exactly as the caller passed it.
        Dim cover As String
        Dim line As String
        Dim condition As String
        cover = "<h2>Referral</h2></p>"
        ' The date is taken as the typed text of the cover letter form, not reformatted.
        cover = cover & "<p>" & zenlerex.frmCoverLetter.txtDate.Text + "</p>" & vbCrLf
        cover = cover & "<p>"
        ' Lines splits the multiline address box at its line breaks. Each line is HTML-encoded and
        ' ends in <br>, so the typed layout is kept and characters such as & or < show literally.
        ' An empty box yields no lines and leaves an empty paragraph.
        For Each line In zenlerex.frmCoverLetter.txtAddress.Lines
            cover = cover & Net.WebUtility.HtmlEncode(line) & "<br>" & vbCrLf
        Next
        cover = cover & "</p>" & vbCrLf
        ' Both name parts are encoded separately and joined by a plain space. The same pattern
        ' repeats in the greeting paragraph and the purpose paragraph.
        cover = cover & "<p>Re: " & Net.WebUtility.HtmlEncode(zenlerex.frmClient.FNameTextBox.Text.ToString) + " " + _
            Net.WebUtility.HtmlEncode(zenlerex.frmClient.SNameTextBox.Text.ToString) & "<br>" & vbCrLf
        ' The birth date comes from the client form's date picker in day, month, year order. The
        ' '/' in a custom .NET format pattern is replaced by the culture's date separator, so
        ' regional settings can change the character printed.
        cover = cover & "    DOB: " & Net.WebUtility.HtmlEncode(zenlerex.frmClient.DOBDateTimePicker.Value.ToString("dd/MM/yyyy")) & "</p>" & vbCrLf

        ' The greeting uses the practitioner name typed on the cover letter form.
        cover = cover & "<p>Dear " & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.txtPractitioner.Text) & ",</p>" & vbCrLf
        cover = cover & "<p>Your patient, " & Net.WebUtility.HtmlEncode(zenlerex.frmClient.FNameTextBox.Text.ToString) _
            & " " & Net.WebUtility.HtmlEncode(zenlerex.frmClient.SNameTextBox.Text.ToString)
        cover = cover & " has recently performed an energy and metabolic assessment at" & vbCrLf
        ' The same company-name box is read again for the signature block.
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.CompanyNameTextBox.Text) & "." & vbCrLf
        cover = cover & " This assessment is conducted using The ZENLEREX Metabolic Monitor, an indirect calorimeter " & vbCrLf
        cover = cover & "specifically designed for measuring resting energy production.</p>" & vbCrLf

        cover = cover & "<p>Indirect Calorimetry is considered the Gold Standard method for assessing energy expenditure " & vbCrLf
        cover = cover & "and is recommended for such purpose by the World Health Organisation as well as leading nutrition and dietetic bodies.</p>" & vbCrLf

        cover = cover & "<p>The purpose of this energy assessment was to identify any physiological factors contributing to "
        ' This is the same encoded name pair used in the Re: line, followed by a possessive
        ' written in the next literal.
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmClient.FNameTextBox.Text.ToString) & " " & Net.WebUtility.HtmlEncode(zenlerex.frmClient.SNameTextBox.Text.ToString)
        ' The apostrophe is written as &apos; because this is literal HTML. The name parts before
        ' it are encoded separately.
        cover = cover & "&apos;s current health status including:</p><ul>" & vbCrLf

        ' Add each condition from the list of them
        For Each condition In zenlerex.frmCoverLetter.txtMedCondition.Lines
            ' One list item per line of the conditions box, in typed order. A blank line in the
            ' box produces an empty bullet, and an empty box leaves the list with no items.
            cover = cover & "<li>" & Net.WebUtility.HtmlEncode(condition) & "</li>" & vbCrLf
        Next

        cover = cover & "</ul><p>This assessment  provides unique "
        cover = cover & "information pertaining to the patient&apos;s energy production and metabolism including:</p>"
        cover = cover & "<ul><li>Resting energy production (Metabolism)</li>"
        cover = cover & "<li>Fuel substrate utilisation (Fat vs Glucose)</li>"
        cover = cover & "<li>Mitochondrial function (Oxygen Efficiency)</li>"
        cover = cover & "</ul></p>" & vbCrLf

        cover = cover & "<p>Any abnormality detected in any of these parameters will be highlighted in the patient&apos;s results. "
        cover = cover & "Further, a detailed explanation and some specific recommendations may be provided.</p>"

        cover = cover & "<p>It is suggested that the energy assessment process be repeated following any abnormality detected "
        cover = cover & "and treatment regime in place (e.g. dietary modification or drug prescription). This allows the patient&apos;s "
        cover = cover & "test results to be compared and enables the practitioner to quantify any positive or negative changes "
        cover = cover & "to the patient&apos;s energy profile.</p>" & vbCrLf


        cover = cover & "<p>Any further information regarding this service can be obtained by contacting the details below</p><p></p>" & vbCrLf
        cover = cover & "<p>Kind Regards,</p><br><br>"
        ' Signature block: each field is encoded and followed by <br>, so every field prints on
        ' its own line.
        cover = cover & "<p>" & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.NameTextBox.Text) & "<br>" & vbCrLf
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.CompanyNameTextBox.Text) & "<br>" & vbCrLf
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.Address1TextBox.Text) & "<br>" & vbCrLf
        ' The second and third address lines are added only when non-empty, so a short address
        ' leaves no blank lines. The other signature fields are always written, even when blank.
        If zenlerex.frmCoverLetter.Address2TextBox.Text <> "" Then
            cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.Address2TextBox.Text) & "<br>" & vbCrLf
        End If
        If zenlerex.frmCoverLetter.Address3TextBox.Text <> "" Then
            cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.Address3TextBox.Text) & "<br>" & vbCrLf
        End If
        ' Suburb, state and postcode share one printed line, because only the postcode is followed
        ' by <br>.
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.SuburbTextBox.Text) & ", " & vbCrLf
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.StateTextBox.Text) & " " & vbCrLf
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.PostCodeTextBox.Text) & "<br>" & vbCrLf
        ' The phone and email lines each end with a full stop added here.
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.Phone1TextBox.Text) & ".<br>" & vbCrLf
        cover = cover & Net.WebUtility.HtmlEncode(zenlerex.frmCoverLetter.EmailTextBox.Text) & ".</p>" & vbCrLf

        ' The finished cover is appended to report in a single step.
        report = report & cover

    End Sub

    ''' <summary>
    ''' Inserts the anthropometric data table
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub InsertAnthroData(ByRef report As String)

        ' The typed data row behind the selected grid row. It is handed to the anthropometric form
        ' so the form can fill its labels for this test.
        Dim selectedTestRow As zenlerexDataSet.TestRow

        ' Open anthropometric data for this test
        Try
            ' DataBoundItem is the grid row's bound object, and .Row is resolved late. Any
            ' failure, whether no row is selected or the bound object has no suitable Row, goes to
            ' the Catch below.
            selectedTestRow = zenlerex.frmResult.TestDataGridView.CurrentRow.DataBoundItem.Row
        Catch
            ' After the message, the method returns with report unchanged. The letter is then
            ' produced without this table instead of stopping.
            MsgBox("Internal error opening anthropometric data")
            Return
        End Try

        'Open anthropometric data form and load anthropometric data
        'into form display
        zenlerex.frmAnthropometric.Initialise(selectedTestRow)

        ' From here on the table is read from the labels and text boxes of the anthropometric
        ' form. It therefore depends on Initialise having filled them for this row first.
        Dim anthroData = "<h2>Anthropometric Data</h2></p>"
        anthroData = anthroData & "<center><table rules=""all"" border=""1"">"
        anthroData = anthroData & "<col width=""200""><col width=""150""><col width=""150""><col width=""150"">"
        ' Four columns: the row label, then the Initial, Previous and Current values. Every data
        ' row below follows this order.
        anthroData = anthroData & "<tr><td></td><th><center>Initial</center></th><th><center>Previous</center></th><th><center>Current</center></th></tr>"

        'Date of initial measurement : if measurement record doesn't exist
        If zenlerex.frmAnthropometric.InitialDateLabel.Text.Contains("Anthropometric Data recorded") Then
            ' A date label containing this phrase is taken to mean there is no initial record, so
            ' the cell reads None recorded instead of the label text.
            anthroData = anthroData & "<tr><td>Date</td><td><center>None recorded</td>"
        Else
            ' Otherwise the initial date label's text is copied into the cell unchanged.
            anthroData = anthroData & "<tr><td>Date</td><td><center>" & _
                zenlerex.frmAnthropometric.InitialDateLabel.Text & "</td>"
        End If
        ' The current date is the date part of the test's date-time value, written as dd/MM/yyyy
        ' like the initial and previous dates.
        anthroData = anthroData & "<td><center>" & zenlerex.frmAnthropometric.PreviousDateLabel.Text & _
                                "</td><td><center>" & CDate(zenlerex.frmResult.TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value).ToString("dd/MM/yyyy") & "</td></tr>"

        ' The time row uses the same test on the date label, so the date and time rows always
        ' agree on whether an initial record exists.
        If zenlerex.frmAnthropometric.InitialDateLabel.Text.Contains("Anthropometric Data recorded") Then
            anthroData = anthroData & "<tr><td>Time</td><td><center>None recorded</td>"
        Else
            anthroData = anthroData & "<tr><td>Time</td><td><center>" & _
                zenlerex.frmAnthropometric.InitialTimeLabel.Text & "</td>"
        End If
        ' This is the time part of the same value, written as hh:mm:ss tt like the initial and
        ' previous times.
        anthroData = anthroData & "<td><center>" & zenlerex.frmAnthropometric.PreviousTimeLabel.Text & _
                           "</td><td><center>" & CDate(zenlerex.frmResult.TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value).ToString("hh:mm:ss tt") & "</td></tr>"


        ' The initial and previous values come straight from the labels. Only the current value
        ' goes through getDashOrValue, so an empty current box shows '-' while an empty label
        ' shows an empty cell.
        anthroData = anthroData & "<tr><td>Weight (kg)</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialWeightLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousWeightLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.WeightTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Height (cm)</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialHeightLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousHeightLabel.Text + _
                                "</td>"
        ' The current height is copied without getDashOrValue, so a blank height box gives an
        ' empty cell rather than '-'.
        anthroData = anthroData & "<td><center>" & zenlerex.frmAnthropometric.HeightTextBox.Text & "</td></tr>"

        anthroData = anthroData & "<tr><td>Waist Circumference</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialWaistLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousWaistLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.WaistCircumferenceTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Hip Circumference</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialHipLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousHipLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.HipCircumferenceTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Neck Circumference</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialNeckLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousNeckLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.NeckCircumferenceTextBox.Text) & "</td></tr>"


        anthroData = anthroData & "<tr><td>Waist to Hip Ratio</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialWaistHipRatioLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousWaistHipRatioLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.WaistToHipRatioTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Left mid Bicep</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialLeftBicepLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousLeftBicepLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.LeftMidBicepTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Right Mid Bicep</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialRightBicepLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousRightBicepLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.RightMidBicepTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Left Thigh</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialLeftThighLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousLeftThighLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.LeftThighTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Right Thigh</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialRightThighLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousRightThighLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.RightThighTextBox.Text) & "</td></tr>"

        ' Body fat percentage is the one row whose initial value also passes through
        ' getDashOrValue.
        anthroData = anthroData & "<tr><td>Body Fat (%)</td><td><center>" + _
                                getDashOrValue(zenlerex.frmAnthropometric.InitialBodyFatPercentLabel.Text) + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousBodyFatPercentLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.BodyFatPercentTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Body Fat (kg)</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialBodyFatLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousBodyFatLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.BodyFatTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Active Tissue Mass (%)</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialATMPercentLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousATMPercentLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.ActiveTissueMassPercentTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Active Tissue Mass (kg)</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialATMLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousATMLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.ActiveTissueMassTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Hydration</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialHydrationLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousHydrationLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.HydrationTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Total Body Number</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialTotalBodyNumberLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousTotalBodyNumberLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.TotalBodyNumberTextBox.Text) & "</td></tr>"

        anthroData = anthroData & "<tr><td>Fasting Period (hours)</td><td><center>" + _
                                zenlerex.frmAnthropometric.InitialFastingPeriodLabel.Text + _
                                "</td><td><center>" + zenlerex.frmAnthropometric.PreviousFastingPeriodLabel.Text + _
                                "</td>"
        anthroData = anthroData & "<td><center>" & getDashOrValue(zenlerex.frmAnthropometric.FastingPeriodTextBox.Text) & "</td></tr>"


        ' Closes the table and the centring element opened before it.
        anthroData = anthroData & "</table></center>"

        ' The table is appended to report in one step, after every row has been built.
        report = report & anthroData

    End Sub


    ''' <summary>
    ''' Return a dash (-) if the field being supplied is missing, otherwise ie
    ''' just return the value
    ''' </summary>
    ''' <param name="value">String value to check for dash or value</param>
    ''' <returns>Dash (-) or value</returns>
    ''' 
    Public Function getDashOrValue(ByVal value As String) As String
        ' In Visual Basic string comparison, Nothing equals the empty string, so both give '-'. A
        ' value made only of spaces is not empty and is returned unchanged.
        If value = "" Then
            Return ("-")
        End If
        Return (value)
    End Function

    ''' <summary>
    ''' Inserts the text for a question into the results letter
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub InsertQuestionText(ByVal questionnaireData As String, ByVal index As Integer, ByRef letter As String)
        Dim clientAnswer As String
        ' Mid$ is 1-based, so index n reads the nth character. A position past the end returns an
        ' empty string, which fails the test below, so a short flag string simply prints nothing
        ' for that question.
        clientAnswer = Mid$(questionnaireData, index, 1)

        ' Only a '1' prints the question; a '0', any other character, or a missing position prints
        ' nothing.
        If String.Compare(clientAnswer, "1", True) = 0 Then
            ' Print the question only where the client has answered positively

            ' Print the heading text if present
            If Len(questionArray(index)(3)) > 0 And Len(questionArray(index)(4)) > 0 Then
                ' Each part is a separate nobreak div. The topic, the question and its
                ' recommendations each stay whole on a printed page, but a page break may still
                ' fall between them.
                letter = letter & "<div class=""nobreak"">"
                letter = letter & "<h3>" & questionArray(index)(3) & "</h3>" & vbCrLf
                letter = letter & questionArray(index)(4) & vbCrLf
                letter = letter & "</div>" + Chr(13) + Chr(10)
            End If

            ' Print the question header text
            letter = letter & "<div class=""nobreak"">"
            ' Item 0, the question, becomes the H6 title. Item 1, the health data HTML, follows it
            ' unchanged.
            letter = letter & "<H6>" + questionArray(index)(0) + "</H6>" & vbCrLf
            letter = letter & questionArray(index)(1) & vbCrLf
            letter = letter & "</div>" + Chr(13) + Chr(10)


            ' Advice is optional. Question 2 stores an empty advice string, so it prints without a
            ' Recommendations heading or block.
            If Len(questionArray(index)(2)) > 0 Then ' Recommendations
                letter = letter & "<div class=""nobreak"">"
                letter = letter & "<H5>Recommendations</H5>" & vbCrLf
                letter = letter & questionArray(index)(2) & vbCrLf
                letter = letter & "</div>" + Chr(13) + Chr(10)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Add the material for the summary of the resting metabolic rate (RMR) to the
    ''' text for the push into the results letter.
    ''' </summary>
    ''' <param name="text"></param>
    ''' <param name="practitioner"></param>
    ''' <remarks></remarks>
    Private Sub InsertRMRSummary(ByRef text As String, ByVal practitioner As Boolean)
        ' Write the text for the rmr/rq summary page to the text string ready for the results letter

        Dim RQ_Score As Double ' The mean RQ for the test
        Dim FatBurnInt As Double ' The fat burning as a percentage
        Dim FEO2 As Double
        Dim FECO2 As Double
        Dim RR As Double
        Dim Ex_Vol As Double
        Dim EnergyIndex As Double

        ' Insert heading and client details
        text = text + "<p><center><H1>RESTING METABOLIC PROFILE</H1></center></p>" + vbCrLf
        ' The client's name and the test date share one bold paragraph, and the bold closes after
        ' the date.
        text = text + "<p><b>Client Name: " + zenlerex.frmClient.FNameTextBox.Text.ToString + " " + zenlerex.frmClient.SNameTextBox.Text.ToString
        text = text & "<br/>Date of Test: " + zenlerex.frmResult.TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value + "</b></p>" + vbCrLf

        ' start the energy profile table
        text = text & "<center><table rules=""all"" border=""1"">"
        ' Four columns: the measure, the test score, the normal range and the optimal value.
        text = text & "<col width=""310""><col width=""100""><col width=""140""><col width=""100"">"
        text = text & "<tr><th></th><th><center>Test Score</center></th><th><center>Normal Range</center></th><th><center>Optimal</center></th></tr>"

        ' Determine the Energy Index
        EnergyIndex = CalcEnergyIndex((frmClient.HeightTextBox.Text / 100), _
                                      (frmResult.txtFEO2.Text / 100), _
                                      frmResult.txtExVol.Text)

        ' Practitioner letters use the REP label and client letters the resting metabolism label;
        ' the value shown is the same for both.
        If practitioner Then
            text = text & "<tr><td>Resting Energy Production (REP) (kcal)</td>"
        Else
            text = text & "<tr><td>Resting Metabolism (kcal)</td>"
        End If
        ' The test score is the measured RMR text box, shown exactly as typed.
        text = text & "<td><center>" & zenlerex.frmResult.txtMeasuredRMR.Text & "</center></td>"

        ' The normal range is derived from the RMR column of the selected grid row, a separate
        ' source from the measured value in the cell before it. CType throws if that cell holds
        ' DBNull.
        Dim rmr As Long = CType(zenlerex.frmResult.TestDataGridView.CurrentRow.Cells("ResultRMRCol").Value, Long)
        ' A Long multiplied by a Double gives a Double, which is rounded back to Long on
        ' assignment. An RMR of 1500 gives a range of 1350 to 1650.
        Dim lower As Long = rmr * 0.9
        Dim upper As Long = rmr * 1.1

        text = text & "<td><center>" & lower & " - " & upper & "</center></td>"
        text = text & "<td><center>N/A</center></td></tr>"


        ' Energy in Joules = calories x 4.1868
        If practitioner Then
            text = text & "<tr><td>Resting Energy Production (REP) (kJ)</td>"
        Else
            text = text & "<tr><td>Resting Metabolism (kJ)</td>"
        End If

        ' kJ is kcal × 4.1868, rounded to a whole number. CShort limits the measured text to the
        ' Short range (up to 32767) and throws on non-numeric text. 1500 kcal gives 6280 kJ.
        Dim rmrJ As Long = CShort(zenlerex.frmResult.txtMeasuredRMR.Text) * 4.1868
        ' The kJ range is converted from the kcal bounds after they were rounded: 1350 and 1650
        ' give 5652 and 6908.
        Dim lowerJ As Long = lower * 4.1868
        Dim upperJ As Long = upper * 4.1868

        text = text & "<td><center>" & rmrJ & "</center></td>"
        text = text & "<td><center>" & lowerJ & " - " & upperJ & "</center></td>"
        text = text & "<td><center>N/A</center></td></tr>"

        Dim GLUCOSE As Double

        ' Print out only for professional report
        If practitioner Then
            ' The RQ row, shown as typed in the text box, appears for practitioners only. Both
            ' audiences still get the fat and glucose rows that are derived from RQ.
            text = text & "<tr><td>RQ Score</td><td><center>"
            text = text & zenlerex.frmResult.txtRQS.Text & "</center></td>"
            text = text & "<td><center>0.75 - 0.85</center></td><td><center>0.75</center></td></tr>"
        End If

        text = text & "<tr><td>Fat Burning (%)</td><td><center>"

        ' Percentage of estimated intake glucose/fat
        ' The percentage of intake from the RQ value on glucose and fat
        RQ_Score = Math.Round(CDbl(frmResult.txtRQS.Text), 2)
        ' This calls getGlucose in modFunction, not the function with the same name at the end of
        ' this module. Its input is the RQ text rounded to two decimals on the line above.
        GLUCOSE = modFunction.getGlucose(RQ_Score)
        ' Fat burning is 100 minus glucose, with a floor of 0 once glucose exceeds 100. Glucose
        ' itself is printed unclamped in the next row. A glucose result of 113.4 gives fat 0 and
        ' glucose 113.4, and a result of 41.4 gives fat 58.6.
        If GLUCOSE > 100 Then
            FatBurnInt = 0
        Else
            FatBurnInt = 100 - GLUCOSE
        End If

        ' Rounded to two places but printed with default formatting, so 58.6 shows as 58.6, not
        ' 58.60.
        text = text & System.Math.Round(FatBurnInt, 2) & "</center></td>"
        text = text & "<td><center>48 - 83</center></td><td><center>80</center></td></tr>"

        text = text & "<tr><td>Glucose Availability (%)</td><td><center>"
        ' GLUCOSE is appended with default number formatting, unlike the F2 values further down.
        text = text & GLUCOSE & "</center></td>"
        text = text & "<td><center>17 - 52</center></td><td><center>20</center></td></tr>"

        ' FEO2 = Fraction of expired oxygen
        If practitioner Then
            text = text & "<tr><td>Mitochondrial Efficiency (FEO2) (%)</td><td><center>"
        Else
            text = text & "<tr><td>Efficiency (FEO2) (%)</td><td><center>"
        End If
        ' Implicit conversion from the text box. Non-numeric text throws here, and the exception
        ' leaves updateReport with letter only partly built.
        FEO2 = zenlerex.frmResult.txtFEO2.Text
        ' F2 always prints two decimals, so 16 shows as 16.00.
        text = text & FEO2.ToString("F2") & "</center></td>"
        ' The optimum is written as &lt; 15 so the < is not read as the start of a tag.
        text = text & "<td><center>16 - 17</center></td><td><center>&lt; 15</center></td></tr>"

        If practitioner Then
            ' The FECO2 and breathing-rate boxes are read only inside their practitioner branches,
            ' so a client letter never parses them.
            text = text & "<tr><td>Carbon Dioxide Production (FECO2) (%)</td><td><center>"
            FECO2 = zenlerex.frmResult.txtFECO2.Text
            text = text & FECO2.ToString("F2") & "</center></td>"
            text = text & "<td><center>3.5 - 4.5</center></td><td><center>3.5</center></td></tr>"
        End If

        ' Breath Rate test
        If practitioner Then
            text = text & "<tr><td>Breathing Rate (breaths/min)</td><td><center>"
            RR = zenlerex.frmResult.txtBreathingRate.Text
            text = text & RR.ToString("F2") & "</center></td>"
            text = text & "<td><center>5 - 15</center></td><td><center>5 - 8</center></td></tr>"
        End If

        If practitioner Then
            text = text & "<tr><td>Breathing Volume (litres/breath)</td><td><center>"
            ' The breathing volume box is read here for the table, and it was already read for the
            ' energy index above for both audiences.
            Ex_Vol = zenlerex.frmResult.txtExVol.Text
            text = text & Ex_Vol.ToString("F2") & "</center></td>"
            text = text & "<td><center>0.4 - 1.0</center></td><td><center>0.50</center></td></tr>"
        End If

        ' Closes the table. No page break is added here; the caller decides what follows.
        text = text & "</table></center>"

    End Sub

    ''' <summary>
    ''' Add seciton on furhter explanation to notes for the practitioners
    ''' </summary>
    ''' <param name="text"></param>
    ''' <remarks></remarks>
    Private Sub InsertPractitionerFurtherExplanation(ByRef text As String)
        ' Insert text and heading for the further explanation 
        ' for the practitioner section
        ' Inseted after the practitioner summary added by the user

        text = text & "<h2>Practitioner Notes</h2>" & vbCrLf
        ' The practitioner summary box is inserted as typed. Its line breaks are not turned into
        ' <br>, so in the rendered letter its paragraphs run together.
        text = text & "<p>" & zenlerex.frmResult.txtPractitionerSummary.Text & "</p>" & vbCrLf
        ' The hr pushes the Further Explanation section onto a new printed page after the notes.
        text = text & "<hr><h2>Further Explanation</h2>" & vbCrLf

        text = text & "<h3>Resting Energy Production (REP)</h3>" & vbCrLf
        text = text & "<p>Resting Energy Production (REP) or RMR " & vbCrLf
        text = text & " as it is also known is the amount of energy expended (calories) " & vbCrLf
        text = text & "over a 24 hour period if a person remained at rest and is calculated by " & vbCrLf
        text = text & "measuring the oxygen consumed per breath in litres per minute.</p>" & vbCrLf


        text = text & "<h3>Respiratory Quotient (RQ)</h3>"
        ' MsoNormal matches no rule in this stylesheet, so these paragraphs take the plain P
        ' styling.
        text = text & "<p class=MsoNormal>The RQ score reflects the percentage of carbohydrate / fat used to " & vbCrLf
        text = text & "manufacture energy and is calculated from the amount of oxygen " & vbCrLf
        text = text & "consumed and carbon dioxide expired per breath.</p>" & vbCrLf


        text = text & "<h3>Fat Burning </h3>"
        text = text & "<p class=MsoNormal>As indicated by the RQ score this represents the "
        text = text & "percentage of energy being utilised from fat stores.  " & vbCrLf

        text = text & "<h3>Glucose Availability </h3>"
        text = text & "<p class=MsoNormal>As indicated by the RQ score this represents the "
        text = text & "amount of glucose (carbohydrate) currently available to generate energy.  " & vbCrLf

        text = text & "<h3>Fractional Oxygen (FEO2)</h3>" & vbCrLf
        text = text & "<p>The air we breathe contains 21% oxygen. " & vbCrLf
        text = text & "FEO2 is the fraction or percentage of oxygen " & vbCrLf
        text = text & "expired with each breath and reflects the efficiency of the mitochondria.</p>" & vbCrLf

        text = text & "<h3>Fractional Carbon Dioxide (FECO2)</h3>" & vbCrLf
        text = text & "<p>FECO2 is the fraction or percentage expired with each breath and generally reflects " & vbCrLf
        text = text & "the amount of glucose being used as a fuel source to generate energy. </p>" & vbCrLf

        text = text & "<h3>Breathing Rate (RR)</h3>" & vbCrLf
        text = text & "<p>Breathing rate is the number of breaths taken per minute and reflects " & vbCrLf
        text = text & "respiratory function during the resting energy test.</p>" & vbCrLf

        text = text & "<h3>Breath Volume</h3>" & vbCrLf
        text = text & "<p>This is the depth of breath and provides an indicator of respiratory efficiency.</p>" & vbCrLf

    End Sub

    ''' <summary>
    ''' Inserts the text for background information on the energy profile
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub InsertEnergyProfileBackgroundInfo(ByRef text As String)
        ' Text for the background information to the energy profile

        Dim ImagesPath As String
        ' Images are loaded from an images folder beside the executable. Application.StartupPath
        ' has no trailing separator, which is why the path adds a leading slash.
        ImagesPath = Application.StartupPath & "/images/"
        text = text + "<p><center><H1>ENERGY PROFILE</H1></center></p>" + vbCrLf
        text = text + "<p><H2>Background</H2></p>" + vbCrLf

        text = text + "<p>Your ability to produce energy efficiently is a vital component of your health.</p>" + vbCrLf
        text = text + "<p>For example, poor energy production often results in an energy-related disease such as Obesity, Diabetes, "
        text = text + "Metabolic Syndrome, Chronic Fatigue, Insulin Resistance or a Sleep Disorder.</p>" + vbCrLf
        text = text + "<p>Producing too much energy however, can result in problems such as hyperactivity, insomnia and an increased rate of aging.</p>" + vbCrLf
        text = text + "<p>The energy test measures your current resting energy production (in calories) and rates "
        text = text + "your score as either poor, below average, normal, above average or high as shown below.</p>" + vbCrLf
        ' The alt text names the file, so a missing image shows as visible text in the letter.
        text = text + "<center><img src=""" + ImagesPath + "pic123.png"" alt=""pic123.png load error"" width = 300 hspace = 2 vspace = 2/></center>"
        text = text + "<p>Further, your efficiency of energy production is also displayed as a percentage score with 100% being a perfect score.</p>" + vbCrLf

        text = text + "<p>In order to generate energy, two different fuels (glucose and fat) are used. The choice of these two fuels depends on the amount of glucose available."
        text = text + " That is, the greater the amount of glucose available, the less fat is used to generate energy. Achieving weight loss is therefore affected by the glucose intake.</p>" + vbCrLf

        text = text + "<p>In order to generate energy, two different fuels (glucose and fat) are used. "
        text = text + "The choice of these two fuels depends on the amount of glucose available. "
        text = text + "That is, the greater the amount of glucose available, the less fat is used to generate energy. "
        text = text + "Achieving weight loss is therefore affected by the glucose intake.</p>" + vbCrLf
        text = text + "<img src=""" + ImagesPath + "picGlucose.png"" alt=""picGlucose.png load error"" height = 200 align = ""Right""/>"
        text = text + "<p>The energy test displays the percentage of glucose available and rates your score as poor, below average, normal, "
        text = text + " above average or high as shown.</p>" + vbCrLf
        text = text + "<p>All of your test results are displayed in a table with an appropriate rating. An explanation of each test score is provided"
        text = text + "and may include specific recommendations to optimize your energy if necessary.</p>" + vbCrLf
        text = text + "<p>Further information is available at www.metabolic-profile.example</p>" + vbCrLf
        ' Ends with a page break, so the next section starts on a fresh page.
        text = text + "<hr/>"
    End Sub
    

    ''' <summary>
    ''' Client-only background page: fixed explanatory text laid out around two images from the
    ''' images folder beside the executable. It adds no data from the forms.
    ''' </summary>
    Private Sub InsertEnergyProductionBackgroundInfo(ByRef text As String)

        Dim ImagesPath As String
        ImagesPath = Application.StartupPath & "/images/"

        text = text & "<h2>Background</h2>" & vbCrLf
        ' Width and height are fixed in the tag, so the image keeps this size whatever the file's
        ' pixel size. float:right lets the following paragraphs wrap to its left.
        text = text & "<img width=218 height=244 src="""
        text = text & ImagesPath & "Digestion-System2.jpg"" style=""float:right;"" />"
        text = text & "<p>Energy production (metabolism) is vital to sustain every aspect of life " & vbCrLf
        text = text & "and consequently is a key component of your health. For example, compromised " & vbCrLf
        text = text & "energy production often results in an energy-related condition such as Obesity, " & vbCrLf
        text = text & "Diabetes, Metabolic Syndrome, Chronic Fatigue, Insulin Resistance or a Sleep Disorder" + vbCrLf
        text = text & "and may also be related to problems such hyperactivity, insomnia and an increased rate of aging.</p>" + vbCrLf
        text = text + "<p>Therefore understanding and optimising your metabolism is key to improving your " + vbCrLf
        text = text + "health, weight management and wellbeing.</p>" + vbCrLf

        'end of first section


        text = text & "<p>As humans we obtain energy from the food and liquids (fuel) consumed. The digestion of " & vbCrLf
        text = text & "these nutrients and the subsequent absorption makes it possible for the " & vbCrLf
        text = text & "mitochondria in cells to transform the potential chemical energy of food into " & vbCrLf
        text = text & "the energy we use for life.</p> " & vbCrLf

        text = text & "<p>This energy is normally produced from a mixture of glucose " & vbCrLf
        text = text & "(from carbohydrates) and fat. " & vbCrLf
        text = text & "At rest and light exercise the body should produce around " & vbCrLf
        text = text & "80% of the required energy from fat stores. Under high intensity exercise the " & vbCrLf
        text = text & "body gradually switches from burning fats to glucose. The ratio of " & vbCrLf
        text = text & "these two fuels is highly individual and is determined primarily by the amount " & vbCrLf
        text = text & "of glucose available, but also hormone function, fitness, muscle " & vbCrLf
        text = text & "mass and general health.</p> " & vbCrLf
        ' align=left with hspace floats this image to the left of the following paragraphs, with
        ' 11 pixels of horizontal spacing.
        text = text & "<img width=285 height=184 src="""
        text = text & ImagesPath & "Energy-Fuel-Resting2.jpg"" align=left hspace=11> " & vbCrLf
        text = text & "<p>We have used a gold standard research technology called Indirect " & vbCrLf
        text = text & "Calorimetry to measure your energy production. The device called "
        text = text & "ZENLEREX allows our practitioners to accurately measure your daily energy requirement at rest, " & vbCrLf
        text = text & "which nutrient source the energy is being produced from (fat and/or carbohydrate)" & vbCrLf
        text = text & "and the efficiency with which your cells use oxygen.</p> " & vbCrLf
        text = text & "<p>Conventionally these energy requirements would be assessed using population based equations. " & vbCrLf
        text = text & "However these are widely accepted as inaccurate because they cannot take into account individual " & vbCrLf
        text = text & "variations in body composition, hormone function and physical activity levels. This can often  " & vbCrLf
        text = text & "lead to frustration for both client and practitioner. </p> " & vbCrLf
    End Sub

    ''' <summary>
    ''' Client-only personal profile: a table that pairs each of REP, fat burning, glucose and FEO2
    ''' with a gauge image and an explanation, with the value overlaid on the image. Image file
    ''' names are derived from the values by GetREPImageName and findImageIndex.
    ''' </summary>
    Private Sub InsertClientEnergyProfile(ByRef text As String)
        Dim GLUCOSE As Double
        Dim FAT As Double
        Dim FEO2 As Double
        Dim ImagesPath As String

        ImagesPath = Application.StartupPath & "/images/"

        ' Starts with a page break. The heading names the client using the client form.
        text = text & "<hr><p><H2>Resting Energy Report for " + zenlerex.frmClient.FNameTextBox.Text.ToString + " "
        text = text + zenlerex.frmClient.SNameTextBox.Text.ToString + "</H2></span></p>" + vbCrLf

        text = text + "<p>All of your test results are displayed in a " + vbCrLf
        text = text + "table above, and where relevant normal or optimal values are also shown. However " + vbCrLf
        text = text + "your metabolic profile is completely unique and therefore comparisons with " + vbCrLf
        text = text + "these values are for general information only. Energy testing should be repeated " + vbCrLf
        text = text + "over time and particularly following dietary or exercise intervention. This way " + vbCrLf
        text = text + "you can measure the effectiveness of any strategy designed to improve your " + vbCrLf
        text = text + "weight, energy and general health.</p>" + vbCrLf
        text = text + "<p>An explanation of each test score is " + vbCrLf
        text = text + "provided and may include specific recommendations to optimize your energy " + vbCrLf
        text = text + "production if necessary. Please consult with your health practitioner" + vbCrLf
        text = text + "for appropriate diet, exercise or clinical intervention advice</p> " + vbCrLf

        ' The table opened here holds all four measure rows and is closed at the end of the
        ' method.
        text = text + "<table cellspacing = ""20""><tr>" + vbCrLf
        ' ****** REP:  Resting energy score ******************************************


        text = text + "<td><div class=""image200"">" + vbCrLf
        ' GetREPImageName takes an Integer, so the text box is converted implicitly. A value of
        ' 1500 gives (10 × 1500) \ 5000 = 3, which selects REP3.png. Non-numeric text throws.
        text = text + "<IMG SRC=""" + ImagesPath + GetREPImageName(zenlerex.frmResult.txtMeasuredRMR.Text) + """ width=""200""> " + vbCrLf
        ' The measured value is written inside the .text overlay, which the stylesheet positions
        ' over the lower part of the image.
        text = text + "<div class=""text""><p>" + zenlerex.frmResult.txtMeasuredRMR.Text + "</p></div>" + vbCrLf
        text = text + "</div></td>" + vbCrLf

        text = text + "<td><p><b>Resting Metabolism (REP/RMR)</b>"
        text = text + " -  This is the number of calories that would be expended over a 24 hour period " + vbCrLf
        text = text + "if a person remained at rest/light activity. It usually represents around 65 - 80% of a person&apos;s " + vbCrLf
        text = text + "total energy needs and is influenced by various factors including body composition, " + vbCrLf
        text = text + "surface area, efficiency, age and hormones. ZENLEREX accurately measures RMR and " + vbCrLf
        text = text + "compares this against estimated values based on age, height, weight and sex." + vbCrLf
        text = text + "</td></tr>"

        ' This calls modFunction.getGlucose, not the function in this module. It passes the RQ
        ' text unrounded, whereas InsertRMRSummary rounds it to two places first.
        GLUCOSE = modFunction.getGlucose(zenlerex.frmResult.txtRQS.Text)

        ' Clamps glucose to 0–100 and takes fat as the remainder. A glucose of 113.4 becomes 100
        ' with fat 0, and -5 becomes 0 with fat 100. The summary table clamps only the fat side,
        ' so the two pages can show different glucose figures.
        If GLUCOSE <= 0 Then
            GLUCOSE = 0
            FAT = 100
        ElseIf GLUCOSE >= 100 Then
            FAT = 0
            GLUCOSE = 100
        Else
            FAT = 100 - GLUCOSE
        End If

        text = text + "<tr><td><div class=""image200"">" + vbCrLf
        ' Fat maps to one of LIPID0–LIPID9. findImageIndex(58.6, 0, 100, 10) gives 586 \ 100 = 5,
        ' so LIPID5.png; a fat of 100 gives 10, capped to 9.
        text = text + "<IMG SRC=""" + ImagesPath + "LIPID" + findImageIndex(FAT, 0, 100, 10).ToString + ".png"" width=""200"">" + vbCrLf
        text = text + "<div class=""text""><p>" + FAT.ToString("F2") + "</p></div>" + vbCrLf
        text = text + "</div></td>" + vbCrLf

        text = text + "<td><p><b>Fat Burning (%)</b> - This score " + vbCrLf
        text = text + "indicates the percentage of energy being generated from fat stores. The human " + vbCrLf
        text = text + "body is designed to generate  around 80% of total energy from fat " + vbCrLf
        text = text + "stores at rest. This is particularly important for weight loss - to lose weight fat must be burnt. Factors that affect " + vbCrLf
        text = text + "fat utilisation include diet, hormone function and physiological stress. " + vbCrLf
        text = text + "</td></tr>"

        ' ****** RQ:  Metabolic Fuel Source Availability *****************************
        text = text + "<tr><td><div class=""image200"">" + vbCrLf
        ' Glucose is scaled over 0–300 but was clamped to 100 above, so only GLUCOSE0–GLUCOSE3 can
        ' be chosen. A glucose of 41.4 gives 414 \ 300 = 1, and 100 gives 1000 \ 300 = 3.
        text = text + "<IMG SRC=""" + ImagesPath + "GLUCOSE" + findImageIndex(GLUCOSE, 0, 300, 10).ToString + ".png"" width=""200"">" + vbCrLf
        text = text + "<div class=""text""><p>" + GLUCOSE.ToString("F2") + "</p></div>" + vbCrLf
        text = text + "</div></td>" + vbCrLf

        text = text + "<td><p><b>Glucose Availability (%)</b> - This " + vbCrLf
        text = text + "score indicates the amount of glucose (carbohydrate) currently available " + vbCrLf
        text = text + "to generate energy. A surplus of " + vbCrLf
        text = text + "glucose can result in elevated blood sugar levels, the storage of glucose " + vbCrLf
        text = text + "and the conversion of glucose excess to fat, through a process known as " + vbCrLf
        text = text + "lipogenesis.</p> " + vbCrLf
        text = text + "</td></tr>"
        ' ****** FEO2:  Fractional Expired Oxygen ************************************
        FEO2 = zenlerex.frmResult.txtFEO2.Text

        text = text + "<tr><td><div class=""image200"">" + vbCrLf
        ' FEO2 is mapped over 10–20. A value of 16.2 gives (6.2 × 10) \ 10 = 6, so FEO2_6.png;
        ' values below 10 give FEO2_0, and 20 or more give FEO2_9.
        text = text + "<IMG SRC=""" + ImagesPath + "FEO2_" + findImageIndex(FEO2, 10, 20, 10).ToString + ".png"" width=""200"">" + vbCrLf
        text = text + "<div class=""text""><p>" + FEO2.ToString("F2") + "</p></div>" + vbCrLf
        text = text + "</div></td>" + vbCrLf

        text = text + "<td><p><b>Efficiency (FEO2) </b>- Our " + vbCrLf
        text = text + "mitochondria (the part of the cell responsible for energy production) requires " + vbCrLf
        text = text + "oxygen to convert the food we consume into useable energy. Healthier cells are more " + vbCrLf
        text = text + "efficient and can therefore utilise more oxygen from the atmosphere " + vbCrLf
        text = text + "- a lower value indicates more efficient mitochondria. </p> " + vbCrLf
        text = text + "</td></tr>"


        ' Closes the table and adds a page break after the profile.
        text = text + "</table><hr>"

    End Sub

    ''' <summary>
    ''' Inserts the text for the summary of the practitioner section
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub InsertPractitionerSummary(ByRef text As String)

        ' insert Practitioner report summary if applicable
        Dim Practitioner As String
        ' ToString turns a DBNull cell into an empty string, so a test with no practitioner text
        ' skips the summary heading. No selected row still throws.
        Practitioner = zenlerex.frmResult.TestDataGridView.CurrentRow.Cells("ResultPractitionerCol").Value.ToString
        If Len(Practitioner) > 0 Then
            text = text + "<br/><p><H3>Practitioner Report Summary</H3></p>" + vbCrLf
            ' Only CR+LF pairs become <br/>. A lone LF or CR stays as whitespace and collapses
            ' when rendered.
            Practitioner = Practitioner.Replace(vbCrLf, "<br/>")
            text = text + Practitioner
        End If
        ' insert Further Explanation
        text = text + "<p><center><H1>FURTHER EXPLANATION</H1></center></p>" + vbCrLf

        ' Insert text block for REP
        text = text + "<p><b>REP  -  the Resting Energy Production is the ATP production or estimated number of calories that " + vbCrLf
        text = text + "would be expended over a 24 hour period if the person remained at rest.</b></p>" + vbCrLf
        text = text + "<p>The RMR is calculated by measuring the oxygen consumed per breath in litres per minute.</p>" + vbCrLf

        ' Insert text block for RQ Score
        text = text + "<p>RQ Score - the RQ score reflects the percentage of glucose used to manufacture energy.</p>" + vbCrLf
        text = text + "<p>The RQ score is calculated from the amount of oxygen consumed and the amount of carbon dioxide expired per breath.</p>" + vbCrLf

        ' edgedbox paragraphs are the bordered, centred range boxes. The runs of spaces in these
        ' literals collapse to one space when rendered, so line breaks come only from the <br/>
        ' tags.
        text = text + "<p class=""edgedbox"">Low Glucose:         "
        ' &gt; and &lt; are escaped so the comparison signs are shown as text and not read as
        ' tags.
        text = text + "0.71 - 0.79<br/>Normal Glucose:      0.80 - 0.89<br/>High Glucose:        0.90 - 0.99<br/>Excessive Glucose:      &gt; 1.00"
        text = text + "</p>" + vbCrLf


        ' Insert text block for FEO2
        text = text + "<p><b>FEO2    -  the fraction or percentage of oxygen expired reflects the efficiency of the cell&apos;s mitochondria.</b></p>" + vbCrLf
        text = text + "<p>The mitochondria of each cell rely upon a strong supply of oxygen to generate energy. "
        text = text + "If oxygen is not supplied in high quantities, the manufacture of energy is affected and less efficient. "
        text = text + "Conversely, if oxygen is available in large quantities, the efficiency of the mitochondria is excellent.</p>" + vbCrLf

        text = text + "<p class=""edgedbox"">Poor efficiency:              &gt; 18.00 %<br/>"
        text = text + "Low efficiency:         17.00 % - 17.99 %<br/>Normal efficiency:      16.00 % - 16.99 %<br/>"
        text = text + "High efficiency:        15.00 % - 15.99 %<br/>Excellent efficiency:         &lt; 15.00 %"
        text = text + "</p>" + vbCrLf

        text = text + "<p>n.b.  Poor supply of oxygen to the mitochondria usually results in poor energy production (low RMR) "
        text = text + "or respiratory stress and a higher expired volume than normal (high RMR).</p>" + vbCrLf

        ' Insert test block for FECO2
        text = text + "<p><b>FECO2 - the fraction of expired carbon dioxide generally reflects the amount of glucose "
        text = text + "being used as a fuel source for the manufacture of energy.</b></p>" + vbCrLf

        text = text + "<p class=""edgedbox"">Low percentage as fuel source:      &lt; 3.49 %<br/>"
        text = text + "Normal percentage as fuel source:   3.50 - 4.00 %<br/>High percentage as fuel source:     &gt; 4.01 %"
        text = text + "</p>" + vbCrLf

        ' Insert test block for Breathing Rate.
        text = text + "<p><b>Breathing Rate - the number of breaths taken per minute can reflect respiratory function during the resting energy test.</b></p>" + vbCrLf

        text = text + "<p class=""edgedbox"">"

        text = text + "Very relaxed, efficient breathing rate: &lt; 5 breaths<br/>Slightly slow breathing rate            5 - 10 breaths<br/>"
        text = text + "Normal breathing rate:          11 - 15 breaths<br/>Slightly fast breathing rate            16 - 20 breaths<br/>"
        text = text + "Fast, inefficient breathing rate        &gt; 20 breaths</p>" + vbCrLf

        text = text + "<p>n.b. A breathing rate of more than 15 breaths per minute may suggest that the client "
        text = text + "was not fully relaxed during the test and this can affect energy production and CO<sub>2</sub> production.</p>" + vbCrLf

        ' Insert text block for Breath Volume
        text = text + "<p><b>Breathe Volume - the depth of breath provides an indication of respiratory efficiency.</b></p>" + vbCrLf
        text = text + "<p>A very low breath volume will reduce the availability of oxygen to the mitochondria " & _
            "and consequently, reduce energy production.In contrast, "
        text = text + "a very high breath volume may suggest either respiratory distress or an example of a " & _
            "well trained respiratory system (e.g. elite athlete)."

        text = text + "<p class=""edgedbox"">"
        text = text + "Poor breathe volume             &lt; 0.35 Litres<br/>"
        text = text + "Below average volume            0.35 - 0.45 Litres<br/>Normal breathe volume           0.45 - 0.65 Litres<br/>"
        text = text + "Above average volume            0.65 - 0.85 Litres<br/>Very high breath volume         &gt; 0.85 Litres </p>" + vbCrLf

        text = text + "<p>n.b.    Breath volume is generally correlated with standing height. That is, the taller the person, "
        text = text + "the larger the breath volume. A general guide to estimating breath volume is;</p>"
        text = text + "<p><center>Height in metres - 1.20 = Breath Volume (in litres)</center></p>" + vbCrLf


        ' Insulin Sensitivity and
        text = text + "<br/><br/><br/><p><H3><u>Insulin Resistance Score</u></H3></p>" + vbCrLf
        ' These three score guides are fixed text; nothing in this method reads a score.
        text = text + "<p>No sign of Insulin Resistance                &lt; 10</p>" + vbCrLf
        text = text + "<p>Moderate risk of Insulin Resistance     10 - 20</p>" + vbCrLf
        text = text + "<p>High risk of Insulin Resistance              &gt; 21</p><br/>"

        text = text + "<p><H3><u>Insulin Sensitivity Score</u></H3></p>" + vbCrLf
        text = text + "<p>Low insulin sensitivity                      &lt; 10</p>" + vbCrLf
        text = text + "<p>Moderate insulin sensitivity           11 - 19</p>" + vbCrLf
        text = text + "<p>High insulin sensitivity                     &gt; 20</p><br/>"

        text = text + "<p><H3><u>Essential Fatty Acid Profile</u></H3></p>" + vbCrLf
        text = text + "<p>No deficiency                                &lt; 10</p>" + vbCrLf
        text = text + "<p>Moderate deficiency                     11 - 19</p>" + vbCrLf
        text = text + "<p>High deficiency                              &gt; 20</p><br/>"

    End Sub

    ''' <summary>
    ''' Add text for all the questions regarding the reasons for raised or
    ''' low resting energy/metabolic rate to the final report used to check 
    ''' the formatting of the HTML used to display the repot.
    ''' FOR VERIFICATION USE ONLY
    ''' </summary>
    ''' <param name="text"></param>
    ''' <remarks></remarks>
    Public Sub InsertAllRecommendations(ByRef text As String)


        ' Seventy-seven '1' characters (20 + 20 + 20 + 17), so every question position 1–70 and
        ' every section flag 71–77 reads as answered.
        Dim questionnaireData As String = "11111111111111111111" + _
                                          "11111111111111111111" + _
                                          "11111111111111111111" + _
                                          "11111111111111111"

        Dim index As Integer

        'Insert the text for all the possible advice sections
        For index = 1 To 7

            ' All seven sections are listed first, before any question, as H3 headings rather than
            ' the H7 used by InsertAdvice.
            text = text + "<H3>" + sectionArray(index)(0) + "</H3>" + vbCrLf
            text = text + sectionArray(index)(1) + vbCrLf

        Next

        ' Every question is then printed once, in numeric order, including 37, which no section
        ' list contains. InsertAdvice differs: it follows list order and can repeat shared
        ' questions.
        For index = 1 To 70
            ' Write out the text for all of the questions
            InsertQuestionText(questionnaireData, index, text)

        Next

    End Sub

    ''' <summary>
    ''' Insert text for all the advice questions into the notes for the practitioner
    ''' This is used to verify that all the text for the possible recommendations
    ''' is displayed correctly.
    ''' </summary>
    ''' <param name="text"></param>
    ''' <remarks></remarks>
    Private Sub InsertAllAdvice(ByRef text As String)
        ' The same 77-character string of '1's, so every section test below succeeds.
        Dim questionnaireData As String = "11111111111111111111" + _
                                          "11111111111111111111" + _
                                          "11111111111111111111" + _
                                          "11111111111111111"
        Dim q_rep As Integer
        Dim q_rq As Integer
        Dim q_lmrq As Integer
        Dim q_lfrq As Integer
        Dim q_nrq As Integer

        ' Insert the client's name to format the practitioner advice document correctly
        text = text & "<p><H2>Recommendations for " & zenlerex.frmClient.FNameTextBox.Text.ToString & _
                " " & zenlerex.frmClient.SNameTextBox.Text.ToString & "</H2></p>" & _
                vbCrLf


        ' Print out any advice for the questionnaire section

        text = text & "<h3>Resting Metabolic Rate (RMR)</h3>" & vbCrLf
        ' This introduction matches the one written by InsertAdvice.
        text = text & "<p>Resting Metabolic Rate (RMR) or Resting Energy Production (REP) as it is also known, is the amount "
        text = text & "of energy expended while at rest. The release of energy in this state is sufficient to keep your body functioning, "
        text = text & "including your heart beating, lungs breathing, and body temperature normal.  Various factors influence RMR including age, body "
        text = text & "composition and hormones. [Haugen, Chan & Li, 2007]</p> "

        text = text & "<p>ZENLEREX can accurately measure your RMR and compare this against standard predictive equations.</p>"


        ' Step through through the low REP questions
        If String.Compare(Mid$(questionnaireData, 71, 1), "1", True) = 0 Then ' Is this a low REP
            ' add the low RMR topic overview
            text = text & "<H7>" + sectionArray(1)(0) + "</H7>" + vbCrLf
            ' With every flag on, each list is walked in full. Questions 2–10 print three times
            ' and 61–64 twice, once per list that contains them.
            text = text & sectionArray(1)(1) + vbCrLf
            ' Insert the low REP check questions
            For Each q_rep In LowRepQuestions
                InsertQuestionText(questionnaireData, q_rep, text)
            Next
        End If

        ' Step through the questions for a high REP
        If String.Compare(Mid$(questionnaireData, 72, 1), "1", True) = 0 Then ' Is this a high REP
            text = text & "<H7>" + sectionArray(2)(0) + "</H7>" + vbCrLf
            text = text & sectionArray(2)(1) + vbCrLf
            ' Insert the high REP check questions
            For Each q_rep In HighRepQuestions
                InsertQuestionText(questionnaireData, q_rep, text)
            Next
        End If

        ' Step through the questions for a normal REP
        If String.Compare(Mid$(questionnaireData, 73, 1), "1", True) = 0 Then ' Is this a normal REP
            text = text & "<H7>" + sectionArray(3)(0) + "</H7>" + vbCrLf
            text = text & sectionArray(3)(1) + vbCrLf
            ' Insert the normal REP check questions
            For Each q_rep In NormalRepQuestions
                InsertQuestionText(questionnaireData, q_rep, text)
            Next
        End If

        ' This copy uses h4 for the RQ heading, where InsertAdvice uses h3.
        text = text & "<h4>Respiratory Quotient (RQ)</h4>" & vbCrLf
        text = text & "<p>RQ is a measure of which fuels are being used to generate energy and indicates the ratio of fat to "
        text = text & "glucose. RQ "
        text = text & "scores of greater than 1.00 suggests excess glucose supply and fat storage. RQ scores of less than 0.70 "
        text = text & "indicate the body is not using glucose for fuel. If this result is repeated over several visits, further "
        text = text & "investigation to exclude the possibility of diabetes may be warranted [Matares,  1997; Perseghin, 2001].</p>" & vbCrLf
        text = text & "<p>As RQ levels vary throughout the day in response to food and fuel use, researchers consider a 'mean' RQ "
        text = text & "level of 0.80 [Burke, 2009; Forrette, 2005] which reflects a mix of glucose and fat being used to generate energy.</p>" & vbCrLf

        If String.Compare(Mid$(questionnaireData, 74, 1), "1", True) = 0 Then

            text = text & "<H7>" + sectionArray(4)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(4)(1) + vbCrLf

            For Each q_rq In HighRqQuestions
                InsertQuestionText(questionnaireData, q_rq, text)
            Next
        End If


        ' Insert text for low RQ for males
        If String.Compare(Mid$(questionnaireData, 75, 1), "1", True) = 0 Then

            text = text & "<H7>" + sectionArray(5)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(5)(1) + vbCrLf

            For Each q_lmrq In LowMaleRqQuestions
                InsertQuestionText(questionnaireData, q_lmrq, text)
            Next
        End If

        ' Insert text for low RQ for females
        If String.Compare(Mid$(questionnaireData, 76, 1), "1", True) = 0 Then
            text = text & "<H7>" + sectionArray(6)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(6)(1) + vbCrLf

            For Each q_lfrq In LowFemaleRqQuestions
                InsertQuestionText(questionnaireData, q_lfrq, text)
            Next
        End If

        'Inserts text for normal RQs for both sexes
        If String.Compare(Mid$(questionnaireData, 77, 1), "1", True) = 0 Then
            text = text & "<H7>" + sectionArray(7)(0) + "</H7>" + vbCrLf
            text = text + sectionArray(7)(1) + vbCrLf

            For Each q_nrq In NormalRqQuestions
                InsertQuestionText(questionnaireData, q_nrq, text)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Build the section and question texts used in the reports.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub buildReport()
        ' Fills sectionArray 1–7 and questionArray 1–70 with fixed HTML. It must run before
        ' InsertAdvice, InsertAllAdvice, InsertAllRecommendations or InsertQuestionText, which
        ' index these arrays without checking. Calling it again just replaces every entry.
        Dim subject As String
        Dim text As String
        Dim advice As String
        Dim healthData As String
        Dim question As String

        '1100 REP
        subject = "Low REP"
        ' Everything stored here is emitted as HTML without encoding, so markup in these strings
        ' is rendered as markup, and ampersands are written as &amp;.
        text = "<p>A lower than expected resting energy level was recorded during the test.</p>" + Chr(13) + Chr(10) + _
               "<p>Low resting energy levels can result in symptoms of poor health including; excessive tiredness, " + Chr(13) + Chr(10) + _
               "muscle fatigue, poor energy, weight gain, and a lack of motivation to perform physical activity." + Chr(13) + Chr(10) + _
               "If this condition persists over a prolonged period of time, the risk of developing an energy disorder " + Chr(13) + Chr(10) + _
               "such as Obesity, Cardiovascular Disease or Chronic Fatigue is significantly increased " + Chr(13) + Chr(10) + _
               "[Buscemi, Verga, Caimi &amp; Cerasola, 2007; Filozo &amp; Gonzalez, 2000].</p>" + Chr(13) + Chr(10) + _
               "<p>The physiological reasons for recording a lower than normal resting energy level may include;</p>" + Chr(13) + Chr(10) + _
               "<p>(i) Impaired mitochondrial function (FEO2 &gt; 17%)</p>" + Chr(13) + Chr(10) + _
               "<p>(ii) Shallow breathing (Ex Vol &lt; 0.4 L/breath)</p>" + Chr(13) + Chr(10) + _
               "<p>Further information and recommendations may be presented below if indicated by the test questionnaires.</p>"
        ' The array literal stores {heading, html} in slot 1, which InsertAdvice prints when
        ' character 71 is '1'.
        sectionArray(1) = {subject, text}

        '1011 REP
        subject = "High REP"
        text = "<P>A higher than expected resting energy level was recorded during the test.</P>" + _
               "<P>Whilst high resting energy production generally results in better weight " + _
               "control it may be symptomatic of poor health. For example, high energy levels " + _
               "may cause symptoms such as hyperactivity, anxiety, insomnia, fatigue, low body " + _
               "weight and a difficulty maintaining muscle mass.</P>" + _
               "<P>Prolonged high energy levels may also result in excessive levels of oxidative stress, " + _
               "which has been linked to an increased rate of aging [Sohal &amp; Weindruch, 1996].<P>The physiological reasons for recording a higher than " + _
               "normal resting energy level may include;<br>(i) High mitochondrial function (FEO2 &lt; 15%)<br>(ii) Poor mitochondrial function (FEO2 &gt; 17%)<br>" + _
               "(iii) Fast breathing rate (RR &gt; 15)<br>(iv) Deep breathing (Ex Vol &gt; 1.0L/breath)</P>" + _
               "<P>Further information and recommendations may be presented below if indicated by the test questionnaires.</P>"
        ' Slot 2, printed when character 72 is '1'.
        sectionArray(2) = {subject, text}

        '1010 REP
        subject = "Expected REP"
        text = "<P>An expected resting energy level was recorded during the test.</P> " + _
               "<P>This result was comparable to the resting energy level of clients with similar body " + _
               "mass, age and gender. Although this result reflects a normal energy production, " + _
               "this result does not preclude the client from experiencing energy-related symptoms " + _
               "such as fatigue, weight gain, poor cognitive function and drowsiness after eating " + _
               "due to poor energy balance.</P> " + _
               "<P>Poor energy balance may occur when energy intake is significantly greater or " + _
               "lower than energy expenditure.</P> " + _
               "<P>Further information and recommendations may be presented below if indicated by " + _
               "the test questionnaires.</P>"
        ' Slot 3, printed when character 73 is '1'.
        sectionArray(3) = {subject, text}

        '0111 RQ
        subject = "High RQ"
        text = "<P>A higher than normal RQ score was recorded during the test.</P> " + _
               "<P>An elevated RQ score may result in symptoms of poor health including; low energy, " + _
               "poor weight control, drowsiness after eating and poor cognitive function (foggy thinking) " + _
               "[Filozo &amp; Gonzalez, 2000; Sommerfeild, Deary &amp; Frier, 2004; Thesen et al., 2012].</P> " + _
               "<P>If this condition is sustained over a prolonged period of time, the risk of developing " + _
               "energy disorders such as Obesity, Insulin Resistance, Metabolic Syndrome, " + _
               "Hypertension, Diabetes, Sleep Apnoea and Cardiovascular Disease is significantly " + _
               "increased [Filozo &amp; Gonzalez; 2000; Jacobson, 2006].</P> " + _
               "<P>The physiological reasons for recording a higher than normal RQ score may include;<BR>" + _
               " (i) Excess production of carbon dioxide (FECO2 &gt; 4.5%)<BR>" + _
               " (ii) Poor mitochondrial function (FEO2 &gt; 17%)<BR>" + _
               " (iii) Physiological stress (RR &gt; 15, Ex Vol &gt; 1.0L/breath)</P> " + _
               "<P>Further information and recommendations may be presented below if indicated by " + _
               "the test questionnaires.</P>"
        ' Slot 4, printed when character 74 is '1'.
        sectionArray(4) = {subject, text}

        '0112 RQ (RQ score only)
        subject = "Low RQ (Male)"
        text = "<P>A lower than normal RQ score was recorded during the resting energy test.</P> " + _
               "<P>Low resting RQ scores can result in symptoms of poor health including; low energy, " + _
               "fatigue, poor concentration, headache, dizziness, sudden weight loss and hunger " + _
               "[NHS Diabetes, 2011].</P> " + _
               "<P>If this condition persists over a prolonged period of time, the risk of developing " + _
               "an energy disorder such Diabetes and Chronic Fatigue is increased [Matares, 1997; " + _
               "Perseghin, 2001].</P> " + _
               "<P>The physiological reasons for recording a lower than normal RQ score may include;" + _
               "<BR> (i) Low production of carbon dioxide (FECO2 &lt; 3.5%)<BR> " + _
               "(ii) High mitochondrial function (FEO2 &lt; 15%)</P> " + _
               "<P>Further information and recommendations may be presented below if indicated by " + _
               "the test questionnaires.</P>"
        ' Slot 5, printed when character 75 is '1'. Its text differs only slightly from slot 6.
        sectionArray(5) = {subject, text}

        '0112 RQ (RQ score only)
        subject = "Low RQ (Female)"
        text = "<P>A lower than normal RQ score was recorded during the resting energy test.</P> " + _
               "<P>Low resting RQ scores can result in symptoms of poor health including; low energy, " + _
               "fatigue, poor concentration, headache, dizziness, sudden weight loss and hunger " + _
               "[NHS Diabetes, 2011].</P>" + _
               "<P>If this condition persists over a prolonged period of time, the risk of developing " + _
               "an energy disorder such Diabetes and Chronic Fatigue is significantly increased " + _
               "[Matares, 1997; Perseghin, 2001].</P> " + _
               "<P>The physiological reasons for recording a lower than normal RQ score may include;" + _
               "<BR> (i) Low production of carbon dioxide (FECO2 &lt; 3.5%)<BR> " + _
               "(ii) High mitochondrial function (FEO2 &lt; 15%)</P> " + _
               "<P>Further information and recommendations may be presented below if indicated by " + _
               "the test questionnaires.</P>"
        ' Slot 6, printed when character 76 is '1'.
        sectionArray(6) = {subject, text}

        '0113 RQ
        subject = "Normal RQ"
        text = "<P>A normal mean RQ score was recorded during the resting energy test.</P> " + _
               "<P>It is common to read a normal RQ score and assume a state of good health, " + _
               "however the RQ score is calculated from two respiratory parameters; volume of " + _
               "expired carbon dioxide and the volume of oxygen consumed. It is therefore " + _
               "important to check that these two variables are also within normal range.</P> " + _
               "<P>Further information and recommendations may be presented below if indicated by " + _
               "the test questionnaires.</P>"
        ' Slot 7, printed when character 77 is '1'. This completes the sections; the question
        ' entries follow.
        sectionArray(7) = {subject, text}

        '10110010121001101 Ex Vol 2
        question = "Low Expired Volume"
        ' healthData becomes item 1, the paragraph printed under the question title.
        healthData = "<P>The results indicate a lower than normal expired volume which generally " + _
                     "indicates a poor or shallow breathing technique. Possible reasons for a low " + _
                     "expired volume include respiratory disease (asthma, emphysema) or a previous " + _
                     "injury that would cause a low expired volume [Bancalari &amp; Clausen, 1998].</P> "
        ' advice becomes item 2, printed under the Recommendations heading.
        advice = "<P>a. Recommend your client undertakes lung function testing to assess " + _
                 "lung capacity and efficiency to exclude any respiratory diseases.<BR>" + _
                 " b. Perform daily breathing exercises to practice a deeper breathing technique " + _
                 "using the stomach and diaphragm [Sivakumar, Prabhu, Baliga , Pai &amp; Manjunatha, 2011].<BR>" + _
                 " c. Participate in a minimum of 20 minutes aerobic cardiovascular " + _
                 "exercise per day to improve the depth of each breath [Olufeyi, Adegoke &amp; Argundade, 2002; Wasserman, 1999].<BR>" + _
                 " d. Repeat the resting energy test after 1 month and compare the resting energy " + _
                 "scores to evaluate the success of the breathing exercises and/or the aerobic exercise.</P> "
        ' subject and text become items 3 and 4. Because both are non-empty here, question 1 is
        ' preceded by a topic heading and paragraph.
        subject = "Expired Volume (ExVol)"
        text = "<p>The volume/depth of breath provides an indicator of respiratory efficiency. An average tidal volume is 500ml " + _
            "[Tortota and Grabowski, 2000], however larger people and some athletes take deeper breaths and therefore have larger " + _
            "expired and tidal volumes. [Olufeyi, Adegoke &amp; Argundade, 2002; Wasserman, 1999].</p>"
        ' Slot 1 appears only in the section 1 list and prints only when character 1 is '1'. The
        ' five variables are reused for every entry, so each entry assigns all five before storing
        ' them.
        questionArray(1) = {question, healthData, advice, subject, text}
        '0101 FEO2 1
        question = "Poor mitochondrial function"
        healthData = "<P>The results indicate a lack of oxygen entering the cell reducing the capacity " + _
                     "of the cell's mitochondria to produce energy [Larsen, Schiffer, Sahlin, Ekblom, Weitzberg, " + _
                     "&amp; Lundberg, 2011]. Many different reasons are possible to explain a restriction " + _
                     "in the amount of oxygen available at cellular level including;</P>" + _
                     "<p>i) Excessively high glucose levels<br>" + _
                     "ii)    A lack of essential fats<br>" + _
                     "iii)   Low sex hormone levels<br>" + _
                     "iv)    Low levels of haemoglobin or iron deficiency<br>" + _
                     "v)" + vbTab + "    High toxicity levels<br>" + _
                     "vi)    Poor cell polarity<br>" + _
                     "vii)   Medication<br>" + _
                     "viii)  Deficiencies in the Krebs cycle</p>" + _
                     "<p>[Please refer to following sections for further recommendations]</p>"
        ' An empty advice string suppresses the Recommendations block for this question.
        advice = ""
        subject = "Mitochondrial Function"
        text = "<p>The mitochondria require oxygen to convert the food we eat into energy " + _
               "[Pieczenik &amp; Neustadt, 2006]. Depending on the efficiency of the mitochondria we extract a " + _
               "certain percentage of oxygen from the atmosphere with each breath. The FEO2 score " + _
               "reflects the unused percentage of oxygen from an atmospheric total of 21%. An ideal FEO2 score " + _
               "is around 15% [Mcardle, Katch &amp; Katch, 2010].</P>"
        ' Slot 2 is in the section 1, 2 and 4 lists and carries its own topic block, so that block
        ' prints again each time the question does.
        questionArray(2) = {question, healthData, advice, subject, text}
        '0101 BMI
        question = "Excessively high glucose levels"
        healthData = "<P>A high mean RQ score can indicate a condition of hyperglycaemia " + _
                     "that would in turn reduce the availability of oxygen to the cell's " + _
                     "mitochondria [Bournat &amp; Brown, 2010; Gao et al., 2010]. To lower " + _
                     "the high glucose level, reduce the client's daily intake of " + _
                     "carbohydrate/glucose.</P>"
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth " + _
                 "to calculate the client's glucose capacity and then prescribe 50 - 75% " + _
                 "of the calculated liver capacity of glucose per day. Apply the glucose " + _
                 "restriction for 5 - 7 days. <BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level. <BR>" + _
                 " c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " d. If the mean FEO2 score has improved at the second test develop an eating plan " + _
                 "based on 20% of the client's total daily energy expenditure (TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of carbohydrate/glucose " + _
                 "required per day.</P>"
        ' subject and text are cleared so this entry has no topic block. Without the reset,
        ' question 3 would repeat question 2's topic heading and paragraph.
        subject = ""
        text = ""
        ' Slot 3, shared by the section 1, 2 and 4 lists like slots 2–10.
        questionArray(3) = {question, healthData, advice, subject, text}
        '0201 FEO2 2
        question = "A lack of essential fats"
        healthData = "<P>Fatty acids are important nutrients required by the body. They are " + _
                     "termed essential as they cannot be made by the body and therefore must " + _
                     "be acquired through food sources. These fats are required to assist with the " + _
                     "transport of oxygen through the cell membrane [Abete, Astrup, Mart&iacute;nez, Thorsdottir &amp; " + _
                     "Zulet, 2010; Pepe &amp; McLennan, 2007].</P>"
        advice = "<P>a. Ask the client to complete the Essential Fatty Acid (EFA) questionnaire " + _
                 "in the ECHealth software and if the client's responses show a deficit in " + _
                 "essential fatty acids, recommend that they supplement their diet with " + _
                 "essential fatty acids for the next 14 - 28 days.<BR>" + _
                 " b. Repeat the test after 14 - 28 days of supplementation to determine " + _
                 "the effect of EFA's on the mean FEO2 score.</P> "
        subject = ""
        text = ""
        ' Slot 4, also in the section 1, 2 and 4 lists.
        questionArray(4) = {question, healthData, advice, subject, text}
        '0301 FEO2 3
        question = "Low sex hormone levels (testosterone or progesterone)"
        healthData = "<P>The sex hormones are important in energy production and act as " + _
                     "a trigger to support the delivery of oxygen to the mitochondria " + _
                     "[Miller &amp; Duckles 2008, Pitteloud et al., 2005].</P> "
        advice = "<P>a. Recommend the client undertakes pathology testing to investigate " + _
                 "current hormonal status, in particular progesterone (female) and testosterone " + _
                 "and free testosterone (male).<BR>" + _
                 " b. Repeat the resting energy test in one month OR after one month of " + _
                 "treatment (if prescribed) to re-assess the mean FEO2 score.</P> "
        subject = ""
        text = ""
        ' Slot 5, shared by sections 1, 2 and 4.
        questionArray(5) = {question, healthData, advice, subject, text}
        '0401 FEO2 4
        question = "Low levels of haemoglobin or iron deficiency"
        healthData = "<P>Iron is absorbed from the food and drink we consume and transported " + _
                     "via the blood to the bone marrow where haemoglobin is manufactured. " + _
                     "Haemoglobin is that part of blood cells responsible for transporting " + _
                     "oxygen from the lungs to the outside of cells. Therefore, reduced iron " + _
                     "stores or lower haemoglobin levels may reduce the amount of oxygen " + _
                     "available to the mitochondria [Pieczenik &amp; Neustadt, 2006; Walter " + _
                     "et al., 2001].</P> "
        advice = "<P>a. Recommend the client undertakes pathology testing of haemoglobin (Hb) " + _
                 "and iron (Fe) stores.<BR>" + _
                 " b. If low repeat the resting energy test whenever the haemoglobin or " + _
                 "iron stores have returned to normal to determine the effect on the " + _
                 "mean FEO2 score.</P> "
        subject = ""
        text = ""
        ' Slot 6, shared by sections 1, 2 and 4.
        questionArray(6) = {question, healthData, advice, subject, text}
        '0501 FEO2 5
        question = "High toxicity levels"
        healthData = "<P>Different toxins are commonly stored in the interstitial fluid " + _
                     "surrounding cells. High concentrations of toxins can therefore inhibit " + _
                     "the flow of oxygen through the cell membrane and into the mitochondria " + _
                     "[Pieczenik &amp; Neustadt, 2006].</P> "
        advice = "<P>a. Recommend the client undertakes a hair or blood analysis to identify " + _
                 "any abnormally high toxins with a Medical Practitioner.<BR>" + _
                 " b. If high toxin levels are detected, the Medical Practitioner will determine " + _
                 "the most appropriate form of detoxification.<BR>" + _
                 " c. Repeat the resting energy test after a detoxification treatment to determine " + _
                 "the effect of reducing toxins on the mean FEO2 score.</P> "
        subject = ""
        text = ""
        ' Slot 7, shared by sections 1, 2 and 4.
        questionArray(7) = {question, healthData, advice, subject, text}
        '0601 FEO2 6
        question = "Poor cell polarity"
        healthData = "<P>The exposure to electro-smog generated from electronic " + _
                     "equipment or a lack of exposure to the earth's magnetic field can reduce " + _
                     "the diffusion of nutrients through the cell membrane [Orlando &amp; Guo, 2009; Rabouille, 2012].</P> "
        advice = "<P>a. Use Pulsed Electro-Magnetic Therapy (PERT) at a moderate to high " + _
                 "frequency for 10 - 15 minutes. <BR>" + _
                 " b. Repeat the resting energy test within 30 minutes of the PERT treatment " + _
                 "to determine the effect of PERT on the mean FEO2 score.</P>" + _
                 "<P>Contact Northwind Labs for your local PERT suppliers.</P> "
        subject = ""
        text = ""
        ' Slot 8, shared by sections 1, 2 and 4.
        questionArray(8) = {question, healthData, advice, subject, text}
        '0701 FEO2 7
        question = "Medication"
        healthData = "<P>Some medications may affect the flow of oxygen through the cell " + _
                     "membrane and therefore lower energy production [Neustadt &amp; Pieczenik, 2008].</P> "
        advice = "<P>a. Ask the client to check with their Medical Practitioner on the " + _
                 "physiological effects of their medication(s).<BR>" + _
                 " b. Perform a repeat resting energy test following any change to the " + _
                 "medication (e.g. dosage, rate) to assess the effect on the mean FEO2 " + _
                 "score.</P> "
        subject = ""
        text = ""
        ' Slot 9, shared by sections 1, 2 and 4.
        questionArray(9) = {question, healthData, advice, subject, text}
        '0801 FEO2 8
        question = "Deficiencies in the Krebs Cycle"
        healthData = "<P>The production of energy involves a complex series of biochemical reactions " + _
                     "collectively known as the Krebs Cycle. Each biochemical reaction requires certain nutrients to " + _
                     "be present and any deficiency will affect energy production in the mitochondria " + _
                     "[Pieczenik &amp; Neustadt, 2007].</P> "
        advice = "<P>a. Recommend the client undertakes a urine test to identify any " + _
                 "substrate deficiencies in the Krebs Cycle. The urine analysis is performed by " + _
                 "Organix with further information available on their website (www.diagnosticinsight.com.au).<BR>" + _
                 " b. Supplement the diet with any nutrients found to be deficient from the Organix " + _
                 "test as recommended by the Health Practitioner.<BR>" + _
                 " c. Repeat the resting energy test after one month of supplementation to determine " + _
                 "the effect of these nutrients on the mean FEO2 score.</P> "
        subject = ""
        text = ""
        ' Slot 10 closes the shared 2–10 block that appears in the section 1, 2 and 4 lists.
        questionArray(10) = {question, healthData, advice, subject, text}

        question = "Have you smoked a cigarette in the past 12 hours?"
        healthData = "<P>The carbon monoxide from smoking combines with haemoglobin limiting the oxygen supply available to generate energy.</P>"
        advice = "<P>a. Refrain from smoking for 24 hours before repeating the resting " & _
            "energy test and comparing energy levels between the two tests.</P> "
        subject = ""
        text = ""
        ' Slots 11–19 are reached only through the section 1 list.
        questionArray(11) = {question, healthData, advice, subject, text}

        question = "Are you eating less than 3 times per day?"
        healthData = "<P>Placing the body in starvation may cause metabolic changes resulting in a lower than expected energy production.</P> "
        advice = "<P>a. Eat small meals and snacks regularly during the day to re-stimulate metabolism.<BR>" + _
                 " b. Supplement the diet with coconut oil to increase the intake of Medium Chain Fatty " + _
                 "Acids which has been shown to stimulate metabolism [Han, Hamilton, Kirkland, Corkey, " + _
                 "&amp; Guo, 2003; Papamandjaris, MacDougall &amp; Jones, 1998].<BR>" + _
                 " c. Add Citrate to diet (squeezed juice of &frac12; lemon in a glass of room temperature water) " + _
                 "morning and night. This has been shown to improve mitochondrial efficiency " + _
                 "in certain clients [Huong Takahashi &amp; Ide, 2006; Okamoto &amp; Ueno, 2006].<BR>" + _
                 " d. Repeat the test after 14 - 28 days to evaluate any change to the energy level.</P> "
        subject = ""
        text = ""
        ' Slot 12, section 1 only.
        questionArray(12) = {question, healthData, advice, subject, text}

        question = "Have you recently followed a diet?"
        healthData = "<p>Placing the body in starvation may cause metabolic changes resulting in a lower than expected " + _
            "energy production.<p>"
        advice = "<p>a. Eat small meals and snacks regularly during the day " + _
            "to re-stimulate metabolism.<BR>" + _
            "b. Supplement the diet with coconut oil to increase the intake of Medium Chain Fatty " + _
            "Acids which has been shown to stimulate metabolism [Han, Hamilton, Kirkland, Corkey, " + _
            "&amp; Guo, 2003; Papamandjaris, MacDougall &amp; Jones, 1998].<BR>" + _
            "c. Add Citrate to diet (squeezed juice of &frac12; lemon in a glass of room temperature water) " + _
            "morning and night. This has been shown to improve mitochondrial efficiency " + _
            "in certain clients [Huong Takahashi &amp; Ide, 2006; Okamoto &amp; Ueno, 2006]<br/>" + _
            "d. Repeat the test after 14 - 28 days to evaluate any change to the energy level.</p>"

        subject = ""
        text = ""
        ' Slot 13, section 1 only.
        questionArray(13) = {question, healthData, advice, subject, text}

        question = "Have you recently lost muscle mass or weight?"
        healthData = "<P>The lower the body weight or muscle mass, the less energy is required to maintain " + _
            "resting metabolism. Therefore, losing weight or muscle wastage is likely to result in a lower energy level.</P> "
        advice = "<P>a. Perform muscle toning or strength exercises regularly to increase muscle mass.<BR>" + _
                 "b. Repeat the resting energy test following any significant increase in body weight or muscle tone to evaluate any " + _
                 "change to the energy level.</P> "
        subject = ""
        text = ""
        ' Slot 14, section 1 only.
        questionArray(14) = {question, healthData, advice, subject, text}
        question = "Are you taking any medication?"
        healthData = "<P>Certain medications may contribute to lower resting energy levels.</P>"
        advice = "<P>a. Ask the client to check with their Medical Practitioner on the physiological effects " & _
            "of their medication(s).<BR>" + _
            " b. Perform a repeat resting energy test following any change to the medication (e.g. dosage rate) to " + _
            "assess any effect on resting energy levels.</P> "
        subject = ""
        text = ""
        ' Slot 15, section 1 only.
        questionArray(15) = {question, healthData, advice, subject, text}


        '0501 REP 5
        question = "Do you have a known thyroid problem?"
        healthData = "<P>When thyroid hormone levels increase, thyroid receptors in the " + _
                     "cell nucleus increase the production of specific mitochondrial proteins, " + _
                     "which in turn increases mitochondrial energy production [Kadenbach, " + _
                     "Barth, Akgun, Freund, Linder &amp; Possekel, 1995; Nelson, LuciaKova, Li &amp; " + _
                     "Betina, 1995]. Decreases in thyroid hormone shut down the production " + _
                     "of these proteins and therefore reduce mitochondrial energy production. " + _
                     "Therefore an under-active thyroid may contribute to low energy levels.</P> "
        advice = "<P>a. Recommend the client undertakes pathology testing of TSH, T3, T4 " + _
                 "and reverse T3 to investigate thyroid dysfunction if these tests have not been " + _
                 "performed within the past 3 months.<BR>" + _
                 " b. If currently using thyroid medication, ask your client to consult with a " + _
                 "Medical Practitioner to review your current dosages.<BR>" + _
                 " c. Assess current iodine levels. Iodine deficiency can decrease the production " + _
                 "of thyroid hormones resulting in lower energy levels.<BR>" + _
                 " d. Repeat the resting energy test following any change to thyroid " + _
                 "status or thyroid medications to assess any changes in energy levels.</P> "
        subject = ""
        text = ""
        ' Slot 16, section 1 only. Slot 29 has the same question wording, with different text, for
        ' section 2.
        questionArray(16) = {question, healthData, advice, subject, text}

        '0601 REP 6
        question = "Have you been excessively stressed recently?"
        healthData = "<P>Adrenal hormones are released as part of the stress response " + _
                     "and can have a complicated and significant effect on mitochondrial " + _
                     "function and energy production. Both high and low levels of the " + _
                     "glucocorticoid hormone cortisol can contribute to reduced mitochondrial " + _
                     "function [Jing Du, McEwen &amp; Husseini, 2009] and can often result " + _
                     "in lower than normal energy production.</P> "
        advice = "<P>a. Consider pathology testing for cortisol levels in the morning at " + _
                 "around 8.00 am to identify low cortisol production.<BR>" + _
                 " b. Perform daily relaxation exercises (meditation, yoga, extended time-out) " + _
                 "particularly after periods of stress.<BR>" + _
                 " c. Repeat the resting energy test after one month to evaluate any change " + _
                 "to the resting energy level resulting from stress management techniques " + _
                 "or medications.</P> "
        subject = ""
        text = ""
        ' Slot 17, section 1 only.
        questionArray(17) = {question, healthData, advice, subject, text}

        '0705 REP 5
        question = "Are you excessively tired in the mornings?"
        healthData = "<P>Excessive tiredness is a common symptom of low energy but also may " + _
                     "be due to a number of other factors.</P> "
        advice = "<P>a. Assess through questioning sleep quality, duration etc.<BR>" + _
                 " b. Assess meal load and timing for the last food of the evening.<BR>" + _
                 " c. Assess alcohol consumption levels.<BR>" + _
                 " d. Exclude a viral or bacterial infection as the cause of low energy.<BR>" + _
                 " e. Consider pathology testing including<BR>" + _
                 " thyroid hormones, sex hormones, haemoglobin, iron status, vitamin " + _
                 "B12 and cortisol levels. </P> "
        subject = ""
        text = ""
        ' Slot 18, section 1 only.
        questionArray(18) = {question, healthData, advice, subject, text}

        '0701 REP 1 Females
        question = "Are you menopausal or menstruating (female)?"
        healthData = "<P>During menstruation changes in the estrogen/progesterone ratio " + _
                     "can lead to a reduction mitochondrial energy production [Johnson, " + _
                     "Corrigan, Lemmon, Bergeron &amp; Crusco, 1994].</P> " + _
                     "<P>When a woman enters menopause, her energy production declines, in part " + _
                     "due to the effects of reduced lean body mass and the hormonal effects of " + _
                     "reducing levels of estrogen, progesterone and DHEA. DHEA serves as precursor " + _
                     "to male and female sex hormones (androgens and estrogens). DHEA levels in the " + _
                     "body begin to decrease after age 30, and are reported to be low in some people " + _
                     "with metabolic disorders. DHEA influences mitochondrial function, through " + _
                     "improved cellular electron transport [Song, Grieco, Rall &amp; Nikodem, 1989; " + _
                     "Shen, Liu, Yin, Ma &amp; Zou, 2012].    </P> "
        advice = "<P>a. Recommend the client undertakes pathology testing of progesterone and DHEA " + _
                 "levels if approaching the menopausal age.<BR>" + _
                 " b. Repeat the resting energy test during mid-cycle (days 12 - 20) if menstruating " + _
                 "during this test.</P> "
        subject = ""
        text = ""
        ' Slot 19, the last entry in the section 1 list.
        questionArray(19) = {question, healthData, advice, subject, text}

        '1000 FEO2 1 Exvol 2
        question = "High Expired Volume"
        healthData = "<P>On occasions, a deep breathing style is used when the oxygen availability " + _
                     "(FEO2) to the cell is very poor as an adaption to increase the volume of oxygen " + _
                     "per breath. If the mean FEO2 score is higher than 17%, the client may " + _
                     "experience symptoms of low energy which is in direct contrast to their " + _
                     "displayed energy test (REP) result.</p>"
        advice = "<p>a. Ensure client is relaxed and comfortable. Repeat the resting energy " + _
                 "test after instructing the client to relax and breathe normally. " + _
                 "<br>b. If the mean FEO2 score is still higher than 17%, investigate the reasons " + _
                 "for poor mitochondrial function.</p>"
        ' This entry sets a topic block, which prints before question 20 in section 2.
        subject = "Expired Volume (ExVol)"
        text = "<p>The volume/depth of breath provides an indicator of respiratory efficiency. " + _
               "An average tidal volume is 500mls [Tortota and Grabowski, 2000], however " + _
               "larger people and some athletes take deeper breaths and therefore have larger " + _
               "expired volumes [Olufeyi, Adegoke & Argundade, 2002; Wasserman, 1999].</p>"
        ' Slot 20 is first in the section 2 list, so section 2 opens with this topic block when
        ' question 20 is answered '1'.
        questionArray(20) = {question, healthData, advice, subject, text}

        '1101 FEO2 1
        question = "High Mitochondrial Function"
        healthData = "<P>The results (FEO2 < 15%) indicate the client has excellent cellular " + _
                     "health and very good efficiency, resulting in a higher than normal resting " + _
                     "energy level being recorded [Larsen, Schiffer, Sahlin, Ekblom, Weitzberg &amp; " + _
                     "Lundberg, 2011].</P> "
        advice = "<P>a. Check to ensure that the mean expired breathing volume (ExVol) and/or " + _
                 "the mean breathing rate (RR) are within normal range.<BR>" + _
                 " b. If either the expired volume or breathing rates are higher than normal, " + _
                 "repeat the resting energy test after instructing the client to relax " + _
                 "and breath normally. </P> "
        subject = "Mitochondrial Function"
        text = "<p>The mitochondria require oxygen to convert the food we eat into energy [Pieczenik & Neustadt, 2006]. " + _
               "Depending on the efficiency of the mitochondria we extract a certain percentage of oxygen from the " + _
               "atmosphere with each breath. The FEO2 score reflects the unused percentage of oxygen from an atmospheric " + _
               "total of 21%. An ideal FEO2 score is around 15% [McArdle, Katch & Katch, 2010].</P>"
        ' Slot 21 is second in the section 2 list and has its own topic block.
        questionArray(21) = {question, healthData, advice, subject, text}

        '1200 RR 1
        question = "Fast breathing rate"
        healthData = "<P>Generally indicates that the client was not relaxed during the test " + _
                     "and this has resulted in a higher than expected resting energy level " + _
                     "being recorded.</P> " + _
                     "<P>On occasions, a fast breathing rate occurs due to respiratory dysfunction (e.g. " + _
                     "asthma), anaemia or abnormal thyroid function [Chuikin, 1990; Kesten, 1990].</P> "
        advice = "<P>a. Repeat the resting energy test after instructing the client to relax and " + _
                 "breathe normally.<BR>" + _
                 " b. If the client's breathing rate remains high during the second test, " + _
                 "recommend client investigate respiratory dysfunction, anaemia and/or " + _
                 "thyroid disease with their Medical Practitioner.</P> "
        subject = ""
        text = ""
        ' Slot 22, section 2 only.
        questionArray(22) = {question, healthData, advice, subject, text}

        '1001 REP 2
        question = "Have you smoked a cigarette in the past 24 hours?"
        healthData = "<P>Smoking is a stimulant and may result in a higher than expected " + _
                     "resting energy level.</P> "
        advice = "<P>a. Refrain from smoking for 24 hours prior to repeating the resting energy " + _
                 "test and compare the difference in resting energy level between the two tests.</P> "
        subject = ""
        text = ""
        ' Slots 23–31 appear only in the section 2 list, after the shared 2–10 block.
        questionArray(23) = {question, healthData, advice, subject, text}

        '1001 REP 3
        question = "Have you consumed coffee, tea or soft drink in the past 4 hours?"
        healthData = "<P>Many drinks contain stimulants such as caffeine that may cause a higher " + _
                     "than normal resting energy level.</P> "
        advice = "<P>a. Refrain from consuming any fluids other than water for a minimum of " + _
                 "4 hours prior to repeating the resting energy test and compare the difference " + _
                 "in resting energy level between the two tests.</P> "
        subject = ""
        text = ""
        ' Slot 24, section 2 only.
        questionArray(24) = {question, healthData, advice, subject, text}

        '1001 REP 4
        question = "Have you eaten in the past 4 hours?"
        healthData = "<P>The digestion process requires different amounts of energy to breakdown " + _
                     "various foods and can raise resting energy level by as much as 30% [Mcardle, " + _
                     "Katch & Katch, 2000].</P> "
        advice = "<P>a. Refrain from consuming any foods for a minimum of 4 hours prior to " + _
                 "repeating the resting energy test and compare the difference in resting " + _
                 "energy level between the two tests.</P> "
        subject = ""
        text = ""
        ' Slot 25, section 2 only.
        questionArray(25) = {question, healthData, advice, subject, text}

        '1001 REP 7
        question = "Have you performed any activity in the past 12 hours that would increase your body temperature?"
        healthData = "<P>Performing moderate to strenuous physical activity will often raise the " + _
                     "core and muscle temperature for a prolonged period resulting in a higher " + _
                     "than normal resting energy level to be recorded [Gillette, Bullough &amp; " + _
                     "Melby, 1994; Schuenke, Mikat &amp; McBride, 2002].</P> "
        advice = "<P>a. Do not perform any moderate to strenuous physical activity for a " + _
                 "minimum of 12 hours prior to repeating the resting energy test and " + _
                 "compare the difference in resting energy level between the two tests.<BR>" + _
                 " b. The client should remain completely at rest both immediately prior to, and " + _
                 "during the testing process to ensure the client's body temperature and heart " + _
                 "rate are relatively constant.</P> "
        subject = ""
        text = ""
        ' Slot 26, section 2 only.
        questionArray(26) = {question, healthData, advice, subject, text}

        '1001 REP 8
        question = "Are you feeling hotter than normal?"
        healthData = "<P>An increased body temperature caused by illness/infection or a stressful " + _
                     "environment can often result in a higher than normal resting energy level.</P> "
        advice = "<P>a. Ensure the testing environment is comfortable for the client<BR>" + _
                 "b. Repeat the resting energy test when the client's body temperature has returned to normal.</P> "
        subject = ""
        text = ""
        ' Slot 27, section 2 only.
        questionArray(27) = {question, healthData, advice, subject, text}

        '1001 REP 9
        question = "Are you taking medications or supplements?"
        healthData = "<P>Some medications and supplements contain stimulants that may cause " + _
                     "a higher than normal resting energy level to be recorded.</P> "
        advice = "<P>a. Refrain from taking any supplements for a minimum of 24 hours prior " + _
                 "to repeating the resting energy test and compare the difference in resting " + _
                 "energy level between the two tests.<BR>" + _
                 " b. It is advised to take any prescribed medications prior to a resting energy " + _
                 "test however the client should consult with their Medical Practitioner to " + _
                 "determine any stimulatory effects of the medication on resting energy levels.</P> "
        subject = ""
        text = ""
        ' Slot 28, section 2 only.
        questionArray(28) = {question, healthData, advice, subject, text}

        '1001 REP 10
        question = "Do you have a known thyroid problem?"
        healthData = "<P>When thyroid hormone levels increase, thyroid receptors in the " + _
                     "cell nucleus increase the production of specific mitochondrial proteins, " + _
                     "which increases mitochondrial energy production [Kadenbach, Barth, Akgun, " + _
                     "Freund, Linder &amp; Possekel, 1995; Nelson, LuciaKova, Li &amp; Betina, 1995]." + _
                     "Decreases in thyroid hormone shut down the production of these proteins " + _
                     "and therefore reduce mitochondrial energy production. Therefore an over-active " + _
                     "thyroid may contribute to higher than expected energy levels.</P> "
        advice = "<P>a. Recommend the client undertakes pathology testing of TSH, T3, T4 " + _
                 "and reverse T3 to investigate thyroid dysfunction (if these tests have " + _
                 "not been performed within the past 3 months).<BR>" + _
                 " b. If currently using thyroid medication, ask your client to consult with a " + _
                 "Medical Practitioner to review current dosages.<BR>" + _
                 " c. Repeat the resting energy test following any change to thyroid " + _
                 "status or thyroid medications to assess any changes in energy levels.</P> "
        subject = ""
        text = ""
        ' Slot 29, section 2 only. It has the same question wording as slot 16 in section 1, with
        ' text for the opposite case.
        questionArray(29) = {question, healthData, advice, subject, text}

        '1001 REP 6
        question = "Have you recently been sick?"
        healthData = "<P>An increased body temperature caused by an infection/illness can often " + _
                     "result in a higher than normal resting energy level [Gariballa &amp; Forster, 2006; " + _
                     "Long, Schaffel, Geiger, Schiller &amp; Blackmore, 1979].</P> "
        advice = "<P>a. Repeat the resting energy test when normal health has been resumed.</P> "
        subject = ""
        text = ""
        ' Slot 30, section 2 only.
        questionArray(30) = {question, healthData, advice, subject, text}

        '1001 REP 5
        question = "Are you currently stressed or anxious?"
        healthData = "<P>Adrenal hormones are released as part of the stress response and can have " + _
                     "a complicated and significant effect on mitochondrial function and energy " + _
                     "production. Both high and low levels of the glucocorticoid hormone Cortisol can contribute to impaired " + _
                     "mitochondrial function [Jing Du, McEwen &amp; Husseini, 2009] and can often result " + _
                     "in a higher than normal resting energy level.</p>"
        advice = "<P>a. Repeat the resting energy test when the client is more relaxed.<BR>" + _
                 " b. If a high REP score is recorded during the second test, consider pathology testing of " + _
                 "cortisol levels in the morning at around 8.00am to confirm or exclude stress as the cause " + _
                 "of a higher than normal resting energy level.<BR>" + _
                 " c. Perform daily relaxation exercises (meditation, yoga, extended time out) particularly after " + _
                 "periods of stress.<BR>" + _
                 "d. Repeat resting energy test after one month to evaluate any change to REP resulting " + _
                 "from stress management techniques or medications.</P>"
        subject = ""
        text = ""
        ' Slot 31, the last entry in the section 2 list.
        questionArray(31) = {question, healthData, advice, subject, text}

        '1100 RQ 6 REP 2
        question = "Do you generally experience symptoms of low energy?"
        healthData = "<P>Whilst the resting energy level has been recorded as normal, there are " + _
                     "other physiological reasons such as a high level of carbon dioxide production " + _
                     "(FECO2) that may result in symptoms of low energy.</P> "
        advice = "<P>Recommendation 1:<BR>" + _
                 "a. Check the mean carbon dioxide produced (FECO2).<BR>" + _
                 " b. If the mean FECO2 score is &gt; 4.5%, this would suggest that the client is " + _
                 "using too much glucose to produce energy and a dietary modification is necessary.<BR>" + _
                 " c. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to calculate the " + _
                 "client's glucose capacity and then prescribe 50 - 75% of the calculated liver capacity " + _
                 "(grams) of glucose per day. Apply the glucose restriction for 5 - 7 days. <BR>" + _
                 " d. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level. <BR>" + _
                 " e. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction. <BR>" + _
                 " f. If the mean FECO2 score has improved at the second test, develop an " + _
                 "eating plan based on 20% of the client's total daily energy expenditure " + _
                 "(TEE = resting energy + energy expended through activity) to calculate the " + _
                 "amount of glucose required per day.<BR> " + _
                 "<P>Recommendation 2:<BR>" + _
                 "a. Check the mean carbon dioxide produced (FECO2) to ensure the client is not " + _
                 "experiencing low energy due to hypoglycaemia.<br>" + _
                 "b. If the mean FECO2 score is &lt; 3.5% ask the client to consume 30 - 50 grams " + _
                 "of glucose and re-assess the client's energy level after 30 minutes.<BR>" + _
                 " c. If the mean FECO2 score is normal during the second test, this suggests " + _
                 "that hypoglycaemia and physiological stress was the likely cause of the low energy " + _
                 "in the first test. </P> "
        subject = ""
        text = ""
        ' Slots 32–34 make up the whole section 3 list.
        questionArray(32) = {question, healthData, advice, subject, text}

        '1010 RQ 11 REP 2
        question = "Do you store fat predominantly on the abdomen?"
        healthData = "<P>Storing fat on the abdomen is generally  an indication of high insulin " + _
                     "levels [Grundy, 1999; Lee, 1999].  Insulin directs the body to store fat " + _
                     "predominantly around the waist and stomach regions. To further exacerbate " + _
                     "this problem, an accumulation of fat (particularly abdominal fat) " + _
                     "manufactures the hormone estrogen. Too much estrogen causes a condition " + _
                     "known as estrogen dominance in which excess insulin is released and " + _
                     "consequently, more fat is stored around the stomach " + _
                     "[Nadal, Alonso-Magdalena, Soriano, Ropero &amp; Ivan Quesada, 2009; Stoll, 2002].</P> "
        advice = "<P>a. Consider pathology testing of fasting insulin and estrogen levels.</P> "
        subject = ""
        text = ""
        ' Slot 33, section 3 only.
        questionArray(33) = {question, healthData, advice, subject, text}

        '1010 REP 2 RQ 11
        question = "Are you having difficulty losing weight?"
        healthData = "<P>While the resting energy production has been recorded as normal, weight " + _
                     "control is not only dependent on energy expenditure. Other factors are important such as " + _
                     "total calorie intake, insulin and the type of nutrients consumed " + _
                     "[Grundy, 1999; Martinez, 2000].</P> " + _
                     "<P>It is very difficult to lose weight if one or all of the following " + _
                     "conditions exist;<BR> 1. If the calorie intake is higher than the calorie " + _
                     "expenditure.<BR> 2. If insulin is being released, and is chronically elevated.<BR> " + _
                     "3. If the glucose level is too high (as reflected by a high RQ score).</P> "
        advice = "<P>Recommendations for 1: <BR> " + _
                 "a. Request the client accurately records their food and fluid intake in grams over " + _
                 "5 - 7 consecutive days.<BR> " + _
                 "b. Calculate the client's average calorie intake per day and compare to their " + _
                 "resting energy level.<BR> " + _
                 "c. If the client's resting energy level is lower than their calorie intake, " + _
                 "advise the client to increase their daily calorie expenditure by participating " + _
                 "in moderate exercise for a minimum of 30 minutes per day and reduce " + _
                 "calorie intake through reduced portion size.</P> " + _
                 "<P>Recommendations for 2: <BR> " + _
                 "a. Check client test results for a high mean RQ score (&gt; 0.85) and a high " + _
                 "mean FECO2 level (&gt; 4.5%) which can indicate a condition of hyperglycaemia that " + _
                 "would in turn cause high or chronically elevated insulin levels. " + _
                 "[Follow the recommendations outlined in Section 3].<br>" + _
                 "b. Consider pathology testing of fasting insulin levels to confirm hyperinsulinaemia.<BR> " + _
                 "c. Consider pathology testing of cortisol levels in the morning at around 8.00 am to " + _
                 "exclude high cortisol levels as a reason for a high insulin level.<BR> " + _
                 "d. If the mean FECO2 score was &gt; 4.5% consider pathology testing of the sex hormones " + _
                 "to exclude a hormonal imbalance.<BR> " + _
                 "e. If the client is female, advise screening for Poly-Cystic Ovarian Syndrome (PCOS).</P> " + _
                 "<P>Recommendations for 3: <BR> " + _
                 "a. Check the client's mean RQ score and if &gt; 0.85, advise a reduction in " + _
                 "the daily glucose intake.<BR> " + _
                 "b. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to calculate " + _
                 "the client's glucose capacity and then prescribe 50 - 75% of the calculated liver " + _
                 "capacity (grams) of glucose per day. Apply the glucose restriction for 5 - 7 days. <BR> " + _
                 "c. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level. <BR> " + _
                 "d. Repeat the resting energy test within 5 - 7 days to determine the effect of " + _
                 "glucose restriction.<BR> " + _
                 "e. If the RQ  score has improved at the second test develop an eating plan " + _
                 "based on 20% of the client's total daily energy expenditure(TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of " + _
                 "glucose required per day.</P> "
        subject = ""
        text = ""
        ' Slot 34, the last of the section 3 list.
        questionArray(34) = {question, healthData, advice, subject, text}

        '1001 RQ 1(high)
        question = "High FECO2"
        healthData = "<P>A high FECO2 score (&gt; 4.5%) generally occurs when glucose is " + _
                     "the primary substrate (fuel) being used to generate energy.</P> " + _
                     "<P>Glucose is used as the primary fuel to generate energy when excessive " + _
                     "carbohydrate has been consumed, as a response to stress, during times of " + _
                     "hormonal imbalance (menstruation, PCOS or pregnancy) or as a reaction " + _
                     "to medication [Cockram &amp; Critchley, 1996; Golden et al., 2007; Mizock, 1995].</P> "
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth " + _
                 "to calculate the client's glucose capacity and then prescribe 50 - 75% of " + _
                 "the calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days.<BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level.<BR>" + _
                 " c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " d. If the mean FECO2 score has improved at the second test develop an eating " + _
                 "plan based on 20% of the client's total daily energy expenditure (TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of " + _
                 "glucose required per day.<BR>" + _
                 " e. If there is no change in the mean FECO2 score after a period of glucose " + _
                 "restriction recommend the client undertakes pathology for stress " + _
                 "(fasting cortisol levels), hormonal imbalance (if female [pregnancy, " + _
                 "Poly-Cystic Ovarian Syndrome or peri-menopause], if male [elevated " + _
                 "testosterone]) and fasting insulin.<BR>" + _
                 " f. If no adverse findings are detected, and the RQ and FECO2 remain " + _
                 "chronically elevated refer findings to Medical Practitioner to " + _
                 "investigate further.</P> "
        subject = ""
        text = ""
        ' Slots 35 and 36 open the section 4 list.
        questionArray(35) = {question, healthData, advice, subject, text}

        '1000 RQ 2(low)
        question = "Low FECO2"
        healthData = "<P>A lower than normal mean FECO2 score (&lt; 3.5%) generally suggests " + _
                     "a low availability of glucose for energy production which would typically " + _
                     "result in a low RQ score. Therefore the high RQ score recorded during this " + _
                     "test is most likely due to poor mitochondrial function (FEO2 &gt; 17%) " + _
                     "causing respiratory or physiological stress.</P> "
        advice = "<P>a. Check for indicators of respiratory stress such as a poor mean FEO2 " + _
                 "score (&gt; 17%) or high expired breathing volumes (ExVol) during the test.<BR>" + _
                 " b. Repeat the resting energy test after instructing the client to relax and " + _
                 "breath normally.<BR>" + _
                 "c. Compare the mean FEO2 scores of the two tests for any significant change. <BR>" + _
                 " d. If the mean FEO2 score is still higher than 17%, investigate the reasons " + _
                 "for poor mitochondrial function.<BR>" + _
                 " e. If hypoglycaemia is suspected advise the client to consume 30 - 50g of glucose " + _
                 "and repeat the resting energy test 30 minutes after consumption.<BR>" + _
                 "f. If the mean FECO2 score remains lower than normal (&lt; 3.5%) after the " + _
                 "glucose consumption, consider pathology testing to exclude Insulin Resistance " + _
                 "or Diabetes.<BR>" + _
                 "g. If the mean FECO2 score increases compared to the first energy test, " + _
                 "this indicates that the client was hypoglycaemic during the first resting " + _
                 "energy test causing a low FECO2 score.<BR>" + _
                 "h. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The " + _
                 "estimated glucose requirement is calculated at 20% of the client's total daily " + _
                 "energy expenditure (TEE = resting energy + energy expended through " + _
                 "activity).<BR>" + _
                 "i. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 "j. Repeat the resting energy test after 5 - 7 days to assess the mean RQ score. " + _
                 "Re-adjust the glucose intake based on the measured RQ score e.g. increase " + _
                 "the daily glucose load if the mean RQ score is still lower than normal.<BR>" + _
                 "k. Repeat the resting energy test after one month to ensure the RQ score " + _
                 "is within normal range.</P>"
        subject = ""
        text = ""
        ' Slot 36, second in the section 4 list.
        questionArray(36) = {question, healthData, advice, subject, text}

        '1001 FEO2 1
        question = "Was the FEO2 score &gt; 17.00 %"
        healthData = "<P>A high FEO2 indicates a lack of oxygen entering the cell and this " + _
                     "reduces the capacity of the cell's mitochondria to produce energy.</P> " + _
                     "<P>Many different reasons are possible to explain a restriction in the " + _
                     "amount of oxygen available at cellular level, for example if a client's " + _
                     "carbohydrate intake has been more than 50% over the last 24 hours. If the " + _
                     "consumption of carbohydrate is higher than can be stored in the muscle " + _
                     "and liver, the RQ score will be high indicating a state of hyperglycaemia.</P> "
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to " + _
                 "calculate the client's glucose capacity and then prescribe 50 - 75% of the " + _
                 "calculated liver capacity of glucose per day. Apply the glucose restriction " + _
                 "for a minimum of three days. <BR>" + _
                 " b. Advise the client to perform 20 - 30 minutes of moderate to intense " + _
                 "exercise daily for 3 - 5 days (as appropriate) to assist in lowering the " + _
                 "high glucose level. <BR>" + _
                 " c. Repeat the resting energy test within 3-5 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " d. If the mean FECO2 score has improved at the second test, recommend the " + _
                 "client continue with the eating plan before re-testing after 14 days.</P> "
        subject = ""
        text = ""
        ' Slot 37 is in no section list, so only InsertAllRecommendations prints it.
        questionArray(37) = {question, healthData, advice, subject, text}

        '1100 RQ 4 REP 6
        question = "Over the past 24 hours, has your carbohydrate intake been more " + _
                   "than 50% of the total intake?"
        healthData = "<p>If the consumption of carbohydrate is higher than can be stored in the muscle " + _
                     "and liver, the RQ score will be high, possibly indicating a state of hyperglycaemia.</p>"
        ' Two double quotes inside a Visual Basic literal give one quote character, so the output
        ' shows Tools in straight quotes; other entries use &quot; for the same result.
        advice = "<p>a. Use the Glucose Calculator in the ""Tools"" section of ECHealth " + _
                 "to calculate the client&apos;s glucose capacity. Prescribe 50 - 75% of the calculated " + _
                 "liver capacity (grams) of glucose per day. Apply glucose restriction for 5 - 7 days.<BR>" + _
                 "b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level.<BR>" + _
                 "c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 "d. If the mean RQ score has improved at the second test develop an eating " + _
                 "plan based on 20% of the client's total daily energy expenditure " + _
                 "(TEE = resting energy + energy expended through activity) to calculate the " + _
                 "amount of glucose required per day.</p>"
        subject = ""
        text = ""
        ' Slots 38–44 follow the shared 2–10 block in the section 4 list.
        questionArray(38) = {question, healthData, advice, subject, text}

        '1001 RQ 2
        question = "Do you normally consume a high percentage of carbohydrate per day?"
        healthData = "<P>If the consumption of carbohydrate is higher than can be stored in " + _
                     "the muscle and liver, the RQ score will be high possibly indicating a state " + _
                     "of hyperglycaemia.</P> "
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth " + _
                 "to calculate the client's glucose capacity and then prescribe 50 - 75% of " + _
                 "the calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days. <BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level. <BR>" + _
                 " c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction. <BR>" + _
                 " d. If the mean RQ score has improved at the second test develop an eating " + _
                 "plan based on 20% of the client's total daily energy expenditure (TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of " + _
                 "glucose required per day.</P> "
        subject = ""
        text = ""
        ' Slot 39, section 4 only.
        questionArray(39) = {question, healthData, advice, subject, text}

        '1000 REP 6 Sysmptom
        question = "Do you often feel sleepy or drowsy after eating?"
        healthData = "<P>This is usually a symptom of too much carbon dioxide in the body following " + _
                     "the consumption of a high carbohydrate meal [Thesen et al., 2012]. High levels of " + _
                     "carbon dioxide are reflected in a mean FECO2 score of &gt; 4.5%.</P> "
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth " + _
                 "to calculate the client's glucose capacity and then prescribe 50 - 75% of " + _
                 "the calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days. <BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level. <BR>" + _
                 " c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " d.If the mean RQ score has improved at the second test develop an " + _
                 "eating plan based on 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through " + _
                 "activity) to calculate the amount of glucose required per day.</P> "
        subject = ""
        text = ""
        ' Slot 40, section 4 only.
        questionArray(40) = {question, healthData, advice, subject, text}

        '1100 RQ 4
        question = "Are you currently stressed or anxious?"
        healthData = "<P>When the body is stressed or anxious, a &quot;fight or flight&quot; response " + _
                     "is initiated and the hormone cortisol is released. As part of the stress " + _
                     "response, the body generally prefers to use glucose to generate energy " + _
                     "instead of fat resulting in a higher than normal RQ score being recorded.</P> "
        advice = "<P>Recommendations 1:<BR>" + _
                 "a. Repeat the resting energy test when the client is more relaxed.<BR>" + _
                 " b. If a high RQ score is recorded during the second test, consider pathology " + _
                 "testing of cortisol levels in the morning at around 8.00am to confirm or " + _
                 "exclude stress as the cause of high RQ scores.<BR>" + _
                 " c. Perform daily relaxation exercises (meditation, yoga, extended time out) " + _
                 "particularly after periods of stress.<BR>" + _
                 "d. Repeat resting energy test after one month to evaluate any change to " + _
                 "RQ score resulting from stress management techniques or medications.</P>" + _
                 "<P>Recommendations 2:<BR>" + _
                 "a. Check the mean FECO2 score and if &lt; 3.5%, advise the client to eat " + _
                 "30 - 50 grams of glucose and repeat the resting energy test 30 minutes " + _
                 "after consuming the glucose.<BR>" + _
                 "b. If the FECO2 score increases compared the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first energy test " + _
                 "causing respiratory or physiological stress.<br>" + _
                 "c. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The " + _
                 "estimated glucose requirement is calculated at 20% of the client's total daily " + _
                 "energy expenditure (TEE = resting energy + energy expended through " + _
                 "activity).<br>" + _
                 "d. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<br>" + _
                 "e. Repeat the resting energy test after 5 - 7 days to assess the mean FECO2. " + _
                 "Re-adjust the glucose intake based on the measured mean FECO2 e.g. increase " + _
                 "the daily glucose load if the mean FECO2 is still lower than normal.<br>" + _
                 "f. Repeat the resting energy test after one month to ensure the mean FECO2 " + _
                 "is within normal range.</p>"
        subject = ""
        text = ""
        ' Slot 41, section 4 only. It shares its question wording with slot 31 but carries
        ' RQ-specific text.
        questionArray(41) = {question, healthData, advice, subject, text}

        '1011 REP 3 RQ 3
        question = "Are you taking any medication?"
        healthData = "<P>Some medications may cause a stress response or elevated blood sugar " + _
                     "levels (hyperglycaemia) resulting in a high RQ score. For example a very high " + _
                     "dosage of thyroxine may overstimulate the body and result in a high RQ score.</P> "
        advice = "<P>a. Advise the client to check with their Medical Practitioner on the physiological " + _
                 "effects of their medication on energy production.<BR>" + _
                 " b. If the Medical Practitioner makes any alteration to your medication, repeat " + _
                 "the resting energy test to evaluate the effect on energy production.</P>"
        subject = ""
        text = ""
        ' Slot 42, section 4 only.
        questionArray(42) = {question, healthData, advice, subject, text}

        '1101 RQ 5
        question = "Are you menopausal or menstruating? <i>(Female)</i>"
        healthData = "<P>Hormonal imbalances can often cause increased hunger and cravings for " + _
                     "carbohydrates. Consuming excessive carbohydrate often results in " + _
                     "hyperglycaemia and a high RQ score to be recorded.</P> "
        advice = "<P>a. Repeat the resting energy test when menstruation is completed.<BR>" + _
                 " b. If not menstruating, advise the client to consider pathology testing " + _
                 "for estrogen, progesterone, fasting glucose and insulin levels to identify " + _
                 "any abnormal results.<BR>" + _
                 " c. If the Medical Practitioner prescribes any medication, repeat " + _
                 "the resting energy test to evaluate the effect on energy production.</P> "
        subject = ""
        text = ""
        ' Slot 43, section 4 only.
        questionArray(43) = {question, healthData, advice, subject, text}

        '1101 RQ 6
        question = "Have you been diagnosed with PCOS? (Female)"
        healthData = "<P>Polycystic Ovarian Syndrome (PCOS) is a hormonal condition that " + _
                     "often results in hyperglycaemia and a high RQ score.</P> "
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth " + _
                 "to calculate the client's glucose capacity and then prescribe 50 - 75% of " + _
                 "the calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days. <BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level. <BR>" + _
                 " c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " d. If the mean RQ score has improved at the second test develop an eating " + _
                 "plan based on 20% of the client's total daily energy expenditure (TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of " + _
                 "glucose required per day.</P> "
        subject = ""
        text = ""
        ' Slot 44, the last entry in the section 4 list.
        questionArray(44) = {question, healthData, advice, subject, text}

        '1101 RQ 7
        question = "Did you rate highly on the Carbohydrate Intolerance questionnaire"
        healthData = "<P>Carbohydrate intolerance reflects the inability for the body to process " + _
                     "and metabolise carbohydrate  normally and can be related to insulin resistance; " + _
                     "a precursor to Type II diabetes.</P> "
        advice = "<P>a. It is very important to moderate the client's intake of carbohydrates, " + _
                 "and ensure that they understand the effects different carbohydrate foods " + _
                 "can have on insulin production.<BR>" + _
                 "b. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth " + _
                 "to calculate the client's glucose capacity and then prescribe 50 - 75% " + _
                 "of the calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days.<BR>" + _
                 " c. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily for 5 - 7 days (as appropriate).<BR>" + _
                 "d. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 "e. If improved at the second test develop an eating plan based on 20% of the " + _
                 "client's total daily energy expenditure (TEE = resting energy + energy " + _
                 "expended through activity) to calculate the amount of glucose " + _
                 "required per day.<BR>" + _
                 "f. If there is no significant change to the RQ score refer client for " + _
                 "pathology testing to investigate Insulin Resistance and Diabetes.</P>"
        subject = ""
        text = ""
        ' Slot 45 is listed third in section 4, straight after 35 and 36.
        questionArray(45) = {question, healthData, advice, subject, text}

        ' 1101 FEO2 1 RQ 1 High - Low
        question = "High FECO2"
        healthData = "<P>A higher than normal mean FECO2 score (&gt; 4.5%) indicates " + _
                     "that glucose is the primary fuel being used to generate energy. However " + _
                     "this is not reflected when interpreting the RQ score using traditional means.</P> " + _
                     "<P>This commonly occurs with hyperinsulinaemia where the chronically elevated " + _
                     "insulin levels prevents fat burning in the energy production process. </P> "
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of the " + _
                 "ECHealth to calculate the client's glucose capacity and then prescribe 50 - 75% " + _
                 "of the calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days.<BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level.<BR>" + _
                 " c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " d. If the mean FECO2 score has improved at the second test develop an eating " + _
                 "plan based on 20% of the client's total daily energy expenditure (TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of " + _
                 "glucose required per day.<BR>" + _
                 " e. If there is no change in the mean FECO2 score after a period of glucose " + _
                 "restriction, recommend the client undertakes pathology for stress " + _
                 "(fasting cortisol levels), hormonal imbalance (elevated testosterone) and fasting insulin.<BR>" + _
                 " f. If no adverse findings are detected and the FECO2 remains " + _
                 "chronically elevated, refer findings to a Medical Practitioner to " + _
                 "investigate further.</P> "
        subject = ""
        text = ""
        ' Slots 46–53 form the section 5 list, together with the shared entries 61–64.
        questionArray(46) = {question, healthData, advice, subject, text}

        ' 1000 FEO2 1 RQ 2 Low
        question = "Low FECO2"
        healthData = "<P>A lower than normal FECO2 score (&lt; 3.5%) indicates that low levels " + _
                     "of glucose are being used to manufacture energy and fat is being used " + _
                     "as the primary fuel source.</P> "
        advice = "<P>a. Check breathing rate and volume to exclude hypoventilation.<BR>" + _
                 " b. Advise the client to consume 30 - 50 grams of glucose and repeat the " + _
                 "resting energy test 30 minutes after consumption.<BR>" + _
                 " c. If the FECO2 score remains lower than normal (&lt; 3.5%) after the glucose " + _
                 "consumption, consider pathology testing to exclude Insulin Resistance " + _
                 "or Diabetes.<BR>" + _
                 " d. If the FECO2 score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test causing a low RQ score.<BR>" + _
                 " e. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 " f. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 " g. Repeat the resting energy test after 5 - 7 days to assess the mean RQ score. " + _
                 "Re-adjust the glucose intake based on the measured RQ score e.g. increase the " + _
                 "daily glucose load if the mean RQ score is still lower than normal.<BR>" + _
                 " h. Repeat the resting energy test after one month to ensure the RQ score " + _
                 "is within normal range.</P> "
        subject = ""
        text = ""
        ' Slot 47, second in the section 5 list.
        questionArray(47) = {question, healthData, advice, subject, text}

        '1000 RQ 10 Male
        question = "Are you eating a very low carbohydrate diet?"
        healthData = "<P>Not consuming enough carbohydrate per day can result in " + _
                     "hypoglycaemia as reflected by a lower than normal mean RQ score.</P> "
        advice = "<P>a. Advise the client to consume 30 - 50 grams of glucose and repeat the " + _
                 "resting energy test 30 minutes after consumption.<BR>" + _
                 " b. If the mean RQ score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test causing a low RQ score.<BR>" + _
                 " c. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 " d. Develop a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 " e. Repeat the resting energy test after 5 - 7 days to assess the mean RQ score. " + _
                 "Re-adjust the glucose intake based on the measured RQ score (e.g. increase " + _
                 "the daily glucose load if the mean RQ score is still lower than normal).<BR>" + _
                 " f. Repeat the resting energy test after one month to ensure the RQ score " + _
                 "is within normal range.</P> "
        subject = ""
        text = ""
        ' Slot 48, section 5 only.
        questionArray(48) = {question, healthData, advice, subject, text}

        '1000 RQ 9 Male
        question = "Have you performed sustained high intensity exercise in the past 24 hours?"
        healthData = "<P>Undertaking exercise at a moderate to high intensity causes the body " + _
                     "to use glucose reserves for energy production. A lower than normal mean " + _
                     "RQ score generally indicates that the body's glucose stores are low.</P> "
        advice = "<P>a. Advise the client to consume 30 - 50 grams of glucose and repeat the resting " + _
                 "energy test 30 minutes after consumption.<BR>" + _
                 " b. If the mean RQ score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test causing a low RQ score.<BR>" + _
                 " c. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to " + _
                 "calculate the client's liver glucose capacity. Prescribe carbohydrate replacement " + _
                 "of approximately 75% - 90% of the calculated glucose capacity. The replacement " + _
                 "should be consumed 2 - 3 hours after a sustained exercise session. <BR>" + _
                 " d. Repeat the resting energy test within 5 - 7 days to re-assess the RQ score " + _
                 "to ensure adequate glucose replacement.</P> "
        subject = ""
        text = ""
        ' Slot 49, section 5 only.
        questionArray(49) = {question, healthData, advice, subject, text}

        '1000 RQ 7 Ex 8 Male
        question = "Have you fasted for more than 12 hours?"
        healthData = "<P>Not consuming adequate carbohydrate may result in a lower than " + _
                     "normal mean RQ score.</P> "
        advice = "<P>a. Advise the client to consume 30 - 50 grams of glucose and repeat " + _
                 "the resting energy test 30 minutes after consumption.<BR>" + _
                 " b. If the mean RQ score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test resulting in a low RQ score.<BR>" + _
                 " c. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 " d. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 " e. Repeat the resting energy test after 5 - 7 days to assess the mean RQ score. " + _
                 "Re-adjust the glucose intake based on the measured RQ score e.g. increase the " + _
                 "daily glucose load if the mean RQ score is still lower than normal.<BR>" + _
                 " f. Repeat the resting energy test after one month to ensure the RQ score " + _
                 "is within normal range.</P> "
        subject = ""
        text = ""
        ' Slot 50, section 5 only.
        questionArray(50) = {question, healthData, advice, subject, text}

        '1000 All
        question = "Do you have Diabetes?"
        healthData = "<P>Diabetes is a condition which impacts glucose utilisation.</P> "
        advice = "<P>a. Consult with Medical Practitioner for monitoring and management.</P> "
        subject = ""
        text = ""
        ' Slot 51, section 5 only.
        questionArray(51) = {question, healthData, advice, subject, text}

        '1100 RQ 9 REP 4
        question = "Do you feel low in energy and exhausted?"
        healthData = "<P>Adrenal exhaustion can contribute to hypoglycaemia (low blood sugar levels) " + _
                     "and can result in a low RQ score.</P> "
        advice = "<P>a. Consider pathology testing of cortisol and DHEA-S levels in the morning around " + _
                 "8am to investigate the state of the adrenal glands.</P> "
        subject = ""
        text = ""
        ' Slot 52 prints last in section 5, after the shared 61–64 block.
        questionArray(52) = {question, healthData, advice, subject, text}

        '1111 REP 1
        question = " Did you rate highly in the Carbohydrate Intolerance questionnaire?"
        healthData = "<P>Carbohydrate  intolerance reflects the inability for the body to " + _
                     "process and metabolise carbohydrate normally and can be related " + _
                     "to insulin resistance; a precursor to Type II diabetes.</P> "
        advice = "<P>a. It is very important to moderate the client's intake of carbohydrates, " + _
                 "and ensure that they understand the effects different carbohydrate foods " + _
                 "can have on insulin production.<BR>" + _
                 "b. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to " + _
                 "calculate the client's glucose capacity and then prescribe 50 - 75% of the " + _
                 "calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days.<BR>" + _
                 " c. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily for 5 - 7 days (as appropriate).<BR>" + _
                 " d. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " e. If improved at the second test develop an eating plan based on 20% of t" + _
                 "he client's total daily energy expenditure (TEE = resting energy + energy " + _
                 "expended through activity) to calculate the amount of glucose required " + _
                 "per day.<BR>" + _
                 "f. If there is no significant change to the RQ score refer client for " + _
                 "pathology testing to investigate Insulin Resistance and Diabetes.</P>"
        subject = ""
        text = ""
        ' Slot 53 prints third in section 5, after 46 and 47.
        questionArray(53) = {question, healthData, advice, subject, text}


        '1101 FEO2 1 RQ 1 High Male
        question = "High FECO2"
        healthData = "<P>A higher than normal mean FECO2 score (&gt; 4.5%) indicates " + _
                     "that glucose is the primary fuel being used to generate energy " + _
                     "however this is not reflected when interpreting the RQ score using " + _
                     "traditional means.</P> " + _
                     "<P>This commonly occurs with hyperinsulinaemia where the insulin prevents " + _
                     "any fat burning in the energy production process. </P> "
        advice = "<P>a. Use the Glucose Calculator in the &quot;Tools&quot; section of the ECHealth " + _
                 "software to calculate the client's glucose storage capacity and then prescribe " + _
                 "50 - 75% of the calculated liver capacity (grams) of glucose per day. Apply " + _
                 "glucose restriction for 5 - 7 days.<BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level.<BR>" + _
                 " c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " d. If the mean FECO2 score has improved at the second test develop an eating " + _
                 "plan based on 20% of the client's total daily energy expenditure (TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of " + _
                 "glucose required per day.<BR>" + _
                 " e. If there is no change in the mean FECO2 scores after a period of glucose " + _
                 "restriction recommend the client undertakes pathology for stress " + _
                 "(fasting cortisol levels), hormonal imbalance (pregnancy, Polycystic " + _
                 "Ovarian Syndrome or peri-menopause) and fasting insulin.<BR>" + _
                 " f. If no adverse findings are detected, and the FECO2 remains chronically " + _
                 "elevated refer findings to Medical Practitioner to " + _
                 "investigate further.</P> "
        subject = ""
        text = ""
        ' Slots 54–60, 65 and 66 belong only to section 6; slots 61–64 are shared with section 5.
        questionArray(54) = {question, healthData, advice, subject, text}


        '1000 FEO2 1 RQ 2 Low Male
        question = "Low FECO2"
        healthData = "<P>A lower than normal FECO2 score (&lt; 3.5%) indicates that low levels " + _
                     "of glucose are being used to manufacture energy and fat is being used " + _
                     "as the primary fuel source.</P> "
        advice = "<P>a. Check breathing rate and volume to exclude hypoventilation.<BR>" + _
                 " b. Advise the client to consume 30 - 50 grams of glucose and repeat the " + _
                 "resting energy test 30 minutes after consumption.<BR>" + _
                 " c. If the FECO2 score remains lower than normal (&lt; 3.5%) after the glucose " + _
                 "consumption, consider pathology testing to exclude Insulin Resistance or " + _
                 "Diabetes.<BR>" + _
                 " d. If the FECO2 score increases compared to the first energy test, this indicates " + _
                 "that the client was hypoglycaemic during the first resting energy test causing " + _
                 "a low RQ score.<BR>" + _
                 " e. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 " f. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 " g. Repeat the resting energy test after 5 - 7 days to assess the mean RQ score. " + _
                 "Re-adjust the glucose intake based on the measured RQ score e.g. increase the " + _
                 "daily glucose load if the mean RQ score is still lower than normal.<BR>" + _
                 " h. Repeat the resting energy test after one month to ensure the RQ score " + _
                 "is within normal range.</P> "
        subject = ""
        text = ""
        ' Slot 55, second in the section 6 list.
        questionArray(55) = {question, healthData, advice, subject, text}

        '1000 RQ 10 Male
        question = "Are you eating a very low carbohydrate diet?"
        healthData = "<P>Not consuming enough carbohydrate per day can result in hypoglycaemia " + _
                     "as reflected by a lower than normal mean RQ score.</P> "
        advice = "<P>a. Advise the client to consume 30 - 50 grams of glucose and repeat the " + _
                 "resting energy test 30 minutes after consumption.<BR>" + _
                 " b. If the mean RQ score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test causing a low RQ score.<BR>" + _
                 " c. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 " d. Develop a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 " e. Repeat the resting energy test after 5 - 7 days to assess the mean RQ score. " + _
                 "Re-adjust the glucose intake based on the measured RQ score (e.g. increase " + _
                 "the daily glucose load if the mean RQ score is still lower than normal).<BR>" + _
                 " f. Repeat the resting energy test after one month to ensure the RQ score " + _
                 "is within normal range.</P> "
        subject = ""
        text = ""
        ' Slot 56, section 6 only.
        questionArray(56) = {question, healthData, advice, subject, text}

        '1000 RQ 9 Male
        question = "Have you performed sustained high intensity exercise in the past 24 hours?"
        healthData = "<P>Performing exercise at a moderate to high intensity causes the body " + _
                     "to use glucose reserves for energy production. A lower than normal mean " + _
                     "RQ score generally indicates that the body's glucose stores are very low.</P> "
        advice = "<P>a. Advise the client to consume 30 - 50 grams of glucose and repeat the resting " + _
                 "energy test 30 minutes after consumption.<BR>" + _
                 " b. If the mean RQ score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test causing a low RQ score.<BR>" + _
                 " c. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to " + _
                 "calculate the client's liver glucose capacity. Prescribe carbohydrate replacement " + _
                 "of approximately 75% - 90% of the calculated glucose capacity. The replacement " + _
                 "should be consumed 2 - 3 hours after a sustained exercise session. <BR>" + _
                 " d. Repeat the resting energy test within 5 - 7 days to re-assess the RQ score " + _
                 "to ensure adequate glucose replacement.</P> "
        subject = ""
        text = ""
        ' Slot 57, section 6 only.
        questionArray(57) = {question, healthData, advice, subject, text}


        '1000 RQ 7 Ex 8 Male
        question = "Have you fasted for more than 12 hours?"
        healthData = "<P>Not consuming adequate carbohydrate per day may result in a lower " + _
                     "than normal mean RQ score.</P> "
        advice = "<P>a. Advise the client to consume 30 - 50 grams of glucose and repeat the " + _
                 "resting energy test 30 minutes after consumption.<BR>" + _
                 " b. If the mean RQ score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test resulting in a low RQ score.<BR>" + _
                 " c. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 "d. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 " e. Repeat the resting energy test after 5 - 7 days to assess the mean RQ score. " + _
                 "Re-adjust the glucose intake based on the measured RQ score e.g. increase the " + _
                 "daily glucose load if the mean RQ score is still lower than normal.<BR>" + _
                 " f. Repeat the resting energy test after one month to ensure the RQ score " + _
                 "is within normal range.</P> "
        subject = ""
        text = ""
        ' Slot 58, section 6 only.
        questionArray(58) = {question, healthData, advice, subject, text}


        '1000 All Male
        question = "Do you have Diabetes?"
        healthData = "<P>Diabetes is a condition which impacts glucose utilisation.</P> "
        advice = "<P>a. Consult with Medical Practitioner for monitoring and management.</P> "
        subject = ""
        text = ""
        ' Slot 59, section 6 only.
        questionArray(59) = {question, healthData, advice, subject, text}

        '1101 RQ 6 FEO2 1
        question = "Are you currently pre-menopausal, pre-menstrual or menstruating?"
        healthData = "<P>Hormonal imbalance and estrogen dominance in particular can " + _
                     "often result in high insulin levels. Insulin is a hormone that directs the " + _
                     "body to use glucose for energy production and as the glucose reserves are " + _
                     "depleted, this may result in hypoglycaemia and a low mean RQ score " + _
                     "[Brun, Fedou &amp; Mercier, 2000].</P>"
        advice = "<P>a. Advise the client to consume 30 - 50 grams of glucose and repeat the " + _
                 "resting energy test 30 minutes after consumption.<BR>" + _
                 " b. If the mean RQ score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test resulting in a low RQ score.<BR>" + _
                 " c. Use the client's resting energy level to calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 "d. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day and encourage regular eating.<BR>" + _
                 " e. Perform a repeat energy test at approximately Day 7 of a new menstrual " + _
                 "cycle to re-assess the mean RQ score and re-adjust the carbohydrate intake " + _
                 "per day if required.<BR>" + _
                 " f. If peri-menopausal or menopausal, consider testing of the sex hormones " + _
                 "to identify hormonal imbalance or estrogen dominance. </P> "
        subject = ""
        text = ""
        ' Slot 60 prints last in section 6.
        questionArray(60) = {question, healthData, advice, subject, text}


        '1101 RQ 2 FEO2 1
        question = "Are you having difficulty losing weight?"
        healthData = "<P>While a low mean RQ score generally reflects high fat burning, it is likely that " + _
                     "this is not the case. Instead the low mean RQ score reflects very low glucose " + _
                     "availability likely to due to chronically high insulin levels.</P> " + _
                     "<P>One of the roles of insulin is to conserve fat stores while using glucose " + _
                     "to generate energy, but if the glucose is depleted a low RQ score may " + _
                     "result. </P> "
        advice = "<P>a. Discuss with the client pathology testing of fasting glucose, insulin and " + _
                 "cortisol levels to confirm hypoglycaemia and/or hyperinsulinaemia. </P> "
        subject = ""
        text = ""
        ' Slots 61–64 are in both low RQ lists and print after the entries specific to each list.
        questionArray(61) = {question, healthData, advice, subject, text}


        '1101 RQ 1 Symtom Low
        question = "Do you have to eat in the mornings?"
        healthData = "<P>A lower than normal mean RQ score can reflect low blood sugar levels " + _
                     "(hypoglycaemia) possibly resulting from high insulin levels " + _
                     "[Brun, Fedou &amp; Mercier, 2000].  Hunger is a common symptom of hypoglycaemia.</P> "
        advice = "<P>a. Discuss with the client pathology testing of fasting glucose, insulin " + _
                 "and cortisol levels to confirm hypoglycaemia.</P> "
        subject = ""
        text = ""
        ' Slot 62, sections 5 and 6.
        questionArray(62) = {question, healthData, advice, subject, text}


        '1101 RQ 5 Low
        question = "Do you feel light-headed, low in energy and slightly irritable if not eating carbohydrates?"
        healthData = "<P>A lower than normal mean RQ score can reflect low blood sugar levels " + _
                     "(hypoglycaemia) possibly resulting from high insulin levels " + _
                     "[Brun, Fedou &amp; Mercier, 2000]. Light-headedness, headache and irritability " + _
                     "are common symptoms of hypoglycaemia.</P> "
        advice = "<P>a. Discuss with the client pathology testing of fasting glucose, insulin " + _
                 "and cortisol levels to confirm or exclude hypoglycaemia.</P> "
        subject = ""
        text = ""
        ' Slot 63, sections 5 and 6.
        questionArray(63) = {question, healthData, advice, subject, text}


        '1101 RQ 1 Male  Low
        question = "Are you taking any medications (contraceptive, insulin)?"
        healthData = "<P>A lower than normal mean RQ score can reflect low blood sugar levels " + _
                     "(hypoglycaemia) possibly resulting from high insulin levels " + _
                     "[Brun, Fedou &amp; Mercier, 2000].</P> "
        advice = "<P>a. Advise the client to consult with their Medical Practitioner to determine " + _
                 "the effects of your medication on the endocrine system.<BR>" + _
                 "b. Perform a repeat resting energy test following any change to the medication " + _
                 "(e.g. dosage, rate) to assess the effect on the RQ score.</P> "
        subject = ""
        text = ""
        ' Slot 64, the last of the block shared by sections 5 and 6.
        questionArray(64) = {question, healthData, advice, subject, text}


        '1101 RQ 4 Male Low
        question = "Do you feel low in energy and exhausted?"
        healthData = "<P>Adrenal exhaustion can contribute to hypoglycaemia (low blood sugar levels) " + _
                     "and result in a low RQ score.</P> "
        advice = "<P>a. Consider pathology testing of cortisol and DHEA-S levels in the morning " + _
                 "around 8 am to investigate the performance of the adrenal glands.</P> "
        subject = ""
        text = ""
        ' Slot 65, section 6 only.
        questionArray(65) = {question, healthData, advice, subject, text}


        '1111 RQ 3 Low Male
        question = "Did you rate highly in the Carbohydrate Intolerance questionnaire?"
        healthData = "<P>Carbohydrate  intolerance reflects the inability for the body to process " + _
                     "and metabolise carbohydrate normally and can be related to insulin resistance; " + _
                     "a precursor to Type II diabetes.</P> "
        advice = "<P>a. It is very important to moderate the client's intake of carbohydrates, " + _
                 "and ensure that they understand the effects different carbohydrate foods " + _
                 "can have on insulin production.<BR>" + _
                 "b. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to " + _
                 "calculate the client's glucose capacity and then prescribe 50 - 75% of the " + _
                 "calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days.<BR>" + _
                 " c. Advise the client to perform 20 - 30 minutes of moderate to intense " + _
                 "exercise daily for 5 - 7 days (as appropriate).<BR>" + _
                 " d. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 " e. If improved at the second test develop an eating plan based on 20% of t" + _
                 "he client's total daily energy expenditure (TEE = resting energy + energy " + _
                 "expended through activity) to calculate the amount of glucose required " + _
                 "per day.<BR>" + _
                 "f. If there is no significant change to the RQ score refer client for " + _
                 "pathology testing to investigate Insulin Resistance and Diabetes.</P> "
        subject = ""
        text = ""
        ' Slot 66 prints third in section 6.
        questionArray(66) = {question, healthData, advice, subject, text}


        '1101 RQ 1 FEO2 1 High male
        question = "High FECO2"
        healthData = "<P>A higher than normal mean FECO2 score (&gt; 4.5%) indicates that glucose " + _
                     "is the primary fuel being used to generate energy however this is not " + _
                     "reflected when interpreting the RQ score using traditional means.</P> " + _
                     "<P>This commonly occurs with hyperinsulinaemia where the insulin prevents " + _
                     "any fat burning in the energy production process. </P> "
        advice = "<P>a. Use the Glucose Calculator in the ""Tools"" section of ECHealth " + _
                 "to calculate the client's glucose capacity and then prescribe 50 - 75% of " + _
                 "the calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days.<BR>" + _
                 " b. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level.<BR>" + _
                 "c. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR>" + _
                 "d. If the mean FECO2 score has improved at the second test develop an eating " + _
                 "plan based on 20% of the client's total daily energy expenditure (TEE = resting " + _
                 "energy + energy expended through activity) to calculate the amount of " + _
                 "glucose required per day.<br>" + _
                 "e. If there is no change in the mean FECO2 score after a period of glucose " + _
                 "restriction recommend the client undertakes pathology for stress " + _
                 "(fasting cortisol levels), hormonal imbalance (if female " + _
                 "[pregnancy, Polycystic Ovarian Syndrome or peri-menopause], if male " + _
                 "[elevated testosterone]) and fasting insulin.<BR>" + _
                 "f. If no adverse findings are detected and the FECO2 remains chronically " + _
                 "elevated refer to a Medical Practitioner to " + _
                 "investigate further."
        subject = ""
        text = ""
        ' Slots 67–70 form the section 7 list, in numeric order.
        questionArray(67) = {question, healthData, advice, subject, text}


        '1100 FEO2 1 RQ 9 Low
        question = "Low FECO2"
        healthData = "<P>FECO2 score (&lt; 3.5%) indicates that low levels of glucose are " + _
                     "being used to manufacture energy and fat is being used as the primary " + _
                     "fuel source however this is not reflected when interpreting the RQ score " + _
                     "using traditional means.</P> "
        advice = "<P>a. Check breathing rate and volume to exclude hypoventilation.<BR>" + _
                 "b. Advise the client to consume 30 - 50 grams of glucose and repeat the " + _
                 "resting energy test 30 minutes after consumption.<BR>" + _
                 "c. " + _
                 "If the mean FECO2 score remains lower than normal (&lt;3.5%) after the " + _
                 "glucose consumption, consider pathology testing to exclude Insulin Resistance " + _
                 "or Diabetes.<BR>" + _
                 "d. If the mean FECO2 score increases compared to the first energy test, this " + _
                 "indicates that the client was hypoglycaemic during the first resting energy " + _
                 "test causing a low FECO2.<BR>" + _
                 "e. Using the client's resting energy level calculate the minimum amount of " + _
                 "glucose required per day to prevent a state of hypoglycaemia. The estimated " + _
                 "glucose requirement is calculated at 20% of the client's total daily energy " + _
                 "expenditure (TEE = resting energy + energy expended through activity).<BR>" + _
                 "f. Prescribe a daily nutritional plan that includes the minimum glucose " + _
                 "requirement per day.<BR>" + _
                 "g. Repeat the resting energy test after 5 - 7 days to assess the mean FECO2 " + _
                 "score. Re-adjust the glucose intake based on the measured FECO2 score e.g. " + _
                 "increase the daily glucose load if the mean FECO2 score is still lower than " + _
                 "normal.<BR>" + _
                 "h. Repeat the resting energy test after one month to ensure the mean FECO2 " + _
                 "score is within normal range.</P>"
        subject = ""
        text = ""
        ' Slot 68, section 7 only.
        questionArray(68) = {question, healthData, advice, subject, text}

        '1010 REP 2 RQ 11 High Male
        question = "Do you store fat predominantly on the abdomen?"
        healthData = "<P>Storing fat on the abdomen is generally an indication of high insulin " + _
                     "levels [Grundy, 1999; Lee, 1999]. Insulin directs the body to store fat " + _
                     "predominantly around the waist and the stomach regions. <BR> " + _
                     "To further exacerbate this problem, an accumulation of fat (particularly " + _
                     "abdominal fat) manufactures the  hormone estrogen. Too much estrogen may " + _
                     "lead to a condition known as estrogen dominance in which even more insulin " + _
                     "is released and consequently, more fat stored around the stomach " + _
                     "[Nadal, Alonso-Magdalena, Soriano, Ropero &amp; Ivan Quesada, 2009; Stoll, 2002].</P> "
        advice = "<P>a. Consider pathology testing of fasting insulin and estrogen levels.</P> "
        subject = ""
        text = ""
        ' Slot 69, section 7 only.
        questionArray(69) = {question, healthData, advice, subject, text}


        '1010 REP 2 RQ 11 Norm Male
        question = "Are you having difficulty losing weight?"
        healthData = "<P>While RQ was measured as normal, weight control is dependent on other " + _
                     "factors such as total calorie intake, insulin and the type of nutrients " + _
                     "consumed.<BR> " + _
                     "It is very difficult to lose weight if one or all of the following conditions exist;<BR> " + _
                     "1. If the calorie intake is higher than the calorie expenditure.<BR> " + _
                     "2. If insulin is being released at rest.</P> "
        advice = "<P>Recommendations for 1: <BR> " + _
                 "a. Request the client accurately records their food and fluid intake over " + _
                 "5 - 7 consecutive days.<BR> " + _
                 "b. Calculate the client's average calorie intake per day and compare to " + _
                 "their resting energy level.<BR> " + _
                 "c. If the client's resting energy level is lower than their calorie intake, " + _
                 "advise the client to increase their daily calorie expenditure by " + _
                 "participating in moderate exercise for a minimum of 30 minutes per day and " + _
                 "reduce calorie intake through reduced portion size.</P> " + _
                 "<P>Recommendations for 2: <BR> " + _
                 "a. Consider pathology testing of fasting insulin levels to confirm hyperinsulinaemia.<BR> " + _
                 "b. Advise a reduction in the daily glucose intake.<BR> " + _
                 "c. Use the Glucose Calculator in the &quot;Tools&quot; section of ECHealth to " + _
                 "calculate the client's glucose capacity and then prescribe 50 - 75% of the " + _
                 "calculated liver capacity (grams) of glucose per day. Apply glucose " + _
                 "restriction for 5 - 7 days. <BR> " + _
                 "d. Advise the client to participate in 20 - 30 minutes of moderate to intense " + _
                 "exercise daily (as appropriate) to assist in lowering the high glucose level. <BR> " + _
                 "e. Repeat the resting energy test within 5 - 7 days to determine the effect " + _
                 "of glucose restriction.<BR> " + _
                 "f. If improved at the second test develop an eating plan based on 20% of the " + _
                 "client's total daily energy expenditure (TEE = resting energy + energy " + _
                 "expended through activity) to calculate the amount of glucose required " + _
                 "per day.<BR>" + _
                 "g. If no change advise the client to undertake pathology testing of the sex " + _
                 "hormones and cortisol in the morning around 8am to exclude a hormonal " + _
                 "imbalance.</P> "
        subject = ""
        text = ""
        ' Slot 70 is the last entry; questionArray has no slot beyond it.
        questionArray(70) = {question, healthData, advice, subject, text}

    End Sub

    ''' <summary>
    ''' Get the approriate RQ score given particular ranges
    ''' for the glucose
    ''' </summary>
    ''' <param name="RQ">mean RQ score</param>
    ''' <returns>Glucose element of the RQ score.</returns>
    ''' <remarks></remarks>
    Public Function getGlucose(ByRef RQ As Double)

        ' The function has no As clause, so it returns Object. The boxed value is an Integer for
        ' whole-number results such as 0, 6 or 100 and a Double otherwise. Callers that convert to
        ' Double see the same number in both cases.
        Dim valString As String
        Dim GLUCOSEInt As Object ' Value used for score of glucose in percentage
        Dim tempGlucose As Double

        ' Inital glucose value set to 0
        GLUCOSEInt = 0

        ' If the value of RQ for the low band then set value to 0% to avoid
        ' overflow problems
        If RQ <= 0.703 Then
            ' Every RQ at or below 0.703 maps to 0%, so the table below sees only values above
            ' that.
            GLUCOSEInt = 0
            Return (GLUCOSEInt)
        End If

        ' Compute the bands from 0% to 100% inclusive
        If (RQ <= 1.0) Then

            ' RQ is scaled to hundredths and formatted with no decimals, which rounds it. RQ
            ' 0.8249 gives 82.49, then "82", which selects 41.4%.
            tempGlucose = RQ * 100.0
            valString = tempGlucose.ToString("F0")   ' round to 0 decimal places

            ' The text is compared with whole-number Case values. An RQ just above 0.703 but below
            ' 0.705 formats as "70", which matches no Case, so the result stays 0. Between
            ' neighbouring cases the percentage rises by 2.0 to 3.7 points.
            Select Case valString
                Case 71
                    GLUCOSEInt = 2.3 '2.3%
                Case 72
                    GLUCOSEInt = 6 '6%
                Case 73
                    GLUCOSEInt = 9.6 '9.6%
                Case 74
                    GLUCOSEInt = 13.2 '13.2%
                Case 75
                    GLUCOSEInt = 16.8 '16.8%
                Case 76
                    GLUCOSEInt = 20.4 '20.4%
                Case 77
                    GLUCOSEInt = 23.9 '23.9%
                Case 78
                    GLUCOSEInt = 27.4 '27.4%
                Case 79
                    GLUCOSEInt = 31 '31%
                Case 80
                    GLUCOSEInt = 34.5 '34.5%
                Case 81
                    GLUCOSEInt = 38 '38%
                Case 82
                    GLUCOSEInt = 41.4 '41.4%
                Case 83
                    GLUCOSEInt = 44.9 '44.9%
                Case 84
                    GLUCOSEInt = 48.3 '48.3%
                Case 85
                    GLUCOSEInt = 51.7 '51.7%
                Case 86
                    GLUCOSEInt = 55.1 '55.1%
                Case 87
                    GLUCOSEInt = 58.5 '58.5%
                Case 88
                    GLUCOSEInt = 61.9 '61.9%
                Case 89
                    GLUCOSEInt = 65.3 '65.3
                Case 90
                    GLUCOSEInt = 68.6 '68.6%
                Case 91
                    GLUCOSEInt = 71.9 '71.9%
                Case 92
                    GLUCOSEInt = 75.3 '75.3%
                Case 93
                    GLUCOSEInt = 78.6 '78.6%
                Case 94
                    GLUCOSEInt = 81.8 '81.8%
                Case 95
                    GLUCOSEInt = 85.1 '85.1
                Case 96
                    GLUCOSEInt = 88.4 '88.4%
                Case 97
                    GLUCOSEInt = 91.6 '91.6%
                Case 98
                    GLUCOSEInt = 94.8 '94.8%
                Case 99
                    GLUCOSEInt = 98 '98%
                ' An RQ of exactly 1.00 gives 100; any larger RQ takes the formula branch.
                Case 100
                    GLUCOSEInt = 100 '100%
            End Select

        Else
            ' Compute the other bands over 100%  

            tempGlucose = ((287.47 * Math.Log(RQ)) + 99.339)

            ' Above RQ 1.0 the percentage is 287.47 × ln(RQ) + 99.339, rounded to one decimal by
            ' formatting and parsing back. RQ 1.05 gives 113.4. Just above 1.0 the formula is near
            ' 99.3, so RQ 1.001 yields 99.6, which is below the 100 returned at exactly 1.00.
            GLUCOSEInt = CDbl(tempGlucose.ToString("F1"))

        End If

        ' Single exit for both branches; only the low band returns earlier.
        Return (GLUCOSEInt)

    End Function

    ''' <summary>
    ''' Get the name of the file containing REP image to display
    ''' on the report.
    ''' </summary>
    ''' <param name="REP">Resting Energy Production : 0 - 5000</param>
    ''' <returns>Image name in form REPn.png</returns>
    Private Function GetREPImageName(ByVal REP As Integer) As String
        Dim index As Integer
        Dim Result As String

        ' Integer division splits 0–5000 into ten bands of 500. REP 1500 gives 15000 \ 5000 = 3,
        ' REP 499 gives 0, and REP 4999 gives 9.
        index = (10 * REP) \ 5000
        ' A negative REP is clamped to band 0.
        If index < 0 Then
            index = 0
        End If
        ' An REP of 5000 or more would give 10 or higher and is clamped to band 9, so only
        ' REP0.png–REP9.png can be named.
        If index > 9 Then
            index = 9
        End If

        Result = "REP" + index.ToString + ".png"
        Return Result
    End Function

    ''' <summary>
    ''' Get the name of hte file containing Energy Index image to display
    ''' on the report.
    ''' </summary>
    ''' <param name="EnergyIndex">Energy Index</param>
    ''' <returns>File name in the form EnergyIndex.png</returns>
    Private Function GetEnergyIndexImageName(ByVal EnergyIndex As Integer) As String
        Dim index As Integer
        Dim Result As String

        ' The same ten-band scheme, applied over 0–200 in bands of 20. An index of 125 gives 1250
        ' \ 200 = 6.
        index = (10 * EnergyIndex) \ 200

        If index < 0 Then
            index = 0
        End If
        If index > 9 Then
            index = 9
        End If


        ' After clamping, only EnergyIndex0.png–EnergyIndex9.png can be named.
        Result = "EnergyIndex" + index.ToString + ".png"
        Return Result
    End Function

    ''' <summary>
    ''' Given start and end values with numImages indicating the number
    ''' of possible intermediate values, return the appropriate index
    ''' to the image to use for the displayed value.
    ''' </summary>
    ''' <param name="value">Value to find index to image for</param>
    ''' <param name="startPt">Value corrsponding to first image</param>
    ''' <param name="endPt">Value corresponding to last image.</param>
    ''' <param name="numImages">Number of imaged between first and last.</param>
    ''' <returns>Hteindex to the appropriate image</returns>
    ''' <remarks>Images always have the form name<index>.png</remarks>
    Public Function findImageIndex(ByRef value As Double,
                                    ByRef startPt As Double,
                                    ByRef endPt As Double,
                                    ByRef numImages As Short) As Short
        ' None of the ByRef parameters is assigned, so callers' variables are never changed;
        ' literal arguments are passed as temporaries.
        Dim index As Short

        ' Visual Basic's \ converts both Double operands to Long before dividing, rounding to
        ' nearest with ties to even. A value of 58.6 over 0–100 with 10 images gives 586 \ 100 =
        ' 5. A value of 99.96 gives 999.6, rounded to 1000, then 10 before the cap. Equal start
        ' and end points make the divisor 0, which throws.
        index = numImages * (value - startPt) \ (endPt - startPt)
        ' Values at or beyond endPt are capped to the last image, numImages − 1.
        If index > numImages - 1 Then
            index = numImages - 1
        End If
        ' Values below startPt give a negative quotient and are clamped to image 0.
        If index < 0 Then
            index = 0
        End If
        Return (index)
    End Function

End Module

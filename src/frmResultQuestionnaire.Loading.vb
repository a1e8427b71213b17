' Prepares the questionnaire form each time it loads, using the measurements shown on frmResult.
' The Load handler builds the Yes and No checkbox dictionaries, resets the tab flags and unchecks
' every registered box. It then restores stored answers when the current row has any, and adds one
' RQ tab and at most one RE tab chosen from the result fields. Finally it pre-answers Yes/No pairs
' by comparing readings with the threshold constants, and enables or disables a fixed group of
' boxes by the FEO2 reading. The dictionaries must exist before the clearing loops, because those
' loops walk their keys.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Class frmResultQuestionnaire
    Inherits System.Windows.Forms.Form

#Region " Form event handlers "
    Private Sub frmResultQuestionnaire_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Questions 46-106
        PoorMitochondrialCheckboxes = {chkQ(7), chkQ(8), chkQ(9), chkQ(10), chkQ(11), chkQ(12), chkQ(13), chkQ(14), chkQ(15), chkQ(16), chkQ(17), chkQ(18), chkQ(19), chkQ(20), CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox17, CheckBox18, chkQ(207), chkQ(208), chkQ(209), chkQ(210), chkQ(211), chkQ(212), chkQ(213), chkQ(214), chkQ(215), chkQ(216), chkQ(217), chkQ(218), chkQ(219), chkQ(220)}

        ' New dictionaries are built on every load, so reopening the form never adds the same
        ' checkbox twice, which Dictionary.Add would reject with ArgumentException. This call must
        ' come before the clearing loops below, which iterate these dictionaries.
        InitialiseCheckBoxDictionaries()

        ' All seven flags are reset because the RE chain below sets at most one flag and the RQ
        ' chain sets exactly one; a flag left from an earlier load would otherwise stay True.
        LowRE = False
        HighRE = False
        NormalRE = False
        HighRQ = False
        LowRQMale = False
        LowRQFemale = False
        NormalRQ = False

        'Clear any existing tabs and results - start from scratch
        TabControl2.TabPages.Clear()
        ' Unchecks every box registered in either dictionary, so no answer from a previous load
        ' survives before stored answers are restored.
        For Each kvp In YesCheckBoxes
            kvp.Key.Checked = False
        Next
        For Each kvp In NoCheckBoxes
            kvp.Key.Checked = False
        Next

        Dim ResultQuestionnaires As String
        ' Stored answers are restored only when the current row's ResultQuestionnairesCol holds a
        ' value; a DBNull leaves every registered box unchecked until the automatic pre-answers
        ' below.
        If Not IsDBNull(frmResult.TestDataGridView.CurrentRow.Cells("ResultQuestionnairesCol").Value) Then
            RestoreQuestionnaireData(ResultQuestionnaires)
        End If

        'Add LowRE tab
        If frmResult.txtREP.Text = "Low" Then
            ' Only the exact texts Low, High and an empty string add an RE tab; any other text
            ' adds none and leaves LowRE, HighRE and NormalRE all False.
            TabControl2.TabPages.Add(LowRETabPage)
            LowRE = True

        ElseIf frmResult.txtREP.Text = "High" Then 'Add HighRE tab
            TabControl2.TabPages.Add(HighRETabPage)
            HighRE = True

        ElseIf frmResult.txtREP.Text = "" Then 'Add NormalRE tab
            TabControl2.TabPages.Add(NormalRETabPage)
            NormalRE = True
        End If

        ' Exactly one RQ tab is added: above HIGH_RQ_THRESHOLD wins first, and below
        ' LOW_RQ_THRESHOLD is split by gender code 0 or 1. Everything else falls to the normal
        ' tab, so a low RQ with gender code 2 adds NormalRQTabPage. Because And does not
        ' short-circuit, CInt runs on the gender text whenever RQ is not above the high threshold,
        ' even when RQ is not low.
        If frmResult.txtRQS.Text > HIGH_RQ_THRESHOLD Then
            TabControl2.TabPages.Add(HighRQTabPage)
            HighRQ = True
        ElseIf frmResult.txtRQS.Text < LOW_RQ_THRESHOLD And CInt(frmResult.txtGender.Text) = 0 Then
            TabControl2.TabPages.Add(LowRQMaleTabPage)
            LowRQMale = True
        ElseIf frmResult.txtRQS.Text < LOW_RQ_THRESHOLD And CInt(frmResult.txtGender.Text) = 1 Then
            TabControl2.TabPages.Add(LowRQFemaleTabPage)
            LowRQFemale = True
        Else
            TabControl2.TabPages.Add(NormalRQTabPage)
            NormalRQ = True
        End If

        ' Each reading sets both halves of its Yes/No pairs, so exactly one box per pair ends up
        ' checked. These settings run after the restore, so any state the restore gave these boxes
        ' is replaced. The high and low FECO2 tests are independent: a value between the two
        ' thresholds answers No in both groups, checking chkQ(70) and chkQ(72).
        If frmResult.txtFECO2.Text > HIGH_FECO2_THRESHOLD Then
            chkQ(69).CheckState = CheckState.Checked
            chkQ(70).CheckState = CheckState.Unchecked
            chkQ(91).CheckState = CheckState.Checked
            chkQ(92).CheckState = CheckState.Unchecked
            chkQ(133).CheckState = CheckState.Checked
            chkQ(134).CheckState = CheckState.Unchecked
            chkQ(107).CheckState = CheckState.Checked
            chkQ(108).CheckState = CheckState.Unchecked
        Else
            chkQ(69).CheckState = CheckState.Unchecked
            chkQ(70).CheckState = CheckState.Checked
            chkQ(91).CheckState = CheckState.Unchecked
            chkQ(92).CheckState = CheckState.Checked
            chkQ(133).CheckState = CheckState.Unchecked
            chkQ(134).CheckState = CheckState.Checked
            chkQ(107).CheckState = CheckState.Unchecked
            chkQ(108).CheckState = CheckState.Checked
        End If

        ' Below LOW_FECO2_THRESHOLD answers Yes at chkQ(71), chkQ(93), chkQ(135) and chkQ(109);
        ' any other value answers No at the partner boxes.
        If frmResult.txtFECO2.Text < LOW_FECO2_THRESHOLD Then
            chkQ(71).CheckState = CheckState.Checked
            chkQ(72).CheckState = CheckState.Unchecked
            chkQ(93).CheckState = CheckState.Checked
            chkQ(94).CheckState = CheckState.Unchecked
            chkQ(135).CheckState = CheckState.Checked
            chkQ(136).CheckState = CheckState.Unchecked
            chkQ(109).CheckState = CheckState.Checked
            chkQ(110).CheckState = CheckState.Unchecked
        Else
            chkQ(71).CheckState = CheckState.Unchecked
            chkQ(72).CheckState = CheckState.Checked
            chkQ(93).CheckState = CheckState.Unchecked
            chkQ(94).CheckState = CheckState.Checked
            chkQ(135).CheckState = CheckState.Unchecked
            chkQ(136).CheckState = CheckState.Checked
            chkQ(109).CheckState = CheckState.Unchecked
            chkQ(110).CheckState = CheckState.Checked
        End If

        ' A high FEO2 also answers the retest pair CheckBox16/CheckBox15, which the dictionaries
        ' register as Yes and No for question 2.
        If frmResult.txtFEO2.Text > HIGH_FEO2_THRESHOLD Then
            chkQ(73).CheckState = CheckState.Checked
            chkQ(74).CheckState = CheckState.Unchecked
            chkQ(3).CheckState = CheckState.Checked
            chkQ(4).CheckState = CheckState.Unchecked
            CheckBox16.Checked = True
            CheckBox15.Checked = False
        Else
            chkQ(73).CheckState = CheckState.Unchecked
            chkQ(74).CheckState = CheckState.Checked
            chkQ(3).CheckState = CheckState.Unchecked
            chkQ(4).CheckState = CheckState.Checked
            CheckBox16.Checked = False
            CheckBox15.Checked = True
        End If

        ' Only a volume strictly below LOW_EXVOL_THRESHOLD answers Yes; a value equal to the
        ' threshold answers No.
        If frmResult.txtExVol.Text < LOW_EXVOL_THRESHOLD Then
            chkQ(1).CheckState = CheckState.Checked
            chkQ(2).CheckState = CheckState.Unchecked
        Else
            chkQ(1).CheckState = CheckState.Unchecked
            chkQ(2).CheckState = CheckState.Checked
        End If

        'Questions 46-105
        If frmResult.txtFEO2.Text > 15 And frmResult.txtFEO2.Text < HIGH_FEO2_THRESHOLD Then
            ' The whole group is disabled only when FEO2 lies strictly between 15 and
            ' HIGH_FEO2_THRESHOLD; a reading of exactly 15, or exactly the threshold, leaves the
            ' boxes enabled. Disabling a CheckBox does not change its Checked state, so restored
            ' answers remain visible.
            For Each cb As CheckBox In PoorMitochondrialCheckboxes
                cb.Enabled = False
            Next
        Else
            For Each cb As CheckBox In PoorMitochondrialCheckboxes
                cb.Enabled = True
            Next
        End If

        ' Repeats the HIGH_RQ_THRESHOLD test used for the tab choice to pre-answer
        ' chkQ(5)/chkQ(6), the pair chkQ(205)/chkQ(206) and the retest pair CheckBox1/CheckBox2.
        ' The dictionaries register _chkQ_205 and CheckBox1 both under question 3.
        If frmResult.txtRQS.Text > HIGH_RQ_THRESHOLD Then
            chkQ(5).CheckState = CheckState.Checked
            chkQ(6).CheckState = CheckState.Unchecked
            chkQ(205).CheckState = CheckState.Checked
            chkQ(206).CheckState = CheckState.Unchecked
            CheckBox1.Checked = True
            CheckBox2.Checked = False
        Else
            chkQ(5).CheckState = CheckState.Unchecked
            chkQ(6).CheckState = CheckState.Checked
            chkQ(205).CheckState = CheckState.Unchecked
            chkQ(206).CheckState = CheckState.Checked
            CheckBox1.Checked = False
            CheckBox2.Checked = True
        End If

        ' Only the exact text High answers Yes; blank or any other text answers No.
        If CStr(frmResult.txtBV.Text) = "High" Then
            chkQ(39).CheckState = CheckState.Checked
            chkQ(40).CheckState = CheckState.Unchecked
        Else
            chkQ(39).CheckState = CheckState.Unchecked
            chkQ(40).CheckState = CheckState.Checked
        End If

        ' Comparing the text with the literal 15 converts the string to Double at run time, so
        ' blank or non-numeric FEO2 text throws InvalidCastException. A reading of exactly 15 is
        ' not below 15, so chkQ(42) is checked.
        If frmResult.txtFEO2.Text < 15 Then
            chkQ(41).CheckState = CheckState.Checked
            chkQ(42).CheckState = CheckState.Unchecked
        Else
            chkQ(41).CheckState = CheckState.Unchecked
            chkQ(42).CheckState = CheckState.Checked
        End If

        ' Only a rate strictly above 15 answers Yes; a rate of 15 itself answers No.
        If frmResult.txtBreathingRate.Text > 15 Then
            chkQ(43).CheckState = CheckState.Checked
            chkQ(44).CheckState = CheckState.Unchecked
        Else
            chkQ(43).CheckState = CheckState.Unchecked
            chkQ(44).CheckState = CheckState.Checked
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Maps each answer checkbox to a question number, with Yes boxes in one dictionary and No
    ''' boxes in the other. Both are keyed by the checkbox, so the same question number may appear
    ''' under many boxes, but no box may be added twice. In the main run, _chkQ_(2n-1) is Yes and
    ''' _chkQ_(2n) is No for question n; for example _chkQ_69 and _chkQ_70 both give question 35.
    ''' </summary>
    Private Sub InitialiseCheckBoxDictionaries()
        YesCheckBoxes = New Dictionary(Of CheckBox, Int16)
        NoCheckBoxes = New Dictionary(Of CheckBox, Int16)
        '-------
        'Q46-106
        '-------

        YesCheckBoxes.Add(_chkQ_1, 1)
        NoCheckBoxes.Add(_chkQ_2, 1)
        YesCheckBoxes.Add(_chkQ_3, 2)
        NoCheckBoxes.Add(_chkQ_4, 2)
        YesCheckBoxes.Add(_chkQ_5, 3)
        NoCheckBoxes.Add(_chkQ_6, 3)
        YesCheckBoxes.Add(_chkQ_7, 4)
        NoCheckBoxes.Add(_chkQ_8, 4)
        YesCheckBoxes.Add(_chkQ_9, 5)
        NoCheckBoxes.Add(_chkQ_10, 5)
        YesCheckBoxes.Add(_chkQ_11, 6)
        NoCheckBoxes.Add(_chkQ_12, 6)
        YesCheckBoxes.Add(_chkQ_13, 7)
        NoCheckBoxes.Add(_chkQ_14, 7)
        YesCheckBoxes.Add(_chkQ_15, 8)
        NoCheckBoxes.Add(_chkQ_16, 8)
        YesCheckBoxes.Add(_chkQ_17, 9)
        NoCheckBoxes.Add(_chkQ_18, 9)
        YesCheckBoxes.Add(_chkQ_19, 10)
        NoCheckBoxes.Add(_chkQ_20, 10)
        YesCheckBoxes.Add(_chkQ_21, 11)
        NoCheckBoxes.Add(_chkQ_22, 11)
        YesCheckBoxes.Add(_chkQ_23, 12)
        NoCheckBoxes.Add(_chkQ_24, 12)
        YesCheckBoxes.Add(_chkQ_25, 13)
        NoCheckBoxes.Add(_chkQ_26, 13)
        YesCheckBoxes.Add(_chkQ_27, 14)
        NoCheckBoxes.Add(_chkQ_28, 14)
        YesCheckBoxes.Add(_chkQ_29, 15)
        NoCheckBoxes.Add(_chkQ_30, 15)
        YesCheckBoxes.Add(_chkQ_31, 16)
        NoCheckBoxes.Add(_chkQ_32, 16)
        YesCheckBoxes.Add(_chkQ_33, 17)
        NoCheckBoxes.Add(_chkQ_34, 17)
        YesCheckBoxes.Add(_chkQ_35, 18)
        NoCheckBoxes.Add(_chkQ_36, 18)
        YesCheckBoxes.Add(_chkQ_37, 19)
        NoCheckBoxes.Add(_chkQ_38, 19)
        YesCheckBoxes.Add(_chkQ_39, 20)
        NoCheckBoxes.Add(_chkQ_40, 20)
        YesCheckBoxes.Add(_chkQ_41, 21)
        NoCheckBoxes.Add(_chkQ_42, 21)
        YesCheckBoxes.Add(_chkQ_43, 22)
        NoCheckBoxes.Add(_chkQ_44, 22)
        YesCheckBoxes.Add(_chkQ_45, 23)
        NoCheckBoxes.Add(_chkQ_46, 23)
        YesCheckBoxes.Add(_chkQ_47, 24)
        NoCheckBoxes.Add(_chkQ_48, 24)
        YesCheckBoxes.Add(_chkQ_49, 25)
        NoCheckBoxes.Add(_chkQ_50, 25)
        YesCheckBoxes.Add(_chkQ_51, 26)
        NoCheckBoxes.Add(_chkQ_52, 26)
        YesCheckBoxes.Add(_chkQ_53, 27)
        NoCheckBoxes.Add(_chkQ_54, 27)
        YesCheckBoxes.Add(_chkQ_55, 28)
        NoCheckBoxes.Add(_chkQ_56, 28)
        YesCheckBoxes.Add(_chkQ_57, 29)
        NoCheckBoxes.Add(_chkQ_58, 29)
        YesCheckBoxes.Add(_chkQ_59, 30)
        NoCheckBoxes.Add(_chkQ_60, 30)
        YesCheckBoxes.Add(_chkQ_61, 31)
        NoCheckBoxes.Add(_chkQ_62, 31)
        YesCheckBoxes.Add(_chkQ_63, 32)
        NoCheckBoxes.Add(_chkQ_64, 32)
        YesCheckBoxes.Add(_chkQ_65, 33)
        NoCheckBoxes.Add(_chkQ_66, 33)
        YesCheckBoxes.Add(_chkQ_67, 34)
        NoCheckBoxes.Add(_chkQ_68, 34)
        YesCheckBoxes.Add(_chkQ_69, 35)
        NoCheckBoxes.Add(_chkQ_70, 35)
        YesCheckBoxes.Add(_chkQ_71, 36)
        NoCheckBoxes.Add(_chkQ_72, 36)
        YesCheckBoxes.Add(_chkQ_73, 37)
        NoCheckBoxes.Add(_chkQ_74, 37)
        YesCheckBoxes.Add(_chkQ_75, 38)
        NoCheckBoxes.Add(_chkQ_76, 38)
        YesCheckBoxes.Add(_chkQ_77, 39)
        NoCheckBoxes.Add(_chkQ_78, 39)
        YesCheckBoxes.Add(_chkQ_79, 40)
        NoCheckBoxes.Add(_chkQ_80, 40)
        YesCheckBoxes.Add(_chkQ_81, 41)
        NoCheckBoxes.Add(_chkQ_82, 41)
        YesCheckBoxes.Add(_chkQ_83, 42)
        NoCheckBoxes.Add(_chkQ_84, 42)
        YesCheckBoxes.Add(_chkQ_85, 43)
        NoCheckBoxes.Add(_chkQ_86, 43)
        YesCheckBoxes.Add(_chkQ_87, 44)
        NoCheckBoxes.Add(_chkQ_88, 44)
        YesCheckBoxes.Add(_chkQ_89, 45)
        NoCheckBoxes.Add(_chkQ_90, 45)
        YesCheckBoxes.Add(_chkQ_91, 46)
        NoCheckBoxes.Add(_chkQ_92, 46)
        YesCheckBoxes.Add(_chkQ_93, 47)
        NoCheckBoxes.Add(_chkQ_94, 47)
        YesCheckBoxes.Add(_chkQ_95, 48)
        NoCheckBoxes.Add(_chkQ_96, 48)
        YesCheckBoxes.Add(_chkQ_97, 49)
        NoCheckBoxes.Add(_chkQ_98, 49)
        YesCheckBoxes.Add(_chkQ_99, 50)
        NoCheckBoxes.Add(_chkQ_100, 50)
        YesCheckBoxes.Add(_chkQ_101, 51)
        NoCheckBoxes.Add(_chkQ_102, 51)
        YesCheckBoxes.Add(_chkQ_103, 52)
        NoCheckBoxes.Add(_chkQ_104, 52)
        YesCheckBoxes.Add(_chkQ_105, 53)
        NoCheckBoxes.Add(_chkQ_106, 53)
        YesCheckBoxes.Add(_chkQ_107, 54)
        NoCheckBoxes.Add(_chkQ_108, 54)
        YesCheckBoxes.Add(_chkQ_109, 55)
        NoCheckBoxes.Add(_chkQ_110, 55)
        YesCheckBoxes.Add(_chkQ_111, 56)
        NoCheckBoxes.Add(_chkQ_112, 56)
        YesCheckBoxes.Add(_chkQ_113, 57)
        NoCheckBoxes.Add(_chkQ_114, 57)
        YesCheckBoxes.Add(_chkQ_115, 58)
        NoCheckBoxes.Add(_chkQ_116, 58)
        YesCheckBoxes.Add(_chkQ_117, 59)
        NoCheckBoxes.Add(_chkQ_118, 59)
        YesCheckBoxes.Add(_chkQ_119, 60)
        NoCheckBoxes.Add(_chkQ_120, 60)
        YesCheckBoxes.Add(_chkQ_121, 61)
        NoCheckBoxes.Add(_chkQ_122, 61)
        YesCheckBoxes.Add(_chkQ_123, 62)
        NoCheckBoxes.Add(_chkQ_124, 62)
        YesCheckBoxes.Add(_chkQ_125, 63)
        NoCheckBoxes.Add(_chkQ_126, 63)
        YesCheckBoxes.Add(_chkQ_127, 64)
        NoCheckBoxes.Add(_chkQ_128, 64)
        YesCheckBoxes.Add(_chkQ_129, 65)
        NoCheckBoxes.Add(_chkQ_130, 65)
        YesCheckBoxes.Add(_chkQ_131, 66)
        NoCheckBoxes.Add(_chkQ_132, 66)
        YesCheckBoxes.Add(_chkQ_133, 67)
        NoCheckBoxes.Add(_chkQ_134, 67)
        YesCheckBoxes.Add(_chkQ_135, 68)
        NoCheckBoxes.Add(_chkQ_136, 68)
        YesCheckBoxes.Add(_chkQ_137, 69)
        NoCheckBoxes.Add(_chkQ_138, 69)
        YesCheckBoxes.Add(_chkQ_139, 70)
        NoCheckBoxes.Add(_chkQ_140, 70)

        'Product interference
        YesCheckBoxes.Add(_chkQ_205, 3)
        ' The product-interference boxes reuse question numbers 3 to 10, already given to _chkQ_5
        ' through _chkQ_20, so only the checkbox key, not the number, tells the groups apart.
        NoCheckBoxes.Add(_chkQ_206, 3)

        YesCheckBoxes.Add(_chkQ_207, 4)
        NoCheckBoxes.Add(_chkQ_208, 4)

        YesCheckBoxes.Add(_chkQ_209, 5)
        NoCheckBoxes.Add(_chkQ_210, 5)

        YesCheckBoxes.Add(_chkQ_211, 6)
        NoCheckBoxes.Add(_chkQ_212, 6)

        YesCheckBoxes.Add(_chkQ_213, 7)
        NoCheckBoxes.Add(_chkQ_214, 7)

        YesCheckBoxes.Add(_chkQ_215, 8)
        NoCheckBoxes.Add(_chkQ_216, 8)

        YesCheckBoxes.Add(_chkQ_217, 9)
        NoCheckBoxes.Add(_chkQ_218, 9)

        YesCheckBoxes.Add(_chkQ_219, 10)
        NoCheckBoxes.Add(_chkQ_220, 10)

        'Low RQ male gender selection boxes
        YesCheckBoxes.Add(ChkBox_LowRQMale7Yes, 61)
        ' The low-RQ male boxes take 61 and 63, the same numbers as _chkQ_121/_chkQ_122 and
        ' _chkQ_125/_chkQ_126.
        NoCheckBoxes.Add(ChkBox_LowRQMale7No, 61)

        YesCheckBoxes.Add(ChkBox_LowRQMale8Yes, 63)
        NoCheckBoxes.Add(ChkBox_LowRQMale8No, 63)

        'Retest
        YesCheckBoxes.Add(CheckBox16, 2)
        ' Retest pairs reuse numbers 2 to 10 from the main run, plus 62 and 64, which fall between
        ' the low-RQ male numbers. Here CheckBox16 is Yes and CheckBox15 is No, reversing the
        ' odd/even order of the names used in the other pairs.
        NoCheckBoxes.Add(CheckBox15, 2)
        YesCheckBoxes.Add(CheckBox1, 3)
        NoCheckBoxes.Add(CheckBox2, 3)
        YesCheckBoxes.Add(CheckBox3, 4)
        NoCheckBoxes.Add(CheckBox4, 4)
        YesCheckBoxes.Add(CheckBox5, 5)
        NoCheckBoxes.Add(CheckBox6, 5)
        YesCheckBoxes.Add(CheckBox7, 6)
        NoCheckBoxes.Add(CheckBox8, 6)
        YesCheckBoxes.Add(CheckBox9, 7)
        NoCheckBoxes.Add(CheckBox10, 7)
        YesCheckBoxes.Add(CheckBox11, 8)
        NoCheckBoxes.Add(CheckBox12, 8)
        YesCheckBoxes.Add(CheckBox13, 9)
        NoCheckBoxes.Add(CheckBox14, 9)
        YesCheckBoxes.Add(CheckBox17, 10)
        NoCheckBoxes.Add(CheckBox18, 10)
        YesCheckBoxes.Add(CheckBox19, 62)
        NoCheckBoxes.Add(CheckBox20, 62)
        YesCheckBoxes.Add(CheckBox21, 64)
        NoCheckBoxes.Add(CheckBox22, 64)

    End Sub

End Class

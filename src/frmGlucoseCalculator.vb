' A Windows Forms calculator that turns a typed weight, a height in centimetres and a body-fat
' percentage into BMI, fat mass, lean mass and glycogen figures shown in labels. Each text box's
' TextChanged handler stores the value in a field, mirrors it into a label, then calls
' updatePersonResult. That method runs the calculations in a fixed order. Each later step checks
' label text written by an earlier step, and a step returns NaN, shown blank, when its inputs are
' missing. updateLBM runs last and hands off to labTotalGlycogenMaxValue_Change, which splits the
' maximum glycogen using percentages loaded at form Load. KeyPress handlers filter keys through
' modKey.keyIsNumeric, and Escape closes the form.
Option Strict Off
Option Explicit On

Imports System.Math
Friend Class frmGlucoseCalculator
	Inherits System.Windows.Forms.Form

    ''''''''''''''''''''''''''' USER INPUT VARIABLES'''''''''''''''''''''''''''''
    Dim vWeight As Double
    ''' <summary>
    ''' Raw height as typed, in centimetres. HeightTextBoxValue_TextChanged divides it by 100 to get
    ''' vHeight in metres, so 175 becomes 1.75.
    ''' </summary>
    Dim vHeightCm As Double
    Dim vHeight As Double
    ''' <summary>
    ''' Changed only when txtFatPercentageValue_Validating accepts a value from 0 to 100, so it can
    ''' keep an old value after the box is cleared.
    ''' </summary>
    Dim vFatPercentage As Double

    ''''''''''''''''''''''''''' RESULT RELATED VARIABLES '''''''''''''''''''''''''''''
    Dim personHeight, personWeight, PersonHeight2, PersonFatPercentage, PersonFat As Double
    ''' <summary>
    ''' Unrounded intermediate results. Later calculations read these fields rather than the rounded
    ''' label text, so precision is kept between steps.
    ''' </summary>
    Dim PersonBMI, PersonLeanBMI, PersonLeanBM, PersonLeanBMPercentage, PersonLeanBMIPercentage As Double
    Dim PersonGlycogenBMI, PersonLiver, PersonMuscle, PersonDepleted, PersonGlycogen As Double

    ''''''''''''''''''''''''''' LBM RELATED VARIABLES VALUES'''''''''''''''''''''''''''''
    Dim LBM, GlycogenMax As Double

    ''''''''''''''''''''''''''''' CALCULATE HEIGHT'2 ''''''''''''''''''''''''''''
    Private Function height2(ByVal height As Double) As Double
        ''' Calculation to obtain height'2 '''
        height2 = height * height
    End Function

    ''''''''''''''''''''''''''''' CAL HEIGHT'2 PROCEDURE ''''''''''''''''''''''''
    Private Function calculateHeight2() As Double
        '' use the formulate height2 function to calculate height2 '''
        ''''Display the result of labPersonHeight2 out new result
        If Not String.IsNullOrEmpty(labPersonHeight.Text) Then
            ' Stored unrounded because calculateBMI and calculateLeanBMI divide by it. For
            ' example, 1.75 gives 3.0625, which is displayed as 3.06.
            PersonHeight2 = height2(personHeight)
            calculateHeight2 = Math.Round(PersonHeight2, 2)
        Else
            ''''''''if the labPersonHeight value is empty display blank''''''''
            calculateHeight2 = Double.NaN
        End If
    End Function

    '' CALCUALTE FAT FUNCTION'''
    Private Function calculateFat() As Double
        ''''if user's input the weight of a person and fat percentage do the calculation'''
        If Not String.IsNullOrEmpty(labPersonWeight.Text) And Not String.IsNullOrEmpty(labPersonFatPercentage.Text) And IsNumeric(labPersonWeight.Text) And IsNumeric(labPersonFatPercentage.Text) Then
            ' Fat mass in the weight's unit. For example, 80 at 25 percent gives 80 × 0.25 = 20.
            PersonFat = personWeight * (PersonFatPercentage / 100)
            calculateFat = Math.Round(PersonFat, 2)
        Else
            '' if there is not value in the labPersonWeight or labPersonFatPercentage display blank'''''''
            ''''''''display blank instead of 0 ''''''''
            calculateFat = Double.NaN
        End If
    End Function

    ''''''''''''''''''''''''''''''''''''''''CALCUATE BMI FUNTION ''''''''''''''''''''''''''''''
    Private Function calculateBMI() As Double
        '''''''''''below if control that user must type in value for weight and height '''''''''''
        ''''''''''other wise display blank in thosee controls ''''''''''
        If Not String.IsNullOrEmpty(labPersonWeight.Text) And Not String.IsNullOrEmpty(labPersonHeight2.Text) And IsNumeric(labPersonWeight.Text) And IsNumeric(labPersonHeight2.Text) And Val(labPersonWeight.Text) > 0 And Val(labPersonHeight2.Text) > 0 Then
            ' The check above reads labPersonHeight2, so this only works after calculateHeight2
            ' has filled that label in the same pass. For example, 80 / 3.0625 = 26.12.
            PersonBMI = personWeight / PersonHeight2
            calculateBMI = Math.Round(PersonBMI, 2)
        Else
            calculateBMI = Double.NaN
        End If
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''' CALCUALTE LEAN BMI FUNCTION '''''''''''''''''''''''''''''''''''''''''''
    Private Function calculateLeanBMI() As Double
        If Not String.IsNullOrEmpty(labPersonWeight.Text) And Val(labPersonWeight.Text) > 0 And Not String.IsNullOrEmpty(labPersonHeight2.Text) And Val(labPersonHeight2.Text) > 0 And IsNumeric(labPersonWeight.Text) And IsNumeric(labPersonHeight2.Text) Then
            ' Uses total weight, not lean mass. updatePersonResult rounds this result again to a
            ' whole number, so 26.12 is shown as 26.
            PersonLeanBMI = personWeight / PersonHeight2
            calculateLeanBMI = Math.Round(PersonLeanBMI, 2)
        Else
            calculateLeanBMI = Double.NaN
        End If
    End Function

    ''''''''''''''''''''''''''''''''''''''''''''''''''' CALCUATE LEAN BM FUNCTION '''''''''''''''''''''''''''''''''''''''''
    Private Function calculateLeanBM() As Double
        ' labPersonFat is written by calculateFat earlier in updatePersonResult, so PersonFat is
        ' current whenever this check passes. For example, 80 − 20 = 60.
        If Not String.IsNullOrEmpty(labPersonWeight.Text) And Not String.IsNullOrEmpty(labPersonFat.Text) Then
            PersonLeanBM = personWeight - PersonFat
            calculateLeanBM = Math.Round(PersonLeanBM, 2)
        Else
            ''''if user doesn't input anything display blank'''
            calculateLeanBM = Double.NaN
        End If
    End Function
    ''''''''''''''''' CALCULATE LEAN BM PERCENTAGE FUNCTION'''''''''''''''''''
    Private Function calculateLeanBMPercentage() As Double
        If Not String.IsNullOrEmpty(labPersonWeightPercentage.Text) And Not String.IsNullOrEmpty(labPersonFatPercentage.Text) And IsNumeric(labPersonWeightPercentage.Text) And IsNumeric(labPersonFatPercentage.Text) Then
            ' The label's text is converted to a number implicitly under Option Strict Off. The
            ' result is whatever that label holds minus the fat percentage; a label holding 100
            ' with 25 percent fat gives 75.
            PersonLeanBMPercentage = labPersonWeightPercentage.Text - PersonFatPercentage
            calculateLeanBMPercentage = Math.Round(PersonLeanBMPercentage, 2)
        Else
            '''''''''''if user don't enter information display blanks
            calculateLeanBMPercentage = Double.NaN
        End If
    End Function
    
    ''''''''''Function lean BMI and BMI are equal, for future use just divide thoese two result ''''''''''''''''
    Private Function calculateLeanBMIPercentage() As Double
        ' Returns exactly the lean BM percentage, so both percentage labels always show the same
        ' figure.
        calculateLeanBMIPercentage = calculateLeanBMPercentage()
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''CALCULATE GLYCOGEN PERCENTAGE ''''''''''''''''''''''''''''''''''''''''
    Private Function calculateGlycogenBMI() As Double
        If Not String.IsNullOrEmpty(labPersonDepleted.Text) And Not String.IsNullOrEmpty(labPersonLeanBMI.Text) Then
            ' Runs after calculateDepleted in updatePersonResult, so PersonDepleted is current. It
            ' divides by the unrounded PersonLeanBMI, not the whole number shown in the label. For
            ' example, 0.21 / 26.12 ≈ 0.008, which rounds to 0.01.
            PersonGlycogenBMI = PersonDepleted / PersonLeanBMI
            calculateGlycogenBMI = Math.Round(PersonGlycogenBMI, 2)
        Else
            calculateGlycogenBMI = Double.NaN
        End If
    End Function

    Private Function calculateLiver() As Double
        If Not String.IsNullOrEmpty(labPersonLeanBM.Text) And Not String.IsNullOrEmpty(labPersonLiverPercentage.Text) Then
            ' The label holds 0.18 from Load and is divided by 100 here. A lean mass of 60 gives
            ' 60 × 0.0018 = 0.108, shown as 0.11.
            PersonLiver = PersonLeanBM * (labPersonLiverPercentage.Text / 100)
            calculateLiver = Math.Round(PersonLiver, 2)
        Else
            calculateLiver = Double.NaN
        End If
    End Function

    Private Function calculateMuscle() As Double
        If Not String.IsNullOrEmpty(labPersonLeanBM.Text) And Not String.IsNullOrEmpty(labPersonMusclePercentage.Text) Then
            ' With 0.82 from Load, a lean mass of 60 gives 60 × 0.0082 = 0.492, shown as 0.49.
            PersonMuscle = PersonLeanBM * (labPersonMusclePercentage.Text / 100)
            calculateMuscle = Math.Round(PersonMuscle, 2)
        Else
            calculateMuscle = Double.NaN
        End If
    End Function
    Private Function calculateDepleted() As Double
        If Not String.IsNullOrEmpty(labPersonLeanBM.Text) And Not String.IsNullOrEmpty(labPersonDepletedPercentage.Text) Then
            ' With 0.35 from Load, a lean mass of 60 gives 60 × 0.0035 = 0.21.
            PersonDepleted = PersonLeanBM * (labPersonDepletedPercentage.Text / 100)
            calculateDepleted = Math.Round(PersonDepleted, 2)
        Else
            calculateDepleted = Double.NaN
        End If
    End Function

    Private Function calculateGlycogen() As Double
        If Not String.IsNullOrEmpty(labPersonLiver.Text) And Not String.IsNullOrEmpty(labPersonMuscle.Text) Then
            ' Adds the unrounded liver and muscle values, 0.108 + 0.492 = 0.6. The label checks
            ' pass only if both ran in this pass.
            PersonGlycogen = PersonLiver + PersonMuscle
            calculateGlycogen = Math.Round(PersonGlycogen, 2)
        Else
            calculateGlycogen = Double.NaN
        End If
    End Function
    Private Sub updateLBM()
        ' Reads the text boxes directly, but also requires labPersonHeight2. Lean mass therefore
        ' stays blank until a height is entered, even though the formula does not use height.
        If Not String.IsNullOrEmpty(WeightTextBoxValue.Text) And Val(WeightTextBoxValue.Text) > 0 And Not String.IsNullOrEmpty(txtFatPercentageValue.Text) And Not String.IsNullOrEmpty(labPersonHeight2.Text) And IsNumeric(WeightTextBoxValue.Text) And IsNumeric(txtFatPercentageValue.Text) And IsNumeric(labPersonHeight2.Text) Then
            ' Weight minus fat mass, from the stored fields. For example, 80 − 80 × 0.25 = 60.
            LBM = vWeight - (vWeight * (vFatPercentage / 100))
            labLBMValue.Text = Math.Round(LBM, 2)

            ''''''''''''''''' MULTIPLY LBM WITH "0.0076" AND THEN MULTIPLY WITH " 1000 " ''''''''''''''''
            GlycogenMax = LBM * 0.0076 * 1000
            ' Continuing the example, 60 × 0.0076 × 1000 = 456.
            labTotalGlycogenMaxValue.Text = Math.Round(GlycogenMax, 2)
        Else
            ' GlycogenMax keeps its old value here. labTotalGlycogenMaxValue_Change uses the same
            ' check, so that old value is not displayed.
            labLBMValue.Text = ""
            labTotalGlycogenMaxValue.Text = ""
        End If
        ' Called on both branches so that the muscle and liver split is refreshed or blanked
        ' together with the total.
        Call labTotalGlycogenMaxValue_Change()
    End Sub

    ''' <summary>
    ''' Has no Handles clause. In this file it is reached only through the Escape key in
    ''' frmGlucoseCalculator_KeyDown.
    ''' </summary>
    Private Sub cmdClose_Click()
        Me.Close()
    End Sub

    Private Sub frmGlucoseCalculator_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Call cmdClose_Click()
        End Select
    End Sub

    Private Sub frmGlucoseCalculator_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' CREATE DUMMY HARDCODE VALUE FOR THREE AND FOUR DEPENDENTS ON THE USER VALUE
        labPersonLiverPercentage.Text = 0.18
        labPersonMusclePercentage.Text = 0.82
        labPersonDepletedPercentage.Text = 0.35
        labPersonGlycogenPercentage.Text = 1.06
        ' KeyPreview lets the form's KeyDown see keys before the focused text box does, so Escape
        ' closes the form from any field.
        Me.KeyPreview = True

    End Sub

    ''' <summary>
    ''' Uses the same check as updateLBM, so the split appears only when the total glycogen does.
    ''' </summary>
    Private Sub labTotalGlycogenMaxValue_Change()
        ''' USER MUST TYPE IN FOR BOTH WEIGHT AND HEIGHT IN ORDER TO DISPLAY A VALUE IN GLYCOGEN '''''
        If Not String.IsNullOrEmpty(WeightTextBoxValue.Text) And Val(WeightTextBoxValue.Text) > 0 And Not String.IsNullOrEmpty(txtFatPercentageValue.Text) And Not String.IsNullOrEmpty(labPersonHeight2.Text) And IsNumeric(WeightTextBoxValue.Text) And IsNumeric(txtFatPercentageValue.Text) And IsNumeric(labPersonHeight2.Text) Then
            ''''''''''''''''''''' DO SIMPLE MULTIFLICATION OPERATOR ON EACH OF THE GLYCOGEN MAX VALUE AND ITS RESPECT PERCENTAGE GLYCOGEN ROUND TO 2 DUGIT '''''''''''''''''''''
            Dim MuscleGlycogenMax As Double = GlycogenMax * labPersonMusclePercentage.Text
            ' F2 always gives two decimals. For example, 456 × 0.82 = 373.92.
            labMuscleGlycogenMaxValue.Text = MuscleGlycogenMax.ToString("F2")
            ' For example, 456 × 0.18 = 82.08.
            Dim LiverGlycogenMax As Double = GlycogenMax * labPersonLiverPercentage.Text
            labLiverGlycogenMaxValue.Text = LiverGlycogenMax.ToString("F2")
        Else
            labMuscleGlycogenMaxValue.Text = ""
            labLiverGlycogenMaxValue.Text = ""
        End If
    End Sub

    Private Sub txtFatPercentageValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFatPercentageValue.TextChanged
        ' Every edit is validated and recalculated straight away. A Cancel set inside the handler
        ' lands in this throwaway CancelEventArgs and does not hold focus.
        Call txtFatPercentageValue_Validating(txtFatPercentageValue, New System.ComponentModel.CancelEventArgs(False))
    End Sub

    '''''''''' MY OWN FORMAT TO DISPLAY DIFFERENT RESULT '''''''''
    Private Function myFormatDouble(ByVal num As Double) As String
        ' Missing results arrive as NaN and are shown as blank. Any other value is converted to
        ' text implicitly.
        If Double.IsNaN(num) Then
            myFormatDouble = ""
        Else
            myFormatDouble = num
        End If
    End Function

    Private Sub updatePersonResult()
        personHeight = vHeight
        personWeight = vWeight
        '''''''''' if user don't enter data into weight textbox then set the variable value equal to 0 ''''''''
        Dim PersonWeightTemp As Double = IIf(Trim(WeightTextBoxValue.Text = ""), 0, WeightTextBoxValue.Text)
        ' An empty box becomes 0. Height here is the raw centimetre text, not vHeight in metres,
        ' and these values go to modMaths.calculateBMI below.
        Dim PersonHeightTemp As Double = IIf(Trim(HeightTextBoxValue.Text = ""), 0, HeightTextBoxValue.Text)
        ''''''''''''''''''''''''''''''''''''''''''''''
        PersonFatPercentage = vFatPercentage
        ' The order matters because each later calculation checks a label set above it. Height²
        ' comes before BMI, fat before lean mass, lean mass before liver, muscle and depleted, and
        ' those before glycogen and glycogen BMI.
        labPersonHeight2.Text = myFormatDouble(calculateHeight2())
        labPersonFat.Text = myFormatDouble(calculateFat())
        labPersonBMI.Text = myFormatDouble(CStr(modMaths.calculateBMI(PersonWeightTemp, PersonHeightTemp)))
        labPersonLeanBMI.Text = labPersonBMI.Text
        ' Math.Round leaves NaN as NaN, so a missing lean BMI still shows blank.
        labPersonLeanBMI.Text = myFormatDouble(CStr(Math.Round(calculateLeanBMI(), 0)))
        labPersonLeanBM.Text = myFormatDouble(calculateLeanBM())
        labPersonLeanBMPercentage.Text = myFormatDouble(calculateLeanBMPercentage())
        labPersonLeanBMIPercentage.Text = myFormatDouble(calculateLeanBMIPercentage())
        labPersonLiver.Text = myFormatDouble(calculateLiver())
        labPersonMuscle.Text = myFormatDouble(calculateMuscle())
        labPersonDepleted.Text = myFormatDouble(calculateDepleted())
        labPersonGlycogen.Text = myFormatDouble(calculateGlycogen())
        labPersonGlycogenBMI.Text = myFormatDouble(calculateGlycogenBMI())
        ' Runs last. It uses vWeight and vFatPercentage directly, not the labels filled above.
        updateLBM()

    End Sub

    Private Sub txtFatPercentageValue_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFatPercentageValue.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = modKey.keyIsNumeric(KeyAscii)

        ''''''' limit the input of fat percentage value is 100 '''''
        If IsNumeric(txtFatPercentageValue.Text) = True And Val(txtFatPercentageValue.Text.Remove(txtFatPercentageValue.SelectionStart, txtFatPercentageValue.SelectionLength).Insert(txtFatPercentageValue.SelectionStart, Chr(KeyAscii))) > 100 Then
            MsgBox(modStatus.Status("153"))
            KeyAscii = 0
        End If
        ' Writes back the filtered character. A value of 0 is also marked Handled so the key is
        ' dropped.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txtFatPercentageValue_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtFatPercentageValue.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        If Not Trim(txtFatPercentageValue.Text) = "" And IsNumeric(txtFatPercentageValue.Text) Then
            ' CShort rounds a fractional value for this range check, while the full text is stored
            ' below. Text outside the Short range makes CShort throw instead of showing the
            ' message.
            If CShort(txtFatPercentageValue.Text) <= 100 And CShort(txtFatPercentageValue.Text) >= 0 Then
                vFatPercentage = txtFatPercentageValue.Text
                PersonFatPercentage = vFatPercentage
                labPersonFatPercentage.Text = vFatPercentage
                ''''''''' updating value '''''''
                updatePersonResult()
            Else
                MsgBox(modStatus.Status("153"))
                ' Setting the text raises TextChanged again, which re-enters this handler with 0
                ' and recalculates using zero fat.
                txtFatPercentageValue.Text = 0
                Cancel = True
            End If
        ElseIf Trim(txtFatPercentageValue.Text) = "" Then
            labPersonFatPercentage.Text = ""
            updatePersonResult()
        End If
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub HeightTextBoxValue_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles HeightTextBoxValue.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Same key filter as the weight box. A key mapped to 0 is swallowed.
        KeyAscii = modKey.keyIsNumeric(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub HeightTextBoxValue_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles HeightTextBoxValue.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        If Not String.IsNullOrEmpty(HeightTextBoxValue.Text) And Not IsNumeric(HeightTextBoxValue.Text) Then
            MsgBox(modStatus.Status("154"))
            Cancel = True
        Else
            If Not Trim(HeightTextBoxValue.Text) = "" Then
                ' Under Option Strict Off the text is compared as a number. Zero is accepted, and
                ' only negative values are refused with message 141.
                If HeightTextBoxValue.Text < 0 Then
                    Cancel = True
                    MsgBox(modStatus.Status("141"))
                End If
            End If
        End If
        eventArgs.Cancel = Cancel
    End Sub
    Private Sub HeightTextBoxValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HeightTextBoxValue.TextChanged
        ' Clearing the box clears labPersonHeight, so the results that use the height are
        ' blanked.
        If Not String.IsNullOrEmpty(HeightTextBoxValue.Text) And IsNumeric(HeightTextBoxValue.Text) Then
            vHeightCm = HeightTextBoxValue.Text
            ' Converts to metres. For example, 175 gives 1.75, which feeds calculateHeight2. Text
            ' that is neither numeric nor empty leaves the previous height in place.
            vHeight = vHeightCm / 100
            personHeight = vHeight
            labPersonHeight.Text = vHeight
            updatePersonResult()

        ElseIf Trim(HeightTextBoxValue.Text) = "" Then
            labPersonHeight.Text = ""
            updatePersonResult()
        End If
    End Sub

    Private Sub WeightTextBoxValue_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WeightTextBoxValue.TextChanged
        If Not (String.IsNullOrEmpty(WeightTextBoxValue.Text)) Then
            vWeight = WeightTextBoxValue.Text
        Else
            ' NaN marks a missing weight. Any arithmetic that uses it also yields NaN.
            vWeight = Double.NaN

        End If

        personWeight = vWeight
        labPersonWeight.Text = vWeight
        ''' function calculate result on change event ''''
        updatePersonResult()
    End Sub

    Private Sub WeightTextBoxValue_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles WeightTextBoxValue.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Filters keys through modKey.keyIsNumeric the same way as the other boxes. No upper limit
        ' is enforced here.
        KeyAscii = modKey.keyIsNumeric(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class

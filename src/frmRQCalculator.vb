Option Strict Off
Option Explicit On
Imports System.ComponentModel
Partial Friend Class frmRQCalculator
	Inherits System.Windows.Forms.Form
	'DESCRIPTION:   Allow the user to input the RQ and get a
	'               glucose and lipid percentage in return.
	'LOGIC:         The table in the definition of the function getGlucose
	
    Private Sub frmRQCalculator_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        '---Check for hot keys---
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub

	
	Private Sub frmRQCalculator_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		txtRQ.CausesValidation = True
		' Setting Text raises TextChanged, so the results are filled when the form opens.
		txtRQ.Text = System.String.Format("{0:F2}", 0.76)
		' Lets the form's KeyDown see Escape even while txtRQ has focus.
		Me.KeyPreview = True
	End Sub
	
	Private Sub txtRQ_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRQ.TextChanged
        ' Calling the validator directly refreshes the results on every keystroke that leaves a
        ' number in the box; the Cancel flag it sets is discarded here.
        If IsNumeric(txtRQ.Text) Then
            txtRQ_Validating(txtRQ, New CancelEventArgs(False))
        End If
	End Sub

    Private Sub txtRQ_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRQ.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = modKey.keyIsNumeric((KeyAscii))
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A zero from keyIsNumeric means the key is dropped.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtRQ_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtRQ.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim TestDouble As Double
        Dim Response As String
        '---Validate---
        If Not IsNumeric(txtRQ.Text) Then
            ' A blank entry shows no message and leaves the old results showing.
            If Not String.IsNullOrWhiteSpace(txtRQ.Text) Then
                Response = MsgBox(Status("155"))
                If Response = CStr(1) Then Cancel = True
            End If
        Else
            Cancel = False
            If IsNumeric(txtRQ.Text) Then
                TestDouble = modFunction.getGlucose(Math.Round(CDbl(txtRQ.Text), 2))
            End If

            ' A negative value from getGlucose shows ??? in both boxes.
            If TestDouble >= 0 Then
                labGlucoseValue.Text = CStr((TestDouble))
                ' Keeps lipid from going negative. Otherwise lipid is the remainder, e.g. glucose
                ' 84.1 gives 15.9.
                If TestDouble > 100 Then
                    labLipidValue.Text = "0"
                Else
                    labLipidValue.Text = CStr(Math.Round(100 - TestDouble, 1))
                End If
            Else
                labLipidValue.Text = "???"
                labGlucoseValue.Text = "???"
            End If
        End If

        eventArgs.Cancel = Cancel
    End Sub
End Class

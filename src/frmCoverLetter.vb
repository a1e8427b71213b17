' Builds a printable report for either a patient or a practitioner, shows it in a WebBrowser, and
' lets the user print it, preview it or export it as a PDF. Each render passes the coverletter
' text and the section checkboxes to updateReport. createHTML then writes coverletter to one temp
' HTML file and navigates the browser to it. The PDF export converts that same file. CheckState
' switches the form between preview mode (True) and referring-letter editing mode (False), and
' CheckStateSet keeps the toolbar and panels in step with it. While the form is open, Internet
' Explorer's page-setup header and footer are blanked in the registry, and they are restored when
' the form closes.
Imports CDIntfEx
Imports System.IO
Imports Microsoft.Win32

Friend Class frmCoverLetter
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' When True, the form runs in practitioner mode, which shows the section-select and
	''' referring-letter buttons and names the PDF as a practitioner report.
	''' </summary>
	Public practitioner As Boolean
	''' <summary>
	''' A caller can set this so the print preview opens once the next document finishes loading;
	''' DocumentCompleted resets it after the first preview.
	''' </summary>
	Public frameCompleteflag As Boolean
    ''' <summary>
    ''' Holds the report HTML that updateReport works on and createHTML writes to disk.
    ''' </summary>
    Public coverletter As String
	''' <summary>
	''' True means preview mode and False means the referring letter is being edited; CheckStateSet
	''' flips it, and Load and DocumentCompleted read it.
	''' </summary>
	Public CheckState As Boolean = True
    ''' <summary>
    ''' Every render overwrites this one temp path, the PDF export converts it and FormClosed
    ''' deletes it, so all three must agree on the path.
    ''' </summary>
    Public FILE_NAME As String = Path.Combine(Path.GetTempPath(), "webtext.html")

    ''' <summary>
    ''' Activated fires each time the form regains focus, so coming back to the form drops any
    ''' editing mode and re-renders the report.
    ''' </summary>
    Private Sub frmCoverLetter_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        ' Switches to preview mode, which itself renders once; the lines below then render again
        ' after the caption and buttons are set.
        CheckStateSet(False)
        If Not (practitioner) Then
            Me.Text = "Print for Patient"
            SectionSelectButton.Visible = False
            RefLetterButton.Visible = False
        Else
            Me.Text = "Print for Practitioner"
            SectionSelectButton.Visible = True
            RefLetterButton.Visible = True
        End If

        updateReport(coverletter, practitioner, RefLetterCheckBox.Checked, SummaryCheckBox.Checked, DetailedNotesCheckBox.Checked, AnthroDataCheckBox.Checked)
        createHTML(coverletter)
        WebBrowser1.Visible = True

    End Sub

    ''' <summary>
    ''' Load runs once, before the first Activated.
    ''' </summary>
    Private Sub frmCoverLetter_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        CompanyInfoTableAdapter.Fill(ZenlerexDataSet.CompanyInfo)

        txtDate.Text = Date.Today

        ' CheckState starts as True, so this early render only happens if a caller set it to False
        ' before showing the form.
        If CheckState = False Then
            createHTML(coverletter)
            WebBrowser1.Visible = True
        End If
        ' Saves the user's page-setup header and footer and blanks them so that printouts from the
        ' browser carry neither.
        ClearHeaderFooter(True)
    End Sub

    ''' <summary>
    ''' Creating the StreamWriter creates or truncates FILE_NAME before the existence check. The
    ''' browser only navigates after Close, so it reads the complete file.
    ''' </summary>
    Private Sub createHTML(ByRef temp As String)

        Dim WriteHere As New StreamWriter(FILE_NAME)

        If File.Exists(FILE_NAME) Then
            WriteHere.Write(temp)
            WriteHere.Close()
            WebBrowser1.Navigate(FILE_NAME)
        Else
            MsgBox("no file exists")
        End If

    End Sub


    Private Sub PreviewToolstripButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PreviewToolstripButton.Click
        Dim Button As System.Windows.Forms.ToolStripItem = CType(eventSender, System.Windows.Forms.ToolStripItem)

        WebBrowser1.ShowPrintPreviewDialog()

    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        WebBrowser1.ShowPrintDialog()

    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        WebBrowser1.ShowSaveAsDialog()

    End Sub

    ''' <summary>
    ''' The preview is shown only in preview mode and only when frameCompleteflag was armed, so
    ''' later reloads do not reopen the dialog.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If CheckState And frameCompleteflag = True Then
            WebBrowser1.ShowPrintPreviewDialog()
            frameCompleteflag = False
        End If
    End Sub


    ''' <summary>
    ''' Deletes the temp HTML file and puts back the header and footer values saved at Load.
    ''' </summary>
    Private Sub frmCoverLetter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        File.Delete(FILE_NAME)
        ClearHeaderFooter(False)

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' Close Section Select

        SectionSelectGroupBox.Hide()

        updateReport(coverletter, practitioner, RefLetterCheckBox.Checked, SummaryCheckBox.Checked, DetailedNotesCheckBox.Checked, AnthroDataCheckBox.Checked)
        createHTML(coverletter)

        WebBrowser1.Show()

    End Sub

    Private Sub SectionSelectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SectionSelectButton.Click
        ' Show Section Select

        SectionSelectGroupBox.Show()

    End Sub

    ''' <summary>
    ''' Toggles the mode: from preview it enters editing (CheckStateSet(True) sets CheckState to
    ''' False), and from editing it returns to preview and re-renders.
    ''' </summary>
    Private Sub RefLetterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefLetterButton.Click
        If CheckState = True Then
            CheckStateSet(True)
        Else
            CheckStateSet(False)
        End If
    End Sub

    ''' <summary>
    ''' state True shows Frame1 for editing, hides the browser and disables printing and PDF export.
    ''' state False re-enables them, re-renders through updateReport and createHTML, and shows the
    ''' browser again.
    ''' </summary>
    Private Sub CheckStateSet(ByVal state As Boolean)

        If state = True Then
            PreviewToolstripButton.Visible = True
            PreviewToolstripButton.Enabled = False
            PDFToolstripButton.Enabled = False
            PrintToolStripButton.Enabled = False
            SectionSelectButton.Enabled = False
            RefLetterButton.Text = "Done Editing"
            CheckState = False
            Frame1.Visible = True
            WebBrowser1.Visible = False

            updateReport(coverletter, practitioner, RefLetterCheckBox.Checked, SummaryCheckBox.Checked, DetailedNotesCheckBox.Checked, AnthroDataCheckBox.Checked)

        Else
            PreviewToolstripButton.Visible = True
            PreviewToolstripButton.Enabled = True
            PDFToolstripButton.Enabled = True
            PrintToolStripButton.Enabled = True
            SectionSelectButton.Enabled = True
            RefLetterButton.Text = "Referring Letter"
            CheckState = True

            updateReport(coverletter, practitioner, RefLetterCheckBox.Checked, SummaryCheckBox.Checked, DetailedNotesCheckBox.Checked, AnthroDataCheckBox.Checked)
            createHTML(coverletter)
            WebBrowser1.Visible = True
        End If

    End Sub


    Private Sub PDFToolstripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PDFToolstripButton.Click

        Dim r As New GUID(&H68B3426C, &H7559, &H11D3, &HBB, &HE5, &HD5, &H3D, &HCB, &HD6, &H51, &H7)
        Dim PDF As CDIntfEx.CDIntfEx = CType(CreateObject("CDIntfEx.CDIntfEx"), CDIntfEx.CDIntfEx)
        Dim s As String
        Dim a As Integer
        s = PrintDocument1.PrinterSettings.PrinterName

        ' The date comes from the current row of the result grid on frmResult and is used only to
        ' build the default PDF file name.
        Dim aDate As Date = frmResult.TestDataGridView.CurrentRow.Cells("ResultDateTimeCol").Value
        Dim printername As String

        ' If the PDF driver cannot be initialised, the export stops before any dialog is shown.
        Try
            PDF.DriverInit("ZENLEREX PDF Printer")
        Catch ex As Exception
            MsgBox("PDF Printer Not Available")
            Exit Sub

        End Try

        cDialogSave.Filter = "PDF Files (*.pdf) | *.pdf"
        cDialogSave.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If practitioner Then
            printername = "_Practitioner_Report_"
        Else
            printername = "_Client_Report_"
        End If


        ' The default name is surname_firstname, then _Practitioner_Report_ or _Client_Report_,
        ' then the result time as twelve digits (yyyyMMddHHmm), then .pdf.
        cDialogSave.FileName = frmClient.SNameTextBox.Text + "_" + frmClient.FNameTextBox.Text + printername + aDate.ToString("yyyyMMddHHmm") + ".pdf"

        ' If the dialog is cancelled, DriverEnd is still called so the driver started by
        ' DriverInit is released.
        If cDialogSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            PDF.DriverEnd()
            Exit Sub
        End If

        PDF.FontEmbedding = True
        PDF.SetDefaultConfig()
        PDF.SetDefaultPrinter()
        PDF.DefaultFileName = cDialogSave.FileName
        PDF.FileNameOptionsEx = 3
        PDF.EnablePrinter("Lorlalix Technologies Pte Ltd", "YOUR_LICENSE_CODE")

        a = PDF.HorizontalMargin
        ' Converts the temp HTML file, so the PDF reflects the last createHTML call rather than
        ' what is on screen in editing mode.
        PDF.BatchConvert(FILE_NAME)

        PDF.FileNameOptions = 0   'Plain conversion  
        PDF.DriverEnd()

    End Sub

    Private Sub CompanyInfoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CompanyInfoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ZenlerexDataSet)

    End Sub


    ''' <summary>
    ''' With clear True, the current header and footer are saved into the Static locals and then set
    ''' to empty strings. With clear False, the saved values are written back. Static locals in an
    ''' instance method belong to this form instance, so the restore depends on an earlier clear
    ''' call on the same form.
    ''' </summary>
    Private Sub ClearHeaderFooter(ByVal clear As Boolean)

        Dim regKeyAppRoot As RegistryKey
        Dim keyName As String
        Dim headerKeyName As String
        Dim SUBKEY As String = "Software\\Microsoft\\Internet Explorer\\PageSetup"
        Dim writable As Boolean = True '*** Indicates you need writable access to the key
        Dim footer As Object
        Dim header As Object
        Static headerTemp As Object
        Static footerTemp As Object


        ' OpenSubKey returns Nothing when the key is absent, and in that case nothing is saved or
        ' written.
        regKeyAppRoot = Registry.CurrentUser.OpenSubKey(SUBKEY, writable)
        keyName = "footer"

        headerKeyName = "header"

        If clear = True Then
            footer = ""
            header = ""
            If regKeyAppRoot IsNot Nothing Then
                footerTemp = regKeyAppRoot.GetValue(keyName)
                headerTemp = regKeyAppRoot.GetValue(headerKeyName)
            End If
        Else
            footer = footerTemp
            header = headerTemp
        End If

        If (regKeyAppRoot Is Nothing) = False Then

            ' A value of Nothing means the value did not exist when it was saved, so it is deleted
            ' instead of written. The False argument stops DeleteValue from throwing when the
            ' value is already gone.
            If footer Is Nothing Then
                regKeyAppRoot.DeleteValue(keyName, False)
            Else
                regKeyAppRoot.SetValue(keyName, footer)
            End If
            If header Is Nothing Then
                regKeyAppRoot.DeleteValue(headerKeyName, False)
            Else
                regKeyAppRoot.SetValue(headerKeyName, header)
            End If

            regKeyAppRoot.Close()
        End If

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub SuburbTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuburbTextBox.TextChanged

    End Sub

    Private Sub Address3TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address3TextBox.TextChanged

    End Sub

    Private Sub Address2TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address2TextBox.TextChanged

    End Sub

    Private Sub Address1TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address1TextBox.TextChanged

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub CompanyNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyNameTextBox.TextChanged

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub NameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTextBox.TextChanged

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub


    Private Sub txtDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.TextChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class

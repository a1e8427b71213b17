' Stands in for CDIntfEx.CDIntfEx, the COM interface of the PDF printer driver (CLSID 68B3426C-7559-11D3-BBE5-D53DCBD65107)
' used by frmComparison and frmCoverLetter, which create it with CreateObject("CDIntfEx.CDIntfEx"). Only the members the
' program calls. DriverInit attaches to an installed printer of the given name and fails when there is none, as the
' driver does. EnablePrinter is the driver's licence unlock: no licence code is accepted here, so the driver stays
' unlicensed and writes no PDF. The other members keep what they are given.
Imports System.Drawing.Printing

Namespace Global.CDIntfEx

    <System.Runtime.InteropServices.ProgId("CDIntfEx.CDIntfEx")>
    Public Class CDIntfEx

        Private attachedPrinter As String
        Private defaultPrinterName As String
        Private configurationReset As Boolean
        Private licenceCompany As String
        Private licenceCode As String
        Private convertFileName As String

        Public Property FontEmbedding As Boolean
        Public Property DefaultFileName As String
        Public Property FileNameOptionsEx As Integer
        Public Property FileNameOptions As Integer
        Public Property HorizontalMargin As Integer

        ''' <summary>Attaches to the installed printer of that name; throws when no such printer is installed.</summary>
        Public Sub DriverInit(ByVal PrinterName As String)
            For Each installed As String In PrinterSettings.InstalledPrinters
                If String.Equals(installed, PrinterName, StringComparison.OrdinalIgnoreCase) Then
                    attachedPrinter = installed
                    Exit Sub
                End If
            Next
            Throw New System.Runtime.InteropServices.COMException("Cannot find printer " & PrinterName)
        End Sub

        Public Sub SetDefaultConfig()
            configurationReset = True
        End Sub

        Public Sub SetDefaultPrinter()
            defaultPrinterName = attachedPrinter
        End Sub

        ''' <summary>The licence unlock. It refuses every code, so the printer stays unlicensed.</summary>
        Public Sub EnablePrinter(ByVal Company As String, ByVal Code As String)
            licenceCompany = Company
            licenceCode = Code
        End Sub

        ''' <summary>Takes the document to convert; without a licence no PDF is written.</summary>
        Public Sub BatchConvert(ByVal FileName As String)
            convertFileName = FileName
        End Sub

        Public Sub DriverEnd()
            attachedPrinter = Nothing
        End Sub

    End Class

End Namespace

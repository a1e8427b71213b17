' Stands in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (Microsoft.VisualBasic.PowerPacks.dll), the
' component that prints an image of a form; used by frmComparison (PrintForm1). Only the members the program calls:
' New(IContainer), DocumentName, Form, PrintAction, PrinterSettings (never Nothing), PrintFileName and Print().
' The image comes from Form.DrawToBitmap and is printed through System.Drawing.Printing.PrintDocument.
Imports System.Drawing.Printing

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Private printerSettingsValue As PrinterSettings

        ''' <summary>Document name shown in the print queue.</summary>
        Public Property DocumentName As String = "document"
        ''' <summary>The form whose image is printed.</summary>
        Public Property Form As Form
        ''' <summary>Printer, file or preview.</summary>
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        ''' <summary>File written when PrintAction is PrintToFile.</summary>
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The printer and page settings used by Print; a default set when none was given.</summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                If printerSettingsValue Is Nothing Then
                    printerSettingsValue = New PrinterSettings()
                End If
                Return printerSettingsValue
            End Get
            Set(ByVal value As PrinterSettings)
                printerSettingsValue = value
            End Set
        End Property

        ''' <summary>Prints an image of Form to the destination chosen by PrintAction.</summary>
        Public Sub Print()
            Using image As New Bitmap(Form.Width, Form.Height), document As New PrintDocument()
                Form.DrawToBitmap(image, New Rectangle(0, 0, image.Width, image.Height))
                document.DocumentName = DocumentName
                document.PrinterSettings = PrinterSettings
                document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                document.PrinterSettings.PrintToFile = (PrintAction = PrintAction.PrintToFile)
                If document.PrinterSettings.PrintToFile Then
                    document.PrinterSettings.PrintFileName = PrintFileName
                End If
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim scale As Single = Math.Min(1.0F, Math.Min(CSng(e.MarginBounds.Width / image.Width), CSng(e.MarginBounds.Height / image.Height)))
                        e.Graphics.DrawImage(image, e.MarginBounds.Left, e.MarginBounds.Top, image.Width * scale, image.Height * scale)
                        e.HasMorePages = False
                    End Sub
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog()
                        preview.Document = document
                        preview.ShowDialog(Form)
                    End Using
                Else
                    document.Print()
                End If
            End Using
        End Sub

    End Class

End Namespace

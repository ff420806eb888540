' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm: prints, previews or saves an image of a form.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly
            FullWindow
            Scrollable
        End Enum

        Private m_settings As PrinterSettings
        Private m_image As Bitmap

        Public Property Form As Form
        Public Property DocumentName As String = "document"
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrintFileName As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ' Designer code may assign Nothing (settings read from missing resources), so a fresh one is made on demand.
        Public Property PrinterSettings As PrinterSettings
            Get
                If m_settings Is Nothing Then m_settings = New PrinterSettings()
                Return m_settings
            End Get
            Set(ByVal value As PrinterSettings)
                m_settings = value
            End Set
        End Property

        Public Sub Print()
            Print(Me.Form, PrintOption.FullWindow)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            If printForm Is Nothing Then Throw New ArgumentNullException("printForm")
            Dim area As Rectangle
            If printFormOption = PrintOption.ClientAreaOnly Then
                Dim full As New Rectangle(0, 0, printForm.Width, printForm.Height)
                Dim origin As Point = printForm.PointToScreen(Point.Empty)
                area = New Rectangle(origin.X - printForm.Left, origin.Y - printForm.Top, printForm.ClientSize.Width, printForm.ClientSize.Height)
                area.Intersect(full)
            Else
                ' Scrollable is treated like FullWindow here, capturing only what the window
                ' shows, whereas the PowerPacks class prints the form's whole scrollable area.
                area = New Rectangle(0, 0, printForm.Width, printForm.Height)
            End If
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            Using whole As New Bitmap(printForm.Width, printForm.Height)
                printForm.DrawToBitmap(whole, New Rectangle(0, 0, whole.Width, whole.Height))
                m_image = whole.Clone(area, whole.PixelFormat)
            End Using
            Try
                If PrintAction = PrintAction.PrintToFile AndAlso Not String.IsNullOrEmpty(PrintFileName) Then
                    m_image.Save(PrintFileName)
                    Return
                End If
                Using doc As New PrintDocument()
                    doc.DocumentName = DocumentName
                    doc.PrinterSettings = PrinterSettings
                    doc.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                    AddHandler doc.PrintPage, AddressOf PrintPage
                    If PrintAction = PrintAction.PrintToPreview Then
                        Using dlg As New PrintPreviewDialog()
                            dlg.Document = doc
                            dlg.ShowDialog(printForm)
                        End Using
                    Else
                        doc.Print()
                    End If
                End Using
            Finally
                m_image.Dispose()
                m_image = Nothing
            End Try
        End Sub

        ' Draws the captured image at the top left of the margins, shrunk to fit when it is larger.
        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            Dim b As Rectangle = e.MarginBounds
            Dim scale As Double = Math.Min(1.0, Math.Min(b.Width / m_image.Width, b.Height / m_image.Height))
            e.Graphics.DrawImage(m_image, b.Left, b.Top, CInt(m_image.Width * scale), CInt(m_image.Height * scale))
            e.HasMorePages = False
        End Sub
    End Class

End Namespace

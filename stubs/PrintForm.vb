' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which no registry serves here:
' only the members the forms call. Print takes the image of the form's client area from the screen and prints it
' through System.Drawing.Printing.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            CompatibleModeClientAreaOnly
        End Enum

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        ''' <summary>Nothing prints on the default printer.</summary>
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim area As Size = printForm.ClientSize
            ' Lets the window finish drawing its fields before their image is taken from the screen.
            Application.DoEvents()
            Using image As New Bitmap(area.Width, area.Height), document As New PrintDocument()
                Using screen As Graphics = Graphics.FromImage(image)
                    screen.CopyFromScreen(printForm.PointToScreen(Point.Empty), Point.Empty, area)
                End Using
                document.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
                If PrintAction = PrintAction.PrintToFile Then
                    document.PrinterSettings.PrintToFile = True
                    document.PrinterSettings.PrintFileName = PrintFileName
                End If
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                document.Print()
            End Using
        End Sub
    End Class

End Namespace

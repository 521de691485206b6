' Stand-in for the PrintForm component of Visual Basic PowerPacks, which is not to be had here.
' Written from Form13's calls alone: it keeps what Form13 sets and, on Print, prints the form's
' client area as it shows on screen as one page through System.Drawing.Printing.
Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Private _printerSettings As New PrinterSettings()

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String

        Public Property Form As System.Windows.Forms.Form

        Public Property PrintAction As PrintAction

        Public Property PrintFileName As String

        ' Those of the default printer, until settings of its own are handed in.
        Public Property PrinterSettings As PrinterSettings
            Get
                Return _printerSettings
            End Get
            Set(ByVal value As PrinterSettings)
                If value IsNot Nothing Then _printerSettings = value
            End Set
        End Property

        Public Sub Print()
            ' Under Mono, DrawToBitmap draws only the form's background: take the screen instead.
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Using picture As New Bitmap(area.Width, area.Height), document As New PrintDocument()
                Using g As Graphics = Graphics.FromImage(picture)
                    g.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                document.DocumentName = DocumentName
                document.PrinterSettings = PrinterSettings
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(picture, e.MarginBounds.Left, e.MarginBounds.Top, area.Width, area.Height)
                document.Print()
            End Using
        End Sub

    End Class

End Namespace

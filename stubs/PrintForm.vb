' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (PowerPacks are not to be had
' here), with only the members Form15 calls. It prints the form's image through
' System.Drawing.Printing; when the setting CLUB6_PRINTFILE (an environment variable) names a file,
' the page's image is saved there as PNG instead, for a machine with no printer. Under Mono a form's
' DrawToBitmap paints only its background, so each visible control is drawn at its place on top.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Public Form As System.Windows.Forms.Form
        Public PrinterSettings As New System.Drawing.Printing.PrinterSettings
        Public PrintAction As System.Drawing.Printing.PrintAction

        Public Sub Print()
            Dim image As New System.Drawing.Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Form.DrawToBitmap(image, New System.Drawing.Rectangle(0, 0, image.Width, image.Height))
            DrawControls(Form, image, System.Drawing.Point.Empty)
            Dim file As String = Environment.GetEnvironmentVariable("CLUB6_PRINTFILE")
            If file <> "" Then
                image.Save(file, System.Drawing.Imaging.ImageFormat.Png)
                Return
            End If
            Dim document As New System.Drawing.Printing.PrintDocument
            document.PrinterSettings = PrinterSettings
            document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
            AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, 0, 0)
            document.Print()
        End Sub

        ''' <summary>Draws the parent's visible controls, back to front, and the ones nested in them.</summary>
        Private Sub DrawControls(ByVal parent As System.Windows.Forms.Control, ByVal image As System.Drawing.Bitmap, ByVal origin As System.Drawing.Point)
            For i = parent.Controls.Count - 1 To 0 Step -1
                Dim control = parent.Controls(i)
                If Not control.Visible Then Continue For
                Dim place As New System.Drawing.Rectangle(origin.X + control.Left, origin.Y + control.Top, control.Width, control.Height)
                control.DrawToBitmap(image, place)
                DrawControls(control, image, place.Location)
            Next
        End Sub
    End Class
End Namespace

' Sets up a one-page, zero-margin print of this form's own image on Load, then prints it and
' closes when the one-second designer timer first ticks.
Imports Microsoft.VisualBasic.PowerPacks.Printing
Imports System.Drawing.Printing
Public Class Form15
    Dim pf As New PrintForm
    ''' <summary>
    ''' Sizes are in hundredths of an inch, so 302 by 320 gives a page of about 3.02 by 3.2 inches.
    ''' </summary>
    Dim ps As New PaperSize("A4", 302, 320)
    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ps.PaperName = 9
        pf.Form = Me
        pf.PrinterSettings.Copies = 1
        pf.PrinterSettings.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
        pf.PrinterSettings.DefaultPageSettings.PaperSize = ps
        pf.PrintAction = PrintAction.PrintToPrinter
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first means the slip prints only once.
        Timer1.Stop()
        ' Any print error is reported, and the form still closes.
        Try
            Label2.Focus()
            pf.Print()
        Catch ex As Exception
            MsgBox("چاپ انجام نشد : " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        Me.Close()
    End Sub
End Class

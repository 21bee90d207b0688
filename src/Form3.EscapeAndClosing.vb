' Lets the user dismiss this window with Escape and hands control back to Form1. On Escape,
' KeyDown re-enables Form1 and, when Form1's stationnumber is 1 to 36, writes 1 into the onof slot
' with that same index before closing the window. Every close, including the one Escape triggers,
' raises FormClosing, which sets Form1.Enabled to True again, so Form1 is re-enabled however this
' window goes away. Both handlers reach Form1 through the My.Forms default instance, so they act
' on that one shared Form1 object.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Escape does anything here; any other key leaves this window open and Form1's state
    ''' unchanged.
    ''' </summary>
    Private Sub Form3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' This runs before the station is marked, and FormClosing sets the same flag again
            ' once Close runs below.
            My.Forms.Form1.Enabled = True
           
            ' Each case uses the station number itself as the onof index, so stationnumber 7 sets
            ' onof(7) to 1 and then closes. No slot outside 1 to 36 is ever written.
            Select Case My.Forms.Form1.stationnumber
                Case 1
                    My.Forms.Form1.onof(1) = 1
                    Me.Close()

                Case 2
                    My.Forms.Form1.onof(2) = 1
                    Me.Close()
                Case 3
                    My.Forms.Form1.onof(3) = 1
                    Me.Close()
                Case 4
                    My.Forms.Form1.onof(4) = 1
                    Me.Close()
                Case 5
                    My.Forms.Form1.onof(5) = 1
                    Me.Close()
                Case 6
                    My.Forms.Form1.onof(6) = 1
                    Me.Close()
                Case 7
                    My.Forms.Form1.onof(7) = 1
                    Me.Close()
                Case 8
                    My.Forms.Form1.onof(8) = 1
                    Me.Close()
                Case 9
                    My.Forms.Form1.onof(9) = 1
                    Me.Close()
                Case 10
                    My.Forms.Form1.onof(10) = 1
                    Me.Close()
                Case 11
                    My.Forms.Form1.onof(11) = 1
                    Me.Close()
                Case 12
                    My.Forms.Form1.onof(12) = 1
                    Me.Close()
                Case 13
                    My.Forms.Form1.onof(13) = 1
                    Me.Close()
                Case 14
                    My.Forms.Form1.onof(14) = 1
                    Me.Close()
                Case 15
                    My.Forms.Form1.onof(15) = 1
                    Me.Close()
                Case 16
                    My.Forms.Form1.onof(16) = 1
                    Me.Close()
                Case 17
                    My.Forms.Form1.onof(17) = 1
                    Me.Close()
                Case 18
                    My.Forms.Form1.onof(18) = 1
                    Me.Close()
                Case 19
                    My.Forms.Form1.onof(19) = 1
                    Me.Close()
                Case 20
                    My.Forms.Form1.onof(20) = 1
                    Me.Close()
                Case 21
                    My.Forms.Form1.onof(21) = 1
                    Me.Close()
                Case 22
                    My.Forms.Form1.onof(22) = 1
                    Me.Close()
                Case 23
                    My.Forms.Form1.onof(23) = 1
                    Me.Close()
                Case 24
                    My.Forms.Form1.onof(24) = 1
                    Me.Close()
                Case 25
                    My.Forms.Form1.onof(25) = 1
                    Me.Close()
                Case 26
                    My.Forms.Form1.onof(26) = 1
                    Me.Close()
                Case 27
                    My.Forms.Form1.onof(27) = 1
                    Me.Close()
                Case 28
                    My.Forms.Form1.onof(28) = 1
                    Me.Close()
                Case 29
                    My.Forms.Form1.onof(29) = 1
                    Me.Close()
                Case 30
                    My.Forms.Form1.onof(30) = 1
                    Me.Close()
                Case 31
                    My.Forms.Form1.onof(31) = 1
                    Me.Close()
                Case 32
                    My.Forms.Form1.onof(32) = 1
                    Me.Close()
                Case 33
                    My.Forms.Form1.onof(33) = 1
                    Me.Close()
                Case 34
                    My.Forms.Form1.onof(34) = 1
                    Me.Close()
                Case 35
                    My.Forms.Form1.onof(35) = 1
                    Me.Close()
                Case 36
                    My.Forms.Form1.onof(36) = 1
                    Me.Close()
            End Select
            
            ' This also runs after any matching case, because Close does not leave the Sub. For a
            ' stationnumber outside 1 to 36, such as 0 or 37, it is the only Close call, and no
            ' onof slot changes.
            Me.Close()


        End If
    End Sub
    ''' <summary>
    ''' Re-enabling here covers closes that skip KeyDown, such as the title-bar close button or
    ''' Alt+F4, which would otherwise leave Form1 disabled.
    ''' </summary>
    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Forms.Form1.Enabled = True
        
    End Sub

End Class

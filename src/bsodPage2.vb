Public Class bsodPage2
    ''' <summary>
    ''' Unlike bsodPage, True by default, so this form acts as a preview unless the caller clears
    ''' it.
    ''' </summary>
    Public isPreview As Boolean = True

    Private Sub bsodPage2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If isPreview = False Then
            'Close if the Escape key is pressed
            If e.KeyCode = Keys.Escape Then
                'Show the cursor again, hidden on load in full mode
                System.Windows.Forms.Cursor.Show()
                Me.Close()
            Else
                'Otherwise, just beep
                Console.Beep()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub bsodPage2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Start the timer
        Timer1.Start()
        ' TopMost is already set by the designer, so even a preview stays on top.
        If isPreview = False Then
            'Hide the cursor
            System.Windows.Forms.Cursor.Hide()
            'Make sure form stays on top
            Me.TopMost = True
        End If
    End Sub

    Private Sub bsodPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        If isPreview = True Then
            Me.Close()
        End If
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        If isPreview = True Then
            Me.Close()
        End If
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Label2 is docked to fill the panel, so in preview most clicks land here rather than on the
    ''' panel or form.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If isPreview = True Then
            Me.Close()
        End If
    End Sub
End Class

Public Class bsodPage
    ''' <summary>
    ''' False by default, so this form runs in full mode unless the caller sets it to True before
    ''' showing it.
    ''' </summary>
    Public isPreview As Boolean = False

    Private Sub bsodPage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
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

    Private Sub bsodPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Start the timer that animates the "Any key" warning at the bottom of the screen
        Timer1.Start()
        ' Cursor hiding and TopMost apply only in full mode; a preview stays an ordinary window.
        If isPreview = False Then
            'Hide the cursor
            System.Windows.Forms.Cursor.Hide()
            'Make sure form stays on top
            Me.TopMost = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'This is just for the animated "Press any key..."
        If Label3.Text = Label3.Tag Then
            Label3.Text = Label3.Tag.ToString.Trim & " _"
        Else
            Label3.Text = Label3.Tag.ToString.Trim & "  "
        End If
    End Sub

    Private Sub bsodPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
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
End Class

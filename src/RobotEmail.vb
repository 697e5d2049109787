Public Class RobotEmail

    ''' <summary>
    ''' End stops the whole application, so closing this window also closes every other form.
    ''' </summary>
    Private Sub RobotEmail_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        End
    End Sub

    Private Sub RobotEmail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Mailing List  | " & My.Application.Info.Title
        Timer2.Enabled = True
        ' MailList fills the window as a child control, not as an MDI child: Mono writes a maximized MDI
        ' child's title into the parent's Text, which Timer2 would then turn round with it.
        MailList.TopLevel = False : MailList.Dock = DockStyle.Fill : Controls.Add(MailList) : MailList.Show()
    End Sub

    ''' <summary>
    ''' Moves one title character per tick. An empty title jumps to Pass.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error GoTo Pass
        Dim sub1, sub2 As String

        sub1 = Microsoft.VisualBasic.Left(Me.Text, 1)
        sub2 = Microsoft.VisualBasic.Right(Me.Text, Len(Me.Text) - 1)
        Me.Text = sub2 & sub1

        Exit Sub
Pass:
    End Sub

End Class

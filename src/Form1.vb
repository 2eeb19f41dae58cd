''' <summary>
''' Form1 shuts down the whole application from every one of its seven button click handlers. On
''' load it hides Button1 and Button2, shows Button3, and leaves Timer1 running, though its Tick
''' handler does nothing.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' End halts the process at once, so no form closing events run.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        End
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        End
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True

        Button1.Visible = False
        Button2.Visible = True
        ' Stop followed by setting Enabled to True leaves Timer1 running.
        Timer1.Stop()
        Timer1.Enabled = True
        ' Button2 was shown just above, so it ends up hidden when the form appears.
        Button2.Visible = False
        Button3.Visible = True


    End Sub
End Class

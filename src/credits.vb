''' <summary>
''' Animates a credits window by passing control around a ring of four timers, t1 to t4 and back to
''' t1. Each handler sets the title, then shifts the four label colors one place: each label takes
''' the color the next label held, and the last label takes the first label's color. It then enables
''' the next timer and disables its own. Load sets the same colors as the t4 step and starts t1, so
''' the first tick continues the cycle without a jump.
''' </summary>
Public Class credits
    Private Sub tmr_t1_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t1.Tick
        ' The title grows one word per step: " ", "Tic", "Tic Tac", "Tic Tac Toe", and then it
        ' starts again.
        Me.Text = " "
        lbl_createur.ForeColor = Color.Red
        lbl_aide1.ForeColor = Color.Blue
        lbl_aide2.ForeColor = Color.Yellow
        lbl_aide3.ForeColor = Color.Green
        tmr_t2.Enabled = True
        tmr_t1.Enabled = False
    End Sub

    Private Sub tmr_t2_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t2.Tick
        Me.Text = "Tic"
        lbl_createur.ForeColor = Color.Blue
        lbl_aide1.ForeColor = Color.Yellow
        lbl_aide2.ForeColor = Color.Green
        lbl_aide3.ForeColor = Color.Red
        tmr_t3.Enabled = True
        tmr_t2.Enabled = False
    End Sub

    Private Sub tmr_t3_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t3.Tick
        Me.Text = "Tic Tac"
        lbl_createur.ForeColor = Color.Yellow
        lbl_aide1.ForeColor = Color.Green
        lbl_aide2.ForeColor = Color.Red
        lbl_aide3.ForeColor = Color.Blue
        tmr_t4.Enabled = True
        tmr_t3.Enabled = False

    End Sub

    Private Sub tmr_t4_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t4.Tick
        Me.Text = "Tic Tac Toe"
        lbl_createur.ForeColor = Color.Green
        lbl_aide1.ForeColor = Color.Red
        lbl_aide2.ForeColor = Color.Blue
        lbl_aide3.ForeColor = Color.Yellow
        ' Re-enabling t1 closes the ring, so the animation repeats until the form closes.
        tmr_t1.Enabled = True
        tmr_t4.Enabled = False

    End Sub

    Private Sub credits_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        tmr_t1.Enabled = True
        lbl_createur.ForeColor = Color.Green
        lbl_aide1.ForeColor = Color.Red
        lbl_aide2.ForeColor = Color.Blue
        lbl_aide3.ForeColor = Color.Yellow
    End Sub

    Private Sub btn_exit_Click(sender As System.Object, e As System.EventArgs) Handles btn_exit.Click
        My.Forms.Menu.Show()
        Me.Close()
    End Sub

End Class

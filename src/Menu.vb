''' <summary>
''' The menu routes the user to the shared Name form (with single-player or multiplayer wording),
''' exits the application, or opens the credits form. Meanwhile four timers build the window title
''' in stages: each tick sets one stage, enables the next timer and disables itself, so t1 through
''' t4 repeat in a loop.
''' </summary>
Public Class Menu

    Private Sub btn_singleplayer_Click(sender As Object, e As EventArgs) Handles btn_singleplayer.Click
        My.Forms.Name.Show()
        My.Forms.Name.lbl_nom.Text = "Insère ton nom"
        ' Only the single-player path disables tbx_o and lbl_o; the multiplayer path leaves them
        ' as they are.
        My.Forms.Name.tbx_o.Enabled = False
        My.Forms.Name.lbl_o.Enabled = False
        ' Hide rather than Close keeps this menu instance alive.
        Me.Hide()
        'Bring in single player game
    End Sub

    Private Sub btn_multiplayer_Click(sender As Object, e As EventArgs) Handles btn_multiplayer.Click
        My.Forms.Name.Show()
        My.Forms.Name.lbl_nom.Text = "Insérer les noms des joueurs"
        Me.Hide()
        ' Bring in multiplayer game
    End Sub

    Private Sub btn_quit_Click(sender As Object, e As EventArgs) Handles btn_quit.Click
        Application.Exit()

    End Sub

    Private Sub tmr_t1_Tick(sender As Object, e As EventArgs) Handles tmr_t1.Tick
        Me.Text = " "
        tmr_t2.Enabled = True
        tmr_t1.Enabled = False
    End Sub

    Private Sub tmr_t2_Tick(sender As Object, e As EventArgs) Handles tmr_t2.Tick
        Me.Text = "Tic"
        tmr_t3.Enabled = True
        tmr_t2.Enabled = False

    End Sub

    Private Sub tmr_t3_Tick(sender As Object, e As EventArgs) Handles tmr_t3.Tick
        Me.Text = "Tic Tac"
        tmr_t4.Enabled = True
        tmr_t3.Enabled = False
    End Sub

    Private Sub tmr_t4_Tick(sender As Object, e As EventArgs) Handles tmr_t4.Tick
        Me.Text = "Tic Tac Toe"
        ' Re-enabling t1 closes the loop, so the title cycles indefinitely.
        tmr_t1.Enabled = True
        tmr_t4.Enabled = False
    End Sub

  
    Private Sub Menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only t1 is started here; each later timer is enabled by the previous tick.
        tmr_t1.Enabled = True
    End Sub

    Private Sub btn_about_Click(sender As Object, e As EventArgs) Handles btn_about.Click
        credits.Show()
        Me.Close()
    End Sub
End Class

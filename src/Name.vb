''' <summary>
''' Collects player names, then opens the Game form in two-player or computer mode depending on the
''' prompt label's text, and closes itself; Back returns to Menu instead. Four timers pass control
''' to one another in a loop, so the window title cycles through blank, "Tic", "Tic Tac" and "Tic
''' Tac Toe".
''' </summary>
Public Class Name
    Dim accept As Integer = 0
    Private Sub btn_go_Click(sender As System.Object, e As System.EventArgs) Handles btn_go.Click
        ' Only this exact prompt text leads to two-player mode. Any other label text names player
        ' O as the computer.
        If lbl_nom.Text = "Insérer les noms des joueurs" Then
            Game.lbl_playerX.Text = tbx_x.Text
            Game.lbl_playerO.Text = tbx_o.Text
            ' An empty box falls back to a default name, overwriting the empty text copied just
            ' above.
            If tbx_x.Text = "" Then
                Game.lbl_playerX.Text = "Joueur X"
            End If
            If tbx_o.Text = "" Then
                Game.lbl_playerO.Text = "Joueur O"
            End If
            Game.Show()
            ' The mode button is clicked after Game is shown, so Game's own Click handler starts
            ' the chosen match.
            Game.btn_multiplayer.PerformClick()
            Me.Close()
        Else
            Game.lbl_playerX.Text = tbx_x.Text
            Game.lbl_playerO.Text = "|Ordi|"
            If tbx_x.Text = "" Then
                Game.lbl_playerX.Text = "Joueur X"
            End If
            Game.Show()
            Game.btn_singleplayer.PerformClick()
            Me.Close()
        End If
    End Sub

    Private Sub btn_back_Click(sender As System.Object, e As System.EventArgs) Handles btn_back.Click
        My.Forms.Menu.Show()
        Me.Close()
    End Sub

    Private Sub tmr_t1_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t1.Tick
        Me.Text = " "
        ' Each tick enables the next timer and disables its own, so one timer drives each step and
        ' t4 hands back to t1.
        tmr_t2.Enabled = True
        tmr_t1.Enabled = False
    End Sub

    Private Sub tmr_t2_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t2.Tick
        Me.Text = "Tic"
        tmr_t3.Enabled = True
        tmr_t2.Enabled = False
    End Sub

    Private Sub tmr_t3_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t3.Tick
        Me.Text = "Tic Tac"
        tmr_t4.Enabled = True
        tmr_t3.Enabled = False
    End Sub

    Private Sub tmr_t4_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_t4.Tick
        Me.Text = "Tic Tac Toe"
        tmr_t1.Enabled = True
        tmr_t4.Enabled = False
    End Sub

    Private Sub Name_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Starting t1 on load begins the title cycle.
        tmr_t1.Enabled = True
    End Sub
End Class

Public Class Game
    Dim joueur As String = "X"
    Dim unJoueur As Boolean = False
    Dim fini As Boolean = True
    Dim hasard As New Random()
    ' The eight lines of the board, as indexes into Cases(): three rows, three columns, two diagonals.
    Dim lignes As Integer()() = {New Integer() {0, 1, 2}, New Integer() {3, 4, 5}, New Integer() {6, 7, 8},
                                 New Integer() {0, 3, 6}, New Integer() {1, 4, 7}, New Integer() {2, 5, 8},
                                 New Integer() {0, 4, 8}, New Integer() {2, 4, 6}}

    Private Function Cases() As Button()
        Return {btn_case1, btn_case2, btn_case3, btn_case4, btn_case5, btn_case6, btn_case7, btn_case8, btn_case9}
    End Function

    Private Function NomDe(ByVal marque As String) As String
        If marque = "X" Then
            Return lbl_playerX.Text
        End If
        Return lbl_playerO.Text
    End Function

    Private Sub Nouvelle(ByVal solo As Boolean)
        unJoueur = solo
        fini = False
        joueur = "X"
        For Each c As Button In Cases()
            c.Text = ""
        Next
        lbl_statut.Text = "Au tour de " & NomDe(joueur) & " (X)"
    End Sub

    ''' <summary>
    ''' Puts the mark of the player to move on a free square, then ends the game on a line or a full
    ''' board, or passes the turn. Returns False when the square is taken or the game is over.
    ''' </summary>
    Private Function Jouer(ByVal c As Button) As Boolean
        If fini OrElse c.Text <> "" Then
            Return False
        End If
        c.Text = joueur
        Dim b As Button() = Cases()
        For Each l As Integer() In lignes
            If b(l(0)).Text = joueur AndAlso b(l(1)).Text = joueur AndAlso b(l(2)).Text = joueur Then
                fini = True
                lbl_statut.Text = NomDe(joueur) & " a gagné!"
                Return True
            End If
        Next
        If b.All(Function(x) x.Text <> "") Then
            fini = True
            lbl_statut.Text = "Match nul!"
            Return True
        End If
        joueur = If(joueur = "X", "O", "X")
        lbl_statut.Text = "Au tour de " & NomDe(joueur) & " (" & joueur & ")"
        Return True
    End Function

    Private Sub btn_case_Click(sender As System.Object, e As System.EventArgs) Handles btn_case1.Click, btn_case2.Click, btn_case3.Click, btn_case4.Click, btn_case5.Click, btn_case6.Click, btn_case7.Click, btn_case8.Click, btn_case9.Click
        ' In one-player mode the computer answers each X move with an O on a random free square.
        If Jouer(sender) AndAlso unJoueur AndAlso Not fini Then
            Dim libres As Button() = Cases().Where(Function(c) c.Text = "").ToArray()
            Jouer(libres(hasard.Next(libres.Length)))
        End If
    End Sub

    Private Sub btn_singleplayer_Click(sender As System.Object, e As System.EventArgs) Handles btn_singleplayer.Click
        Nouvelle(True)
    End Sub

    Private Sub btn_multiplayer_Click(sender As System.Object, e As System.EventArgs) Handles btn_multiplayer.Click
        Nouvelle(False)
    End Sub

    Private Sub btn_back_Click(sender As System.Object, e As System.EventArgs) Handles btn_back.Click
        My.Forms.Menu.Show()
        Me.Close()
    End Sub
End Class

''' <summary>The rules of the Game board, in two-player mode unless a test says otherwise.</summary>
Public Class GameTests
    Implements IDisposable

    Private ReadOnly Forms As Global.tictactoe.My.MyProject.MyForms = Global.tictactoe.My.MyProject.Forms

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after each test, and assigning Nothing to a My.Forms default
        ' instance disposes that form, so the next Forms.Game access builds a fresh, empty board.
        Forms.Game = Nothing
    End Sub

    ''' <summary>
    ''' Clicks squares numbered 1 to 9 in order through the real click handler, so a click on a
    ''' taken square or a finished game is ignored, and in one-player mode each accepted X click
    ''' also brings the computer's answer.
    ''' </summary>
    Friend Shared Function Jouer(jeu As Global.tictactoe.Game, ParamArray cases() As Integer) As Global.tictactoe.Game
        For Each c In cases
            Case_(jeu, c).PerformClick()
        Next
        Return jeu
    End Function

    Friend Shared Function Case_(jeu As Global.tictactoe.Game, c As Integer) As Button
        Return CType(jeu.Controls("btn_case" & c), Button)
    End Function

    Friend Shared Function Marques(jeu As Global.tictactoe.Game, marque As String) As Integer
        Return Enumerable.Range(1, 9).Count(Function(c) Case_(jeu, c).Text = marque)
    End Function

    Private Function Partie(ParamArray cases() As Integer) As Global.tictactoe.Game
        Forms.Game.Show()
        Forms.Game.btn_multiplayer.PerformClick()
        Return Jouer(Forms.Game, cases)
    End Function

    ''' <summary>
    ''' Moves alternate X, O from the first one. 1,4,2,5,3 gives X the top row, 1,2,4,5,7 the left
    ''' column and 1,2,5,3,9 a diagonal, while 1,2,4,5,9,8 gives O the middle column 2, 5, 8.
    ''' </summary>
    <Theory>
    <InlineData("Joueur X", New Integer() {1, 4, 2, 5, 3})>
    <InlineData("Joueur X", New Integer() {1, 2, 4, 5, 7})>
    <InlineData("Joueur X", New Integer() {1, 2, 5, 3, 9})>
    <InlineData("Joueur O", New Integer() {1, 2, 4, 5, 9, 8})>
    Public Sub ThreeInARowWins(gagnant As String, cases As Integer())
        Assert.Equal(gagnant & " a gagné!", Partie(cases).lbl_statut.Text)
    End Sub

    <Fact>
    Public Sub FullBoardWithNoLineIsADraw()
        ' X holds 1, 3, 4, 8, 9 and O holds 2, 5, 6, 7, so no line is made and the ninth move
        ' reaches the full-board check.
        Dim jeu = Partie(1, 2, 3, 5, 4, 6, 8, 7, 9)
        Assert.Equal("Match nul!", jeu.lbl_statut.Text)
    End Sub

    <Fact>
    Public Sub TakenSquareStaysAndTheTurnDoesNotPass()
        Dim jeu = Partie(1, 1)
        Assert.Equal("X", Case_(jeu, 1).Text)
        Assert.Equal("Au tour de Joueur O (O)", jeu.lbl_statut.Text)
    End Sub

    <Fact>
    Public Sub NoMoveAfterTheEnd()
        Dim jeu = Partie(1, 4, 2, 5, 3, 9)
        Assert.Equal("", Case_(jeu, 9).Text)
        Assert.Equal("Joueur X a gagné!", jeu.lbl_statut.Text)
    End Sub

    <Fact>
    Public Sub ComputerAnswersEachMoveOnAFreeSquare()
        Dim jeu = Forms.Game
        jeu.Show()
        jeu.btn_singleplayer.PerformClick()
        For x = 1 To 5
            If Not jeu.lbl_statut.Text.StartsWith("Au tour") Then Exit For
            Jouer(jeu, Enumerable.Range(1, 9).First(Function(c) Case_(jeu, c).Text = ""))
            Assert.Equal(x, Marques(jeu, "X"))
            If jeu.lbl_statut.Text.StartsWith("Au tour") Then Assert.Equal(x, Marques(jeu, "O"))
        Next
        ' Five X moves and four answers fill all nine squares, so the game has ended by the fifth
        ' move at the latest.
        Assert.False(jeu.lbl_statut.Text.StartsWith("Au tour"))
    End Sub
End Class

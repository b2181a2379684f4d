<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test for each job of shared/JOBS.md, through the forms as the program joins them: the real
''' buttons' PerformClick on the My.Forms default instances, or the program's own start.
''' </summary>
Public Class JobsTests
    Implements IDisposable

    ''' <summary>
    ''' These are the shared My.Forms default instances, and the assembly-wide CollectionBehavior
    ''' keeps tests from running at the same time because both test classes use these same
    ''' instances.
    ''' </summary>
    Private ReadOnly Forms As Global.tictactoe.My.MyProject.MyForms = Global.tictactoe.My.MyProject.Forms

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposes each default form so the next test gets new ones.
        Forms.Game = Nothing
        Forms.Name = Nothing
        Forms.credits = Nothing
        Forms.Menu = Nothing
    End Sub

    ''' <summary>Runs the message loop, so the timers tick, until f's caption has changed six times.</summary>
    Private Shared Function Captions(f As Form) As List(Of String)
        Dim seen As New List(Of String) From {f.Text}
        Dim sw = Stopwatch.StartNew()
        ' Stops after six changes (seven captions) or five seconds. DoEvents pumps this thread's
        ' message queue, which is what lets a Windows Forms timer tick here.
        While seen.Count <= 6 AndAlso sw.ElapsedMilliseconds < 5000
            Application.DoEvents()
            If seen.Last() <> f.Text Then seen.Add(f.Text)
            Thread.Sleep(5)
        End While
        Return seen
    End Function

    ''' <summary>
    ''' The caption after index i is at (i + 1) Mod 4, so "Tic Tac Toe" is followed by " ".
    ''' </summary>
    Private Shared ReadOnly Titres As String() = {" ", "Tic", "Tic Tac", "Tic Tac Toe"}

    ''' <summary>Each caption after the first change follows the ring of Titres.</summary>
    Private Shared Sub AssertCycle(seen As List(Of String))
        Assert.True(seen.Count > 6, String.Join("|", seen))
        For i = 1 To seen.Count - 2
            ' A caption missing from Titres gives IndexOf -1, so its expected successor is
            ' Titres(0), " ".
            Assert.Equal(Titres((Array.IndexOf(Titres, seen(i)) + 1) Mod 4), seen(i + 1))
        Next
    End Sub

    ''' <summary>The program's own start; each step gets its main form, 300 ms apart on its message loop.</summary>
    Private Class Programme
        Inherits Global.tictactoe.My.MyApplication
        ''' <summary>
        ''' Steps run in order, one per tick. Faits counts the steps that finished, and Erreur keeps
        ''' the exception that stopped the run.
        ''' </summary>
        Public ReadOnly Pas As New Queue(Of Action(Of Form))
        Public Faits As Integer
        Public Erreur As Exception
        Private WithEvents Horloge As Windows.Forms.Timer

        Protected Overrides Sub OnCreateMainForm()
            ' The base call creates MainForm, and the timer is made afterwards on this same
            ' thread, so its ticks arrive through the message loop that Run starts.
            MyBase.OnCreateMainForm()
            Horloge = New Windows.Forms.Timer With {.Interval = 300, .Enabled = True}
        End Sub

        Private Sub Horloge_Tick(sender As Object, e As EventArgs) Handles Horloge.Tick
            ' The timer is stopped while a step runs because a step may pump messages itself, as
            ' Captions does, and must not be re-entered. It is restarted only on success, so the
            ' next step waits 300 ms from the end of this one.
            Horloge.Stop()
            ' A tick after the last step means the program is still running: Dequeue throws.
            Try
                Pas.Dequeue()(MainForm)
                Faits += 1
                Horloge.Start()
            Catch ex As Exception
                ' A step that throws ends the program the same way, and the Assert.Null in Lancer
                ' then fails.
                Erreur = ex
                Application.Exit()
            End Try
        End Sub
    End Class

    ''' <summary>Starts the program on a thread of its own and returns how many steps ran before it ended.</summary>
    Private Shared Function Lancer(ParamArray pas() As Action(Of Form)) As Integer
        Dim p As Programme = Nothing
        Dim t As New Thread(Sub()
                                p = New Programme()
                                For Each s In pas
                                    p.Pas.Enqueue(s)
                                Next
                                p.Run(New String() {})
                            End Sub)
        t.Start()
        ' Join returns False if the program is still running after 30 seconds.
        Assert.True(t.Join(30000), "the program did not end")
        Assert.Null(p.Erreur)
        ' This is the number of steps that ran before the program ended on its own, so a count
        ' lower than the number queued means the program ended early.
        Return p.Faits
    End Function

    <Fact>
    Public Sub Start_OpensTheMenuWhoseTitleCycles()
        Dim menu As Form = Nothing, seen As List(Of String) = Nothing
        ' Two steps: watch the Menu's caption, then close it. A result of 2 with no error means
        ' closing the Menu ended the program before a third tick.
        Assert.Equal(2, Lancer(Sub(p)
                                   menu = p
                                   seen = Captions(menu)
                               End Sub,
                               Sub(p) p.Close()))
        Assert.IsType(Of Global.tictactoe.Menu)(menu)
        AssertCycle(seen)
    End Sub

    <Fact>
    Public Sub Credits_ColoursRotateAndRetourShowsANewMenu()
        Dim avant As Form = Nothing, credits As Global.tictactoe.credits = Nothing, apres As Form = Nothing
        Dim seen As List(Of String) = Nothing, couleurs As Color() = Nothing
        ' Four steps: open the credits from the Menu, watch their caption and colours, press the
        ' exit button and fetch the Menu default instance, then close that Menu.
        Assert.Equal(4, Lancer(Sub(p)
                                   avant = p
                                   CType(avant, Global.tictactoe.Menu).btn_about.PerformClick()
                                   credits = Global.tictactoe.My.MyProject.Forms.credits
                               End Sub,
                               Sub(p)
                                   seen = Captions(credits)
                                   couleurs = {credits.lbl_createur.ForeColor, credits.lbl_aide1.ForeColor, credits.lbl_aide2.ForeColor, credits.lbl_aide3.ForeColor}
                               End Sub,
                               Sub(p)
                                   credits.btn_exit.PerformClick()
                                   apres = Global.tictactoe.My.MyProject.Forms.Menu
                               End Sub,
                               Sub(p) apres.Close()))
        ' The program kept running after "Contributions" closed the Menu: every step ran.
        Assert.True(avant.IsDisposed)
        Assert.True(credits.IsDisposed)
        Assert.NotSame(avant, apres)
        AssertCycle(seen)
        Dim ring = {Color.Red, Color.Blue, Color.Yellow, Color.Green}
        ' k is the index of the last caption. With k = 1 ("Tic"), the expected colours of
        ' lbl_createur, lbl_aide1, lbl_aide2 and lbl_aide3 are Blue, Yellow, Green and Red.
        Dim k = Array.IndexOf(Titres, seen.Last())
        Assert.Equal({ring(k), ring((k + 1) Mod 4), ring((k + 2) Mod 4), ring((k + 3) Mod 4)}, couleurs)
    End Sub

    <Fact>
    Public Sub Quit_FermerEndsTheProgram()
        ' One step: pressing quit ends the program before a second tick, so the count is 1 and no
        ' Dequeue error is recorded.
        Assert.Equal(1, Lancer(Sub(p) CType(p, Global.tictactoe.Menu).btn_quit.PerformClick()))
    End Sub

    <Fact>
    Public Sub OnePlayer_NameWindowThenGameAgainstTheComputer()
        ' No Run is used from here on, so the forms live on the test thread and only Captions
        ' pumps their messages.
        Forms.Menu.Show()
        Forms.Menu.btn_singleplayer.PerformClick()
        Dim nom = Forms.Name
        Assert.False(Forms.Menu.Visible)
        Assert.True(nom.Visible)
        Assert.Equal("Insère ton nom", nom.lbl_nom.Text)
        Assert.False(nom.tbx_o.Enabled)
        Assert.False(nom.lbl_o.Enabled)
        AssertCycle(Captions(nom))
        nom.btn_go.PerformClick()
        Dim jeu = Forms.Game
        Assert.True(nom.IsDisposed)
        Assert.True(jeu.Visible)
        Assert.Equal("Joueur X", jeu.lbl_playerX.Text)
        Assert.Equal("|Ordi|", jeu.lbl_playerO.Text)
        jeu.btn_case5.PerformClick()
        Assert.Equal("X", jeu.btn_case5.Text)
        ' In one-player mode the computer answered the move in the centre with one O.
        Assert.Equal(1, GameTests.Marques(jeu, "O"))
    End Sub

    <Fact>
    Public Sub TwoPlayers_NameWindowThenGameBetweenTwoPeople()
        Forms.Menu.Show()
        Forms.Menu.btn_multiplayer.PerformClick()
        Dim nom = Forms.Name
        Assert.False(Forms.Menu.Visible)
        Assert.Equal("Insérer les noms des joueurs", nom.lbl_nom.Text)
        Assert.True(nom.tbx_o.Enabled)
        ' Only the X name is filled in, and the empty O name leaves the label as "Joueur O".
        nom.tbx_x.Text = "alice"
        nom.btn_go.PerformClick()
        Dim jeu = Forms.Game
        Assert.True(nom.IsDisposed)
        Assert.Equal("alice", jeu.lbl_playerX.Text)
        Assert.Equal("Joueur O", jeu.lbl_playerO.Text)
        jeu.btn_case1.PerformClick()
        Assert.Equal(0, GameTests.Marques(jeu, "O"))
        Assert.Equal("Au tour de Joueur O (O)", jeu.lbl_statut.Text)
        jeu.btn_case2.PerformClick()
        Assert.Equal("O", jeu.btn_case2.Text)
    End Sub

    <Fact>
    Public Sub Game_PlayedToAWinThenNewGameAndBackToTheMenu()
        Forms.Menu.Show()
        Forms.Menu.btn_multiplayer.PerformClick()
        Forms.Name.tbx_x.Text = "alice"
        Forms.Name.tbx_o.Text = "bob"
        Forms.Name.btn_go.PerformClick()
        Dim jeu = GameTests.Jouer(Forms.Game, 1, 4, 2, 5, 3)
        Assert.Equal("alice a gagné!", jeu.lbl_statut.Text)
        ' The Game's own one-player button starts over with an empty board and keeps the names
        ' from the name window.
        jeu.btn_singleplayer.PerformClick()
        Assert.Equal(0, GameTests.Marques(jeu, "X"))
        Assert.Equal("Au tour de alice (X)", jeu.lbl_statut.Text)
        GameTests.Jouer(jeu, 1)
        Assert.Equal(1, GameTests.Marques(jeu, "O"))
        ' Closing the shown Game disposes it, and the Menu is visible again.
        jeu.btn_back.PerformClick()
        Assert.True(jeu.IsDisposed)
        Assert.True(Forms.Menu.Visible)
    End Sub

    <Fact>
    Public Sub NameWindow_MenuBringsTheMenuBack()
        Forms.Menu.Show()
        Forms.Menu.btn_singleplayer.PerformClick()
        Dim nom = Forms.Name
        nom.btn_back.PerformClick()
        Assert.True(nom.IsDisposed)
        Assert.True(Forms.Menu.Visible)
    End Sub
End Class

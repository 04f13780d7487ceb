' Each test plays on the real Form1, as the player does: pick a choice, click Button1.
' No test clicks "Play again!": Application.Restart would restart the test run itself.
Public Class Form1Tests

    ''' <summary>
    ''' Show makes the form and its children visible, which the Visible assertions and
    ''' Button.PerformClick rely on: a control reads as hidden while its form is hidden, and
    ''' PerformClick does nothing unless the button can be selected.
    ''' </summary>
    Private Shared Function Ouvrir() As Form1
        Dim Fenetre As New Form1()
        Fenetre.Show()
        Return Fenetre
    End Function

    Private Shared Function Texte(Fenetre As Form, Nom As String) As String
        ' Controls(Nom) finds only direct children of the form by Name, so a missing or nested
        ' control gives Nothing and the test fails with a NullReferenceException.
        Return Fenetre.Controls(Nom).Text
    End Function

    ' Choix: "RadioButton1" fire, "RadioButton2" reload, "RadioButton3" shield.
    Private Shared Sub Jouer(Fenetre As Form, Choix As String)
        ' Checking one radio button unchecks the others in the same container, so only the choice
        ' named in Choix is played.
        CType(Fenetre.Controls(Choix), RadioButton).Checked = True
        CType(Fenetre.Controls("Button1"), Button).PerformClick()
    End Sub

    ' The start: the application framework opens Form1 as its main form, and the game runs on.
    <Fact>
    Public Sub Le_jeu_demarre()
        ' CodeBase, not Location: xunit runs a shadow copy, without the exe.config beside it.
        Using Jeu = Process.Start("mono", """" & New Uri(GetType(Form1).Assembly.CodeBase).LocalPath & """")
            ' WaitForExit returns False if the process is still alive after five seconds, so an
            ' exit or crash at start-up fails the test; Kill then ends the game that would
            ' otherwise keep running.
            Assert.False(Jeu.WaitForExit(5000))
            Jeu.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub La_fenetre_s_ouvre()
        Using Fenetre = Ouvrir()
            Dim Zone = CType(Fenetre.Controls("TextBox1"), TextBox)
            Assert.Equal("Bulletproof", Fenetre.Text)
            Assert.True(Zone.ReadOnly)
            Assert.Equal(Color.Black, Zone.ForeColor)
            Assert.Equal(Color.White, Zone.BackColor)
            Assert.False(Fenetre.Controls("VotreChoix").Visible)
            Assert.False(Fenetre.Controls("ChoixAdversaire").Visible)
            ' Each of the five picture boxes must have its image loaded at start.
            For Each Nom In {"PictureBox1", "PictureBox2", "PictureBox3", "PictureBox4", "PictureBox5"}
                Assert.NotNull(CType(Fenetre.Controls(Nom), PictureBox).Image)
            Next
            Assert.NotNull(Fenetre.BackgroundImage)
            Assert.NotNull(Fenetre.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub Recharger_au_premier_tour()
        Using Fenetre = Ouvrir()
            ' On the first turn the opponent is expected to reload, leaving both magazines at one
            ' bullet, as Label5 and Label6 show.
            Jouer(Fenetre, "RadioButton2")
            Assert.Equal("You reloaded.", Texte(Fenetre, "TextBox1"))
            Assert.Equal("One bullet", Texte(Fenetre, "Label5"))
            Assert.Equal("Chargeur", Texte(Fenetre, "ChoixAdversaire"))
            Assert.Equal("One bullet", Texte(Fenetre, "Label6"))
        End Using
    End Sub

    <Fact>
    Public Sub Tirer_avec_un_chargeur_vide()
        Using Fenetre = Ouvrir()
            ' Firing with an empty magazine ends no game: the button keeps "Play!" and the
            ' magazine stays empty.
            Jouer(Fenetre, "RadioButton1")
            Assert.Equal("You cannot fire, your magazine is empty.", Texte(Fenetre, "TextBox1"))
            Assert.Equal("Empty", Texte(Fenetre, "Label5"))
            Assert.Equal("Play!", Texte(Fenetre, "Button1"))
        End Using
    End Sub

    <Fact>
    Public Sub Se_proteger_au_premier_tour()
        Using Fenetre = Ouvrir()
            Jouer(Fenetre, "RadioButton3")
            Assert.Equal("You used the shield.", Texte(Fenetre, "TextBox1"))
        End Using
    End Sub

    <Fact>
    Public Sub Tirer_avec_une_balle()
        Using Fenetre = Ouvrir()
            Jouer(Fenetre, "RadioButton2")
            Jouer(Fenetre, "RadioButton1")
            ' After the first reload the opponent holds a bullet, so only two answers are accepted
            ' here: firing gives a tie, shielding uses up the player's bullet, and a reload fails
            ' the Else assertions.
            If Texte(Fenetre, "ChoixAdversaire") = "Pistolet" Then
                Assert.Equal("You shot at each other!", Texte(Fenetre, "TextBox1"))
                Assert.Equal("Tie!", Texte(Fenetre, "Label7"))
                Assert.Equal("Play again!", Texte(Fenetre, "Button1"))
                Assert.Equal(18.0F, Fenetre.Controls("Button1").Font.Size)
            Else
                Assert.Equal("Bouclier", Texte(Fenetre, "ChoixAdversaire"))
                Assert.Equal("You shot, and the opponent parried.", Texte(Fenetre, "TextBox1"))
                Assert.Equal("Empty", Texte(Fenetre, "Label5"))
                Assert.Equal("Play!", Texte(Fenetre, "Button1"))
            End If
        End Using
    End Sub

    ' The rules that the turns rest on. The opponent answers at random, so each loop plays
    ' until the outcome comes, within a bound.

    <Fact>
    Public Sub L_adversaire_ne_tire_jamais_a_vide()
        Using Fenetre = Ouvrir()
            For Tour = 1 To 40
                ' Vide is read before the turn, so it reflects the opponent's magazine at the
                ' moment he chooses; shielding every turn keeps the player alive through all 40
                ' turns.
                Dim Vide = Texte(Fenetre, "Label6") = "Empty"
                Jouer(Fenetre, "RadioButton3")
                If Vide Then Assert.NotEqual("Pistolet", Texte(Fenetre, "ChoixAdversaire"))
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("RadioButton2", "The opponent shot you while you were reloading.")>
    <InlineData("RadioButton1", "You couldn't fire with your empty magazine, and the opponent fired.")>
    Public Sub Perdre_quand_l_adversaire_tire(Choix As String, Message As String)
        Using Fenetre = Ouvrir()
            For Tour = 1 To 100
                ' Label7 stays empty until a game ends, so the loop stops at the first result; if
                ' 100 turns pass without one, the assertions below fail.
                If Texte(Fenetre, "Label7") <> "" Then Exit For
                Jouer(Fenetre, Choix)
            Next
            Assert.Equal("Pistolet", Texte(Fenetre, "ChoixAdversaire"))
            Assert.Equal(Message, Texte(Fenetre, "TextBox1"))
            Assert.Equal("You lose!", Texte(Fenetre, "Label7"))
            Assert.Equal("Play again!", Texte(Fenetre, "Button1"))
        End Using
    End Sub

    ' Shield while the opponent holds a bullet, reload while both are empty, fire otherwise.
    <Fact>
    Public Sub Gagner_en_tirant_pendant_qu_il_recharge()
        Using Fenetre = Ouvrir()
            ' With this strategy, the player shields whenever the opponent holds a bullet, so he
            ' never loses. Example: both empty, so the player reloads; the opponent's magazine now
            ' reads "One bullet", so the player shields. With the player loaded and the opponent
            ' empty, the player fires. The game can only end with the opponent reloading under
            ' fire.
            For Tour = 1 To 200
                If Texte(Fenetre, "Label7") <> "" Then Exit For
                If Texte(Fenetre, "Label6") = "One bullet" Then
                    Jouer(Fenetre, "RadioButton3")
                ElseIf Texte(Fenetre, "Label5") = "Empty" Then
                    Jouer(Fenetre, "RadioButton2")
                Else
                    Jouer(Fenetre, "RadioButton1")
                End If
            Next
            ' The win must come from the opponent's reload, which is the only case the strategy
            ' lets end the game.
            Assert.Equal("Chargeur", Texte(Fenetre, "ChoixAdversaire"))
            Assert.Equal("You shot the opponent while he was reloading.", Texte(Fenetre, "TextBox1"))
            Assert.Equal("You win!", Texte(Fenetre, "Label7"))
            Assert.Equal("Play again!", Texte(Fenetre, "Button1"))
        End Using
    End Sub
End Class

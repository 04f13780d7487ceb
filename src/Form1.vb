' Plays a turn-based duel against a random opponent, one turn per click of Button1. All game state
' lives in control texts: ChoixAdversaire holds the opponent's current move, Label6 the opponent's
' ammunition and Label5 the player's, each either "Empty" or "One bullet". Each click first
' advances the opponent's move, then judges the checked radio button against that new move, so
' both sides act in the same turn. A win, loss or tie turns Button1 into "Play again!", and the
' next click restarts the application instead of playing.
Imports System.ComponentModel

Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Randomize reseeds Rnd from the system timer so the opponent's moves differ between runs.
        Randomize()
        Dim ReponseAdversaire As Integer
        ' Sound clips are read by name as streams from this form's own resources, while the
        ' opponent images come from My.Resources.
        Dim resources As New ComponentResourceManager(GetType(Form1))
        ' Rnd returns a value in [0, 1), so 2 * Rnd() + 1 lies in [1, 3) and Int truncates it to 1
        ' or 2; for example Rnd() = 0.7 gives 2.4, then 2.
        ReponseAdversaire = Int(2 * Rnd() + 1)

        ' Checked before the opponent moves so a finished game restarts rather than taking another
        ' turn; Exit Sub keeps the rest of the handler from running once Restart is requested.
        If Button1.Text = "Play again!" Then
            Application.Restart()
            Exit Sub
        End If

        ' While ChoixAdversaire still holds "Image vide", the opponent ignores the draw and
        ' reloads, so it cannot fire before the following click.
        If ChoixAdversaire.Text = "Image vide" Then
            PictureBox4.Image = My.Resources.Chargeur
            ChoixAdversaire.Text = "Chargeur"
            Label6.Text = "One bullet"

        ElseIf ReponseAdversaire = 1 And ChoixAdversaire.Text = "Chargeur" Then
            ' Draw 1 fires and empties the opponent's magazine, and draw 2 shields and keeps the
            ' bullet; a Chargeur move always follows a reload, so this shot always has a bullet.
            PictureBox4.Image = My.Resources.Pistolet
            ChoixAdversaire.Text = "Pistolet"
            Label6.Text = "Empty"

        ElseIf ReponseAdversaire = 2 And ChoixAdversaire.Text = "Chargeur" Then
            PictureBox4.Image = My.Resources.Bouclier
            ChoixAdversaire.Text = "Bouclier"

        ElseIf ReponseAdversaire = 1 And ChoixAdversaire.Text = "Bouclier" And Label6.Text = "One bullet" Then
            PictureBox4.Image = My.Resources.Pistolet
            ChoixAdversaire.Text = "Pistolet"
            Label6.Text = "Empty"

        ElseIf ReponseAdversaire = 2 And ChoixAdversaire.Text = "Bouclier" And Label6.Text = "One bullet" Then
            PictureBox4.Image = My.Resources.Bouclier
            ChoixAdversaire.Text = "Bouclier"

        ElseIf ReponseAdversaire = 1 And ChoixAdversaire.Text = "Bouclier" And Label6.Text = "Empty" Then
            PictureBox4.Image = My.Resources.Chargeur
            ChoixAdversaire.Text = "Chargeur"
            Label6.Text = "One bullet"

        ElseIf ReponseAdversaire = 2 And ChoixAdversaire.Text = "Bouclier" And Label6.Text = "Empty" Then
            PictureBox4.Image = My.Resources.Bouclier
            ChoixAdversaire.Text = "Bouclier"

        ElseIf ReponseAdversaire = 1 And ChoixAdversaire.Text = "Pistolet" Then
            ' After a shot the magazine is empty, so draw 1 reloads and draw 2 shields with Label6
            ' left at "Empty".
            PictureBox4.Image = My.Resources.Chargeur
            ChoixAdversaire.Text = "Chargeur"
            Label6.Text = "One bullet"

        ElseIf ReponseAdversaire = 2 And ChoixAdversaire.Text = "Pistolet" Then
            PictureBox4.Image = My.Resources.Bouclier
            ChoixAdversaire.Text = "Bouclier"

        End If

        ' An empty shot does nothing unless the opponent fires, which loses; a loaded shot is
        ' blocked by a shield but still spent, beats a reload, and ties with a shot. If Label5
        ' holds neither value, nothing here matches and the click falls through to the reload and
        ' shield checks.
        If RadioButton1.Checked = True And Label5.Text = "Empty" And ChoixAdversaire.Text = "Bouclier" Then
            TextBox1.Text = "You cannot fire, your magazine is empty."
            Exit Sub

        ElseIf RadioButton1.Checked = True And Label5.Text = "Empty" And ChoixAdversaire.Text = "Chargeur" Then
            TextBox1.Text = "You cannot fire, your magazine is empty."
            Exit Sub

        ElseIf RadioButton1.Checked = True And Label5.Text = "Empty" And ChoixAdversaire.Text = "Pistolet" Then
            TextBox1.Text = "You couldn't fire with your empty magazine, and the opponent fired."
            Label7.Text = "You lose!"
            My.Computer.Audio.Play(resources.GetStream("SonPistolet"), AudioPlayMode.Background)
            ' Keeps the button's typeface and style but sets 18 points for the "Play again!"
            ' caption, which the restart check at the top tests.
            Button1.Font = New Font(Button1.Font.Name, 18, Button1.Font.Style)
            Button1.Text = "Play again!"
            Exit Sub

        ElseIf RadioButton1.Checked = True And Label5.Text = "One bullet" And ChoixAdversaire.Text = "Bouclier" Then
            TextBox1.Text = "You shot, and the opponent parried."
            Label5.Text = "Empty"
            My.Computer.Audio.Play(resources.GetStream("SonBouclier"), AudioPlayMode.Background)
            Exit Sub

        ElseIf RadioButton1.Checked = True And Label5.Text = "One bullet" And ChoixAdversaire.Text = "Chargeur" Then
            TextBox1.Text = "You shot the opponent while he was reloading."
            My.Computer.Audio.Play(resources.GetStream("SonPistolet"), AudioPlayMode.Background)
            Label5.Text = "Empty"
            Label7.Text = "You win!"
            Button1.Font = New Font(Button1.Font.Name, 18, Button1.Font.Style)
            Button1.Text = "Play again!"
            Exit Sub

        ElseIf RadioButton1.Checked = True And Label5.Text = "One bullet" And ChoixAdversaire.Text = "Pistolet" Then
            TextBox1.Text = "You shot at each other!"
            My.Computer.Audio.Play(resources.GetStream("SonPistolet"), AudioPlayMode.Background)
            Label5.Text = "Empty"
            Label7.Text = "Tie!"
            Button1.Font = New Font(Button1.Font.Name, 18, Button1.Font.Style)
            Button1.Text = "Play again!"
            Exit Sub
        End If

        ' Reloading always sets exactly one bullet, even if Label5 already read "One bullet", so
        ' ammunition never exceeds one.
        If RadioButton2.Checked = True And ChoixAdversaire.Text = "Bouclier" Then
            TextBox1.Text = "You reloaded."
            My.Computer.Audio.Play(resources.GetStream("SonChargeur"), AudioPlayMode.Background)
            Label5.Text = "One bullet"
            Exit Sub

        ElseIf RadioButton2.Checked = True And ChoixAdversaire.Text = "Chargeur" Then
            TextBox1.Text = "You reloaded."
            My.Computer.Audio.Play(resources.GetStream("SonChargeur"), AudioPlayMode.Background)
            Label5.Text = "One bullet"
            Exit Sub

        ElseIf RadioButton2.Checked = True And ChoixAdversaire.Text = "Pistolet" Then
            ' Being shot while reloading loses, though Label5 is still set as if the reload
            ' finished.
            Label7.Text = "You lose!"
            Button1.Font = New Font(Button1.Font.Name, 18, Button1.Font.Style)
            Button1.Text = "Play again!"
            TextBox1.Text = "The opponent shot you while you were reloading."
            My.Computer.Audio.Play(resources.GetStream("SonPistolet"), AudioPlayMode.Background)
            Label5.Text = "One bullet"
            Exit Sub
        End If

        ' The shield changes no state; against a shot it only reports the parry and plays the
        ' shield sound, and the game goes on.
        If RadioButton3.Checked = True And ChoixAdversaire.Text = "Bouclier" Then
            TextBox1.Text = "You used the shield."
            Exit Sub
        ElseIf RadioButton3.Checked = True And ChoixAdversaire.Text = "Chargeur" Then
            TextBox1.Text = "You used the shield."
            My.Computer.Audio.Play(resources.GetStream("SonChargeur"), AudioPlayMode.Background)
            Exit Sub
        ElseIf RadioButton3.Checked = True And ChoixAdversaire.Text = "Pistolet" Then
            TextBox1.Text = "You parried the opponent's projectile with your shield."
            My.Computer.Audio.Play(resources.GetStream("SonBouclier"), AudioPlayMode.Background)
        End If

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A read-only TextBox otherwise shows the system control colour, so the colours are set
        ' explicitly to keep it black on white.
        TextBox1.ReadOnly = True
        TextBox1.ForeColor = Color.Black
        TextBox1.BackColor = Color.White
        ' ChoixAdversaire stays hidden but still stores the opponent's move in its Text.
        VotreChoix.Visible = False
        ChoixAdversaire.Visible = False
    End Sub
End Class

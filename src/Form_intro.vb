''' <summary>
''' Plays a looping background sound when loaded and offers three clickable character pictures. Each
''' click puts a matching image and label text on Form_refuge's default instance, shows that form,
''' and hides this one.
''' </summary>
Public Class Form_intro

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The BackgroundLoop mode returns at once and keeps repeating the sound, so it goes on
        ' playing after this form is hidden.
        My.Computer.Audio.Play(My.Resources.Corridor, AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click


        Form_refuge.PictureBox2.Image = My.Resources.refugee
        Form_refuge.CharacterType_lbl.Text = "Πρόσφυγας"
        Form_refuge.Show()
        ' Hide keeps this form's instance alive instead of disposing it.
        Me.Hide()

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click


        Form_refuge.PictureBox2.Image = My.Resources.immigrant
        Form_refuge.CharacterType_lbl.Text = "Μετανάστης"
        Form_refuge.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        Form_refuge.PictureBox2.Image = My.Resources.traveler
        Form_refuge.CharacterType_lbl.Text = "Ταξιδιώτης"
        Form_refuge.Show()
        Me.Hide()
    End Sub
End Class

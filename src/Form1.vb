''' <summary>
''' Compares the text in TextBox1 with one fixed string when Button1 is clicked, and replies with a
''' message box. An empty box and a wrong entry each swap the picture in PictureBox1. A match hides
''' the input controls and the picture, leaving a stretched background image on the form.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stretching makes each image swapped in later fill the box whatever its own size.
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MessageBox.Show("Dont Be So troll ! ", "Jur4s1c_Tr0ll", MessageBoxButtons.OK, MessageBoxIcon.Information)
            PictureBox1.Image = My.Resources.Jurassic_Park_Gifs_jurassic_park_28760581_500_276
        ElseIf TextBox1.Text = "CORREQOAHHHPURASOCORAOOMDSJPT" Then
            MessageBox.Show("Has hackeado la base de datos! tenemos acceso a la seguridad del parque! ", "Jur4s1c_Tr0ll", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.AutoSize = True
            Me.BackgroundImage = My.Resources.JP
            Me.BackgroundImageLayout = ImageLayout.Stretch
            Label1.Visible = False
            TextBox1.Visible = False
            Button1.Visible = False
            PictureBox1.Visible = False
        Else
            MessageBox.Show("HA HA HAAAA you didn´t say the magic word!", "Jur4s1c_Tr0ll", MessageBoxButtons.OK, MessageBoxIcon.Information)
            PictureBox1.Image = My.Resources._200
        End If


    End Sub

End Class

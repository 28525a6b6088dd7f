Public Class Form1
    ''' <summary>
    ''' Keeps the picture box 300 pixels narrower and 120 shorter than the form, so a 1000 by 700
    ''' form gives 700 by 580.
    ''' </summary>
    Private Sub Form_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        PictureBox1.Width = Me.Width - 300
        PictureBox1.Height = Me.Height - 120
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An empty selection leaves the current image unchanged.
        If ComboBox1.Text = "" Then
            Exit Sub
        End If
        ' 画像を表示する場所を指定する
        PictureBox1.ImageLocation = "http://photo-album.example/pkmn/img/" & _
             Strings.Left(ComboBox1.Text, 3) & "_1.jpg"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ComboBox1.Text = "" Then
            Exit Sub
        End If
        ' 画像を表示する場所を指定する
        PictureBox1.ImageLocation = "http://photo-album.example/pkmn/img/" & _
             Strings.Left(ComboBox1.Text, 3) & "_2.jpg"
    End Sub
End Class

''' <summary>
''' Loads a picture chosen in a file dialog into PictureBox9 and opens the options and slide-show
''' windows. On each tick of timersize, it resizes PictureBox9 to its image's pixel size, so a newly
''' loaded picture shows at its own size.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            PictureBox9.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Optionform1.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' SlideShowForm reads the picture's size when it loads, so it opens only once there is one.
        If PictureBox9.Image IsNot Nothing Then
            SlideShowForm.Show()
        End If
    End Sub

    Private Sub timersize_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timersize.Tick
        ' Skipped while no picture is loaded, since Image is then Nothing.
        If PictureBox9.Image IsNot Nothing Then
            PictureBox9.Size = PictureBox9.Image.Size
        End If
    End Sub
End Class

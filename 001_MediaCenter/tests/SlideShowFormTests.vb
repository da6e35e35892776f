''' <summary>
''' Checks the slide-show dialog against a 120 by 80 picture placed in the main window. Opening it
''' copies that picture and its size into the preview and into the height and width boxes. Buttons 1
''' to 4 then preview, reset, shrink to a thumbnail, or push the preview size back to the main
''' picture, as each test asserts. Every test opens the dialog through OpenWithPicture, so Button3's
''' check for a loaded picture passes.
''' </summary>
Public Class SlideShowFormTests

    ''' <summary>Puts a 120 by 80 picture in the main window and opens the dialog with the main window's button.</summary>
    Private Shared Function OpenWithPicture(main As Media_Center.Form1) As Media_Center.SlideShowForm
        ' Button3 opens the dialog only when PictureBox9 holds an image, and the dialog reads that
        ' image's size when it loads.
        main.PictureBox9.Image = New Bitmap(120, 80)
        main.Button3.PerformClick()
        Return Forms.SlideShowForm
    End Function

    ''' <summary>Enters the height and width and presses Preview.</summary>
    Private Shared Sub Preview(dialog As Media_Center.SlideShowForm, height As String, width As String)
        ' TextBox1 holds the height and TextBox2 the width, so "50", "70" gives a Size of 70 by
        ' 50.
        dialog.TextBox1.Text = height
        dialog.TextBox2.Text = width
        dialog.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub OpeningShowsTheMainPictureAtItsSize()
        Run(Sub(main)
                Dim dialog = OpenWithPicture(main)
                Assert.True(dialog.Visible)
                Assert.Same(main.PictureBox9.Image, dialog.PictureBox1.Image)
                Assert.Equal(New Size(120, 80), dialog.PictureBox1.Size)
                ' The boxes show height first, so a 120 by 80 picture reads "80", "120".
                Assert.Equal({"80", "120"}, {dialog.TextBox1.Text, dialog.TextBox2.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub PreviewResizesFromTheHeightAndWidthBoxes()
        Run(Sub(main)
                Dim dialog = OpenWithPicture(main)
                Preview(dialog, "50", "70")
                Assert.Equal(New Size(70, 50), dialog.PictureBox1.Size)
                Preview(dialog, "", "AB")
                ' An empty height and a width of "AB" both end up as zero here.
                Assert.Equal(Size.Empty, dialog.PictureBox1.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreviewRejectsEachListedCharacterWithAMessageAndResetsTheBox()
        Run(Sub(main)
                Dim dialog = OpenWithPicture(main)
                dialog.TextBox1.Text = "ab"
                dialog.TextBox2.Text = "70"
                Dim messages = 0
                ' "ab" in the height box raises two message boxes, one for each listed character,
                ' and each is counted and dismissed with OK; afterwards the height box reads "0"
                ' while the width of 70 still applies.
                ClickAndAnswer(dialog.Button1, Sub(box)
                                                   messages += 1
                                                   ButtonOf(box, "OK").PerformClick()
                                               End Sub)
                Assert.Equal(2, messages)
                Assert.Equal({"0", "70"}, {dialog.TextBox1.Text, dialog.TextBox2.Text})
                Assert.Equal(New Size(70, 0), dialog.PictureBox1.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetRestoresTheMainPicturesSize()
        Run(Sub(main)
                Dim dialog = OpenWithPicture(main)
                Preview(dialog, "50", "70")
                ' Button2 gives the preview the main picture's 120 by 80 size again and refills
                ' both boxes.
                dialog.Button2.PerformClick()
                Assert.Equal(New Size(120, 80), dialog.PictureBox1.Size)
                Assert.Equal({"80", "120"}, {dialog.TextBox1.Text, dialog.TextBox2.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub ThumbnailMakesThePreviewSixtyBySixty()
        Run(Sub(main)
                Dim dialog = OpenWithPicture(main)
                ' The thumbnail is a fixed 60 by 60, and the boxes keep the picture's own height
                ' and width.
                dialog.Button3.PerformClick()
                Assert.Equal(New Size(60, 60), dialog.PictureBox1.Size)
                Assert.Equal({"80", "120"}, {dialog.TextBox1.Text, dialog.TextBox2.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateGivesTheMainPictureThePreviewSizeAndHides()
        Run(Sub(main)
                Dim dialog = OpenWithPicture(main)
                Preview(dialog, "50", "70")
                dialog.Button4.PerformClick()
                Assert.Equal(New Size(70, 50), main.PictureBox9.Size)
                ' timersize must be stopped, otherwise its next tick would put PictureBox9 back at
                ' its image's 120 by 80 size.
                Assert.False(main.timersize.Enabled)
                Assert.False(dialog.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreviewFollowsANewMainPicture()
        Run(Sub(main)
                Dim dialog = OpenWithPicture(main)
                Dim other As New Bitmap(30, 30)
                main.PictureBox9.Image = other
                ' The dialog picks up a new main image only over time, and the preview keeps its
                ' 120 by 80 size instead of taking 30 by 30.
                WaitUntil(Function() dialog.PictureBox1.Image Is other)
                Assert.Equal(New Size(120, 80), dialog.PictureBox1.Size)
            End Sub)
    End Sub
End Class

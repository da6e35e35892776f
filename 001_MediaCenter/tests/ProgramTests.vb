Imports System.Diagnostics
Imports System.IO

Public Class ProgramTests

    <Fact>
    Public Sub StartOpensTheMainWindowAndKeepsRunning()
        ' Runs the built program under mono as a separate process, and quotes the assembly path so
        ' that a path with spaces stays one argument.
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & GetType(Media_Center.Form1).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            Dim deadline = DateTime.Now.AddSeconds(30)
            Dim windows = ""
            ' Polls the X window tree every 250 ms until a window named "Media Center" shows up,
            ' the program exits, or 30 seconds pass; the quotes match the way xwininfo prints
            ' window names.
            Do Until windows.Contains("""Media Center""") OrElse program.HasExited OrElse DateTime.Now > deadline
                Threading.Thread.Sleep(250)
                Dim lister = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                windows = lister.StandardOutput.ReadToEnd()
                lister.WaitForExit()
            Loop
            Assert.Contains("""Media Center""", windows)
            ' The extra second, followed by the HasExited check, shows that the program keeps
            ' running after its window appears instead of failing straight after start-up.
            Threading.Thread.Sleep(1000)
            Assert.False(program.HasExited)
        Finally
            ' Kills the program only if it is still running, so no stray process outlives the
            ' test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub OpenShowsTheChosenPictureAtItsPixelSize()
        ' Both asserts below check against this 37 by 23 size.
        Dim file = Path.Combine(Path.GetTempPath(), "media-center-open.png")
        Using picture As New Bitmap(37, 23)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Run(Sub(main)
                ClickAndAnswer(main.Button1, Sub(dialog)
                                                 ' Give the dialog a second to draw the thumbnails of the pictures in its folder, as a
                                                 ' person would: under Mono, Open pressed while it draws them never returns.
                                                 Dim shown = DateTime.Now
                                                 WaitUntil(Function() DateTime.Now > shown.AddSeconds(1))
                                                 ' Types the full path into the dialog's editable
                                                 ' file-name box, the combo box with DropDown style,
                                                 ' instead of browsing to the file.
                                                 dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                                 ButtonOf(dialog, "Open").PerformClick()
                                             End Sub)
                ' PictureBox9 takes the image's size only when timersize ticks, so the test waits
                ' instead of checking at once.
                WaitUntil(Function() main.PictureBox9.Size = New Size(37, 23))
                Assert.Equal(New Size(37, 23), main.PictureBox9.Image.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub OptionsApplyOkAndCancel()
        Run(Sub(main)
                main.Button2.PerformClick()
                Dim options = Forms.Optionform1
                Assert.True(options.Visible)
                ' Pressing Button3 before any colour is picked must leave both colours as they
                ' were.
                Dim original = {main.BackColor, main.ForeColor}
                options.Button3.PerformClick()
                Assert.Equal(original, {main.BackColor, main.ForeColor})
                ' The background colour comes from Button1 and the foreground colour from Button5,
                ' using base swatches 3 and 20.
                Dim back = PickColour(options.Button1, 3)
                Dim fore = PickColour(options.Button5, 20)
                ' Unticking CheckBox3 and pressing Button3 hides GroupBox3 but keeps the options
                ' window open.
                options.CheckBox3.Checked = False
                options.Button3.PerformClick()
                Assert.Equal({back, fore}, {main.BackColor, main.ForeColor})
                Assert.False(main.GroupBox3.Visible)
                Assert.True(options.Visible)

                options.CheckBox3.Checked = True
                ' Button2 applies the ticked box, which shows GroupBox3 again, and then hides the
                ' options window.
                options.Button2.PerformClick()
                Assert.True(main.GroupBox3.Visible)
                Assert.False(options.Visible)

                main.Button2.PerformClick()
                ' This colour and the unticked box are dismissed with Button4, so the background
                ' stays at the earlier pick and GroupBox3 stays visible.
                Dim unapplied = PickColour(options.Button1, 10)
                options.CheckBox3.Checked = False
                options.Button4.PerformClick()
                Assert.False(options.Visible)
                Assert.Equal(back, main.BackColor)
                Assert.True(main.GroupBox3.Visible)

                main.Button2.PerformClick()
                ' Reopening gives the same default instance, which still holds the unapplied
                ' colour and the unticked box, so Button4 does not reset the dialog's controls.
                Assert.Same(options, Forms.Optionform1)
                Assert.Equal(unapplied, options.ColorDialog1.Color)
                Assert.False(options.CheckBox3.Checked)
            End Sub)
    End Sub
End Class

''' <summary>
''' Lets the user resize a preview of the picture shown in Form1's PictureBox9, then pushes that
''' size back onto PictureBox9. On load, the preview takes the source image and its pixel size, with
''' the height shown in TextBox1 and the width in TextBox2. Button1 checks both boxes against a
''' fixed set of lowercase letters and symbols, shows a warning and forces any offending box to "0",
''' then sizes the preview from the box text. Button2 returns to the image's own size and Button3
''' sets 60 by 60. Button4 copies the preview size to PictureBox9, turns off Form1's timersize timer
''' and hides the form, while Timer1 keeps the preview's image in step with PictureBox9. The class
''' keeps no fields: all state lives in the controls and in Form1's default instance.
''' </summary>
Public Class SlideShowForm
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Runs before the form is first displayed, so if the same instance is shown again after
    ''' Button4_Click hides it, this does not run again, and the preview keeps its last size. It
    ''' reads through Form1's default instance and needs PictureBox9 to hold an image at this point,
    ''' since reading Height of a missing image throws a NullReferenceException.
    ''' </summary>
    Private Sub SlideShowForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The preview takes its image from PictureBox9 rather than from a file, so it starts with
        ' whatever Form1 is showing right now.
        PictureBox1.Image = Form1.PictureBox9.Image
        ' Sizing the box to the image's pixel height and width gives a 1:1 starting preview; for a
        ' 640 by 480 image the box becomes 640 wide and 480 tall.
        PictureBox1.Height = Form1.PictureBox9.Image.Height
        PictureBox1.Width = Form1.PictureBox9.Image.Width
        ' Integer-to-String conversion is implicit here, so the boxes start as plain digit strings
        ' such as "480" and "640", which pass every check in Button1_Click_1 unchanged.
        TextBox1.Text = PictureBox1.Height
        TextBox2.Text = PictureBox1.Width

    End Sub

    ''' <summary>
    ''' Applies the typed size in three stages: a warning pass over both boxes, a reset pass that
    ''' turns any box holding a listed character into "0", and the final Val conversion. The warning
    ''' pass must come first, because after a reset the box holds only "0" and nothing would be
    ''' found to warn about. The preview is resized even when warnings were shown, so a bad box
    ''' yields a zero-size side rather than keeping the old size.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Contains is an ordinal, case-sensitive match on each single character. Every If stands
        ' alone, with no ElseIf or Exit, so one message appears per listed character found: for
        ' "12ab" in TextBox1 the message shows twice, once for "a" and once for "b". Digits and
        ' spaces are not in the list and pass through.
        If TextBox1.Text.Contains("a") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("b") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("c") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("d") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("e") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("f") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("g") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("h") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("i") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("j") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("k") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("l") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("m") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("n") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("o") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("p") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("q") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("r") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("s") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("t") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("u") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("v") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("w") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("x") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("y") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("z") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        ' From here the list moves to symbol and punctuation keys; text holding several of them,
        ' such as "#1!", raises one message for each.
        If TextBox1.Text.Contains("`") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("~") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("!") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("@") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("#") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("%") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("$") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("^") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("&") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("*") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("(") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains(")") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        ' Because "-" is listed, a negative entry such as "-50" is warned about and later replaced
        ' by "0", so Val never sees a sign.
        If TextBox1.Text.Contains("-") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("_") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("+") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("=") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("|") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("\") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("]") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("[") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("}") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("{") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("'") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains(":") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains(";") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("?") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("/") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains(">") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        ' Listing "." and "," means an entry like "12.5" or "1,200" is treated as bad too, so only
        ' whole numbers written without separators reach Val.
        If TextBox1.Text.Contains(".") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains(",") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox1.Text.Contains("<") Then
            MessageBox.Show("You must enter a numerical value.")
        End If

        ' The same character list is applied to the width box. Its messages follow all of
        ' TextBox1's, so with both boxes bad the user sees every height warning first.
        If TextBox2.Text.Contains("a") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("b") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("c") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("d") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("e") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("f") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("g") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("h") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("i") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("j") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("k") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("l") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("m") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("n") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("o") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("p") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("q") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("r") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("s") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("t") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("u") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("v") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("w") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("x") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("y") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("z") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("`") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("~") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("!") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("@") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("#") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("%") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("$") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("^") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("&") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("*") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("(") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains(")") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("-") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("_") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("+") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("=") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("|") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("\") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("]") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("[") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("}") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("{") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("'") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains(":") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains(";") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("?") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("/") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains(">") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains(".") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains(",") Then
            MessageBox.Show("You must enter a numerical value.")
        End If
        If TextBox2.Text.Contains("<") Then
            MessageBox.Show("You must enter a numerical value.")
        End If

        ' Reset pass for the height box. The first listed character found sets the text to "0",
        ' and since "0" contains none of the listed characters, every later check in this block is
        ' false. For "4x5", only the check for "x" fires, the box becomes "0", and the rest do
        ' nothing. A box with no listed character is left exactly as typed.
        If TextBox1.Text.Contains("a") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("b") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("c") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("d") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("e") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("f") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("g") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("h") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("i") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("j") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("k") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("l") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("m") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("n") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("o") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("p") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("q") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("r") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("s") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("t") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("u") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("v") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("w") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("x") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("y") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("z") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("`") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("~") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("!") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("@") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("#") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("%") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("$") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("^") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("&") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("*") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("(") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains(")") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("-") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("_") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("+") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("=") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("|") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("\") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("]") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("[") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("}") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("{") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("'") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains(":") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains(";") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("?") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("/") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains(">") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains(".") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains(",") Then
            TextBox1.Text = "0"
        End If
        If TextBox1.Text.Contains("<") Then
            TextBox1.Text = "0"
        End If

        ' The width box is reset on its own, independently of the height box, so a valid height
        ' with a bad width gives a preview of the typed height and zero width.
        If TextBox2.Text.Contains("a") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("b") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("c") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("d") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("e") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("f") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("g") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("h") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("i") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("j") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("k") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("l") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("m") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("n") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("o") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("p") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("q") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("r") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("s") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("t") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("u") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("v") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("w") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("x") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("y") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("z") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("`") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("~") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("!") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("@") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("#") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("%") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("$") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("^") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("&") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("*") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("(") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains(")") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("-") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("_") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("+") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("=") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("|") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("\") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("]") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("[") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("}") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("{") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("'") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains(":") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains(";") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("?") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("/") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains(">") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains(".") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains(",") Then
            TextBox2.Text = "0"
        End If
        If TextBox2.Text.Contains("<") Then
            TextBox2.Text = "0"
        End If

        ' Val reads the digits the box text starts with, passing over spaces, and gives 0 where
        ' there are none, as for an empty box or one that starts with a capital or a quote, which
        ' the lists above let through. A value of 0 collapses the preview to nothing on that axis.
        ' Height is applied before width, and each is set on its own, so the aspect ratio is not
        ' preserved.
        PictureBox1.Height = Val(TextBox1.Text)
        ' Val returns a Double, and implicit conversion (the file relies on Option Strict being
        ' off) narrows it to the Integer Width and, on the line above, Height. A digit run too
        ' large for an Integer, such as "99999999999", raises an OverflowException at that
        ' conversion rather than being clamped.
        PictureBox1.Width = Val(TextBox2.Text)
    End Sub

    ''' <summary>
    ''' This handler has no body, so edits to TextBox1 change nothing until Button1 is clicked.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Restores the boxes and preview to the source image's own pixel size, the same values Load
    ''' used. It reads PictureBox9's current image, so a change of picture since load is picked up.
    ''' Like Load, it needs PictureBox9 to hold an image.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = Form1.PictureBox9.Image.Height
        TextBox2.Text = Form1.PictureBox9.Image.Width
        ' The size is read back from the text just written, relying on implicit String-to-Integer
        ' conversion. Since the text came from an Integer a moment before, the round trip gives
        ' the same number: "480" becomes 480.
        PictureBox1.Height = TextBox1.Text
        PictureBox1.Width = TextBox2.Text

    End Sub

    ''' <summary>
    ''' Sets a fixed 60 by 60 preview. TextBox1 and TextBox2 are not updated, so they still show the
    ''' previous numbers, and a later Button4 click uses the 60 by 60 box size, not the boxes' text.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PictureBox1.Height = 60
        PictureBox1.Width = 60
    End Sub

    ''' <summary>
    ''' The preview PictureBox1, not TextBox1 or TextBox2, is the source of the committed size, so
    ''' whatever Button1, Button2 or Button3 last set is what PictureBox9 receives.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Form1's timersize timer is switched off before PictureBox9 is resized, and nothing in
        ' this form switches it back on.
        Form1.timersize.Enabled = False
        Form1.PictureBox9.Height = PictureBox1.Height
        Form1.PictureBox9.Width = PictureBox1.Width
        ' Hide keeps this form instance and its controls alive, so if it is shown again the boxes
        ' and preview keep their last values. Timer1 is not stopped here; if it is enabled, it
        ' keeps copying PictureBox9's image while the form is hidden.
        Me.Hide()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub

    ''' <summary>
    ''' Each tick re-reads PictureBox9's image, so the preview follows any change of picture on
    ''' Form1. Only the image is copied, not the size, so the preview keeps the dimensions chosen in
    ''' this form. If PictureBox9 has no image, the preview is simply cleared; no exception is
    ''' thrown.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox1.Image = Form1.PictureBox9.Image
    End Sub
End Class

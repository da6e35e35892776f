''' <summary>
''' Lets the user set the main window's background and text colours through two colour dialogs and
''' show or hide one of its group boxes. Load seeds each dialog with the main window's current
''' colour. Button2 and Button3 copy both dialog colours and the checkbox state onto the main
''' window, Button2 also hiding this window, while Button4 only hides it.
''' </summary>
Public Class Optionform1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ColorDialog1.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ColorDialog keeps its last accepted colour, the main window's own colour from Load until
        ' one is chosen, so an unopened or cancelled dialog still sets that colour.
        Form1.BackColor = ColorDialog1.Color
        Form1.ForeColor = ColorDialog2.Color
        Me.Hide()

        ' If the checkbox is Indeterminate, neither branch runs and the group box keeps its
        ' current visibility.
        If CheckBox3.CheckState = CheckState.Checked Then
            Form1.GroupBox3.Visible = True

        End If

        If CheckBox3.CheckState = CheckState.Unchecked Then
            Form1.GroupBox3.Visible = False

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Applies the same settings as Button2 but leaves this window open.
        Form1.BackColor = ColorDialog1.Color
        Form1.ForeColor = ColorDialog2.Color


        If CheckBox3.CheckState = CheckState.Checked Then
            Form1.GroupBox3.Visible = True

        End If

        If CheckBox3.CheckState = CheckState.Unchecked Then
            Form1.GroupBox3.Visible = False

        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ColorDialog2.ShowDialog()

    End Sub

    Private Sub Optionform1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs only on the first showing, because Hide does not unload the form.
        ColorDialog1.Color = Form1.BackColor
        ColorDialog2.Color = Form1.ForeColor
    End Sub
End Class

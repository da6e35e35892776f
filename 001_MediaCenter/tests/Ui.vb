Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a person would, under Xvfb. The default instances behind Form1,
''' Optionform1 and SlideShowForm belong to the thread that first asks for them, so each test runs
''' on a thread of its own and gets the program's windows fresh.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property Forms As Media_Center.My.MyProject.MyForms
        Get
            Return Media_Center.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Shows the main window as the program starts it, runs the test and closes every window.</summary>
    Sub Run(test As Action(Of Media_Center.Form1))
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         Forms.Form1.Show()
                                         test(Forms.Form1)
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each window In Application.OpenForms.Cast(Of Form)().ToList()
                                             window.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the windows run, timers included, until the condition holds or five seconds pass.</summary>
    Sub WaitUntil(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(5)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Assert.True(condition(), "waited five seconds in vain")
    End Sub

    ''' <summary>
    ''' Clicks the button, and hands each dialog that it opens to answer, which must close it, the
    ''' way a person would answer it.
    ''' </summary>
    Sub ClickAndAnswer(button As Button, answer As Action(Of Form))
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim ticker As New System.Windows.Forms.Timer With {.Interval = 50}
        Dim giveUp = DateTime.MaxValue
        AddHandler ticker.Tick, Sub()
                                    Dim last = Application.OpenForms(Application.OpenForms.Count - 1)
                                    If known.Add(last) Then
                                        giveUp = DateTime.Now.AddSeconds(5)
                                        answer(last)
                                    ElseIf last.Modal AndAlso DateTime.Now > giveUp Then
                                        ' The answer left the dialog open: close it, so that the test fails instead of hanging.
                                        last.Close()
                                    End If
                                End Sub
        ticker.Start()
        button.PerformClick()
        ticker.Dispose()
    End Sub

    ''' <summary>The dialog's button with this text.</summary>
    Function ButtonOf(dialog As Form, text As String) As Button
        Return dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = text)
    End Function

    ''' <summary>
    ''' Opens the colour dialog with the button, clicks the base colour swatch at this index, accepts
    ''' it and returns the colour picked.
    ''' </summary>
    Function PickColour(button As Button, swatch As Integer) As Color
        Dim picked As Color
        ClickAndAnswer(button, Sub(dialog)
                                   Dim swatches = dialog.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()).ToList()
                                   Dim chosen As Object = swatches(swatch)
                                   picked = chosen.InternalColor
                                   ' A swatch is picked with a click; it is no button that PerformClick could press.
                                   GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(chosen, {EventArgs.Empty})
                                   ButtonOf(dialog, "OK").PerformClick()
                               End Sub)
        Return picked
    End Function
End Module

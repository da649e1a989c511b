' Drives the real Form1 as the program shows it: controls found by name, buttons pressed, focus moved.
Public Class Form1Tests

    ''' <summary>
    ''' Shows the form before filling the boxes, so its controls exist. Lookup by name searches only
    ''' the form's direct children.
    ''' </summary>
    Private Shared Function ShowForm(hours As String, rate As String, taxPercent As String) As Form1
        Dim form As New Form1()
        form.Show()
        form.Controls("txtH").Text = hours
        form.Controls("txtR").Text = rate
        form.Controls("txtTax").Text = taxPercent
        Return form
    End Function

    Private Shared Sub Press(form As Form1, name As String)
        ' A click moves the focus onto the button before it runs.
        Dim button = CType(form.Controls(name), Button)
        form.ActiveControl = button
        button.PerformClick()
        ' Lets queued messages, such as focus changes, run before the caller checks the labels.
        Application.DoEvents()
    End Sub

    Private Shared Function Results(form As Form1) As String()
        Return {form.Controls("lblGross").Text, form.Controls("lblTax").Text, form.Controls("lblNet").Text}
    End Function

    <Fact>
    Public Sub CalculatePayShowsGrossTaxAndNet()
        Using form = ShowForm("40", "12.5", "20")
            Press(form, "Button1")
            ' 40 hours at 12.5 gives 500 gross; 20 percent of that is 100 tax, leaving 400 net.
            Assert.Equal({"500", "100", "400"}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub CalculatePayWithAnEmptyBoxReportsItAndShowsNoResult()
        Using form = ShowForm("", "12.5", "20")
            ' The report is a modal message box: note its title and close it from a timer.
            Dim reported As String = Nothing
            ' The modal box runs its own message loop, so this timer still ticks while the click
            ' is in progress.
            Using closer As New Timer With {.Interval = 200}
                AddHandler closer.Tick, Sub()
                                            ' Any open form other than the test form is taken to
                                            ' be the report; if none appears, reported stays
                                            ' Nothing and the assertion fails.
                                            Dim report = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                            If report IsNot Nothing Then reported = report.Text : report.Close()
                                        End Sub
                closer.Start()
                Press(form, "Button1")
            End Using
            Assert.Equal(form.Text, reported)
            Assert.Equal({"", "", ""}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub EnteringAnyBoxClearsTheResults()
        Using form = ShowForm("40", "12.5", "20")
            For Each box In {"txtH", "txtR", "txtTax"}
                ' Recalculates each pass, so the labels hold results before the focus moves into
                ' the next box.
                Press(form, "Button1")
                form.ActiveControl = form.Controls(box)
                Application.DoEvents()
                Assert.Equal({"", "", ""}, Results(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StopClosesTheWindow()
        Dim form = ShowForm("", "", "")
        Press(form, "Button2")
        Assert.False(form.Visible)
        ' Closing a form shown without a dialog also disposes it.
        Assert.True(form.IsDisposed)
    End Sub

End Class

' The form tests stay in this one class, so that xunit runs them one at a time.
Public Class FrmMainTests

    ''' <summary>
    ''' Shows the form modelessly so that the test keeps control; each caller disposes it through
    ''' Using.
    ''' </summary>
    Private Shared Function ShowMain() As frmMain
        Dim form As New frmMain()
        form.Show()
        Return form
    End Function

    Private Shared Function FindMaxes(form As frmMain) As String()
        ' Clicks the button and returns the two results in a fixed order: the VB box first, then
        ' ours.
        CType(form.Controls("btnFindMaxes"), Button).PerformClick()
        Return {form.Controls("txtVBMax").Text, form.Controls("txtOurMax").Text}
    End Function

    ' Answers the modal input box that the Add Number button opens, then clicks the button.
    Private Shared Sub AddNumber(form As frmMain, answer As String)
        ' PerformClick blocks while the modal box runs its own message loop, so this 50 ms timer
        ' answers from inside that loop.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    ' Any open form other than the main one is taken to be the input box.
                    If box IsNot form Then
                        timer.Stop()
                        box.Controls.OfType(Of TextBox)().First().Text = answer
                        ' Setting DialogResult closes the modal box, which lets PerformClick
                        ' return.
                        box.DialogResult = DialogResult.OK
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        CType(form.Controls("btnAddNumber"), Button).PerformClick()
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub StartOpensTheMainForm()
        Dim title As String = Nothing
        ' The entry point runs a message loop until its form closes, so this tick records the
        ' first open form's title and closes it to let Invoke return.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If Application.OpenForms.Count > 0 Then
                    timer.Stop()
                    title = Application.OpenForms(0).Text
                    Application.OpenForms(0).Close()
                End If
            End Sub
        timer.Start()
        GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        timer.Dispose()
        Assert.Equal("Array Example 3", title)
    End Sub

    <Fact>
    Public Sub FindMaxesShowsTheLargestInBothBoxes()
        Using form = ShowMain()
            Assert.Equal({"15", "15"}, FindMaxes(form))
        End Using
    End Sub

    <Fact>
    Public Sub AddNumberAppendsEachNumericAnswer()
        Using form = ShowMain()
            AddNumber(form, "40")
            AddNumber(form, "20")
            ' After adding 40 and then 20, both boxes show 40, so the larger answer was kept.
            Assert.Equal({"40", "40"}, FindMaxes(form))
        End Using
    End Sub

    <Fact>
    Public Sub AddNumberIgnoresAnAnswerThatIsNotANumber()
        Using form = ShowMain()
            AddNumber(form, "abc")
            ' A non-numeric answer leaves both maxima at the starting 15.
            Assert.Equal({"15", "15"}, FindMaxes(form))
        End Using
    End Sub

    <Fact>
    Public Sub OurMaxFindsALargestFirstElementAndThrowsOnAnEmptyArray()
        Using form As New frmMain()
            Assert.Equal(9, form.OurMax({9, 1, 2}))
            ' An empty array must throw rather than return a value.
            Assert.Throws(Of IndexOutOfRangeException)(Sub() form.OurMax(New Integer() {}))
        End Using
    End Sub

End Class

' Drives the real Form1 as a user would: shows it, clicks its buttons and menu items, and reads
' the visible label. The forms share one UI thread, so the tests run one at a time.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' Single throws unless exactly one button has this text, and the label lookup likewise needs
    ''' exactly one visible label after each click, so a form showing two labels at once fails here.
    ''' </summary>
    Private Shared Function Click(form As Form1, text As String) As Label
        form.Controls.OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
        Return form.Controls.OfType(Of Label)().Single(Function(l) l.Visible)
    End Function

    <Theory>
    <InlineData("A/B/C/D", "A,B,C,D")>
    <InlineData("True/False", "True,False")>
    <InlineData("Heads/Tail", "Heads,Tail")>
    <InlineData("Yes/No", "Yes,No")>
    <InlineData("Agree/Disagree", "Agree,Disagree")>
    <InlineData("Positive/Negative", "Positive,Negative")>
    <InlineData("Left/Center/Right", "Left,Center,Right")>
    <InlineData("Russian Roulette", "Click,BANG!")>
    Public Sub WordButtonShowsEveryWordAndNoOther(button As String, words As String)
        Using form As New Form1
            form.Show()
            Dim seen As New HashSet(Of String)
            ' Three hundred clicks make it very unlikely that any word of a two to four word set
            ' never appears.
            For i = 1 To 300
                seen.Add(Click(form, button).Text)
            Next
            ' Both sides are sorted, so this ignores the order in which words first appeared but
            ' fails on a missing word or any extra text.
            Assert.Equal(words.Split(","c).OrderBy(Function(w) w), seen.OrderBy(Function(w) w))
        End Using
    End Sub

    <Fact>
    Public Sub OneToHundredShowsAWholeNumberInTheLargeLabel()
        Using form As New Form1
            form.Show()
            Dim seen As New HashSet(Of Integer)
            For i = 1 To 2000
                Dim label = Click(form, "1-100")
                ' A size above 20 marks the large label, the small one being the Lottery label
                ' checked below.
                Assert.True(label.Font.Size > 20)
                seen.Add(Integer.Parse(label.Text))
            Next
            ' Only the two ends are checked, which shows the range is inclusive of 1 and 100.
            Assert.Equal(1, seen.Min())
            Assert.Equal(100, seen.Max())
        End Using
    End Sub

    <Fact>
    Public Sub LotteryShowsSixNumbersInTheSmallLabelUntilAWordButton()
        Using form As New Form1
            form.Show()
            Dim label = Click(form, "Lottery")
            Assert.True(label.Font.Size < 20)
            ' The pattern needs exactly six numbers joined by five hyphens, with no spaces.
            Assert.Matches("^\d+(-\d+){5}$", label.Text)
            For Each part In label.Text.Split("-"c)
                Assert.InRange(Integer.Parse(part), 1, 100)
            Next
            ' A word button after Lottery must make the large label the visible one again.
            label = Click(form, "Yes/No")
            Assert.True(label.Font.Size > 20)
            Assert.Contains(label.Text, {"Yes", "No"})
        End Using
    End Sub

    <Fact>
    Public Sub GetRandomNumberReachesBothEndsOfItsRangeOnly()
        Using form As New Form1
            Dim seen As New HashSet(Of Integer)
            For i = 1 To 300
                ' The form is never shown, since this calls the method directly.
                seen.Add(form.GetRandomNumber(3, 6))
            Next
            Assert.Equal({3, 4, 5, 6}, seen.OrderBy(Function(n) n))
            ' Equal bounds must return that single value.
            Assert.Equal(9, form.GetRandomNumber(9, 9))
        End Using
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub MenuItemOpensAMessageBox(index As Integer)
        Using form As New Form1
            form.Show()
            Dim closed = False
            ' The click blocks until the opened window closes; this timer keeps ticking meanwhile,
            ' closes every other open form, and leaves closed False if none appeared.
            Using timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        For Each other In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                            other.Close()
                            closed = True
                        Next
                        If closed Then timer.Stop()
                    End Sub
                timer.Start()
                form.Menu.MenuItems(0).MenuItems(index).PerformClick()
            End Using
            Assert.True(closed)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheMessageLoop()
        ' No Using, because the test checks afterwards that the run disposed the form.
        Dim form As New Form1
        Dim ticks = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    ' Clicks Exit once; closes the form only if the loop is still running later.
                    If ticks = 1 Then form.Menu.MenuItems(1).PerformClick()
                    ' Tick 20 is about two seconds in, so the assertion below proves Exit ended
                    ' the loop first.
                    If ticks = 20 Then form.Close()
                End Sub
            timer.Start()
            Application.Run(form)
        End Using
        Assert.True(ticks < 20)
        Assert.True(form.IsDisposed)
    End Sub

End Class

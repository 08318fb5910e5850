''' <summary>
''' These xUnit tests drive Form1 only through its named controls: each test shows a window, reads
''' the range back from the question label, clicks buttons and checks the caption of the message box
''' that Submit Answer raises. Submit runs a timer while it clicks, because the click does not
''' return until that modal box is closed.
''' </summary>
Public Class Form1Tests

    ' Shows Form1 as the program does, so that its Load event draws the first range.
    Private Function ShowForm() As IfElseExample.Form1
        Dim window As New IfElseExample.Form1()
        window.Show()
        Return window
    End Function

    Private Function Bounds(window As IfElseExample.Form1) As Double()
        ' The range bounds are taken as the sixth and eighth space-separated words of the label,
        ' so changing the label's wording breaks every test that calls this.
        Dim words = window.Controls("lblQuestion").Text.Split(" "c)
        Return {CDbl(words(5)), CDbl(words(7))}
    End Function

    ' Types the answer, clicks Submit Answer and returns the caption of the message box it shows.
    Private Function Submit(window As IfElseExample.Form1, answer As String) As String
        Dim caption As String = Nothing
        Dim closer As New Timer() With {.Interval = 50}
        ' Each tick records the caption of any open form other than the window and closes it,
        ' which lets the click return; if no box appears, Nothing is returned.
        AddHandler closer.Tick, Sub()
                                    For Each open In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If open IsNot window Then caption = open.Text : open.Close()
                                    Next
                                End Sub
        window.Controls("txtAnswer").Text = answer
        closer.Start()
        CType(window.Controls("btnSubmit"), Button).PerformClick()
        closer.Stop()
        Return caption
    End Function

    <Fact>
    Public Sub LoadShowsARange()
        Using window = ShowForm()
            Dim range = Bounds(window)
            Assert.True(range(0) < range(1))
        End Using
    End Sub

    <Fact>
    Public Sub GenerateNewRangeShowsANewRange()
        Using window = ShowForm()
            Dim before = window.Controls("lblQuestion").Text
            CType(window.Controls("btnNewRange"), Button).PerformClick()
            Assert.NotEqual(before, window.Controls("lblQuestion").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SubmitAnswerSaysWhetherTheNumberIsInTheRange()
        Using window = ShowForm()
            Dim range = Bounds(window)
            ' The midpoint lies strictly inside the range; for bounds 2 and 5 it is 3.5.
            Assert.Equal("You are correct!", Submit(window, CStr((range(0) + range(1)) / 2)))
            Assert.Equal("You are incorrect...", Submit(window, CStr(range(0) - 1)))
            Assert.Equal("You are incorrect...", Submit(window, CStr(range(1) + 1)))
            Assert.Equal("You are incorrect...", Submit(window, ""))
        End Using
    End Sub

    <Fact>
    Public Sub BothBoundsAreExclusive()
        Using window = ShowForm()
            ' Replays the draws that Generate New Range makes, to know its exact bounds.
            Rnd(-1) : Randomize(7)
            Dim lower As Single = Rnd()
            Dim upper As Single = lower + Rnd()
            Rnd(-1) : Randomize(7)
            CType(window.Controls("btnNewRange"), Button).PerformClick()
            ' The "R" format writes the exact value of each bound, so rejecting both shows that
            ' neither end of the range is included.
            Assert.Equal("You are incorrect...", Submit(window, CDbl(lower).ToString("R")))
            Assert.Equal("You are incorrect...", Submit(window, CDbl(upper).ToString("R")))
            Assert.Equal("You are correct!", Submit(window, (CDbl(lower) + 0.000001).ToString("R")))
        End Using
    End Sub

End Class

''' <summary>
''' One test for each job of the quiz, run through Form1 as the program shows it.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test gets its own freshly
    ''' created Form1 and later disposes it.
    ''' </summary>
    Private ReadOnly Quiz As New Form1()

    Public Sub New()
        ' Showing the form raises its Load event, so the tests see the state the form sets up as
        ' it opens, not only what the designer sets.
        Quiz.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Quiz.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Searches nested containers too. It throws if no control has that name, because element 0
        ' does not exist, or if the control is not of type T.
        Return DirectCast(Quiz.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Runs action, answering the modal box titled title with result; tells whether the box was shown.
    ''' </summary>
    Private Function Answer(title As String, result As DialogResult, action As Action) As Boolean
        Dim shown = False
        ' This is a Windows Forms timer, so Tick runs on the UI thread. The modal box's own
        ' message loop keeps pumping while action is blocked, so Tick still fires every 100 ms.
        Using poll As New Timer With {.Interval = 100}
            AddHandler poll.Tick, Sub()
                                      For Each box As Form In Application.OpenForms
                                          ' The title must match exactly. Setting DialogResult on
                                          ' a modal form closes it, which lets action return with
                                          ' that result.
                                          If box.Text = title Then shown = True : box.DialogResult = result : Exit For
                                      Next
                                  End Sub
            poll.Start()
            action()
        End Using
        ' The Using block has already stopped and disposed the timer, so no later box gets
        ' answered. This stays False if action finished without any box with that title appearing.
        Return shown
    End Function

    <Fact>
    Public Sub StartOpensTheQuizWithEveryCategoryAndTenQuestions()
        ' Starts the built program under mono, quoting the path in case it holds spaces. The
        ' program passes if it is still running four seconds later, and is then killed so it does
        ' not outlive the test.
        Dim program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe") & """")
        Threading.Thread.Sleep(4000)
        Dim running = Not program.HasExited
        If running Then program.Kill()
        Assert.True(running)

        Assert.Equal("Missing Vowels", Quiz.Text)
        For n = 1 To 10
            Assert.True(Find(Of CheckBox)("chk" & n).Checked)
        Next
        Assert.Equal(10, Find(Of HScrollBar)("hscrNumberOfQuestions").Value)
        Assert.Equal("10", Find(Of Label)("lblNoOfQuestions").Text)
    End Sub

    <Fact>
    Public Sub StartAsksEachWordOfTheCheckedCategoryOnceWithoutVowelsOrSpaces()
        For n = 1 To 10
            ' Leaves only category 5 checked; the clue check below expects its clue, "3D shapes".
            If n <> 5 Then Find(Of CheckBox)("chk" & n).Checked = False
        Next
        Dim asked As New List(Of String)
        For n = 1 To 10
            Dim before = Find(Of Label)("lblAnswers").Text
            Find(Of Button)("btnStart").PerformClick()
            Dim number = "(" & n & ") "
            ' This is the text this click appended. For example, "(1) polyhedron. " has length 16,
            ' so the word is 16 − 4 − 2 = 10 characters: "polyhedron".
            Dim added = Find(Of Label)("lblAnswers").Text.Substring(before.Length)
            Assert.StartsWith(number, added)
            Assert.EndsWith(". ", added)
            Dim word = added.Substring(number.Length, added.Length - number.Length - 2)
            Assert.DoesNotContain(word, asked)
            asked.Add(word)

            Dim question = Find(Of Label)("lblQuestion").Text
            Assert.StartsWith(number, question)
            Dim puzzle = question.Substring(number.Length)
            ' Only lowercase vowels and spaces are stripped, so "polyhedron" must appear as
            ' "plyhdrn" once the puzzle's spaces are removed. The next check allows only single
            ' spaces between letters.
            Assert.Equal(Regex.Replace(word, "[aeiou ]", ""), puzzle.Replace(" ", ""))
            Assert.DoesNotContain("  ", puzzle)
            Assert.Equal("3D shapes", Find(Of Label)("lblClue").Text)
        Next
        Assert.Contains("polyhedron", asked)
    End Sub

    <Fact>
    Public Sub StartOnlyReportsTheCountOnceTheChosenNumberIsAsked()
        Find(Of HScrollBar)("hscrNumberOfQuestions").Value = 1
        Find(Of Button)("btnStart").PerformClick()
        Dim answers = Find(Of Label)("lblAnswers").Text

        ' With a limit of one, the second click must show the end box instead of asking again. The
        ' two checks after it confirm no answer was appended and the question stayed at (1).
        Assert.True(Answer("That's all folks!", DialogResult.OK, Sub() Find(Of Button)("btnStart").PerformClick()))
        Assert.Equal(answers, Find(Of Label)("lblAnswers").Text)
        Assert.StartsWith("(1) ", Find(Of Label)("lblQuestion").Text)
    End Sub

    <Fact>
    Public Sub AnswersButtonShowsAndHidesTheAnswers()
        Find(Of Button)("btnAnswers").PerformClick()
        Assert.True(Find(Of Label)("lblAnswers").Visible)
        Assert.Equal("Hide Answers", Find(Of Button)("btnAnswers").Text)

        Find(Of Button)("btnAnswers").PerformClick()
        Assert.False(Find(Of Label)("lblAnswers").Visible)
        Assert.Equal("Show Answers", Find(Of Button)("btnAnswers").Text)
    End Sub

    <Fact>
    Public Sub CluesButtonShowsAndHidesTheClueWithItsTitle()
        Find(Of Button)("btnClues").PerformClick()
        Assert.True(Find(Of Label)("lblClue").Visible And Find(Of Label)("lblNameTitle").Visible)
        Assert.Equal("Hide Clues", Find(Of Button)("btnClues").Text)

        Find(Of Button)("btnClues").PerformClick()
        Assert.False(Find(Of Label)("lblClue").Visible Or Find(Of Label)("lblNameTitle").Visible)
        Assert.Equal("Show Clues", Find(Of Button)("btnClues").Text)
    End Sub

    <Fact>
    Public Sub ScrollBarShowsTheNumberOfQuestions()
        Find(Of HScrollBar)("hscrNumberOfQuestions").Value = 7
        Assert.Equal("7", Find(Of Label)("lblNoOfQuestions").Text)
    End Sub

    <Fact>
    Public Sub CategoriesSetTenQuestionsEachUpToFiftyAndKeepOneChecked()
        Dim questions = Find(Of HScrollBar)("hscrNumberOfQuestions")
        ' Nine checked categories at ten each would allow 90 questions, but the maximum is capped
        ' at 50, and the value moves up to it.
        Find(Of CheckBox)("chk1").Checked = False
        Assert.Equal(50, questions.Maximum)
        Assert.Equal(50, questions.Value)

        For n = 2 To 7
            Find(Of CheckBox)("chk" & n).Checked = False
        Next
        ' Three categories remain, giving 3 × 10 = 30.
        Assert.Equal(30, questions.Maximum)
        Assert.Equal("30", Find(Of Label)("lblNoOfQuestions").Text)

        ' chk9 is unchecked last, when it is the only one left, so the form must refuse and keep
        ' it checked with ten questions.
        For Each name In {"chk8", "chk10", "chk9"}
            Find(Of CheckBox)(name).Checked = False
        Next
        Assert.True(Find(Of CheckBox)("chk9").Checked)
        Assert.Equal(10, questions.Maximum)
        Assert.Equal(10, questions.Value)
    End Sub

    <Fact>
    Public Sub StopAsksFirstAndNoLeavesTheQuizRunning()
        ' Stopping must first ask through the "End of program" box; answering No must leave the
        ' form open.
        Assert.True(Answer("End of program", DialogResult.No, Sub() Find(Of Button)("btnStop").PerformClick()))
        Assert.True(Quiz.Visible)
    End Sub
End Class

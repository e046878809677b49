''' <summary>
''' Runs a word quiz in which each question shows a word with its vowels and spaces taken out.
''' Form1_Load fills a 10 by 10 table of words, one column per category with a matching clue, and
''' clears the used-word marks. Each Start click picks a random row and column whose category box is
''' ticked and whose cell is unused. It then shows the consonant letters and the category clue, and
''' appends the full word to the answers label. The category check boxes set how many questions the
''' scroll bar allows, and Start stops once that count is reached.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Indexed as Words(row, category); index 0 in either dimension is never filled or read, so
    ''' used cells run from 1 to 10.
    ''' </summary>
    Dim Words(10, 10) As String
    ''' <summary>
    ''' Parallel to Words: a 1 marks a cell already asked, so the same word is not given twice; Load
    ''' sets cells 1 to 10 to 0.
    ''' </summary>
    Dim Check(10, 10) As Integer
    ''' <summary>
    ''' r is the row, the word within a category, and s the column, the category, of the current
    ''' question.
    ''' </summary>
    Dim r, s As Integer
    Dim i, j As Integer
    ''' <summary>
    ''' Count of questions asked so far; only Load resets it, so it climbs across Start clicks until
    ''' the scroll bar limit.
    ''' </summary>
    Dim QuestionNumber As Integer
    Dim AVowel As Boolean
    Dim NextLetter As String
    ''' <summary>
    ''' Clues(s) is the category heading shown for any word in column s.
    ''' </summary>
    Dim Clues(10) As String
    ''' <summary>
    ''' Total words available in the ticked categories, ten per category.
    ''' </summary>
    Dim MaxQu As Integer
    'The random choice of row r and column s has not been Checked
    'When the computer is trying to find a random cell value (r,s) that has not been chosen before, it Checks to compare the value stored at that point in the Check array with 1. If 1 then try again else it Leaves the loop with the required values for r and s.  Notice the computer makes sure a choice from one of the categories is allowed and the random number chosen is valid for the allowed category:

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        ' End stops the whole application at once.
        If MsgBox("Do you really want to end the program?", MsgBoxStyle.YesNo, "End of program") = MsgBoxResult.Yes Then
            End
        End If

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' The scroll bar value is the number of questions wanted; once that many are asked, the
        ' Else branch only reports the total.
        If QuestionNumber < hscrNumberOfQuestions.Value Then
            QuestionNumber = QuestionNumber + 1
            lblQuestion.Text = ""

            Do
                ' Rnd is below 1, so Int(10 * Rnd()) is 0 to 9 and adding 1 gives 1 to 10; for
                ' example Rnd() = 0.437 gives Int(4.37) + 1 = 5.
                r = Int(10 * Rnd()) + 1
                s = Int(10 * Rnd()) + 1
                'Random choice of r and s

                If s = 1 And chk1.Checked = False Then Continue Do
                ' Together with the line above, these send the loop back for a new pair whenever
                ' column s belongs to an unticked category, so only ticked categories can be
                ' picked.
                If s = 2 And chk2.Checked = False Then Continue Do
                If s = 3 And chk3.Checked = False Then Continue Do
                If s = 4 And chk4.Checked = False Then Continue Do
                If s = 5 And chk5.Checked = False Then Continue Do
                If s = 6 And chk6.Checked = False Then Continue Do
                If s = 7 And chk7.Checked = False Then Continue Do
                If s = 8 And chk8.Checked = False Then Continue Do
                If s = 9 And chk9.Checked = False Then Continue Do
                If s = 10 And chk10.Checked = False Then Continue Do

                ' Leaving the loop needs both a ticked category and an unused cell; a used cell is
                ' simply redrawn.
                If Check(r, s) <> 1 Then Exit Do
            Loop

            ' The full answer is added whether lblAnswers is shown or hidden, so it keeps every
            ' answer asked so far.
            lblAnswers.Text += "(" & Format(QuestionNumber) & ") " & Words(r, s) & ". "
            lblClue.Text = Clues(s)
            lblQuestion.Text = "(" & Format(QuestionNumber) & ") "

            ' Marking the cell after it is shown keeps it from being drawn again in later
            ' questions.
            Check(r, s) = 1

            ' Builds the puzzle one character at a time: Mid with length 1 gives character i,
            ' counting from 1.
            For i = 1 To Len(Words(r, s))
                AVowel = False
                NextLetter = Mid(Words(r, s), i, 1)
                ' Only lower-case a, e, i, o, u and the space count; y and every other letter are
                ' kept. For "square" the kept letters are s, q and r.
                If NextLetter = "a" Or NextLetter = "e" Or NextLetter = "i" Or NextLetter = "o" Or NextLetter = "u" Or NextLetter = " " Then AVowel = True

                If AVowel = False Then
                    lblQuestion.Text += NextLetter

                    ' After each kept letter a space is added with about a 30 percent chance, so
                    ' "square" may show as "sqr", "s qr" or "sq r ", hiding the real word breaks
                    ' of entries such as "square based pyramid".
                    If Rnd() < 0.3 Then lblQuestion.Text += " "

                End If
            Next

        Else
            MsgBox(Format(QuestionNumber) & " questions asked", , "That's all folks!")
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Randomize seeds Rnd from the system timer so each run draws a different order of
        ' questions.
        Randomize()
        QuestionNumber = 0
        ' Clears every used mark from 1 to 10; row and column 0 are never read.
        For i = 1 To 10
            For j = 1 To 10
                Check(i, j) = 0
            Next
        Next

        '2D shapes with 3 or 4 sides
        Clues(1) = "2D shapes with 3 or 4 sides"
        ' Every column from 1 to 10 needs all ten rows filled, because Start can pick any row 1 to
        ' 10 in a ticked column.
        Words(1, 1) = "equilateral triangle"
        Words(2, 1) = "isosceles triangle"
        Words(3, 1) = "triangle"
        Words(4, 1) = "square"
        Words(5, 1) = "rectangle"
        Words(6, 1) = "rhombus"
        Words(7, 1) = "kite"
        Words(8, 1) = "parallelogram"
        Words(9, 1) = "trapezium"
        Words(10, 1) = "scalene triangle"

        '2D shapes
        Clues(2) = "2D shapes"
        Words(1, 2) = "pentagon"
        Words(2, 2) = "hexagon"
        Words(3, 2) = "heptagon"
        Words(4, 2) = "octagon"
        Words(5, 2) = "nonagon"
        Words(6, 2) = "decagon"
        Words(7, 2) = "straight line"
        Words(8, 2) = "circle"
        Words(9, 2) = "quadrilateral"
        Words(10, 2) = "semicircle"

        'Units of length
        Clues(3) = "Units of length"
        Words(1, 3) = "centimetre"
        Words(2, 3) = "millimetre"
        Words(3, 3) = "metre"
        Words(4, 3) = "inch"
        Words(5, 3) = "kilometre"
        Words(6, 3) = "foot"
        Words(7, 3) = "mile"
        Words(8, 3) = "yard"
        Words(9, 3) = "micrometre"
        Words(10, 3) = "nanometre"

        'Units of weight
        Clues(4) = "Units of weight"
        Words(1, 4) = "pound"
        Words(2, 4) = "ounce"
        Words(3, 4) = "stone"
        Words(4, 4) = "ton"
        Words(5, 4) = "gram"
        Words(6, 4) = "milligram"
        Words(7, 4) = "microgram"
        Words(8, 4) = "kilogram"
        Words(9, 4) = "tonne"
        Words(10, 4) = "megagram"

        '3D shapes
        Clues(5) = "3D shapes"
        Words(1, 5) = "prism"
        Words(2, 5) = "cube"
        Words(3, 5) = "cuboid"
        Words(4, 5) = "sphere"
        Words(5, 5) = "polyhedron"
        Words(6, 5) = "dodecahedron"
        Words(7, 5) = "tetrahedron"
        Words(8, 5) = "pyramid"
        Words(9, 5) = "square based pyramid"
        Words(10, 5) = "hemisphere"

        'Operations
        Clues(6) = "Operations"
        Words(1, 6) = "add"
        Words(2, 6) = "subtract"
        Words(3, 6) = "take away"
        Words(4, 6) = "multiply"
        Words(5, 6) = "times"
        Words(6, 6) = "divide"
        Words(7, 6) = "share"
        Words(8, 6) = "bigger"
        Words(9, 6) = "smaller"
        Words(10, 6) = "equal"

        'Statistics
        Clues(7) = "Statistics"
        Words(1, 7) = "mean"
        Words(2, 7) = "mode"
        Words(3, 7) = "median"
        Words(4, 7) = "average"
        Words(5, 7) = "bar chart"
        Words(6, 7) = "pie chart"
        Words(7, 7) = "range"
        Words(8, 7) = "sample"
        Words(9, 7) = "questionnaire"
        Words(10, 7) = "survey"

        'Compound Measures
        Clues(8) = "Compound Measures"
        Words(1, 8) = "speed"
        Words(2, 8) = "distance"
        Words(3, 8) = "time"
        Words(4, 8) = "density"
        Words(5, 8) = "volume"
        Words(6, 8) = "mass"
        Words(7, 8) = "length"
        Words(8, 8) = "velocity"
        Words(9, 8) = "weight"
        Words(10, 8) = "capacity"

        'Numbers
        Clues(9) = "Numbers"
        Words(1, 9) = "one"
        Words(2, 9) = "two"
        Words(3, 9) = "three"
        Words(4, 9) = "four"
        Words(5, 9) = "five"
        Words(6, 9) = "six"
        Words(7, 9) = "seven"
        Words(8, 9) = "eight"
        Words(9, 9) = "nine"
        Words(10, 9) = "ten"

        'Numbers
        Clues(10) = "Numbers"
        Words(1, 10) = "eleven"
        Words(2, 10) = "twelve"
        Words(3, 10) = "thirteen"
        Words(4, 10) = "fourteen"
        Words(5, 10) = "fifteen"
        Words(6, 10) = "sixteen"
        Words(7, 10) = "seventeen"
        Words(8, 10) = "eighteen"
        Words(9, 10) = "nineteen"
        Words(10, 10) = "twenty"

    End Sub

    Private Sub lblQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuestion.Click

    End Sub

    Private Sub btnAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnswers.Click
        ' Toggles on the label's current visibility, so the button text always names the next
        ' action.
        If lblAnswers.Visible = False Then
            lblAnswers.Visible = True
            btnAnswers.Text = "Hide Answers"
        Else
            lblAnswers.Visible = False
            btnAnswers.Text = "Show Answers"
        End If

    End Sub


    Private Sub hscrNumberOfQuestions_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hscrNumberOfQuestions.Scroll
        ' Shows the new value while the user scrolls; ValueChanged below does the same for changes
        ' made in code.
        lblNoOfQuestions.Text = Format(hscrNumberOfQuestions.Value)
    End Sub

    Private Sub btnClues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClues.Click
        ' The clue label and its title are shown or hidden together.
        If lblClue.Visible = False Then
            lblClue.Visible = True
            lblNameTitle.Visible = True
            btnClues.Text = "Hide Clues"
        Else
            lblClue.Visible = False
            lblNameTitle.Visible = False
            btnClues.Text = "Show Clues"
        End If
    End Sub

    Private Sub chk1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk1.CheckedChanged, chk2.CheckedChanged, chk3.CheckedChanged, chk4.CheckedChanged, chk5.CheckedChanged, chk6.CheckedChanged, chk7.CheckedChanged, chk8.CheckedChanged, chk9.CheckedChanged, chk10.CheckedChanged
        ' If the last ticked box was cleared, ticking chk9 again raises this same handler, so at
        ' least one category stays selectable and the Start loop always has a column to land on.
        If chk1.Checked = False And chk2.Checked = False And chk3.Checked = False And chk4.Checked = False And chk5.Checked = False And chk6.Checked = False And chk7.Checked = False And chk8.Checked = False And chk9.Checked = False And chk10.Checked = False Then chk9.Checked = True

        MaxQu = 0
        ' Each ticked category adds its ten words; for example three ticked boxes give 30.
        If chk1.Checked = True Then MaxQu = MaxQu + 10
        If chk2.Checked = True Then MaxQu = MaxQu + 10
        If chk3.Checked = True Then MaxQu = MaxQu + 10
        If chk4.Checked = True Then MaxQu = MaxQu + 10
        If chk5.Checked = True Then MaxQu = MaxQu + 10
        If chk6.Checked = True Then MaxQu = MaxQu + 10
        If chk7.Checked = True Then MaxQu = MaxQu + 10
        If chk8.Checked = True Then MaxQu = MaxQu + 10
        If chk9.Checked = True Then MaxQu = MaxQu + 10
        If chk10.Checked = True Then MaxQu = MaxQu + 10

        ' The question count is capped at 50: with three categories the maximum is 30, with six it
        ' would be 60 and becomes 50.
        If MaxQu < 50 Then
            hscrNumberOfQuestions.Maximum = MaxQu
        Else
            hscrNumberOfQuestions.Maximum = 50
        End If

        ' Moving the value to the new maximum raises ValueChanged, which updates the count label.
        hscrNumberOfQuestions.Value = hscrNumberOfQuestions.Maximum

    End Sub

    Private Sub hscrNumberOfQuestions_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hscrNumberOfQuestions.ValueChanged
        ' Keeps the label in step when the value changes from code, as after a category change.
        lblNoOfQuestions.Text = Format(hscrNumberOfQuestions.Value)
    End Sub
End Class

' Runs a timed multiple-choice exam on the main form. readQuestions parses a question file into an
' examSet, and startExam loads that set, renumbers it and shows the first question. nextQuestion
' and previousQuestion then move a 1-based cursor, while markQuestion stores the checked radio
' button into the question being left. The questions array is Shared on examSet, so
' currentExamSet, tempExamSet and examSet.questions all read and write one array of 225 entries.
' startExam must run before navigation, because it sets the cursor to 1 and fills the form. After
' the last question, calcResults scores the stored answers and writes the report.
Imports System
Imports System.IO


Module modExam

    ''' <summary>
    ''' One parsed question; chosenAnswer is "-1" until markQuestion stores a letter A to D.
    ''' </summary>
    Public Structure examQuestion
        Public number As Integer
        Public question As String
        Public answerA, answerB, answerC, answerD As String
        Public correctAnswer As String
        Public chosenAnswer As String
        Public imgPath As String
        Public review As Boolean
    End Structure

    Public Structure examSet
        Public title, disclaimer As String
        ''' <summary>
        ''' Shared, so every examSet value points at this single array; copying an examSet copies
        ''' title and counters but not separate questions.
        ''' </summary>
        Public Shared questions(QUESTIONS_PER_EXAM - 1) As examQuestion
        Public currentQuestion, totalCorrect As Integer
    End Structure

    ''' <summary>
    ''' Sizes the questions array, bounds the read loop in readQuestions and marks the last question
    ''' in nextQuestion.
    ''' </summary>
    Private Const QUESTIONS_PER_EXAM As Integer = 225
    Private Const NUMBER_OF_EXAMSETS As Integer = 10 'not used yet
    Private Const TIME_PER_EXAM As Integer = 3600 * 4 '4 hours
    Private Const RANDOMIZE_QUESTIONS As Boolean = False
    Private Const PERSISTANT_RESULTS As Boolean = False

    Public LastDisplayed As DateTime

    ''' <summary>
    ''' tempExamSet receives the parse result and startExam copies it into currentExamSet, whose
    ''' currentQuestion is the 1-based cursor used by navigation and marking.
    ''' </summary>
    Private currentExamSet, tempExamSet As examSet
    Private oRead As StreamReader
    Private Reviewing As Boolean
    ''' <summary>
    ''' In review mode ReviewSet holds question numbers to revisit, ReviewIndex is the position
    ''' within it and ReviewCount is the total shown in the question label.
    ''' </summary>
    Private ReviewSet() As Integer
    Private ReviewCount, ReviewIndex As Integer

    Public displayAnswersAfterEachQ As Boolean = False
    Public displayAllAnswersAtEnd As Boolean = True
    Public TimerOn As Boolean = True
    Public TimerOnPerQ As Boolean = False
    Public TIME_PER_QUESTION As Integer = 64

    Public timeLeft As Integer = TIME_PER_EXAM
    Public timeLeftPerQ As Integer = TIME_PER_QUESTION

    ''' <summary>
    ''' questionsLeft and questionCounter move in step with the cursor in nextQuestion and
    ''' previousQuestion; questionCounter is the number shown in the question label.
    ''' </summary>
    Public questionsLeft As Integer = QUESTIONS_PER_EXAM
    Public questionCounter As Integer = 1
    Public mainExamNumber As Integer = 1 'not used yet

    ''' <summary>
    ''' Set by readQuestions when the file is missing; startExam clears it and stops the exam
    ''' instead of showing questions.
    ''' </summary>
    Private fileError As Boolean = False
    Private tamperError As Boolean = False

    Public Sub init()
        tempExamSet = readQuestions("Questions.txt")
    End Sub

    ''' <summary>
    ''' Reads exactly QUESTIONS_PER_EXAM blocks: a "N. text" line with an optional "#IMG:path#!"
    ''' marker, four answer lines, a line holding the correct letter, and a blank separator. A
    ''' malformed or short file throws from CInt or Substring, and the Finally still closes the
    ''' reader before the exception leaves.
    ''' </summary>
    Public Function readQuestions(ByVal fileName As String) As examSet
        Dim tmpString As String = String.Empty
        Dim tmpQuestion As New examQuestion
        Dim tmpExamSet As New examSet

        Dim tmp As String = String.Empty

        Dim start, last As Integer

        ' A missing file yields an empty set and sets fileError rather than throwing.
        If Not File.Exists(IO.Path.Combine("Questions", fileName)) Then
            MsgBox("Exam not yet available")
            fileError = True
            Return tmpExamSet
        End If

        oRead = File.OpenText(IO.Path.Combine("Questions", fileName))

        tmpExamSet.title = "Test Exam"
        tmpExamSet.disclaimer = "Don't use elsewhere."

        Try
            For i As Integer = 0 To QUESTIONS_PER_EXAM - 1
                tmp = String.Empty
                tmpQuestion.question = String.Empty
                tmpQuestion.imgPath = String.Empty

                If oRead.Peek() <> -1 Then tmpQuestion.question = oRead.ReadLine()
                ' For "12. Which value", IndexOf(".") is 2, so number becomes 12 and Substring(4)
                ' keeps "Which value".
                tmpQuestion.number = CInt(tmpQuestion.question.Substring(0, tmpQuestion.question.IndexOf(".")))

                tmp = tmpQuestion.question.Substring(tmpQuestion.question.IndexOf(".") + 2) 'minus the number and ". "
                ' For "See #IMG:a.png#!x", start is 4 and last is 14, so the path is Substring(9,
                ' 5) = "a.png" and Remove(4, 12) leaves "See x".
                start = tmp.IndexOf("#IMG:")
                If start > 0 Then
                    last = tmp.IndexOf("#!", start)
                    tmpQuestion.imgPath = tmp.Substring(start + 5, last - start - 5)
                    tmp = tmp.Remove(start, last - start + 2)
                End If
                tmpQuestion.question = tmp


                If oRead.Peek() <> -1 Then tmpQuestion.answerA = oRead.ReadLine()
                If oRead.Peek() <> -1 Then tmpQuestion.answerB = oRead.ReadLine()
                If oRead.Peek() <> -1 Then tmpQuestion.answerC = oRead.ReadLine()
                If oRead.Peek() <> -1 Then tmpQuestion.answerD = oRead.ReadLine()
                If oRead.Peek() <> -1 Then tmpString = oRead.ReadLine()

                ' Only the character at index 5 is kept, so the letter must follow a
                ' five-character prefix on that line.
                tmpQuestion.correctAnswer = tmpString.Substring(5, 1)
                ' "-1" marks an unanswered question; populateExam and calcResults both test for
                ' it.
                tmpQuestion.chosenAnswer = "-1"
                ' Consumes the separator line; at end of file ReadLine returns Nothing without
                ' raising an error.
                oRead.ReadLine() 'read the blank line
                tmpExamSet.questions(i) = tmpQuestion
            Next
        Finally
            oRead.Close()
        End Try

        tmpExamSet.currentQuestion = 0
        tmpExamSet.totalCorrect = 0
        Return tmpExamSet

    End Function

    ''' <summary>
    ''' The questions are reordered only when RANDOMIZE_QUESTIONS is True.
    ''' </summary>
    Public Sub randomizeQuestions()
        If RANDOMIZE_QUESTIONS Then
            shuffle(examSet.questions, 1)
        End If
    End Sub

    ''' <summary>
    ''' Each pass performs Length swaps between two random positions, which can be the same index;
    ''' the generator is seeded from the current millisecond.
    ''' </summary>
    Private Sub shuffle(ByRef examSetToBeShuffled As Array, ByVal numberOfTimesToShuffle As Integer)
        Dim randGenerator As New Random(DateTime.Now.Millisecond)
        For index As Integer = 1 To numberOfTimesToShuffle
            For index2 As Integer = 1 To examSetToBeShuffled.Length
                swap(examSetToBeShuffled(randGenerator.Next(0, examSetToBeShuffled.Length)),
                    examSetToBeShuffled(randGenerator.Next(0, examSetToBeShuffled.Length)))
            Next
        Next
    End Sub

    ''' <summary>
    ''' The first value is kept as an examQuestion before it is overwritten, so both arguments must
    ''' hold examQuestion values or CType throws.
    ''' </summary>
    Private Sub swap(ByRef arg1 As Object, ByRef arg2 As Object)
        Dim tempVar As examQuestion = CType(arg1, examQuestion)
        arg1 = arg2
        arg2 = tempVar
    End Sub

    ''' <summary>
    ''' Loads the file, then either stops on an error or sets up navigation state, renumbers, shows
    ''' the panel, displays question 1 and starts the timer.
    ''' </summary>
    Public Sub startExam(ByVal examNumber As Integer)
        mainExamNumber = examNumber

        init()
        If fileError Then
            fileError = False
            stopExamEarly()
            Return
        End If

        If tamperError = False Then

            ' Copies title and counters; the questions themselves stay in the Shared array.
            currentExamSet = tempExamSet
            randomizeQuestions()
            Reviewing = False
            ReviewIndex = 0
            ReviewCount = 0
            ' With ReviewCount at 0 this leaves ReviewSet as a one-element array.
            ReDim Preserve ReviewSet(ReviewCount)

            ' Renumbers by position after any shuffle, so the "Q12:" lines in calcResults match
            ' the order the questions were shown.
            For i As Integer = 0 To QUESTIONS_PER_EXAM - 1
                Dim tmp As examQuestion = examSet.questions(i)
                tmp.number = i + 1
                examSet.questions(i) = tmp
            Next


            frmMain.pnlExamQuestions.Show()

            ' The cursor is 1-based; populateExam and markQuestion subtract 1 to index the array.
            currentExamSet.currentQuestion = 1
            populateExam(currentExamSet.currentQuestion)
            ' Each new exam starts with the full TIME_PER_EXAM, whatever was left from a previous
            ' run.
            timeLeft = TIME_PER_EXAM

            If TimerOn Then
                'show the timer....you dont need to program that here, the timer object in the forms does the display
                frmMain.tmrMain.Enabled = True
            Else
                'dont show timer
                frmMain.tmrMain.Enabled = False
            End If


        Else
            tamperError = False
            stopExamEarly()
            Return
        End If

    End Sub

    ''' <summary>
    ''' Fills the question panel from the 1-based questionNumber and restores any earlier choice.
    ''' </summary>
    Public Sub populateExam(ByVal questionNumber As Integer)
        If TimerOn = False Then
            frmMain.lblOverallTimer.Visible = False
        Else
            frmMain.lblOverallTimer.Visible = True
        End If

        Dim tempQuestion As examQuestion = examSet.questions(questionNumber - 1) 'because arrays are 0 based
        ' Hides the diagram button first so a previous question's image is not offered here; it
        ' reappears below only when this question's image file exists.
        If frmMain.btnViewDiagram.Visible = True Then
            frmMain.lblImgPath.Text = String.Empty
            frmMain.btnViewDiagram.Visible = False
        End If

        'question labels
        If Reviewing Then
            frmMain.lblQuestionNum.Text = "Question " & questionCounter.ToString() & ": " & "Reviewing (" & (ReviewIndex + 1).ToString() & " of " & ReviewCount.ToString() & ")"
        Else
            frmMain.lblQuestionNum.Text = "Question " & questionCounter.ToString() & ":"
        End If

        frmMain.lblQuestionText.Text = tempQuestion.question
        frmMain.lblAnswerA.Text = tempQuestion.answerA
        frmMain.lblAnswerB.Text = tempQuestion.answerB
        frmMain.lblAnswerC.Text = tempQuestion.answerC
        frmMain.lblAnswerD.Text = tempQuestion.answerD
        If Not String.IsNullOrEmpty(tempQuestion.imgPath) AndAlso File.Exists(IO.Path.Combine("Questions", tempQuestion.imgPath)) Then
            frmMain.lblImgPath.Text = tempQuestion.imgPath
            frmMain.btnViewDiagram.Visible = True
        End If

        'set the radio button that was already picked, option A by default.
        Select Case tempQuestion.chosenAnswer
            ' An unanswered question shows A checked, so leaving it unchanged makes markQuestion
            ' record "A".
            Case "-1" : frmMain.rbtnAnswerA.Checked = True
            Case "A" : frmMain.rbtnAnswerA.Checked = True
            Case "B" : frmMain.rbtnAnswerB.Checked = True
            Case "C" : frmMain.rbtnAnswerC.Checked = True
            Case "D" : frmMain.rbtnAnswerD.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' examQuestion is a value type, so the local copy is changed and written back into the array;
    ''' if no radio button is checked nothing is stored.
    ''' </summary>
    Public Sub markQuestion()
        Dim correctAnswer As String
        Dim questionIndex As Integer = currentExamSet.currentQuestion - 1
        Dim currentQuestion As examQuestion = currentExamSet.questions(questionIndex)
        correctAnswer = currentQuestion.correctAnswer

        If frmMain.rbtnAnswerA.Checked Then
            currentQuestion.chosenAnswer = "A"
            currentExamSet.questions(questionIndex) = currentQuestion
            ' The feedback box only appears when displayAnswersAfterEachQ is True; the answer is
            ' stored either way.
            If displayAnswersAfterEachQ Then
                If correctAnswer = "A" Then
                    MsgBox("Your answer (A) was correct!", MsgBoxStyle.Information, "Answer Correct")
                Else
                    MsgBox("Your answer was incorrect. The correct answer was " + correctAnswer + ".", MsgBoxStyle.Information, "Answer Incorrect")
                End If
            End If
        ElseIf frmMain.rbtnAnswerB.Checked Then
            currentQuestion.chosenAnswer = "B"
            currentExamSet.questions(questionIndex) = currentQuestion
            If displayAnswersAfterEachQ Then
                If correctAnswer = "B" Then
                    MsgBox("Your answer (B) was correct!", MsgBoxStyle.Information, "Answer Correct")
                Else
                    MsgBox("Your answer was incorrect. The correct answer was " + correctAnswer + ".", MsgBoxStyle.Information, "Answer Incorrect")
                End If
            End If
        ElseIf frmMain.rbtnAnswerC.Checked Then
            currentQuestion.chosenAnswer = "C"
            currentExamSet.questions(questionIndex) = currentQuestion
            If displayAnswersAfterEachQ Then
                If correctAnswer = "C" Then
                    MsgBox("Your answer (C) was correct!", MsgBoxStyle.Information, "Answer Correct")
                Else
                    MsgBox("Your answer was incorrect. The correct answer was " + correctAnswer + ".", MsgBoxStyle.Information, "Answer Incorrect")
                End If
            End If
        ElseIf frmMain.rbtnAnswerD.Checked Then
            currentQuestion.chosenAnswer = "D"
            currentExamSet.questions(questionIndex) = currentQuestion
            If displayAnswersAfterEachQ Then
                If correctAnswer = "D" Then
                    MsgBox("Your answer (D) was correct!", MsgBoxStyle.Information, "Answer Correct")
                Else
                    MsgBox("Your answer was incorrect. The correct answer was " + correctAnswer + ".", MsgBoxStyle.Information, "Answer Incorrect")
                End If
            End If
        End If
    End Sub

    Public Sub nextQuestion()
        ' Before the last question, marks it and advances; on the last one, marks it and moves to
        ' the results instead of showing another question.
        If currentExamSet.currentQuestion <> QUESTIONS_PER_EXAM Then
            markQuestion()

            currentExamSet.currentQuestion += 1
            questionCounter += 1

            questionsLeft -= 1
            populateExam(currentExamSet.currentQuestion)

            timeLeftPerQ = TIME_PER_QUESTION 'reset time left per question

        Else
            markQuestion()
            currentExamSet.currentQuestion += 1
            questionCounter += 1
            questionsLeft -= 1
            ' The cursor has already been incremented past the last question here, so nothing
            ' calls populateExam with it.
            frmMain.pnlResults.Show()
            calcResults()

        End If

    End Sub

    Public Sub previousQuestion()

        ' ReviewIndex is lowered before markQuestion, but markQuestion still uses the old
        ' currentQuestion, so the answer is saved to the question being left.
        If Reviewing Then
            If ReviewIndex > 0 Then
                ReviewIndex -= 1
                markQuestion()
                currentExamSet.currentQuestion = ReviewSet(ReviewIndex)
                questionCounter = ReviewSet(ReviewIndex)
                ' In review mode no questions are counted as left.
                questionsLeft = 0

                populateExam(currentExamSet.currentQuestion)
                timeLeftPerQ = TIME_PER_QUESTION 'reset time left per question
            End If
        Else
            ' Outside review, moving back does not call markQuestion, so the button checked on the
            ' question being left is not stored.
            If currentExamSet.currentQuestion <> 1 Then

                currentExamSet.currentQuestion -= 1

                questionCounter -= 1
                questionsLeft += 1

                populateExam(currentExamSet.currentQuestion)


            End If
        End If

    End Sub

    ''' <summary>
    ''' Stops the timer and hides the question panel; the loaded question data is left in place.
    ''' </summary>
    Public Sub stopExamEarly()
        frmMain.tmrMain.Enabled = False

        questionCounter = 1
        frmMain.pnlExamQuestions.Hide()

    End Sub

    ''' <summary>
    ''' Scores array entries 0 through 199 against a fixed total of 200. For example, 124 correct
    ''' gives 62.00% and Pass, while 123 correct gives 61.50% and Fail.
    ''' </summary>
    Public Sub calcResults()
        Dim currentQuestion As examQuestion
        Dim correct, incorrect As Integer
        Dim passfail As Decimal
        correct = 0
        incorrect = 0
        passfail = Nothing

        For i As Integer = 0 To 199
            currentQuestion = examSet.questions(i)
            ' An unanswered "-1" never equals a letter, so it counts as incorrect.
            If currentQuestion.chosenAnswer = currentQuestion.correctAnswer Then
                correct += 1
            Else
                incorrect += 1
            End If
        Next

        passfail = Math.Round(CDbl(Decimal.Multiply(Decimal.Divide(correct, 200), 100)), 2)

        frmMain.lblCorrect.Text = correct.ToString()
        frmMain.lblIncorrect.Text = incorrect.ToString()
        frmMain.lblResultsTotal.Text = "200"
        frmMain.lblPercentage.Text = passfail.ToString() & "%"
        If passfail >= 62 Then
            frmMain.lblPassFail.Text = "Pass"
            frmMain.lblPassFail.ForeColor = Color.Green
        Else
            frmMain.lblPassFail.Text = "Fail"
            frmMain.lblPassFail.ForeColor = Color.Red
        End If

        frmMain.txtResultsBox.Text = ""
        frmMain.txtResultsBox.AppendText("You answered the following questions incorrectly.")
        frmMain.txtResultsBox.AppendText(Environment.NewLine)
        frmMain.txtResultsBox.AppendText(Environment.NewLine)
        Dim responseString As String = ""
        For j As Integer = 0 To 199
            currentQuestion = examSet.questions(j)
            If Not currentQuestion.chosenAnswer = currentQuestion.correctAnswer Then
                responseString += "Q" + currentQuestion.number.ToString() + ": " + currentQuestion.question
                responseString += Environment.NewLine
                Select Case currentQuestion.chosenAnswer
                    Case "-1" : responseString += "You failed to provide an answer."
                        responseString += Environment.NewLine
                    ' Substring(2) drops the first two characters of the stored answer line before
                    ' it is shown.
                    Case "A" : responseString += "You answered: " + currentQuestion.answerA.Substring(2)
                        responseString += Environment.NewLine
                    Case "B" : responseString += "You answered: " + currentQuestion.answerB.Substring(2)
                        responseString += Environment.NewLine
                    Case "C" : responseString += "You answered: " + currentQuestion.answerC.Substring(2)
                        responseString += Environment.NewLine
                    Case "D" : responseString += "You answered: " + currentQuestion.answerD.Substring(2)
                        responseString += Environment.NewLine
                End Select

                Select Case currentQuestion.correctAnswer
                    Case "A" : responseString += "The correct answer was: " + currentQuestion.answerA.Substring(2)
                        responseString += Environment.NewLine
                    Case "B" : responseString += "The correct answer was: " + currentQuestion.answerB.Substring(2)
                        responseString += Environment.NewLine
                    Case "C" : responseString += "The correct answer was: " + currentQuestion.answerC.Substring(2)
                        responseString += Environment.NewLine
                    Case "D" : responseString += "The correct answer was: " + currentQuestion.answerD.Substring(2)
                        responseString += Environment.NewLine
                End Select

                responseString += Environment.NewLine
            End If
        Next
        frmMain.txtResultsBox.AppendText(responseString)
        ' Moves the caret to the start so the report opens at its first line.
        frmMain.txtResultsBox.SelectionStart = 0
        frmMain.txtResultsBox.ScrollToCaret()

    End Sub

End Module

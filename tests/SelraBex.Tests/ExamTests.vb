''' <summary>
''' Drives frmMain through whole exams with the Ui helpers. Each test starts from a fresh, shown
''' form via ShowMain and clicks or ticks controls through their On* event methods. It then checks
''' the panels and labels, and the shared examSet and timeLeft state. Assertions on exact question
''' texts, the diagram on question 3 and a count of 225 questions tie these tests to the data in the
''' Questions folder.
''' </summary>
Public Class ExamTests

    <Fact>
    Public Sub StartExamShowsFirstQuestionWithTimerRunning()
        ShowMain()
        Click(Main.btnRandomExam)

        Assert.True(Main.pnlExamQuestions.Visible)
        Assert.Equal("Question 1:", Main.lblQuestionNum.Text)
        Assert.Equal("What is 22 + 11?", Main.lblQuestionText.Text)
        Assert.Equal({"A. 34", "B. 32", "C. 35", "D. 33"}, {Main.lblAnswerA.Text, Main.lblAnswerB.Text, Main.lblAnswerC.Text, Main.lblAnswerD.Text})
        Assert.True(Main.tmrMain.Enabled)
    End Sub

    <Fact>
    Public Sub AnswersAreRecordedAndShownAgainOnBack()
        ShowMain()
        Click(Main.btnRandomExam)
        ' Clicking the answer label, not the radio button itself, is enough to check the matching
        ' radio button.
        Click(Main.lblAnswerC)
        Assert.True(Main.rbtnAnswerC.Checked)

        Click(Main.btnNext)
        Assert.Equal("Question 2:", Main.lblQuestionNum.Text)
        Assert.Equal("What is 43 + 5?", Main.lblQuestionText.Text)
        ' After Next, the choice is held on the question object as its letter.
        Assert.Equal("C", examSet.questions(0).chosenAnswer)

        Click(Main.btnBack)
        Assert.Equal("Question 1:", Main.lblQuestionNum.Text)
        ' Going back restores the recorded choice to the radio buttons.
        Assert.True(Main.rbtnAnswerC.Checked)

        ' 224 more Next clicks from question 1 reach the last of 225 questions, and only a Next
        ' past it shows the results.
        For i As Integer = 1 To 224
            Click(Main.btnNext)
        Next
        Assert.Equal("Question 225:", Main.lblQuestionNum.Text)
        Assert.False(Main.pnlResults.Visible)
        Click(Main.btnNext)
        Assert.True(Main.pnlResults.Visible)
    End Sub

    <Fact>
    Public Sub ViewDiagramShowsOnlyForAnExistingImage()
        ShowMain()
        Click(Main.btnRandomExam)
        ' Question 1 has no image, so the button stays hidden; question 3 names diagram1.png, so
        ' it shows.
        Assert.False(Main.btnViewDiagram.Visible)
        Click(Main.btnNext)
        Click(Main.btnNext)
        Assert.True(Main.btnViewDiagram.Visible)
        Assert.Equal("diagram1.png", Main.lblImgPath.Text)

        ' Opening the viewer loads the file named in lblImgPath from the Questions folder, and the
        ' 400 by 300 size proves the real image was read.
        Click(Main.btnViewDiagram)
        Dim viewer As frmViewDiagram = SelraBex.My.MyProject.Forms.frmViewDiagram
        Assert.True(viewer.Visible)
        Assert.Equal(New Size(400, 300), viewer.picDiagram.Image.Size)
        viewer.Close()

        Click(Main.btnNext)
        ' Moving on hides the button again, so its visibility is set per question.
        Assert.False(Main.btnViewDiagram.Visible)
    End Sub

    <Fact>
    Public Sub EndExamClosesGradesOrCancels()
        ShowMain()
        Click(Main.btnRandomExam)
        Click(Main.btnEndExam)
        Assert.True(Main.pnlEndExam.Visible)
        ' Cancel hides the end-exam panel and leaves the exam running.
        Click(Main.btnEndCancel)
        Assert.False(Main.pnlEndExam.Visible)
        Assert.True(Main.pnlExamQuestions.Visible)

        EndExamAndGrade()
        Assert.True(Main.pnlResults.Visible)
        ' Grading with nothing answered counts all 200 graded questions as incorrect.
        Assert.Equal("200", Main.lblIncorrect.Text)

        Click(Main.btnResultsRetry)
        Click(Main.btnEndExam)
        ' Close is the default choice on the end panel, and OK with it returns to the start screen
        ' with the timer stopped.
        Assert.True(Main.rdoClose.Checked)
        Click(Main.btnEndOK)
        AssertOnStartScreen()
    End Sub

    <Fact>
    Public Sub ResultsGradeTheFirst200AndListWrongAnswers()
        ShowMain()
        ' 124 correct answers out of 225: 124/200 = 62% passes, and the 25 answers past question
        ' 200 are not counted.
        StartAndAnswer(225, 124)
        Assert.Equal({"124", "76", "200", "62%", "Pass"}, {Main.lblCorrect.Text, Main.lblIncorrect.Text, Main.lblResultsTotal.Text, Main.lblPercentage.Text, Main.lblPassFail.Text})
        Dim q125 As examQuestion = examSet.questions(124)
        ' Q125 is the first wrong answer, so it is listed with the chosen and correct answers; the
        ' correct Q124 and the ungraded Q201 are not listed.
        Assert.Contains("Q125: " & q125.question & Environment.NewLine & "You answered: ", Main.txtResultsBox.Text)
        Assert.Contains("The correct answer was: ", Main.txtResultsBox.Text)
        Assert.DoesNotContain("Q124:", Main.txtResultsBox.Text)
        Assert.DoesNotContain("Q201:", Main.txtResultsBox.Text)

        ' Answering only 123 leaves the exam on question 124; 123/200 = 61.5% fails, so the pass
        ' mark lies above 61.5% and at or below 62%.
        StartAndAnswer(123, 123)
        EndExamAndGrade()
        Assert.Equal({"123", "77", "61.5%", "Fail"}, {Main.lblCorrect.Text, Main.lblIncorrect.Text, Main.lblPercentage.Text, Main.lblPassFail.Text})
        ' The unanswered Q124 counts as incorrect (77 = 200 - 123) and is listed as not answered.
        Assert.Contains("Q124: " & examSet.questions(123).question & Environment.NewLine & "You failed to provide an answer." & Environment.NewLine, Main.txtResultsBox.Text)
    End Sub

    <Fact>
    Public Sub TimerTicksDownAndShowsResultsAtZero()
        ShowMain()
        Click(Main.btnRandomExam)
        ' timeLeft is in seconds: 3726 less one tick is 3725, which is 1 h 2 min 5 s.
        timeLeft = 3726
        Tick(Main.tmrMain)
        Assert.Equal("Overall Timer: 01:02:05", Main.lblOverallTimer.Text)

        timeLeft = 0
        ' A tick at zero ends the exam and shows the results.
        Tick(Main.tmrMain)
        Assert.True(Main.pnlResults.Visible)
    End Sub

    <Fact>
    Public Sub RetryStartsAFreshExamAndBackReturnsToStart()
        ShowMain()
        StartAndAnswer(225, 0)
        Click(Main.btnResultsRetry)
        Assert.False(Main.pnlResults.Visible)
        Assert.Equal("Question 1:", Main.lblQuestionNum.Text)
        ' Retry resets the recorded answers, so question 1 is back to "-1", and it restarts the
        ' timer.
        Assert.Equal("-1", examSet.questions(0).chosenAnswer)
        Assert.True(Main.tmrMain.Enabled)

        EndExamAndGrade()
        Click(Main.btnResultsStartScreen)
        AssertOnStartScreen()
    End Sub

    <Fact>
    Public Sub MissingQuestionFileLeavesStartScreen()
        ShowMain()
        ' With the folder moved away, Start cannot read the questions, and exactly one modal
        ' dialog opens, which Raise records and closes.
        IO.Directory.Move("Questions", "Questions.away")
        Try
            Click(Main.btnRandomExam)
            Assert.Single(Dialogs)
        Finally
            ' The folder is restored in Finally so that later tests, and the second start below,
            ' find the questions.
            IO.Directory.Move("Questions.away", "Questions")
        End Try
        AssertOnStartScreen()

        ' The failed start leaves nothing behind that stops a new start from working.
        Click(Main.btnRandomExam)
        Assert.True(Main.pnlExamQuestions.Visible)
    End Sub

End Class

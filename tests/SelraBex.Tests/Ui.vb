Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: clicks and timer ticks go through the events that
''' frmMain's handlers are wired to.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' A fresh default frmMain, shown, as modExam reaches it from this thread, with no exam left
    ''' running by an earlier test.
    ''' </summary>
    Function ShowMain() As frmMain
        SelraBex.My.MyProject.Forms.frmMain = Nothing
        Dim form As frmMain = SelraBex.My.MyProject.Forms.frmMain
        form.Show()
        stopExamEarly()
        Return form
    End Function

    Function Main() As frmMain
        Return SelraBex.My.MyProject.Forms.frmMain
    End Function

    Sub Click(ByVal target As Object)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The types of the modal dialogs that the last Click, Tick or Raise opened. Each is closed, so
    ''' that a message box fails a test rather than hanging it.
    ''' </summary>
    Public Dialogs As New List(Of Type)

    Sub Raise(ByVal target As Object, ByVal onEvent As String, ByVal e As EventArgs)
        Dialogs.Clear()
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                            Dialogs.Add(dialog.GetType())
                                            dialog.Close()
                                        Next
                                    End Sub
            closer.Start()
            target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
        End Using
    End Sub

    ''' <summary>Start Exam, then the question's correct answer or a wrong one, and Next, for each question.</summary>
    Sub StartAndAnswer(ByVal questions As Integer, ByVal correct As Integer)
        Click(Main.btnRandomExam)
        For i As Integer = 0 To questions - 1
            Dim key As String = examSet.questions(i).correctAnswer
            Dim answer As String = If(i < correct, key, If(key = "A", "B", "A"))
            Click(Main.GroupBox1.Controls("lblAnswer" & answer))
            Click(Main.btnNext)
        Next
    End Sub

    Sub AssertOnStartScreen()
        Assert.True(Main.pnlWelcomeScreen.Visible)
        Assert.False(Main.pnlExamQuestions.Visible)
        Assert.False(Main.pnlResults.Visible)
        Assert.False(Main.tmrMain.Enabled)
    End Sub

    Sub EndExamAndGrade()
        Click(Main.btnEndExam)
        Main.rdoGrade.Checked = True
        Click(Main.btnEndOK)
    End Sub

End Module

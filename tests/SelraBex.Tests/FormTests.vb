Imports SelraBex

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    Private ReadOnly Property Main As frmMain
        Get
            Return SelraBex.My.MyProject.Forms.frmMain
        End Get
    End Property

    <Fact>
    Public Sub OpensOnWelcomeScreen()
        Main.Show()
        Assert.True(Main.pnlWelcomeScreen.Visible)
        Assert.False(Main.pnlExamQuestions.Visible)
        Assert.False(Main.pnlResults.Visible)
    End Sub

End Class

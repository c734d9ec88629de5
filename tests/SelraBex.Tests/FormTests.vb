Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Checks frmMain's start-up, tray, quit and printing behaviour, using reflection to reach members
''' the application framework keeps non-public.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartOpensMainFormOnWelcomeScreen()
        SelraBex.My.MyProject.Forms.frmMain = Nothing
        Dim app As New SelraBex.My.MyApplication()
        ' OnCreateMainForm is protected, so it is invoked by reflection; the assertion checks that
        ' it sets MainForm to the same default instance that Main() returns.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form As Form = CType(GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
        Assert.Same(Main(), form)

        form.Show()
        AssertOnStartScreen()
        Assert.NotNull(form.Icon)
    End Sub

    <Fact>
    Public Sub QuitHidesToTrayAndOpensSite()
        Dim log As String = IO.Path.GetFullPath("browser.log")
        ' Deleting the log first means WaitForLine sees only the address this test causes to be
        ' opened.
        IO.File.Delete(log)
        ShowMain()

        Click(Main.btnQuit)

        ' Quit hides the window rather than closing it, and the launched browser appends the
        ' address it was given to browser.log.
        Assert.False(Main.Visible)
        Assert.Equal("http://www.trainingsite.example", WaitForLine(log))

        Dim shutdown As New FormClosingEventArgs(CloseReason.WindowsShutDown, False)
        ' A close for Windows shutdown is let through: Cancel stays False.
        Raise(Main, "OnFormClosing", shutdown)
        Assert.False(shutdown.Cancel)
    End Sub

    <Fact>
    Public Sub TrayDoubleClickBringsBackSilentStartAndExitEndsMessageLoop()
        Dim log As String = IO.Path.GetFullPath("browser.log")
        ShowMain()
        Click(Main.btnRandomExam)
        ' As the runsilent start leaves the window; Mono recreates the handle and raises Load again.
        Main.Opacity = 0
        Main.ShowInTaskbar = False
        Main.Hide()
        ' Double-clicking the tray icon undoes all three hiding steps and keeps the running exam
        ' on screen.
        Raise(Main.NotifyIcon1, "OnDoubleClick", EventArgs.Empty)
        Assert.True(Main.Visible)
        Assert.Equal(1.0, Main.Opacity)
        Assert.True(Main.ShowInTaskbar)
        Assert.True(Main.pnlExamQuestions.Visible)
        Raise(Main.NotifyIcon1, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        Assert.True(Main.ContextMenuStrip1.Visible)
        Main.ContextMenuStrip1.Close()

        IO.File.Delete(log)
        Dim timedOut As Boolean = False
        ' Application.Run gives a real message loop. exitClick chooses Exit from the tray menu
        ' after 100 ms, and safety ends the loop after 10 s so that a hang fails the test instead
        ' of blocking it.
        Using exitClick As New Timer With {.Interval = 100}, safety As New Timer With {.Interval = 10000}
            AddHandler exitClick.Tick, Sub()
                                           exitClick.Stop()
                                           Click(Main.ExitPHRSPHRExamSimulationToolStripMenuItem)
                                       End Sub
            AddHandler safety.Tick, Sub()
                                        timedOut = True
                                        Application.ExitThread()
                                    End Sub
            exitClick.Start()
            safety.Start()
            Application.Run(Main)
        End Using
        ' The exit item ends the loop by itself and also opens the site, logged as with Quit.
        Assert.False(timedOut)
        Assert.Equal("http://www.trainingsite.example", WaitForLine(log))
    End Sub

    <Fact>
    Public Sub PopupShowsOnFirstTickOnly()
        ShowMain()
        LastDisplayed = Nothing
        Tick(Main.tmrPopup)
        ' The first tmrPopup tick opens frmPopup modally; a second tick opens nothing.
        Assert.Equal({GetType(frmPopup)}, Dialogs)
        Tick(Main.tmrPopup)
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Public Sub PrintPageSpreadsTextOverPages()
        ShowMain()
        Dim results As String = String.Join(Environment.NewLine, Enumerable.Range(1, 300).Select(Function(i) "Q" & i & ": What is the answer?"))
        ' 300 result lines overflow one page, while an empty string still prints one.
        Assert.True(PrintedPages(results) > 1)
        Assert.Equal(1, PrintedPages(String.Empty))
    End Sub

    ''' <summary>
    ''' Counts pages by raising OnPrintPage on a bitmap with a 650 by 900 margin box on an 850 by
    ''' 1100 page until HasMorePages is False; the cap of 100 ends a loop that would never stop.
    ''' </summary>
    Private Function PrintedPages(ByVal text As String) As Integer
        ' StringToPrint is a private field, set directly so that the page handler prints the given
        ' text.
        GetType(frmMain).GetField("StringToPrint", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Main, text)
        Dim pages As Integer = 0
        Using page As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(page)
            Dim e As PrintPageEventArgs
            Do
                pages += 1
                e = New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
                Raise(Main.PrintDocument1, "OnPrintPage", e)
            Loop While e.HasMorePages AndAlso pages < 100
        End Using
        Return pages
    End Function

    ''' <summary>
    ''' Polls up to 100 times, 100 ms apart (about 10 s), because the browser process writes the log
    ''' on its own. Single fails if more than one address was logged, and Nothing is returned on
    ''' timeout.
    ''' </summary>
    Private Function WaitForLine(ByVal path As String) As String
        For i As Integer = 1 To 100
            If IO.File.Exists(path) AndAlso IO.File.ReadAllText(path).Length > 0 Then Return IO.File.ReadAllLines(path).Single()
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

End Class

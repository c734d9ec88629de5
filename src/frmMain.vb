Public Class frmMain

#Region " Private Declarations "

    'Stores the string to be printed on the results page
    Private StringToPrint As String

    'Mono raises Load again each time the window handle is recreated, as setting ShowInTaskbar
    'does, so the form is set up on the first Load only.
    Private blnLoaded As Boolean

    Private Sub frmMain_Load(ByVal sender As Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load
        If blnLoaded Then Return
        blnLoaded = True

        ' Only the exact argument "runsilent" starts the form invisible and off the taskbar,
        ' leaving just the tray icon.
        If Command() = "runsilent" Then
            Me.Opacity = 0
            Me.ShowInTaskbar = False
        End If

        'Hide all panels at form start
        pnlExamQuestions.Hide()
        pnlResults.Hide()
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnQuit.Click, btnResultsQuit.Click

        Me.Close()

    End Sub

    Private Sub btnRandomExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnRandomExam.Click

        Dim objRandomNum As New System.Random
        'Random Exam between 11 and 29
        Dim intExamNum As Integer = objRandomNum.Next(11, 30)
        startExam(intExamNum)


    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnNext.Click
        nextQuestion()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnBack.Click
        previousQuestion()
    End Sub

    Private Sub btnEndExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnEndExam.Click
        ' Reset on every open so OK defaults to closing, not grading.
        rdoClose.Checked = True
        pnlEndExam.BringToFront()
        pnlEndExam.Show()
    End Sub

    Private Sub btnResultsStartScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnResultsStartScreen.Click
        stopExamEarly()
        pnlResults.Hide()
    End Sub

    Private Sub btnResultsRetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnResultsRetry.Click
        stopExamEarly()
        pnlResults.Hide()
        ' Retry reuses mainExamNumber instead of drawing a new number.
        startExam(mainExamNumber)
    End Sub


    ''' <summary>
    ''' tmrMain ticks every 1000 ms, so timeLeft counts seconds. A value of 3725 shows as
    ''' "01:02:05"; values of a day or more wrap past 24 hours.
    ''' </summary>
    Private Sub tmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMain.Tick

        'Subtract 1 from the Time Left Variable
        If timeLeft <> 0 Then
            'Subtract 1 from the Total Seconds Variable
            timeLeft -= 1
            'Set the Timer Label
            lblOverallTimer.Text = "Overall Timer: " & Format(DateAdd("s", timeLeft, "00:00:00"), "HH:mm:ss")
        ElseIf timeLeft = 0 Then
            'Show results box.
            pnlResults.Show()
            calcResults()
        End If

    End Sub

    Private Sub btnViewDiagram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnViewDiagram.Click
        frmViewDiagram.Show()
    End Sub

#End Region

    ''' <summary>
    ''' The radio buttons are 15 px wide with no text, so clicking an answer label selects its
    ''' button.
    ''' </summary>
    Private Sub lblAnswerA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAnswerA.Click
        rbtnAnswerA.Checked = True
    End Sub

    Private Sub lblAnswerB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAnswerB.Click
        rbtnAnswerB.Checked = True
    End Sub

    Private Sub lblAnswerC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAnswerC.Click
        rbtnAnswerC.Checked = True
    End Sub

    Private Sub lblAnswerD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAnswerD.Click
        rbtnAnswerD.Checked = True
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        'Read the string from the results text-box
        StringToPrint = txtResultsBox.Text
        'Allow the user to select specific pages
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = PrintDocument1

        If PrintDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, _
                                         ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument1.PrintPage

        'Variables to store the character and line counts when drawing.
        Dim intCharsFitted As Integer
        Dim intLineFitted As Integer
        'This contains the formatting options.
        Dim ResultsStringFormat As New StringFormat()
        'This contains the Font of the page.
        Dim ResultsFont As Font = txtResultsBox.Font
        'This contains the rectangle with the margins of the page.
        Dim rectMarginBounds As RectangleF = New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, _
                                                            e.MarginBounds.Width, e.MarginBounds.Height)
        'This contains the size of the page with the margins of teh pages.
        Dim sizeMarginBounds As SizeF = New SizeF(e.MarginBounds.Width, _
                                                  e.MarginBounds.Height - ResultsFont.GetHeight(e.Graphics))
        'This string contains the text that will be printed on this page.
        Dim StringPage As String
        'Sets the trimming setting in the formatting options.
        ResultsStringFormat.Trimming = StringTrimming.Word
        'Checks what part of the string can be drawn onto this page.
        e.Graphics.MeasureString(StringToPrint, ResultsFont, _
                                 sizeMarginBounds, _
                                 ResultsStringFormat, _
                                 intCharsFitted, intLineFitted)
        'Gets the part of the strin that can be drawn onto this page.
        StringPage = StringToPrint.Substring(0, intCharsFitted)
        'Draws that part of the string onto this page.
        e.Graphics.DrawString(StringPage, ResultsFont, _
                              System.Drawing.Brushes.Black, _
                              rectMarginBounds, ResultsStringFormat)

        'Sets the e object to say whether there are more pages
        If intCharsFitted < StringToPrint.Length Then
            ' The rest carries to the next page, and PrintPage runs again while HasMorePages is
            ' True. Empty text fits in zero characters and ends after one page.
            StringToPrint = StringToPrint.Substring(intCharsFitted)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    Private Sub btnEndCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndCancel.Click

        pnlEndExam.Hide()

    End Sub

    Private Sub btnEndOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndOK.Click
        If rdoClose.Checked = True Then
            pnlEndExam.Hide()
            stopExamEarly()
        End If
        If rdoGrade.Checked = True Then
            pnlEndExam.Hide()
            pnlResults.Show()
            calcResults()
        End If

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' A logoff, shutdown or Task Manager close goes ahead.
        If e.CloseReason <> CloseReason.UserClosing Then Return
        System.Diagnostics.Process.Start("http://www.trainingsite.example")
        ' Cancelling the close keeps the process alive in the tray, so Quit and the title-bar
        ' close only hide the window and open the site; the tray Exit item is the user's way out.
        e.Cancel = True
        Me.Hide()

    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        ' Opacity runs from 0 to 1; values above 1 are treated as fully opaque, undoing the silent
        ' start.
        Me.Opacity = 100
        Me.ShowInTaskbar = True
        ' Toggling TopMost raises the window above others without leaving it pinned on top.
        Me.TopMost = True
        Me.Show()
        Me.TopMost = False
    End Sub

    Private Sub tmrPopup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPopup.Tick
        Dim RndNum As New Random

        'if frmPopup hasnt been displayed
        If LastDisplayed = Nothing Then
            ' Set before the modal ShowDialog so ticks that fire while the popup is open do not
            ' open another. It also makes the two-day check below fail on this same tick.
            LastDisplayed = Today
            frmPopup.ShowDialog()
        End If

        'if frmPopup hasnt been diplayed for 2 days or more, AND it was randomly selected...
        If DateDiff(DateInterval.Day, LastDisplayed, Today) >= 2 _
            AndAlso RndNum.Next(400) = 1 Then
            LastDisplayed = Today
            'load new instance
            frmPopup.ShowDialog()
        End If

    End Sub

    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        ' MouseUp, because Mono's NotifyIcon stops raising MouseClick after its first double-click.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The menu is not attached to NotifyIcon1, so it is shown here at the cursor.
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

    Private Sub ExitPHRSPHRExamSimulationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles ExitPHRSPHRExamSimulationToolStripMenuItem.Click
        ' When the window is hidden, the site was already opened as it was hidden, so it is opened
        ' only when visible.
        If Me.Visible = True Then
            System.Diagnostics.Process.Start("http://www.trainingsite.example")
        End If
        ' A tray icon left to the finalizer hangs or crashes Mono's shutdown, so it is disposed
        ' here, while the message loop still runs.
        NotifyIcon1.Dispose()
        ' Ends the message loop directly, because going through Close would be cancelled by
        ' FormClosing.
        Application.ExitThread()
    End Sub
End Class

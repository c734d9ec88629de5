<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.pnlWelcomeScreen = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRandomExam = New System.Windows.Forms.Button()
        Me.pnlExamQuestions = New System.Windows.Forms.Panel()
        Me.lblImgPath = New System.Windows.Forms.Label()
        Me.btnViewDiagram = New System.Windows.Forms.Button()
        Me.lblOverallTimer = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblAnswerD = New System.Windows.Forms.Label()
        Me.lblAnswerC = New System.Windows.Forms.Label()
        Me.lblAnswerB = New System.Windows.Forms.Label()
        Me.lblAnswerA = New System.Windows.Forms.Label()
        Me.rbtnAnswerD = New System.Windows.Forms.RadioButton()
        Me.rbtnAnswerC = New System.Windows.Forms.RadioButton()
        Me.rbtnAnswerB = New System.Windows.Forms.RadioButton()
        Me.rbtnAnswerA = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblQuestionText = New System.Windows.Forms.Label()
        Me.lblQuestionNum = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnEndExam = New System.Windows.Forms.Button()
        Me.pnlResults = New System.Windows.Forms.Panel()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.txtResultsBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblPassFail = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPercentage = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblResultsTotal = New System.Windows.Forms.Label()
        Me.lblIncorrect = New System.Windows.Forms.Label()
        Me.lblCorrect = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnResultsRetry = New System.Windows.Forms.Button()
        Me.btnResultsStartScreen = New System.Windows.Forms.Button()
        Me.btnResultsQuit = New System.Windows.Forms.Button()
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.pnlEndExam = New System.Windows.Forms.Panel()
        Me.rdoGrade = New System.Windows.Forms.RadioButton()
        Me.rdoClose = New System.Windows.Forms.RadioButton()
        Me.btnEndCancel = New System.Windows.Forms.Button()
        Me.btnEndOK = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tmrPopup = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExitPHRSPHRExamSimulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlWelcomeScreen.SuspendLayout()
        Me.pnlExamQuestions.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlResults.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlEndExam.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnQuit
        '
        Me.btnQuit.BackColor = System.Drawing.Color.White
        Me.btnQuit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnQuit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnQuit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnQuit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuit.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.btnQuit.Location = New System.Drawing.Point(443, 513)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(72, 31)
        Me.btnQuit.TabIndex = 5
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = False
        '
        'pnlWelcomeScreen
        '
        Me.pnlWelcomeScreen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlWelcomeScreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWelcomeScreen.Controls.Add(Me.Panel3)
        Me.pnlWelcomeScreen.Controls.Add(Me.Label2)
        Me.pnlWelcomeScreen.Controls.Add(Me.Label1)
        Me.pnlWelcomeScreen.Controls.Add(Me.btnRandomExam)
        Me.pnlWelcomeScreen.Controls.Add(Me.btnQuit)
        Me.pnlWelcomeScreen.Location = New System.Drawing.Point(8, 8)
        Me.pnlWelcomeScreen.Name = "pnlWelcomeScreen"
        Me.pnlWelcomeScreen.Size = New System.Drawing.Size(766, 551)
        Me.pnlWelcomeScreen.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(9, 39)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(458, 2)
        Me.Panel3.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(427, 100)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Click the Start Exam button below to begin your exam." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You will have 4 hours (240 minutes) to complete the exam." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "There are 225 exam questions."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(406, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Welcome to PHR SPHR Exam Simulation"
        '
        'btnRandomExam
        '
        Me.btnRandomExam.BackColor = System.Drawing.Color.White
        Me.btnRandomExam.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnRandomExam.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnRandomExam.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnRandomExam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRandomExam.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRandomExam.Location = New System.Drawing.Point(254, 513)
        Me.btnRandomExam.Name = "btnRandomExam"
        Me.btnRandomExam.Size = New System.Drawing.Size(183, 31)
        Me.btnRandomExam.TabIndex = 3
        Me.btnRandomExam.Text = "Start Exam"
        Me.btnRandomExam.UseVisualStyleBackColor = False
        '
        'pnlExamQuestions
        '
        Me.pnlExamQuestions.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlExamQuestions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlExamQuestions.Controls.Add(Me.lblImgPath)
        Me.pnlExamQuestions.Controls.Add(Me.btnViewDiagram)
        Me.pnlExamQuestions.Controls.Add(Me.lblOverallTimer)
        Me.pnlExamQuestions.Controls.Add(Me.GroupBox1)
        Me.pnlExamQuestions.Controls.Add(Me.Panel2)
        Me.pnlExamQuestions.Controls.Add(Me.lblQuestionText)
        Me.pnlExamQuestions.Controls.Add(Me.lblQuestionNum)
        Me.pnlExamQuestions.Controls.Add(Me.btnBack)
        Me.pnlExamQuestions.Controls.Add(Me.btnNext)
        Me.pnlExamQuestions.Controls.Add(Me.btnEndExam)
        Me.pnlExamQuestions.Location = New System.Drawing.Point(8, 8)
        Me.pnlExamQuestions.Name = "pnlExamQuestions"
        Me.pnlExamQuestions.Size = New System.Drawing.Size(766, 551)
        Me.pnlExamQuestions.TabIndex = 3
        '
        'lblImgPath
        '
        Me.lblImgPath.AutoSize = True
        Me.lblImgPath.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImgPath.Location = New System.Drawing.Point(20, 399)
        Me.lblImgPath.Name = "lblImgPath"
        Me.lblImgPath.Size = New System.Drawing.Size(0, 17)
        Me.lblImgPath.TabIndex = 14
        Me.lblImgPath.Visible = False
        '
        'btnViewDiagram
        '
        Me.btnViewDiagram.BackColor = System.Drawing.Color.White
        Me.btnViewDiagram.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnViewDiagram.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnViewDiagram.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnViewDiagram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewDiagram.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.btnViewDiagram.Location = New System.Drawing.Point(306, 201)
        Me.btnViewDiagram.Name = "btnViewDiagram"
        Me.btnViewDiagram.Size = New System.Drawing.Size(156, 31)
        Me.btnViewDiagram.TabIndex = 13
        Me.btnViewDiagram.Text = "View Diagram"
        Me.btnViewDiagram.UseVisualStyleBackColor = False
        Me.btnViewDiagram.Visible = False
        '
        'lblOverallTimer
        '
        Me.lblOverallTimer.AutoSize = True
        Me.lblOverallTimer.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverallTimer.Location = New System.Drawing.Point(616, 0)
        Me.lblOverallTimer.Name = "lblOverallTimer"
        Me.lblOverallTimer.Size = New System.Drawing.Size(140, 17)
        Me.lblOverallTimer.TabIndex = 11
        Me.lblOverallTimer.Text = "Overall Timer: 00:00:00"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblAnswerD)
        Me.GroupBox1.Controls.Add(Me.lblAnswerC)
        Me.GroupBox1.Controls.Add(Me.lblAnswerB)
        Me.GroupBox1.Controls.Add(Me.lblAnswerA)
        Me.GroupBox1.Controls.Add(Me.rbtnAnswerD)
        Me.GroupBox1.Controls.Add(Me.rbtnAnswerC)
        Me.GroupBox1.Controls.Add(Me.rbtnAnswerB)
        Me.GroupBox1.Controls.Add(Me.rbtnAnswerA)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 284)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(737, 225)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'lblAnswerD
        '
        Me.lblAnswerD.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.lblAnswerD.Location = New System.Drawing.Point(26, 168)
        Me.lblAnswerD.Name = "lblAnswerD"
        Me.lblAnswerD.Size = New System.Drawing.Size(700, 51)
        Me.lblAnswerD.TabIndex = 7
        Me.lblAnswerD.Text = "D - Question Answer"
        Me.lblAnswerD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAnswerC
        '
        Me.lblAnswerC.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.lblAnswerC.Location = New System.Drawing.Point(25, 116)
        Me.lblAnswerC.Name = "lblAnswerC"
        Me.lblAnswerC.Size = New System.Drawing.Size(700, 51)
        Me.lblAnswerC.TabIndex = 6
        Me.lblAnswerC.Text = "C - Question Answer"
        Me.lblAnswerC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAnswerB
        '
        Me.lblAnswerB.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.lblAnswerB.Location = New System.Drawing.Point(25, 62)
        Me.lblAnswerB.Name = "lblAnswerB"
        Me.lblAnswerB.Size = New System.Drawing.Size(700, 51)
        Me.lblAnswerB.TabIndex = 5
        Me.lblAnswerB.Text = "B - Question Answer"
        Me.lblAnswerB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAnswerA
        '
        Me.lblAnswerA.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.lblAnswerA.Location = New System.Drawing.Point(26, 8)
        Me.lblAnswerA.Name = "lblAnswerA"
        Me.lblAnswerA.Size = New System.Drawing.Size(700, 51)
        Me.lblAnswerA.TabIndex = 4
        Me.lblAnswerA.Text = "A - Question Answer"
        Me.lblAnswerA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbtnAnswerD
        '
        Me.rbtnAnswerD.AutoEllipsis = True
        Me.rbtnAnswerD.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnAnswerD.Location = New System.Drawing.Point(9, 176)
        Me.rbtnAnswerD.Name = "rbtnAnswerD"
        Me.rbtnAnswerD.Size = New System.Drawing.Size(15, 34)
        Me.rbtnAnswerD.TabIndex = 3
        Me.rbtnAnswerD.TabStop = True
        Me.rbtnAnswerD.UseVisualStyleBackColor = True
        '
        'rbtnAnswerC
        '
        Me.rbtnAnswerC.AutoEllipsis = True
        Me.rbtnAnswerC.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnAnswerC.Location = New System.Drawing.Point(9, 124)
        Me.rbtnAnswerC.Name = "rbtnAnswerC"
        Me.rbtnAnswerC.Size = New System.Drawing.Size(15, 34)
        Me.rbtnAnswerC.TabIndex = 2
        Me.rbtnAnswerC.TabStop = True
        Me.rbtnAnswerC.UseVisualStyleBackColor = True
        '
        'rbtnAnswerB
        '
        Me.rbtnAnswerB.AutoEllipsis = True
        Me.rbtnAnswerB.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnAnswerB.Location = New System.Drawing.Point(9, 70)
        Me.rbtnAnswerB.Name = "rbtnAnswerB"
        Me.rbtnAnswerB.Size = New System.Drawing.Size(15, 34)
        Me.rbtnAnswerB.TabIndex = 1
        Me.rbtnAnswerB.TabStop = True
        Me.rbtnAnswerB.UseVisualStyleBackColor = True
        '
        'rbtnAnswerA
        '
        Me.rbtnAnswerA.AutoEllipsis = True
        Me.rbtnAnswerA.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnAnswerA.Location = New System.Drawing.Point(9, 16)
        Me.rbtnAnswerA.Name = "rbtnAnswerA"
        Me.rbtnAnswerA.Size = New System.Drawing.Size(15, 34)
        Me.rbtnAnswerA.TabIndex = 0
        Me.rbtnAnswerA.TabStop = True
        Me.rbtnAnswerA.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(9, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(750, 2)
        Me.Panel2.TabIndex = 9
        '
        'lblQuestionText
        '
        Me.lblQuestionText.AutoEllipsis = True
        Me.lblQuestionText.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestionText.Location = New System.Drawing.Point(10, 54)
        Me.lblQuestionText.Name = "lblQuestionText"
        Me.lblQuestionText.Size = New System.Drawing.Size(748, 227)
        Me.lblQuestionText.TabIndex = 8
        Me.lblQuestionText.Text = "Question text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "."
        '
        'lblQuestionNum
        '
        Me.lblQuestionNum.AutoSize = True
        Me.lblQuestionNum.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestionNum.Location = New System.Drawing.Point(16, 13)
        Me.lblQuestionNum.Name = "lblQuestionNum"
        Me.lblQuestionNum.Size = New System.Drawing.Size(127, 25)
        Me.lblQuestionNum.TabIndex = 7
        Me.lblQuestionNum.Text = "Question #:"
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.White
        Me.btnBack.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(229, 513)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(117, 31)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.White
        Me.btnNext.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.btnNext.Location = New System.Drawing.Point(361, 513)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(117, 31)
        Me.btnNext.TabIndex = 6
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnEndExam
        '
        Me.btnEndExam.BackColor = System.Drawing.Color.White
        Me.btnEndExam.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnEndExam.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnEndExam.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnEndExam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEndExam.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.btnEndExam.Location = New System.Drawing.Point(623, 513)
        Me.btnEndExam.Name = "btnEndExam"
        Me.btnEndExam.Size = New System.Drawing.Size(117, 31)
        Me.btnEndExam.TabIndex = 5
        Me.btnEndExam.Text = "End Exam"
        Me.btnEndExam.UseVisualStyleBackColor = False
        '
        'pnlResults
        '
        Me.pnlResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlResults.Controls.Add(Me.btnPrint)
        Me.pnlResults.Controls.Add(Me.txtResultsBox)
        Me.pnlResults.Controls.Add(Me.Panel1)
        Me.pnlResults.Controls.Add(Me.Panel4)
        Me.pnlResults.Controls.Add(Me.Label6)
        Me.pnlResults.Controls.Add(Me.btnResultsRetry)
        Me.pnlResults.Controls.Add(Me.btnResultsStartScreen)
        Me.pnlResults.Controls.Add(Me.btnResultsQuit)
        Me.pnlResults.Location = New System.Drawing.Point(8, 8)
        Me.pnlResults.Name = "pnlResults"
        Me.pnlResults.Size = New System.Drawing.Size(766, 551)
        Me.pnlResults.TabIndex = 4
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.White
        Me.btnPrint.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(21, 512)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(117, 31)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "Print Results"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'txtResultsBox
        '
        Me.txtResultsBox.BackColor = System.Drawing.Color.White
        Me.txtResultsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResultsBox.Location = New System.Drawing.Point(9, 103)
        Me.txtResultsBox.Multiline = True
        Me.txtResultsBox.Name = "txtResultsBox"
        Me.txtResultsBox.ReadOnly = True
        Me.txtResultsBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResultsBox.Size = New System.Drawing.Size(749, 402)
        Me.txtResultsBox.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblPassFail)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblPercentage)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblResultsTotal)
        Me.Panel1.Controls.Add(Me.lblIncorrect)
        Me.Panel1.Controls.Add(Me.lblCorrect)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(9, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(749, 43)
        Me.Panel1.TabIndex = 10
        '
        'lblPassFail
        '
        Me.lblPassFail.AutoSize = True
        Me.lblPassFail.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassFail.Location = New System.Drawing.Point(603, 9)
        Me.lblPassFail.Name = "lblPassFail"
        Me.lblPassFail.Size = New System.Drawing.Size(40, 20)
        Me.lblPassFail.TabIndex = 16
        Me.lblPassFail.Text = "Pass"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(550, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Result:"
        '
        'lblPercentage
        '
        Me.lblPercentage.AutoSize = True
        Me.lblPercentage.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentage.Location = New System.Drawing.Point(490, 9)
        Me.lblPercentage.Name = "lblPercentage"
        Me.lblPercentage.Size = New System.Drawing.Size(45, 20)
        Me.lblPercentage.TabIndex = 15
        Me.lblPercentage.Text = "100%"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(248, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Total Graded:"
        '
        'lblResultsTotal
        '
        Me.lblResultsTotal.AutoSize = True
        Me.lblResultsTotal.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultsTotal.Location = New System.Drawing.Point(353, 9)
        Me.lblResultsTotal.Name = "lblResultsTotal"
        Me.lblResultsTotal.Size = New System.Drawing.Size(33, 20)
        Me.lblResultsTotal.TabIndex = 13
        Me.lblResultsTotal.Text = "200"
        '
        'lblIncorrect
        '
        Me.lblIncorrect.AutoSize = True
        Me.lblIncorrect.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncorrect.ForeColor = System.Drawing.Color.Red
        Me.lblIncorrect.Location = New System.Drawing.Point(205, 9)
        Me.lblIncorrect.Name = "lblIncorrect"
        Me.lblIncorrect.Size = New System.Drawing.Size(33, 20)
        Me.lblIncorrect.TabIndex = 12
        Me.lblIncorrect.Text = "200"
        '
        'lblCorrect
        '
        Me.lblCorrect.AutoSize = True
        Me.lblCorrect.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect.ForeColor = System.Drawing.Color.Green
        Me.lblCorrect.Location = New System.Drawing.Point(82, 9)
        Me.lblCorrect.Name = "lblCorrect"
        Me.lblCorrect.Size = New System.Drawing.Size(33, 20)
        Me.lblCorrect.TabIndex = 11
        Me.lblCorrect.Text = "200"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(392, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Percentage:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(126, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Incorrect:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Correct:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(9, 39)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(750, 2)
        Me.Panel4.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 25)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Results:"
        '
        'btnResultsRetry
        '
        Me.btnResultsRetry.BackColor = System.Drawing.Color.White
        Me.btnResultsRetry.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnResultsRetry.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnResultsRetry.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnResultsRetry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResultsRetry.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResultsRetry.Location = New System.Drawing.Point(323, 512)
        Me.btnResultsRetry.Name = "btnResultsRetry"
        Me.btnResultsRetry.Size = New System.Drawing.Size(117, 31)
        Me.btnResultsRetry.TabIndex = 3
        Me.btnResultsRetry.Text = "Retry"
        Me.btnResultsRetry.UseVisualStyleBackColor = False
        '
        'btnResultsStartScreen
        '
        Me.btnResultsStartScreen.BackColor = System.Drawing.Color.White
        Me.btnResultsStartScreen.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnResultsStartScreen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnResultsStartScreen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnResultsStartScreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResultsStartScreen.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.btnResultsStartScreen.Location = New System.Drawing.Point(446, 512)
        Me.btnResultsStartScreen.Name = "btnResultsStartScreen"
        Me.btnResultsStartScreen.Size = New System.Drawing.Size(182, 31)
        Me.btnResultsStartScreen.TabIndex = 6
        Me.btnResultsStartScreen.Text = "Back to start screen"
        Me.btnResultsStartScreen.UseVisualStyleBackColor = False
        '
        'btnResultsQuit
        '
        Me.btnResultsQuit.BackColor = System.Drawing.Color.White
        Me.btnResultsQuit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnResultsQuit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnResultsQuit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnResultsQuit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResultsQuit.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.btnResultsQuit.Location = New System.Drawing.Point(634, 512)
        Me.btnResultsQuit.Name = "btnResultsQuit"
        Me.btnResultsQuit.Size = New System.Drawing.Size(117, 31)
        Me.btnResultsQuit.TabIndex = 5
        Me.btnResultsQuit.Text = "Quit"
        Me.btnResultsQuit.UseVisualStyleBackColor = False
        '
        'tmrMain
        '
        Me.tmrMain.Interval = 1000
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'pnlEndExam
        '
        Me.pnlEndExam.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlEndExam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEndExam.Controls.Add(Me.rdoGrade)
        Me.pnlEndExam.Controls.Add(Me.rdoClose)
        Me.pnlEndExam.Controls.Add(Me.btnEndCancel)
        Me.pnlEndExam.Controls.Add(Me.btnEndOK)
        Me.pnlEndExam.Controls.Add(Me.Panel6)
        Me.pnlEndExam.Controls.Add(Me.Label9)
        Me.pnlEndExam.Controls.Add(Me.Button3)
        Me.pnlEndExam.Location = New System.Drawing.Point(164, 218)
        Me.pnlEndExam.Name = "pnlEndExam"
        Me.pnlEndExam.Size = New System.Drawing.Size(463, 215)
        Me.pnlEndExam.TabIndex = 11
        Me.pnlEndExam.Visible = False
        '
        'rdoGrade
        '
        Me.rdoGrade.AutoSize = True
        Me.rdoGrade.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoGrade.Location = New System.Drawing.Point(142, 108)
        Me.rdoGrade.Name = "rdoGrade"
        Me.rdoGrade.Size = New System.Drawing.Size(75, 24)
        Me.rdoGrade.TabIndex = 17
        Me.rdoGrade.TabStop = True
        Me.rdoGrade.Text = "Grade"
        Me.rdoGrade.UseVisualStyleBackColor = True
        '
        'rdoClose
        '
        Me.rdoClose.AutoSize = True
        Me.rdoClose.Checked = True
        Me.rdoClose.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoClose.Location = New System.Drawing.Point(142, 71)
        Me.rdoClose.Name = "rdoClose"
        Me.rdoClose.Size = New System.Drawing.Size(110, 24)
        Me.rdoClose.TabIndex = 16
        Me.rdoClose.TabStop = True
        Me.rdoClose.Text = "Close Exam"
        Me.rdoClose.UseVisualStyleBackColor = True
        '
        'btnEndCancel
        '
        Me.btnEndCancel.BackColor = System.Drawing.Color.White
        Me.btnEndCancel.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnEndCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnEndCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnEndCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEndCancel.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndCancel.Location = New System.Drawing.Point(249, 168)
        Me.btnEndCancel.Name = "btnEndCancel"
        Me.btnEndCancel.Size = New System.Drawing.Size(117, 31)
        Me.btnEndCancel.TabIndex = 13
        Me.btnEndCancel.Text = "Cancel"
        Me.btnEndCancel.UseVisualStyleBackColor = False
        '
        'btnEndOK
        '
        Me.btnEndOK.BackColor = System.Drawing.Color.White
        Me.btnEndOK.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnEndOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnEndOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnEndOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEndOK.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndOK.Location = New System.Drawing.Point(92, 168)
        Me.btnEndOK.Name = "btnEndOK"
        Me.btnEndOK.Size = New System.Drawing.Size(117, 31)
        Me.btnEndOK.TabIndex = 12
        Me.btnEndOK.Text = "Ok"
        Me.btnEndOK.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(9, 37)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(443, 2)
        Me.Panel6.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(17, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 25)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "End Exam"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(221, 340)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(117, 31)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Retry"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Exam Simulator"
        Me.NotifyIcon1.Visible = True
        '
        'tmrPopup
        '
        Me.tmrPopup.Enabled = True
        Me.tmrPopup.Interval = 60000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitPHRSPHRExamSimulationToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(93, 26)
        '
        'ExitPHRSPHRExamSimulationToolStripMenuItem
        '
        Me.ExitPHRSPHRExamSimulationToolStripMenuItem.Name = "ExitPHRSPHRExamSimulationToolStripMenuItem"
        Me.ExitPHRSPHRExamSimulationToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitPHRSPHRExamSimulationToolStripMenuItem.Text = "E&xit"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(781, 568)
        Me.Controls.Add(Me.pnlEndExam)
        Me.Controls.Add(Me.pnlResults)
        Me.Controls.Add(Me.pnlExamQuestions)
        Me.Controls.Add(Me.pnlWelcomeScreen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Text = "PHR SPHR Exam Simulation"
        Me.pnlWelcomeScreen.ResumeLayout(False)
        Me.pnlWelcomeScreen.PerformLayout()
        Me.pnlExamQuestions.ResumeLayout(False)
        Me.pnlExamQuestions.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlResults.ResumeLayout(False)
        Me.pnlResults.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlEndExam.ResumeLayout(False)
        Me.pnlEndExam.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents pnlWelcomeScreen As System.Windows.Forms.Panel
    Friend WithEvents btnRandomExam As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlExamQuestions As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblQuestionText As System.Windows.Forms.Label
    Friend WithEvents lblQuestionNum As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnEndExam As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnAnswerD As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnAnswerC As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnAnswerB As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnAnswerA As System.Windows.Forms.RadioButton
    Friend WithEvents lblOverallTimer As System.Windows.Forms.Label
    Friend WithEvents pnlResults As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnResultsRetry As System.Windows.Forms.Button
    Friend WithEvents btnResultsStartScreen As System.Windows.Forms.Button
    Friend WithEvents btnResultsQuit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblResultsTotal As System.Windows.Forms.Label
    Friend WithEvents lblIncorrect As System.Windows.Forms.Label
    Friend WithEvents lblCorrect As System.Windows.Forms.Label
    Friend WithEvents txtResultsBox As System.Windows.Forms.TextBox
    Friend WithEvents lblPercentage As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tmrMain As System.Windows.Forms.Timer
    Friend WithEvents lblPassFail As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnViewDiagram As System.Windows.Forms.Button
    Friend WithEvents lblImgPath As System.Windows.Forms.Label
    Friend WithEvents lblAnswerA As System.Windows.Forms.Label
    Friend WithEvents lblAnswerD As System.Windows.Forms.Label
    Friend WithEvents lblAnswerC As System.Windows.Forms.Label
    Friend WithEvents lblAnswerB As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents pnlEndExam As System.Windows.Forms.Panel
    Friend WithEvents rdoGrade As System.Windows.Forms.RadioButton
    Friend WithEvents rdoClose As System.Windows.Forms.RadioButton
    Friend WithEvents btnEndCancel As System.Windows.Forms.Button
    Friend WithEvents btnEndOK As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents tmrPopup As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExitPHRSPHRExamSimulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem



End Class

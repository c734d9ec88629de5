<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewDiagram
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
        Me.picDiagram = New System.Windows.Forms.PictureBox()
        CType(Me.picDiagram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picDiagram
        '
        Me.picDiagram.BackColor = System.Drawing.Color.White
        Me.picDiagram.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picDiagram.Location = New System.Drawing.Point(8, 8)
        Me.picDiagram.Name = "picDiagram"
        Me.picDiagram.Size = New System.Drawing.Size(584, 434)
        Me.picDiagram.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDiagram.TabIndex = 0
        Me.picDiagram.TabStop = False
        '
        'frmViewDiagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 450)
        Me.Controls.Add(Me.picDiagram)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmViewDiagram"
        Me.Padding = New System.Windows.Forms.Padding(8)
        Me.Text = "View Diagram"
        CType(Me.picDiagram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picDiagram As System.Windows.Forms.PictureBox
End Class

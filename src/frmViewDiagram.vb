Public Class frmViewDiagram

    ''' <summary>
    ''' populateExam sets frmMain.lblImgPath per question, so the image is read again each time
    ''' the form is shown.
    ''' </summary>
    Private Sub frmViewDiagram_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            picDiagram.Image = Image.FromFile(IO.Path.Combine("Questions", frmMain.lblImgPath.Text))
        End If
    End Sub

End Class

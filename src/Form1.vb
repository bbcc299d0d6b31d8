Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Same corner as formList: 5 px in from the bottom-right of the working area
        Dim screenRect As Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.Location = New Point(screenRect.Right - Me.Width - 5, screenRect.Bottom - Me.Height - 5)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        formList.Show()
        Me.Close()
    End Sub
End Class

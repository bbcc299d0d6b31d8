' Shows a borderless, always-on-top list in the bottom-right corner of the screen. Selecting a
' tree node turns the node's text into a PDF path on a configured share, then opens a preview
' window beside the list. The preview gets the full path through its Tag. The button swaps this
' list for a Form1 window.
Imports System.IO

Public Class formList

    Private Sub formList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.Manual
        Dim screenRect As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' Example: with the working area's right edge at 1920 and a width of 300, x = 1615,
        ' leaving a 5-pixel gap.
        Dim x As Integer = screenRect.Right - Me.Width - 5
        Dim y As Integer = screenRect.Bottom - Me.Height - 5
        Me.Location = New Point(x, y)
        Me.DoubleBuffered = True

        'treeView' behavior
        TreeView1.CollapseAll() ' menutup semua node terlebih dahulu
        ' Only top-level nodes are checked, so a child node with the matching text stays
        ' collapsed.
        For Each node As TreeNode In TreeView1.Nodes
            If node.Text = "SOP BPR OBLERO - 2025" Then
                node.Expand() ' buka hanya node ini
                Exit For
            End If
        Next

    End Sub

    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim selectedItem As String = e.Node.Text
        Dim sanitizedName As String = ReplaceInvalidFileChars(selectedItem)
        Dim sharePath As String = ConfigurationManager.AppSettings("SopShare")
        ' Example: a node named "A/B" becomes "A%B.pdf" under the share path.
        Dim filePath As String = $"{sharePath}\{sanitizedName}.pdf"

        Dim credential As New NetworkCredential With {
            .UserName = "sop_reader",
            .Password = "<PASSWORD>"
        }
        Try
            ' The file check and the preview run inside this Using block, so the connection is
            ' disposed once Show returns; a missing file shows nothing.
            Using New NetworkConnection(sharePath, credential)
                If File.Exists(filePath) Then
                    Dim form As New previewPdf()
                    form.Tag = filePath ' Simpan path untuk digunakan nanti

                    form.StartPosition = FormStartPosition.Manual

                    ' Hitung posisi kiri previewPdf agar berada di sebelah kiri formList
                    Dim previewX As Integer = Me.Left - form.Width - 5
                    ' Clamping to 0 keeps the preview on screen when the list sits near the left
                    ' edge; Y keeps the form's default.
                    If previewX < 0 Then
                        previewX = 0 ' jaga agar tidak keluar layar
                    End If

                    form.Location = New Point(previewX, form.Location.Y)

                    form.Show()
                End If
            End Using
        Catch ex As Exception
            ' Any exception in the block, including one from opening the connection, ends up here.
            MessageBox.Show("Gagal membuka file: " & ex.Message)
        End Try
    End Sub

    Private Function ReplaceInvalidFileChars(ByVal text As String) As String
        ' Each invalid character is replaced one-for-one with '%', so the name keeps its length.
        Dim invalidChars As Char() = System.IO.Path.GetInvalidFileNameChars()
        Dim result As String = text
        For Each c As Char In invalidChars
            result = result.Replace(c, "%"c)
        Next
        Return result
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim collapsed As New Form1
        collapsed.Show()
        ' Hidden rather than closed, so this instance stays alive.
        Me.Hide()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class

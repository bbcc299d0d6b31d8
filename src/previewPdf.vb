' Builds a PDF preview window in code when the form loads, with a teal toolbar of two zoom buttons
' above a PdfiumViewer viewer. The file path comes from the form's Tag. Both button handlers step
' one shared zoom factor by 0.1 and push it to the viewer's renderer.
Imports System.IO
Imports PdfiumViewer

Public Class previewPdf
    Private pdfViewer As PdfViewer
    Private btnZoomIn As Button
    Private btnZoomOut As Button
    ''' <summary>
    ''' Kept here and never read back from the renderer, so the first Zoom In after the width fit
    ''' sets the zoom to 1.1.
    ''' </summary>
    Private zoomLevel As Double = 1.0

    Private Sub previewPdf_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "Preview PDF"
        Me.BackColor = Color.White

        Dim topPanel As New Panel() With {
            .Dock = DockStyle.Top,
            .Height = 50,
            .BackColor = Color.Teal
        }
        Me.Controls.Add(topPanel)

        btnZoomIn = New Button() With {
                .Text = "+ Zoom In",
                .Width = 100,
                .Height = 30,
                .Left = 10,
                .Top = 10,
                .BackColor = Color.White,
                .FlatStyle = FlatStyle.Flat
            }
        AddHandler btnZoomIn.Click, AddressOf ZoomIn
        topPanel.Controls.Add(btnZoomIn)

        btnZoomOut = New Button() With {
                .Text = "- Zoom Out",
                .Width = 100,
                .Height = 30,
                .Left = 120,
                .Top = 10,
                .BackColor = Color.White,
                .FlatStyle = FlatStyle.Flat
            }
        AddHandler btnZoomOut.Click, AddressOf ZoomOut
        topPanel.Controls.Add(btnZoomOut)

        pdfViewer = New PdfViewer() With {
            .Dock = DockStyle.Fill,
            .ShowToolbar = False,
            .ShowBookmarks = False
        }
        Me.Controls.Add(pdfViewer)
        ' Moving the viewer to the front of the z-order makes docking place the Top panel first,
        ' so Fill takes only the space below it.
        Me.Controls.SetChildIndex(pdfViewer, 0)

        ' The caller must set Tag to the file path before the form loads, because a Tag of Nothing
        ' fails here.
        Dim pdfPath As String = Me.Tag.ToString()
        If File.Exists(pdfPath) Then
            pdfViewer.Document = PdfDocument.Load(pdfPath)
            pdfViewer.ZoomMode = PdfViewerZoomMode.FitWidth
        Else
            MessageBox.Show("File PDF tidak ditemukan: " & pdfPath)
        End If
    End Sub

    ' Fungsi zoom in dengan batas maksimal
    Private Sub ZoomIn(sender As Object, e As EventArgs)
        zoomLevel += 0.1
        If zoomLevel > 3.0 Then zoomLevel = 3.0 ' Batas zoom maksimal
        pdfViewer.Renderer.Zoom = zoomLevel

    End Sub

    ' Fungsi zoom out dengan batas minimal
    Private Sub ZoomOut(sender As Object, e As EventArgs)
        zoomLevel -= 0.1
        ' The zoom is clamped between 0.5 and 3.0, so 0.55 minus 0.1 gives 0.45, which becomes
        ' 0.5.
        If zoomLevel < 0.5 Then zoomLevel = 0.5 ' Batas zoom minimal
        pdfViewer.Renderer.Zoom = zoomLevel

    End Sub
End Class

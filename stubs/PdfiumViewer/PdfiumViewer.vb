' Stand-in for the PdfiumViewer package (2.13), which no registry here serves: only what previewPdf
' calls. PdfViewer shows a PdfDocument's pages one under another in a scrollable area, each fitted
' to the viewer's width and scaled by its renderer's Zoom; it has no toolbar and no bookmarks. The
' pages are rendered by PDFium, from the NuGet package bblanchon.PDFium.Linux (App.config maps
' "pdfium" to the copy for this machine's processor).
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Public Enum PdfViewerZoomMode
    FitWidth
End Enum

Public Class PdfViewer
    Inherits UserControl

    Public Sub New()
        Renderer = New PanningZoomingScrollControl() With {.Dock = DockStyle.Fill}
        Controls.Add(Renderer)
    End Sub

    Public ReadOnly Property Renderer As PanningZoomingScrollControl
    Public Property ShowToolbar As Boolean
    Public Property ShowBookmarks As Boolean
    ''' <summary>
    ''' ZoomMode is only stored in this stub: the layout always fits pages to the width, whatever
    ''' the mode. PdfiumViewer's own PdfViewer passes the mode on to its renderer.
    ''' </summary>
    Public Property ZoomMode As PdfViewerZoomMode

    Public Property Document As PdfDocument
        Get
            Return Renderer.Document
        End Get
        Set(value As PdfDocument)
            Renderer.Document = value
        End Set
    End Property
End Class

Public Class PanningZoomingScrollControl
    Inherits ScrollableControl

    Private Const PageGap As Integer = 4
    Private _zoom As Double = 1.0
    Private _document As PdfDocument

    Public Sub New()
        AutoScroll = True
        DoubleBuffered = True
        ResizeRedraw = True
        BackColor = Color.Gray
    End Sub

    ''' <summary>The pages' scale, 1.0 being the viewer's width.</summary>
    Public Property Zoom As Double
        Get
            Return _zoom
        End Get
        Set(value As Double)
            _zoom = value
            UpdateScrollSize()
        End Set
    End Property

    Friend Property Document As PdfDocument
        Get
            Return _document
        End Get
        Set(value As PdfDocument)
            _document = value
            UpdateScrollSize()
        End Set
    End Property

    ' Each page's place, before scrolling: one under another, fitted to the width and zoomed.
    Private Function PageBounds() As List(Of Rectangle)
        Dim bounds As New List(Of Rectangle)
        If _document Is Nothing Then Return bounds
        Dim fitWidth As Integer = Math.Max(1, Width - SystemInformation.VerticalScrollBarWidth - 2 * PageGap)
        Dim y As Integer = PageGap
        For Each size As SizeF In _document.PageSizes
            Dim w As Integer = Math.Max(1, CInt(fitWidth * _zoom))
            Dim h As Integer = Math.Max(1, CInt(w * size.Height / size.Width))
            Dim x As Integer = Math.Max(PageGap, (fitWidth + 2 * PageGap - w) \ 2)
            bounds.Add(New Rectangle(x, y, w, h))
            y += h + PageGap
        Next
        Return bounds
    End Function

    Private Sub UpdateScrollSize()
        Dim size As Size = Size.Empty
        For Each page As Rectangle In PageBounds()
            size = New Size(Math.Max(size.Width, page.Right + PageGap), page.Bottom + PageGap)
        Next
        AutoScrollMinSize = size
        Invalidate()
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        UpdateScrollSize()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim bounds As List(Of Rectangle) = PageBounds()
        For i As Integer = 0 To bounds.Count - 1
            Dim page As Rectangle = bounds(i)
            page.Offset(AutoScrollPosition)
            _document.Render(i, e.Graphics, page, e.ClipRectangle)
        Next
    End Sub
End Class

Public Class PdfDocument
    Implements IDisposable

    Private Const FPDFBitmap_BGRA As Integer = 4
    Private Const FPDF_ANNOT As Integer = 1

    Private ReadOnly _buffer As IntPtr
    Private _document As IntPtr
    Friend ReadOnly PageSizes As New List(Of SizeF)

    Shared Sub New()
        FPDF_InitLibrary()
    End Sub

    Private Sub New(data As Byte())
        ' PDFium reads the document from this buffer for as long as it is open.
        _buffer = Marshal.AllocHGlobal(data.Length)
        Marshal.Copy(data, 0, _buffer, data.Length)
        _document = FPDF_LoadMemDocument(_buffer, data.Length, Nothing)
        If _document = IntPtr.Zero Then
            Marshal.FreeHGlobal(_buffer)
            ' A document PDFium cannot open raises IOException in this stub. PdfiumViewer's
            ' PdfDocument raises its own PdfException there instead.
            Throw New IOException("PDFium cannot open this document")
        End If
        For i As Integer = 0 To FPDF_GetPageCount(_document) - 1
            Dim page As IntPtr = FPDF_LoadPage(_document, i)
            PageSizes.Add(New SizeF(FPDF_GetPageWidthF(page), FPDF_GetPageHeightF(page)))
            FPDF_ClosePage(page)
        Next
    End Sub

    ' The file is read through .NET, so that MONO_IOMAP paths work.
    Public Shared Function Load(path As String) As PdfDocument
        Return New PdfDocument(File.ReadAllBytes(path))
    End Function

    ' Draws the part of a page laid out at bounds that falls inside clip.
    Friend Sub Render(pageIndex As Integer, graphics As Graphics, bounds As Rectangle, clip As Rectangle)
        Dim area As Rectangle = Rectangle.Intersect(bounds, clip)
        If area.Width <= 0 OrElse area.Height <= 0 Then Return
        Using image As New Bitmap(area.Width, area.Height, PixelFormat.Format32bppArgb)
            Dim data As BitmapData = image.LockBits(New Rectangle(Point.Empty, area.Size), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
            Dim bitmap As IntPtr = FPDFBitmap_CreateEx(area.Width, area.Height, FPDFBitmap_BGRA, data.Scan0, data.Stride)
            FPDFBitmap_FillRect(bitmap, 0, 0, area.Width, area.Height, &HFFFFFFFFUI)
            Dim page As IntPtr = FPDF_LoadPage(_document, pageIndex)
            FPDF_RenderPageBitmap(bitmap, page, bounds.X - area.X, bounds.Y - area.Y, bounds.Width, bounds.Height, 0, FPDF_ANNOT)
            FPDF_ClosePage(page)
            FPDFBitmap_Destroy(bitmap)
            image.UnlockBits(data)
            graphics.DrawImageUnscaled(image, area.Location)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _document <> IntPtr.Zero Then
            FPDF_CloseDocument(_document)
            Marshal.FreeHGlobal(_buffer)
            _document = IntPtr.Zero
        End If
    End Sub

    <DllImport("pdfium")>
    Private Shared Sub FPDF_InitLibrary()
    End Sub

    <DllImport("pdfium")>
    Private Shared Function FPDF_LoadMemDocument(data As IntPtr, size As Integer, password As String) As IntPtr
    End Function

    <DllImport("pdfium")>
    Private Shared Function FPDF_GetPageCount(document As IntPtr) As Integer
    End Function

    <DllImport("pdfium")>
    Private Shared Function FPDF_LoadPage(document As IntPtr, index As Integer) As IntPtr
    End Function

    <DllImport("pdfium")>
    Private Shared Function FPDF_GetPageWidthF(page As IntPtr) As Single
    End Function

    <DllImport("pdfium")>
    Private Shared Function FPDF_GetPageHeightF(page As IntPtr) As Single
    End Function

    <DllImport("pdfium")>
    Private Shared Function FPDFBitmap_CreateEx(width As Integer, height As Integer, format As Integer, firstScan As IntPtr, stride As Integer) As IntPtr
    End Function

    <DllImport("pdfium")>
    Private Shared Function FPDFBitmap_FillRect(bitmap As IntPtr, left As Integer, top As Integer, width As Integer, height As Integer, color As UInteger) As Integer
    End Function

    <DllImport("pdfium")>
    Private Shared Sub FPDF_RenderPageBitmap(bitmap As IntPtr, page As IntPtr, startX As Integer, startY As Integer, sizeX As Integer, sizeY As Integer, rotate As Integer, flags As Integer)
    End Sub

    <DllImport("pdfium")>
    Private Shared Sub FPDFBitmap_Destroy(bitmap As IntPtr)
    End Sub

    <DllImport("pdfium")>
    Private Shared Sub FPDF_ClosePage(page As IntPtr)
    End Sub

    <DllImport("pdfium")>
    Private Shared Sub FPDF_CloseDocument(document As IntPtr)
    End Sub
End Class

Imports System.ComponentModel
Imports System.Configuration
Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports PdfiumViewer
Imports SOPApps
Imports Xunit

' The forms share one screen and My.Forms' default instances: no two tests at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit makes a fresh instance of this class for each test and calls Dispose after it. Forms left
''' open by one test are therefore gone before the next test starts.
''' </summary>
Public Class SOPAppsTests
    Implements IDisposable

    ''' <summary>
    ''' The test that picks nodes expects the node "Juknis CS-01-02/V/2025" to open this file, whose
    ''' name has % where the node text has /.
    ''' </summary>
    Private Const Sample As String = "Juknis CS-01-02%V%2025.pdf"

    ' The tests' build points the SopShare setting at a folder beside them: put the sample PDF there.
    Private Shared Function ShareWithSample() As String
        ' SopShare must be present in the tests' configuration, or CreateDirectory is handed
        ' Nothing and throws before any test step runs.
        Dim folder As String = ConfigurationManager.AppSettings("SopShare")
        Directory.CreateDirectory(folder)
        ' The source path climbs four folders from the test output to the repository's stubs/Modul
        ' SOP folder. Overwrite is True so that a second run over the same share does not fail on
        ' the existing copy.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "Modul SOP", Sample), Path.Combine(folder, Sample), True)
        Return folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied to a list first, because disposing a form removes it from
        ' OpenForms, and changing that collection while enumerating it would throw.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    ' The list as My.Application opens it at start.
    Private Shared Function StartList() As formList
        Dim app As WindowsFormsApplicationBase = Global.SOPApps.My.MyProject.Application
        ' The protected OnCreateMainForm is invoked through reflection so that My.Application sets
        ' its MainForm just as it does at start, without Application.Run taking over the test
        ' thread.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim list = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), formList)
        list.Show()
        Return list
    End Function

    Private Shared Sub Pick(list As formList, text As String)
        ' Setting SelectedNode fires the tree's selection events as a user's click would. First
        ' throws if no node at any depth carries this exact text.
        list.TreeView1.SelectedNode = AllNodes(list.TreeView1.Nodes).First(Function(n) n.Text = text)
    End Sub

    Private Shared Function AllNodes(nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
        ' Nodes come out depth-first, each node before its own children, across the whole tree.
        Return nodes.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(AllNodes(n.Nodes)))
    End Function

    Private Shared Function Previews() As List(Of previewPdf)
        Return Application.OpenForms.OfType(Of previewPdf)().ToList()
    End Function

    Private Shared Function Find(Of T As Control)(parent As Control) As IEnumerable(Of T)
        ' The search does not descend into a control that is already a T, so a T nested inside
        ' another T is not returned. Results follow the Controls order, depth-first, which the
        ' First() call in the pick test relies on.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is T, {CType(c, T)}, Find(Of T)(c)))
    End Function

    <Fact>
    Public Sub Start_ShowsListAtBottomRightWithSopTreeExpanded()
        Dim list As formList = StartList()

        ' The list must be the My.Forms default instance, since Form1's button shows formList
        ' through that instance.
        Assert.Same(Global.SOPApps.My.MyProject.Forms.formList, list)
        Assert.True(list.TopMost)
        Assert.Equal(FormBorderStyle.None, list.FormBorderStyle)
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Assert.Equal(New Point(area.Right - list.Width - 5, area.Bottom - list.Height - 5), list.Location)
        Assert.Equal("SOP BPR OBLERO - 2025", list.TreeView1.Nodes(0).Text)
        Assert.True(list.TreeView1.Nodes(0).IsExpanded)
        Assert.Equal("Modul Web Scoring", list.TreeView1.Nodes(1).Text)
        Assert.False(list.TreeView1.Nodes(1).IsExpanded)
        Dim pdt03 As TreeNode = AllNodes(list.TreeView1.Nodes).Single(Function(n) n.Text = "Pencairan Deposito Berjangka - PDT-03/V/2025")
        Assert.Equal("Juknis PDT-03-01/V/2025", pdt03.Nodes(0).Text)
    End Sub

    <Fact>
    Public Sub PickingNode_OpensItsPdfFromShare_OrNothingWithoutFile()
        Dim share As String = ShareWithSample()
        Dim list As formList = StartList()

        Pick(list, "Juknis CS-01-01/V/2025")
        ' No file for CS-01-01 is copied into the share, so picking it must open no preview at
        ' all.
        Assert.Empty(Previews())

        Pick(list, "Juknis CS-01-02/V/2025")
        Dim preview As previewPdf = Previews().Single()
        ' The expected path is built with a backslash, so the preview's Tag is compared as a
        ' Windows-style path.
        Assert.Equal($"{share}\{Sample}", preview.Tag)
        Dim viewer As PdfViewer = Find(Of PdfViewer)(preview).Single()
        Assert.NotNull(viewer.Document)
        Assert.Equal(PdfViewerZoomMode.FitWidth, viewer.ZoomMode)
        ' The viewer starts below the zoom buttons' panel, not under it.
        Assert.Equal(Find(Of Button)(preview).First().Parent.Bottom, viewer.Top)
    End Sub

    <Fact>
    Public Sub ZoomButtons_HoldZoomBetweenHalfAndThree()
        Dim preview As New previewPdf With {.Tag = Path.Combine(ShareWithSample(), Sample)}
        preview.Show()
        Dim buttons As List(Of Button) = Find(Of Button)(preview).ToList()
        Dim renderer As PanningZoomingScrollControl = Find(Of PdfViewer)(preview).Single().Renderer

        For i As Integer = 1 To 25
            buttons.Single(Function(b) b.Text = "+ Zoom In").PerformClick()
        Next
        ' After 25 clicks Zoom must read exactly 3.0, so the buttons stop it there instead of
        ' letting it keep growing with each click.
        Assert.Equal(3.0, renderer.Zoom)

        For i As Integer = 1 To 30
            buttons.Single(Function(b) b.Text = "- Zoom Out").PerformClick()
        Next
        ' Likewise, 30 clicks of Zoom Out must leave it at exactly 0.5.
        Assert.Equal(0.5, renderer.Zoom)
    End Sub

    <Fact>
    Public Sub ListButton_CollapsesToForm1_WhoseButtonBringsTheSameListBack()
        Dim list As formList = StartList()

        list.Button1.PerformClick()
        ' The list is only hidden, not closed, so the same instance can be shown again later.
        Assert.False(list.Visible)
        Dim collapsed As Form1 = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.True(collapsed.Visible)

        collapsed.Button1.PerformClick()
        Assert.True(list.Visible)
        ' Form1 closes itself after showing the list, and a form shown without ShowDialog is
        ' disposed when it closes.
        Assert.True(collapsed.IsDisposed)
    End Sub

    <Fact>
    Public Sub NetworkConnection_ToMissingShare_ThrowsBadNetName()
        Dim missing As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

        ' The Call statement lets the New expression stand on its own. Dispose runs only if the
        ' constructor returns, so the Win32Exception must come from the constructor itself.
        Dim ex = Assert.Throws(Of Win32Exception)(Sub() Call New NetworkConnection(missing, New NetworkCredential()).Dispose())
        ' 67 is the Windows error for a network name that cannot be found, which is what a random
        ' path in the temp folder should produce.
        Assert.Equal(67, ex.NativeErrorCode)
    End Sub
End Class

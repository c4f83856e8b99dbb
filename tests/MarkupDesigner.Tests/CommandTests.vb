Imports System.IO

Public Class CommandTests
    Inherits MainWindowTest

    ''' <summary>
    ''' The system Fonts folder; the tests use it to build the full path they expect and to list the
    ''' .ttf files.
    ''' </summary>
    Private ReadOnly FontsFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)

    <Fact>
    Public Sub ContentIsKeptWithItsNodeOnOkAndLeftOnCancel()
        Open()
        Dim Node = Add("span")
        Dim Shown As String = Nothing
        ' The answer is queued before the click because the button opens Contentinput modally, and
        ' Answer then acts from the idle loop while the dialog is open.
        Answer(Of Contentinput)(
            Sub(Dialog)
                Shown = Dialog.Content
                Dialog.Content = "Play"
                Dialog.OK_Button.PerformClick()
            End Sub)
        Window.ContentButton.PerformClick()
        ' A new span offers empty content, and OK writes the typed text into the node label as
        ' "span: Play".
        Assert.Equal("", Shown)
        Assert.Equal("span: Play", Node.Text)

        Answer(Of Contentinput)(
            Sub(Dialog)
                Shown = Dialog.Content
                Dialog.Content = "Stop"
                Dialog.Cancel_Button.PerformClick()
            End Sub)
        Window.ContentButton.PerformClick()
        ' The second opening shows the saved "Play", and Cancel leaves both the element and its
        ' label unchanged.
        Assert.Equal("Play", Shown)
        Assert.Equal("span: Play", Node.Text)
    End Sub

    Private Sub PickFont(ByVal Begin As String, ByVal Ende As String)
        Answer(Of FontDialog)(
            Sub(Dialog)
                ' This assumes DejaVuSans.ttf is in the Fonts folder; the size, colour and times
                ' are set as a user would set them before pressing OK.
                Dialog.Fonts.SelectedItem = "DejaVuSans.ttf"
                Dialog.emSize.Value = 24
                Dialog.pxColor.BackColor = System.Drawing.Color.FromArgb(10, 20, 30)
                Dialog.Begin.Text = Begin
                Dialog.Ende.Text = Ende
                Dialog.OK_Button.PerformClick()
            End Sub)
        Window.FontButton.PerformClick()
    End Sub

    <Fact>
    Public Sub FontSetsWhatTheElementHas()
        Open()
        Dim Text = CType(Add("span").Tag, span)
        ' An empty Ende leaves the end unset, so End reads Nothing rather than an empty string.
        PickFont("00:00:01:00", "")
        Assert.Equal(FontsFolder & "\DejaVuSans.ttf", Text.Font)
        Assert.Equal("24px", Text.fontSize)
        Assert.Equal("rgb(10,20,30)", Text.color)
        Assert.Equal("00:00:01:00", Text.begin)
        Assert.Null(Text.End)

        ' With no node selected, the timing element is added at the top level instead of under the
        ' span.
        Window.Editor.SelectedNode = Nothing
        Dim Clock = CType(Add("timing").Tag, timing)
        PickFont("", "00:00:02:00")
        Assert.Null(Clock.begin)
        ' A timing element keeps its end in EndTime and not in End, so the dialog writes to
        ' whichever property the element has.
        Assert.Equal("00:00:02:00", Clock.EndTime)
    End Sub

    <Fact>
    Public Sub FontListHoldsTheFolderTtfFilesOnlyAndOkTakesTheFamilyFromTheFile()
        ' A file that is not .ttf goes into the Fonts folder to show the list filters by
        ' extension; the Finally block deletes it even if an assertion fails.
        Dim Other = Path.Combine(FontsFolder, "notes-" & Guid.NewGuid.ToString("N") & ".txt")
        File.WriteAllText(Other, "")
        Try
            Using Dialog As New FontDialog
                Dialog.Show()
                ' Both sides are sorted ordinally, so the order in which the dialog lists the
                ' files does not matter.
                Dim Expected = Directory.GetFiles(FontsFolder, "*.ttf").Select(Function(Name) Path.GetFileName(Name)).OrderBy(Function(Name) Name, StringComparer.Ordinal).ToArray
                Assert.NotEmpty(Expected)
                Assert.Equal(Expected, Dialog.Fonts.Items.Cast(Of String).OrderBy(Function(Name) Name, StringComparer.Ordinal).ToArray)

                Dialog.Fonts.SelectedItem = "DejaVuSerif-Bold.ttf"
                Dialog.OK_Button.PerformClick()
                ' The family name "DejaVu Serif" must come from the font file itself, because it
                ' differs from the file name.
                Assert.Equal("DejaVu Serif", Dialog.Font.FontFamily.Name)
            End Using
        Finally
            File.Delete(Other)
        End Try
    End Sub
End Class

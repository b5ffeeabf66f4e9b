''' <summary>
''' Exercises the Main window of ScrollBar with xUnit facts that click its buttons and check hex
''' boxes, colour swatches, generated code, the clipboard and the Browser form. Each test gets a new
''' MainTests instance, so the constructor shows a fresh Main and Dispose closes it. Dispose also
''' clears the shared Browser default instance so that a later test starts without it. The
''' colour-dialog test runs a timer that presses the dialog's OK or Cancel button while the modal
''' dialog blocks the click.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' Main under test; a new one is built for each fact.
    ''' </summary>
    Private ReadOnly Window As New ScrollBar.Main

    Public Sub New()
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting the My default instance to Nothing discards any Browser a test opened, so the
        ' next access creates a new one.
        ScrollBar.My.MyProject.Forms.Browser = Nothing
        Window.Dispose()
    End Sub

    'Raises a control's Click the way a user's click does, so its Handles wiring runs.
    Private Shared Sub ClickOn(ByVal target As Control)
        ' OnClick is protected on Control, so reflection reaches it; this works for controls that
        ' have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartKeepsTheMainWindowOpen()
        ' The path is quoted so that spaces in the base directory survive as one argument to mono.
        Dim app = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ScrollBar.exe") & """")
        ' If WaitForExit times out after five seconds, the process is still running, and that
        ' counts as staying open.
        Dim stayedOpen = Not app.WaitForExit(5000)
        If stayedOpen Then app.Kill()
        Assert.True(stayedOpen)
    End Sub

    <Fact>
    Public Sub PickFillsOnlyItsOwnRow()
        ' Each tuple holds a picker button, the hex box it fills and the swatch it colours.
        Dim rows = {
            Tuple.Create(Window.BtChooseColorArrow, Window.TxtHexArrow, Window.ColArrow),
            Tuple.Create(Window.BtChooseColorBase, Window.TxtHexBase, Window.ColBase),
            Tuple.Create(Window.BtChooseColorDarkShadow, Window.TxtHexDarkShadow, Window.ColDarkShadow),
            Tuple.Create(Window.BtChooseColorFace, Window.TxtHexFace, Window.ColFace),
            Tuple.Create(Window.BtChooseColorHighlight, Window.TxtHexHighlight, Window.ColHighlight),
            Tuple.Create(Window.BtChooseColorShadow, Window.TxtHexShadow, Window.ColShadow),
            Tuple.Create(Window.BtChooseColor3DLight, Window.TxtHex3DLight, Window.Col3DLight)}
        Dim picked = Color.FromArgb(10, 200, 5)
        ' Snapshot of each row as hex text joined to the swatch's ARGB value.
        Dim rowsNow = Function() rows.Select(Function(r) r.Item2.Text & r.Item3.BackColor.ToArgb).ToArray()
        ' Read by the timer handler, so changing it picks the button that closes the next dialog.
        Dim press = "OK"
        'Closes the colour dialog with the button named by press once the dialog is open.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    Dim dialogs = Application.OpenForms.OfType(Of Form)().Where(Function(open) open IsNot Window)
                                    Dim button = dialogs.SelectMany(Function(open) open.Controls.OfType(Of Button)()).FirstOrDefault(Function(b) b.Text = press)
                                    If button IsNot Nothing Then button.PerformClick()
                                End Sub
        ' The Windows Forms timer still ticks inside the modal dialog's message loop, so it can
        ' close a dialog that PerformClick is waiting on.
        closer.Start()
        For Each row In rows
            Dim before = rowsNow()
            'A cancelled dialog leaves every row as it was.
            Window.ColorDialog1.Color = Color.Red
            press = "Cancel"
            row.Item1.PerformClick()
            Assert.Equal(before, rowsNow())
            Window.ColorDialog1.Color = picked
            press = "OK"
            row.Item1.PerformClick()
            ' 10, 200 and 5 in two-digit hex are 0A, C8 and 05.
            Assert.Equal("0AC805", row.Item2.Text)
            Assert.Equal(picked.ToArgb, row.Item3.BackColor.ToArgb)
            For i = 0 To rows.Length - 1
                ' Every other row must still match the snapshot taken before this row was clicked.
                If rows(i) IsNot row Then Assert.Equal(before(i), rows(i).Item2.Text & rows(i).Item3.BackColor.ToArgb)
            Next
        Next
        closer.Dispose()
    End Sub

    <Fact>
    Public Sub GenerateWritesTheSevenProperties()
        Window.TxtHex3DLight.Text = "111111"
        Window.TxtHexArrow.Text = "222222"
        Window.TxtHexBase.Text = "333333"
        Window.TxtHexDarkShadow.Text = "444444"
        Window.TxtHexFace.Text = "555555"
        Window.TxtHexHighlight.Text = "666666"
        Window.BtGenerate.PerformClick()
        ' Properties come in alphabetical order, each written as '#' followed by its box's text;
        ' the shadow box was not set above.
        Assert.Equal("<style type='text/css'> BODY {scrollbar-3dlight-color: #111111; scrollbar-arrow-color: #222222; scrollbar-base-color: #333333; scrollbar-darkshadow-color: #444444; scrollbar-face-color: #555555; scrollbar-highlight-color: #666666; scrollbar-shadow-color: #} </style>", Window.TxtCode.Text)
    End Sub

    <Fact>
    Public Sub CopyPutsTheCodeOnTheClipboard()
        ' Generate first so the code box has text to copy.
        Window.BtGenerate.PerformClick()
        Window.BtCopy.PerformClick()
        Assert.Equal(Window.TxtCode.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ViewExampleShowsTheBrowser()
        Window.BtExample.PerformClick()
        Assert.True(ScrollBar.My.MyProject.Forms.Browser.Visible)
    End Sub

    <Fact>
    Public Sub WebsiteAndDonateShowTheBrowserMaximized()
        For Each link As Control In {Window.TxtWebsite, Window.BtDonate}
            ' Reset on each pass so that the second link gets a new Browser and not the one the
            ' first link maximized.
            ScrollBar.My.MyProject.Forms.Browser = Nothing
            Dim shownAs = FormWindowState.Normal
            ' Reading the default instance here creates the form that the click will show, and
            ' WindowState is captured when Shown fires.
            AddHandler ScrollBar.My.MyProject.Forms.Browser.Shown, Sub() shownAs = ScrollBar.My.MyProject.Forms.Browser.WindowState
            ClickOn(link)
            Assert.Equal(FormWindowState.Maximized, shownAs)
        Next
    End Sub
End Class

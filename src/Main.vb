' Lets the user pick seven scrollbar colours through one shared colour dialog and keeps each as an
' RRGGBB hex string in its own text box beside a swatch. Those seven boxes are the only input that
' the preview and generate handlers read, and both splice them into the same CSS rule. Preview
' loads that rule into a page in the Browser form; generate writes a bare style block to TxtCode,
' which the copy handler sends to the clipboard. The boxes are read as they stand at click time,
' so no order of picks is required.
Imports System.Windows.Forms
Imports System.Drawing
Imports System

Public Class Main

    ''' <summary>
    ''' Scratch fields shared by all seven pick handlers; each handler overwrites every one before
    ''' reading it, so nothing carries over from an earlier pick.
    ''' </summary>
    Private cR, cG, cB As Short
    Private hR, hG, hB As String
    Private cARGB As Integer

    ''' <summary>
    ''' Shows the shared colour dialog and, unless it is cancelled, fills the arrow swatch and its hex
    ''' box. The other six Pick handlers follow the same steps for their own swatch and box.
    ''' </summary>
    Private Sub BtChooseColorArrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChooseColorArrow.Click

        ' On cancel, the fields, swatch and hex box all keep their previous values.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        cR = ColorDialog1.Color.R
        cG = ColorDialog1.Color.G
        cB = ColorDialog1.Color.B

        ' Hex gives uppercase digits with no leading zero, so 10 becomes "A" and is padded to
        ' "0A"; a channel is 0 to 255, so it never exceeds two digits, and the joined text is
        ' always six characters, e.g. R=255, G=10, B=0 gives "FF0A00".
        hR = Hex(cR)
        If hR.Length < 2 Then hR = "0" & hR
        hG = Hex(cG)
        If hG.Length < 2 Then hG = "0" & hG
        hB = Hex(cB)
        If hB.Length < 2 Then hB = "0" & hB

        ' The swatch is rebuilt from the packed ARGB value, while the hex box receives only the
        ' RGB digits, so alpha never reaches the CSS.
        cARGB = ColorDialog1.Color.ToArgb

        ColArrow.BackColor = Color.FromArgb(cARGB)
        TxtHexArrow.Text = (hR & hG & hB)
    End Sub

    Private Sub BtChooseColorBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChooseColorBase.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        cR = ColorDialog1.Color.R
        cG = ColorDialog1.Color.G
        cB = ColorDialog1.Color.B

        hR = Hex(cR)
        If hR.Length < 2 Then hR = "0" & hR
        hG = Hex(cG)
        If hG.Length < 2 Then hG = "0" & hG
        hB = Hex(cB)
        If hB.Length < 2 Then hB = "0" & hB

        cARGB = ColorDialog1.Color.ToArgb

        ' The swatch and the hex box are both set from the one dialog result, so they cannot
        ' disagree after a pick.
        ColBase.BackColor = Color.FromArgb(cARGB)
        TxtHexBase.Text = (hR & hG & hB)
    End Sub

    Private Sub BtChooseColorDarkShadow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChooseColorDarkShadow.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        cR = ColorDialog1.Color.R
        cG = ColorDialog1.Color.G
        cB = ColorDialog1.Color.B

        hR = Hex(cR)
        If hR.Length < 2 Then hR = "0" & hR
        hG = Hex(cG)
        If hG.Length < 2 Then hG = "0" & hG
        hB = Hex(cB)
        If hB.Length < 2 Then hB = "0" & hB

        cARGB = ColorDialog1.Color.ToArgb

        ColDarkShadow.BackColor = Color.FromArgb(cARGB)
        TxtHexDarkShadow.Text = (hR & hG & hB)
    End Sub

    Private Sub BtChooseColorFace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChooseColorFace.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        cR = ColorDialog1.Color.R
        cG = ColorDialog1.Color.G
        cB = ColorDialog1.Color.B

        hR = Hex(cR)
        If hR.Length < 2 Then hR = "0" & hR
        hG = Hex(cG)
        If hG.Length < 2 Then hG = "0" & hG
        hB = Hex(cB)
        If hB.Length < 2 Then hB = "0" & hB

        cARGB = ColorDialog1.Color.ToArgb

        ColFace.BackColor = Color.FromArgb(cARGB)
        TxtHexFace.Text = (hR & hG & hB)
    End Sub

    Private Sub BtChooseColorHighlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChooseColorHighlight.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        cR = ColorDialog1.Color.R
        cG = ColorDialog1.Color.G
        cB = ColorDialog1.Color.B

        hR = Hex(cR)
        If hR.Length < 2 Then hR = "0" & hR
        hG = Hex(cG)
        If hG.Length < 2 Then hG = "0" & hG
        hB = Hex(cB)
        If hB.Length < 2 Then hB = "0" & hB

        cARGB = ColorDialog1.Color.ToArgb

        ColHighlight.BackColor = Color.FromArgb(cARGB)
        TxtHexHighlight.Text = (hR & hG & hB)
    End Sub

    Private Sub BtChooseColorShadow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChooseColorShadow.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        cR = ColorDialog1.Color.R
        cG = ColorDialog1.Color.G
        cB = ColorDialog1.Color.B

        hR = Hex(cR)
        If hR.Length < 2 Then hR = "0" & hR
        hG = Hex(cG)
        If hG.Length < 2 Then hG = "0" & hG
        hB = Hex(cB)
        If hB.Length < 2 Then hB = "0" & hB

        cARGB = ColorDialog1.Color.ToArgb

        ' TxtHexShadow feeds scrollbar-shadow-color, while TxtHexDarkShadow feeds the separate
        ' scrollbar-darkshadow-color property.
        ColShadow.BackColor = Color.FromArgb(cARGB)
        TxtHexShadow.Text = (hR & hG & hB)
    End Sub

    Private Sub BtChooseColor3DLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChooseColor3DLight.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        cR = ColorDialog1.Color.R
        cG = ColorDialog1.Color.G
        cB = ColorDialog1.Color.B

        hR = Hex(cR)
        If hR.Length < 2 Then hR = "0" & hR
        hG = Hex(cG)
        If hG.Length < 2 Then hG = "0" & hG
        hB = Hex(cB)
        If hB.Length < 2 Then hB = "0" & hB

        cARGB = ColorDialog1.Color.ToArgb

        Col3DLight.BackColor = Color.FromArgb(cARGB)
        TxtHex3DLight.Text = (hR & hG & hB)
    End Sub

    Private Sub BtExample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtExample.Click

        ' The seven boxes go into one BODY rule in a fixed order, each prefixed with "#". The page
        ' is passed as DocumentText, so no file is written. An empty box yields a bare "#" for its
        ' property.
        Browser.WebBrowser.DocumentText = ("<html><head><style type='text/css'>BODY {scrollbar-3dlight-color: #" & TxtHex3DLight.Text & "; scrollbar-arrow-color: #" & TxtHexArrow.Text & "; scrollbar-base-color: #" & TxtHexBase.Text & "; scrollbar-darkshadow-color: #" & TxtHexDarkShadow.Text & "; scrollbar-face-color: #" & TxtHexFace.Text & "; scrollbar-highlight-color: #" & TxtHexHighlight.Text & "; scrollbar-shadow-color: #" & TxtHexShadow.Text & "} </style></head><body>This is an example page showing what your scrollbar will look like in a web browser.<br>Look to the right of this window and examine the scrollbar colors.<br>If you like the colors, close this window and continue to produce the code.<br>If you do not like the colors, close this window and edit the colors.</body></html>")
        ' Show comes after the content is set, and it reuses the same Browser form that the
        ' website and donate links use.
        Browser.Show()
    End Sub

    Private Sub BtGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtGenerate.Click

        ' Builds the same rule as the preview, but only the style element, without the html, head
        ' or body wrapper.
        TxtCode.Text = ("<style type='text/css'> BODY {scrollbar-3dlight-color: #" & TxtHex3DLight.Text & "; scrollbar-arrow-color: #" & TxtHexArrow.Text & "; scrollbar-base-color: #" & TxtHexBase.Text & "; scrollbar-darkshadow-color: #" & TxtHexDarkShadow.Text & "; scrollbar-face-color: #" & TxtHexFace.Text & "; scrollbar-highlight-color: #" & TxtHexHighlight.Text & "; scrollbar-shadow-color: #" & TxtHexShadow.Text & "} </style>")

    End Sub

    Private Sub BtCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCopy.Click
        ' Clipboard.SetText throws when given an empty string, so clicking Copy while TxtCode is
        ' still empty raises an exception.
        Clipboard.SetText(TxtCode.Text)
    End Sub


    Private Sub TxtWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtWebsite.Click
        ' Unlike the preview, this handler maximizes the Browser form before showing it, and the
        ' form stays maximized for any later preview.
        Browser.WebBrowser.Navigate("http://www.chooser-site.example")
        Browser.WindowState = FormWindowState.Maximized
        Browser.Show()
    End Sub

    Private Sub BtDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDonate.Click
        ' Uses the same navigate, maximize and show sequence as the website link, so it replaces
        ' whatever page the Browser form was showing.
        Browser.WebBrowser.Navigate("https://sourceforge.net/donate/index.php?group_id=YOUR_PROJECT_ID")
        Browser.WindowState = FormWindowState.Maximized
        Browser.Show()
    End Sub
End Class

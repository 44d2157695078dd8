''' <summary>
''' Checks the sample form after it loads, and checks the group panel's painting and layout. Tests
''' that need the form's Load handler go through ShowForm. The painting test builds its own form and
''' reads rendered pixels back through PixelsOf, matching exact colours.
''' </summary>
Public Class GroupTests

    ' Shows frmTest as the program does, and returns it with Load run.
    Private Function ShowForm() As frmTest
        Dim form As New frmTest
        form.Show()
        ' Lets queued messages, such as layout and paint, run before the test reads the form.
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub FormOpensWithToolStripImage()
        Using form As frmTest = ShowForm()
            Dim strip As ToolStrip = CType(form.Controls.Find("ToolStrip1", True)(0), ToolStrip)
            Assert.Equal("Form1", form.Text)
            Assert.NotNull(strip.Items("ToolStripButton1").Image)
        End Using
    End Sub

    <Fact>
    Public Sub LoadAddsButtonRowAndColumn()
        Using form As frmTest = ShowForm()
            Dim group As Control = form.Controls("LanriRio_Group1")
            Assert.Equal(110, group.Controls.Count)
            Dim buttons As New Dictionary(Of String, Control)
            For Each child As Control In group.Controls
                ' Only unnamed children are collected, keyed by their text; a repeated text would
                ' make Add throw and fail the test.
                If child.Name = "" Then buttons.Add(child.Text, child)
            Next
            Assert.Equal(New Point(1, 67), buttons("Button1").Location)
            ' Rows step 25 pixels down: Down 2 is at 92 and Down 50 at 92 + 48 × 25 = 1292.
            Assert.Equal(New Point(1, 92), buttons("Down 2").Location)
            Assert.Equal(New Point(1, 1292), buttons("Down 50").Location)
            ' Columns step 77 pixels right: Right 2 is at 78 and Right 50 at 78 + 48 × 77 = 3774.
            Assert.Equal(New Point(78, 67), buttons("Right 2").Location)
            Assert.Equal(New Point(3774, 67), buttons("Right 50").Location)
            ' The designer's Button1 is in view unscrolled; scrolled to the far end, so is the last button of the row.
            Assert.InRange(group.Controls("Button1").Bottom, 0, group.ClientSize.Height)
            ' A position past the end is clamped to the furthest scroll position on both axes.
            CType(group, ScrollableControl).AutoScrollPosition = New Point(100000, 100000)
            Assert.InRange(buttons("Right 50").Right, 0, group.ClientSize.Width)
        End Using
    End Sub

    ' Renders the group and returns where its pixels have the given colour.
    Private Function PixelsOf(ByVal group As LANRIRIO_Group, ByVal colour As Color) As List(Of Point)
        Dim found As New List(Of Point)
        Using bmp As New Bitmap(group.Width, group.Height)
            group.DrawToBitmap(bmp, New Rectangle(Point.Empty, group.Size))
            For x As Integer = 0 To bmp.Width - 1
                For y As Integer = 0 To bmp.Height - 1
                    ' Exact ARGB values are compared, so anti-aliased edge pixels blended with
                    ' other colours are not counted.
                    If bmp.GetPixel(x, y).ToArgb() = colour.ToArgb() Then found.Add(New Point(x, y))
                Next
            Next
        End Using
        Return found
    End Function

    <Fact>
    Public Sub HeadPaintsAlignsShadowsAndKeepsDockedChildrenClear()
        Using form As New Form
            Dim group As New LANRIRIO_Group
            group.Size = New Size(300, 120)
            group.BackColor = Color.White
            group.HeadText = "Head"
            ' A pixel-unit font keeps the text size fixed regardless of screen DPI.
            group.HeadFont = New Font(FontFamily.GenericSansSerif, 20, FontStyle.Bold, GraphicsUnit.Pixel)
            group.HeadForeColour = Color.Red
            group.HeadBackColour = Color.Yellow
            group.HeadShadowColour = Color.Blue
            ' The spacing is set while the shadow is off, so the first render must show no blue.
            group.HeadShadowSpacing = 3
            group.HeadShadow = LANRIRIO_Group.gbEShadow.[False]
            Dim docked As New Panel
            docked.Dock = DockStyle.Top
            docked.Height = 20
            group.Controls.Add(docked)
            form.Controls.Add(group)
            form.Show()
            Application.DoEvents()

            Dim leftText As List(Of Point) = PixelsOf(group, Color.Red)
            Assert.NotEmpty(leftText)
            Assert.Empty(PixelsOf(group, Color.Blue))
            ' The panel is docked at the top yet pushed down, which shows Padding.Top was taken
            ' from the head band.
            Assert.True(docked.Top > 0)
            Assert.All(leftText, Sub(p) Assert.True(p.Y < docked.Top))

            group.HeadAlign = LANRIRIO_Group.gbEAlign.Right
            ' Right-aligned text must start to the right of where the left-aligned text ended,
            ' which needs a group wide enough for both.
            Assert.True(PixelsOf(group, Color.Red).Min(Function(p) p.X) > leftText.Max(Function(p) p.X))

            group.HeadShadow = LANRIRIO_Group.gbEShadow.[True]
            Assert.NotEmpty(PixelsOf(group, Color.Blue))

            group.HeadVisible = LANRIRIO_Group.gbEVis.[False]
            Assert.Empty(PixelsOf(group, Color.Red))
            ' Hiding the head resets Padding.Top to 0, so the docked panel moves back to the top.
            Assert.Equal(0, docked.Top)
        End Using
    End Sub
End Class

''' <summary>
''' Each test shows a fresh Form1 through ShowForm1 and drives it as a user would, raising click,
''' hover and leave events by reflection through Raise. It then checks what the form shows: the
''' title, the country list, button images, which controls each tab shows, the select/deselect
''' toggle, the copy buttons and the version window. Image checks compare only the top-left pixel of
''' each bitmap with the named resource. The tests run one at a time because Helpers turns off
''' parallel runs.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Read the same way FormNorverelVersion fills Label1, from the file version of the assembly
    ''' that holds Form1.
    ''' </summary>
    Private Shared ReadOnly Version As String = FileVersionInfo.GetVersionInfo(GetType(Form1).Assembly.Location).FileVersion

    <Fact>
    Public Sub StartShowsTitleCountriesAndIdleButtons()
        Dim f = ShowForm1()
        Assert.Equal("Brightmark Proxy Scraper - Version " & Version, f.Text)
        ' Each LF-separated line of the resource gives the text before its first "|", in order, so
        ' a line starting "Japan|" adds "Japan".
        Dim countries = Global.SytaDex.My.Resources.World_Map_Coordinates.Split(ControlChars.Lf).Select(Function(l) l.Split("|"c)(0))
        Assert.Equal(countries, f.CheckedListBox1.Items.Cast(Of String)())
        ' The _1 images are the idle state; hovering swaps in _2, as
        ' HoverShowsSecondImageAndLeaveTheFirst checks.
        AssertImage("but_select_1", f.PictureBox1a)
        AssertImage("but_deselect_1", f.PictureBox1b)
        AssertImage("but_scrape_1", f.PictureBox2)
        AssertImage("but_version_1", f.PictureBox3)
        AssertImage("but_solnetia_1", f.PictureBox4)
        AssertImage("but_copy_1", f.PictureBox5)
        AssertImage("but_copy_1", f.PictureBox6)
        AssertImage("but_copy_1", f.PictureBox7)
        AssertImage("but_locate_1", f.PictureBox8)
    End Sub

    <Fact>
    Public Sub EachTabShowsOnlyItsControlsInsideTheWindow()
        Dim f = ShowForm1()
        ' Mirrors NorverelTabControls, except that PictureBox1b is left out because its visibility
        ' follows PictureBox1abStatus rather than the tab alone.
        Dim tabs = {New Control() {f.CheckedListBox1, f.PictureBox1a, f.PictureBox2, f.PictureBox8, f.PictureBox3, f.PictureBox4, f.ProgressBar1, f.RichTextBox6, f.PictureBox33},
                    New Control() {f.RichTextBox3, f.PictureBox5},
                    New Control() {f.RichTextBox5, f.PictureBox6, f.RichTextBox7, f.PictureBox7}}
        Assert.Equal({"Gather", "Proxies", "Available Proxies"}, f.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
        ' The order 0, 2, 1, 0 visits every tab and comes back to Gather from another tab.
        For Each shown In {0, 2, 1, 0}
            f.TabControl1.SelectedIndex = shown
            For t = 0 To 2
                For Each c In tabs(t)
                    Assert.Equal(t = shown, c.Visible)
                    ' Every control must sit below the tab strip and wholly inside the client
                    ' area, which NorverelArrangeAllTabs grows to fit RichTextBox6.
                    Assert.True(c.Top >= f.TabControl1.Bottom AndAlso f.ClientRectangle.Contains(c.Bounds), c.Name)
                Next
            Next
            ' On a fresh form the status is not "Deselect All", so PictureBox1b stays hidden on
            ' every tab.
            Assert.False(f.PictureBox1b.Visible)
        Next
        ' The working boxes and browsers behind the scrape never show on any tab.
        For Each c As Control In {f.RichTextBox1, f.RichTextBox2, f.RichTextBox4, f.RichTextBox111, f.WebBrowser1, f.WebBrowser2}
            Assert.False(c.Visible, c.Name)
        Next

        ' Back on Gather, the toggle shows the button that PictureBox1abStatus names.
        f.TabControl1.SelectedIndex = 1
        ' The status is set while another tab is selected, because only arranging Gather again
        ' applies it, and setting SelectedIndex to its current value raises no change.
        f.PictureBox1abStatus = "Deselect All"
        f.TabControl1.SelectedIndex = 0
        Assert.False(f.PictureBox1a.Visible)
        Assert.True(f.PictureBox1b.Visible)
    End Sub

    <Fact>
    Public Sub SelectAllThenDeselectAll()
        Dim f = ShowForm1()
        ' Select All checks every country and swaps the toggle; PictureBox1b then reverses both.
        Raise(f.PictureBox1a, "OnClick")
        Assert.Equal(f.CheckedListBox1.Items.Count, f.CheckedListBox1.CheckedItems.Count)
        Assert.False(f.PictureBox1a.Visible)
        Assert.True(f.PictureBox1b.Visible)
        Assert.Equal("Deselect All", f.PictureBox1abStatus)

        Raise(f.PictureBox1b, "OnClick")
        Assert.Equal(0, f.CheckedListBox1.CheckedItems.Count)
        Assert.True(f.PictureBox1a.Visible)
        Assert.False(f.PictureBox1b.Visible)
        Assert.Equal("Select All", f.PictureBox1abStatus)
    End Sub

    <Fact>
    Public Sub HoverShowsSecondImageAndLeaveTheFirst()
        Dim f = ShowForm1()
        ' Each button is paired with its resource stem; the three copy buttons share one stem.
        Dim buttons = {(f.PictureBox1a, "but_select"), (f.PictureBox1b, "but_deselect"), (f.PictureBox2, "but_scrape"),
                       (f.PictureBox3, "but_version"), (f.PictureBox4, "but_solnetia"), (f.PictureBox5, "but_copy"),
                       (f.PictureBox6, "but_copy"), (f.PictureBox7, "but_copy"), (f.PictureBox8, "but_locate")}
        For Each b In buttons
            Raise(b.Item1, "OnMouseHover")
            AssertImage(b.Item2 & "_2", b.Item1)
            Raise(b.Item1, "OnMouseLeave")
            AssertImage(b.Item2 & "_1", b.Item1)
        Next
    End Sub

    <Fact>
    Public Sub CopyButtonsCopyTheirListOrLeaveTheClipboard()
        Dim f = ShowForm1()
        For Each copy In {(f.PictureBox5, f.RichTextBox3), (f.PictureBox6, f.RichTextBox5), (f.PictureBox7, f.RichTextBox7)}
            ' The closer shuts the message boxes the clicks show so they cannot block the test; a
            ' new closer per button restarts the count at zero.
            Using boxes As New MessageBoxCloser()
                ' The text ends in the button's name, so a copy taken from another list would not
                ' match.
                copy.Item2.Text = "203.0.113.9:8080:" & copy.Item1.Name
                Raise(copy.Item1, "OnClick")
                Assert.Equal(copy.Item2.Text, Clipboard.GetText())

                copy.Item2.Clear()
                ' With the clipboard preset, a click on an empty list must leave it unchanged.
                Clipboard.SetText("left as it was")
                Raise(copy.Item1, "OnClick")
                Assert.Equal("left as it was", Clipboard.GetText())
                ' One box is expected for each click, whether or not the list had text.
                Assert.Equal(2, boxes.Closed)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub VersionButtonOpensTheVersionWindow()
        Dim f = ShowForm1()
        Raise(f.PictureBox3, "OnClick")
        Dim v = Global.SytaDex.My.Forms.FormNorverelVersion
        Assert.True(v.Visible)
        Assert.Contains(Version, v.Label1.Text)
        ' The version page has not loaded here, so Label2 takes the fallback text.
        Assert.Contains("could not be read", v.Label2.Text)

        v.Close()
        ' My.Forms makes a new default instance after Close, so the button can open the window
        ' again.
        Raise(f.PictureBox3, "OnClick")
        Assert.True(Global.SytaDex.My.Forms.FormNorverelVersion.Visible)
        Global.SytaDex.My.Forms.FormNorverelVersion.Close()
    End Sub

End Class

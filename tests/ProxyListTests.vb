''' <summary>
''' The tests fill Form1's country list, write a saved page into the file NorverelProxyList reads,
''' and run its steps in the order NorverelProxyScraper uses. They then check the three result boxes
''' and the output file. They also check Locate's map marks by reading the screen pixels under
''' PictureBox33.
''' </summary>
Public Class ProxyListTests

    ' Where the program keeps its files: beside the executable, as NorverelProxyList names them.
    Private Shared Function ProgramFile(ByVal name As String) As String
        ' Keeps the path up to and including its last backslash, so "dir\app.exe" and "x.dat" give
        ' "dir\x.dat".
        Return Application.ExecutablePath.Remove(Application.ExecutablePath.LastIndexOf("\") + 1) & name
    End Function

    Private Shared Function Kept(ByVal text As String) As String()
        ' Splits on CR or LF and drops empty entries, so CRLF and LF text compare alike and
        ' trailing newlines add nothing.
        Return text.Split({ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Sub Tick(ByVal f As Form1, ParamArray countries() As String)
        For Each country In countries
            ' A name missing from the list gives index -1, and SetItemChecked throws on it, so a
            ' misspelled country fails the test.
            f.CheckedListBox1.SetItemChecked(f.CheckedListBox1.Items.IndexOf(country), True)
        Next
    End Sub

    <Fact>
    Public Sub SavedPagesGiveTheProxiesOfTheTickedCountries()
        Dim f = ShowForm1()
        Tick(f, "France", "Japan")
        ' France and Japan are ticked and Brazil is not; the Japan line also shows that text after
        ' the country still counts.
        IO.File.WriteAllText(ProgramFile("NorverelFile_IN.dat"), "2026/12/18 10:00:00" & vbLf &
            "IP address Port Type Country" & vbLf &
            "203.0.113.5:8080 anonymous France" & vbLf &
            "198.51.100.20:3128 anonymous Brazil flag" & vbLf &
            "198.51.100.7:80 high anonymity Japan flag" & vbLf)

        ' As NorverelProxyScraper runs them, once the pages are saved
        NorverelProxyList.NorverelCreateRegexVariable()
        NorverelProxyList.NorverelExtractFromFile()
        NorverelProxyList.NorverelEndText()

        Dim proxies = {"203.0.113.5:8080:France", "198.51.100.7:80:Japan"}
        ' RichTextBox3 holds other lines too, so only the numbered "---" entries are compared,
        ' numbered from 0001 in file order.
        Assert.Equal({"0001---" & proxies(0), "0002---" & proxies(1)}, Kept(f.RichTextBox3.Text).Where(Function(l) l.Contains("---")))
        Assert.Equal(proxies, Kept(f.RichTextBox5.Text))
        ' RichTextBox7 keeps only address and port, while RichTextBox5 and the output file keep
        ' the country as well.
        Assert.Equal({"203.0.113.5:8080", "198.51.100.7:80"}, Kept(f.RichTextBox7.Text))
        Assert.Equal(proxies, Kept(IO.File.ReadAllText(ProgramFile("NorverelFile_OUT.dat"))))

        ' With no country ticked, no line is kept.
        For i = 0 To f.CheckedListBox1.Items.Count - 1
            f.CheckedListBox1.SetItemChecked(i, False)
        Next
        ' After NorverelClean, a run with no country ticked must leave both boxes and the output
        ' file empty.
        NorverelProxyList.NorverelClean()
        NorverelProxyList.NorverelCreateRegexVariable()
        NorverelProxyList.NorverelExtractFromFile()
        Assert.Empty(Kept(f.RichTextBox5.Text))
        Assert.Empty(Kept(f.RichTextBox7.Text))
        Assert.Equal("", IO.File.ReadAllText(ProgramFile("NorverelFile_OUT.dat")))
    End Sub

    <Fact>
    Public Sub LocateMarksTheTickedCountriesOnTheMap()
        Dim f = ShowForm1()
        Dim map = f.PictureBox33
        ' Places on the 720x360 map image, from World_Map_Coordinates
        Dim france As New Point(364, 88), japan As New Point(636, 108), brazil As New Point(250, 200)
        Dim marked = Function(place As Point) As Boolean
                         Using shot As New Bitmap(map.Width, map.Height)
                             Using g = Graphics.FromImage(shot)
                                 ' Captures what is painted on screen, so marks drawn over the box
                                 ' count even if its Image is unchanged.
                                 g.CopyFromScreen(map.PointToScreen(Point.Empty), Point.Empty, shot.Size)
                             End Using
                             ' Scales image coordinates to the box: on a 540x270 box, France (364,
                             ' 88) becomes (364*540\720, 88*270\360) = (273, 66).
                             Return shot.GetPixel(place.X * map.Width \ 720, place.Y * map.Height \ 360).ToArgb() = Color.Red.ToArgb()
                         End Using
                     End Function

        ' Each place the last scrape's text names a ticked country is marked, however close together.
        Dim scraped = String.Concat(Enumerable.Repeat("France" & vbLf, 4))
        f.RichTextBox1.Text = scraped
        Tick(f, "France", "Japan")
        Raise(f.PictureBox8, "OnClick")
        Assert.Equal(scraped.Replace("France", "*** France ***"), f.RichTextBox1.Text)
        Assert.True(marked(france))
        Assert.True(marked(japan))
        Assert.False(marked(brazil))
        ' The progress bar must end full once the marking is done.
        Assert.Equal(100, f.ProgressBar1.Value)

        ' The next run clears the marks of the last.
        f.CheckedListBox1.SetItemChecked(f.CheckedListBox1.Items.IndexOf("Japan"), False)
        ' With Japan unticked, its old mark must be gone while France's stays.
        Raise(f.PictureBox8, "OnClick")
        Assert.True(marked(france))
        Assert.False(marked(japan))
    End Sub

End Class

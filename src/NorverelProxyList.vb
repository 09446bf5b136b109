''' <summary>
''' Loads country names with map coordinates from a resource into a ticked list, scrapes thirty
''' proxy-list web pages through the form's WebBrowser and the clipboard, and keeps the lines whose
''' address, port and country match the ticked countries. NorverelProxyScraper drives a run in a
''' fixed order: it logs a header, builds NorverelRegexString from the ticks, scrapes into
''' RichTextBox4 and saves NorverelFile_IN.dat beside the program, reads that file back to extract,
''' then logs the finish. Extraction fills RichTextBox2 with ip:port:country lines, numbers them
''' into RichTextBox3, splits them into RichTextBox5 and RichTextBox7, and writes the non-empty ones
''' to NorverelFile_OUT.dat, which NorverelReadFile can list again. State is shared through Form1
''' controls and the module fields, so GetDataFromRes must fill the country table before the list or
''' the map is used.
''' </summary>
Module NorverelProxyList

    'Create Regex String for Norverel
    Private NorverelRegexString As String

    'Load Strings from Resources
    Private NorverelLineParts
    ''' <summary>
    ''' Each resource line is "name|x,y". A line "France|412,160" stores "France" in row 0 and
    ''' "412,160" in row 1 of the same column. The name is also added to CheckedListBox1, the list
    ''' NorverelCreateRegexVariable reads.
    ''' </summary>
    Public Sub GetDataFromRes() 'Load Countries' coordinates from Resources
        Dim resText As String = My.Resources.ResourceManager.GetObject("World_Map_Coordinates")
        Form1.RichTextBox111.AppendText(resText)
        ' The count comes from the text box's line count, and it bounds every later scan of
        ' NorverelCountry.
        NorverelCountryCount = Form1.RichTextBox111.Lines.Count()
        For i = 0 To NorverelCountryCount - 1
            NorverelLineParts = Form1.RichTextBox111.Lines(i).Split("|")
            NorverelCountry(0, i) = NorverelLineParts(0)
            NorverelCountry(1, i) = NorverelLineParts(1)
            Form1.CheckedListBox1.Items.Add(NorverelCountry(0, i))
        Next
    End Sub

    'Declare Coordinates
    Private NorverelCountryCount As Integer
    ''' <summary>
    ''' The first index picks the field, 0 for the name and 1 for the "x,y" pair. The second index
    ''' is the country's line number in the resource.
    ''' </summary>
    Dim NorverelCountry(10, 1000) As String 'Legth of Base Coordinates

    'Mark a Country on the map PictureBox33
    Public Sub DrawProxyLocations(ByVal NorverelCountryName As String)
        ' The whole table is scanned without stopping at the first hit, so a name listed twice is
        ' marked once for each entry.
        For i = 0 To NorverelCountryCount - 1
            If NorverelCountry(0, i) = NorverelCountryName Then
                ' The coordinates are pixels of the map image, which PictureBox33 stretches.
                Dim NorverelXY = NorverelCountry(1, i).Split(",")
                Dim NorverelMap As PictureBox = Form1.PictureBox33
                ' Multiplying before the integer division keeps precision. With an image 1000
                ' pixels wide shown in a box 500 wide, x = 412 gives 412 * 500 \ 1000 = 206.
                Dim x As Integer = CInt(NorverelXY(0)) * NorverelMap.Width \ NorverelMap.Image.Width
                Dim y As Integer = CInt(NorverelXY(1)) * NorverelMap.Height \ NorverelMap.Image.Height
                ' Drawn on the screen only, so the Refresh that starts LocateCountry clears it.
                Using NorverelGraphics As Graphics = NorverelMap.CreateGraphics()
                    ' The offsets of 5 centre the 10-pixel dot on the point.
                    NorverelGraphics.FillEllipse(Brushes.Red, x - 5, y - 5, 10, 10)
                End Using
            End If
        Next
    End Sub


    'Norverel Scripts
    Public Sub NorverelProxyScraper()
        Form1.ProgressBar1.Minimum = 0
        Form1.ProgressBar1.Maximum = 100
        ' The order matters: the regex has to exist before extraction, and extraction reads the
        ' file that the scraping step writes.
        NorverelStartText()
        NorverelCreateRegexVariable()
        NorverelScrapeWebsite()
        NorverelExtractFromFile()
        NorverelEndText()
        Form1.ProgressBar1.Value = 100
    End Sub

    Public Sub NorverelClean()
        ' The clipboard is cleared along with the boxes because scraping moves page text through
        ' it. RichTextBox6, the running log, is kept.
        Clipboard.Clear()
        Form1.RichTextBox1.Clear()
        Form1.RichTextBox2.Clear()
        Form1.RichTextBox3.Clear()
        Form1.RichTextBox4.Clear()
        Form1.RichTextBox5.Clear()
        Form1.RichTextBox7.Clear()
    End Sub

    ''' <summary>
    ''' Rebuilds NorverelRegexString from the ticked items each time it is called.
    ''' NorverelExtractFromFile matches with it, so this has to run before that method.
    ''' </summary>
    Public Sub NorverelCreateRegexVariable()
        'Add selected Countries as a REGEX String
        NorverelRegexString = "(\b("
        Dim NorverelSelectedCountry
        For Each NorverelSelectedCountry In Form1.CheckedListBox1.CheckedItems
            NorverelRegexString = NorverelRegexString + NorverelSelectedCountry.ToString + "|"
        Next
        ' The closing "Norverel" alternative keeps the pattern valid when nothing is ticked, giving
        ' (\b(Norverel)\b). Without it the trailing "|" would leave an empty alternative that
        ' matches at every word boundary, so every line would pass the country test. With two
        ' ticks it reads (\b(France|Spain|Norverel)\b).
        NorverelRegexString = NorverelRegexString + "Norverel)\b)"
    End Sub

    Public Sub NorverelStartText()
        Form1.RichTextBox6.SelectionFont = New Font("Tahoma", 9, FontStyle.Regular)
        Form1.RichTextBox6.SelectionColor = System.Drawing.Color.Red
        Form1.RichTextBox6.AppendText("Trying to connect to Proxies at: " + String.Format("{0:F}", DateTime.Now) + Environment.NewLine)
        ' Refresh paints the log line at once, before the long scraping loop starts.
        Form1.RichTextBox6.Refresh()
        Form1.RichTextBox3.SelectionFont = New Font("Arial Bold", 11, FontStyle.Bold)
        Form1.RichTextBox3.SelectionColor = System.Drawing.Color.Tomato
        Form1.RichTextBox3.AppendText("** Started Proxies Scraping;" + Environment.NewLine)
        Form1.RichTextBox3.SelectionFont = New Font("Arial Bold", 11, FontStyle.Bold)
        Form1.RichTextBox3.SelectionColor = System.Drawing.Color.FromArgb(34, 139, 34)
        Form1.RichTextBox3.AppendText("  (Started at: " + String.Format("{0:F}", DateTime.Now) + ")")
        Form1.RichTextBox3.AppendText(Environment.NewLine)
    End Sub

    Public Sub NorverelScrapeWebsite()
        'Link list to scrape
        Dim NorverelLinks(29) As String
        NorverelLinks(0) = "http://samair.ru/proxy/type-01.htm"
        NorverelLinks(1) = "http://samair.ru/proxy/type-02.htm"
        NorverelLinks(2) = "http://samair.ru/proxy/type-03.htm"
        NorverelLinks(3) = "http://samair.ru/proxy/type-04.htm"
        NorverelLinks(4) = "http://samair.ru/proxy/type-05.htm"
        NorverelLinks(5) = "http://samair.ru/proxy/type-06.htm"
        NorverelLinks(6) = "http://samair.ru/proxy/type-07.htm"
        NorverelLinks(7) = "http://samair.ru/proxy/type-08.htm"
        NorverelLinks(8) = "http://samair.ru/proxy/type-09.htm"
        NorverelLinks(9) = "http://samair.ru/proxy/type-10.htm"
        NorverelLinks(10) = "http://samair.ru/proxy/type-11.htm"
        NorverelLinks(11) = "http://samair.ru/proxy/type-12.htm"
        NorverelLinks(12) = "http://samair.ru/proxy/type-13.htm"
        NorverelLinks(13) = "http://samair.ru/proxy/type-14.htm"
        NorverelLinks(14) = "http://samair.ru/proxy/type-15.htm"
        NorverelLinks(15) = "http://samair.ru/proxy/type-16.htm"
        NorverelLinks(16) = "http://samair.ru/proxy/type-17.htm"
        NorverelLinks(17) = "http://samair.ru/proxy/type-18.htm"
        NorverelLinks(18) = "http://samair.ru/proxy/type-19.htm"
        NorverelLinks(19) = "http://samair.ru/proxy/type-20.htm"
        NorverelLinks(20) = "http://samair.ru/proxy/type-21.htm"
        NorverelLinks(21) = "http://samair.ru/proxy/type-22.htm"
        NorverelLinks(22) = "http://samair.ru/proxy/type-23.htm"
        NorverelLinks(23) = "http://samair.ru/proxy/type-24.htm"
        NorverelLinks(24) = "http://samair.ru/proxy/type-25.htm"
        NorverelLinks(25) = "http://samair.ru/proxy/type-26.htm"
        NorverelLinks(26) = "http://samair.ru/proxy/type-27.htm"
        NorverelLinks(27) = "http://samair.ru/proxy/type-28.htm"
        NorverelLinks(28) = "http://samair.ru/proxy/type-29.htm"
        NorverelLinks(29) = "http://samair.ru/proxy/type-30.htm"

        Dim upperBound As Integer = NorverelLinks.Length() - 1
        ' NorverelNavigate.StartNorverelNavigate is called before each block of six pages.
        Dim divider = 6
        For i = 0 To upperBound
            ' For i = 0 to 29 that is 0, 6, 12, 18 and 24, five calls in all.
            If i Mod divider = 0 Then
                'It's a multiple
                NorverelNavigate.StartNorverelNavigate()
            End If

            'ProgressBar
            Form1.RichTextBox6.AppendText("Holy SEO Proxy Scraper is checking List : " + CStr(i + 1) + Environment.NewLine)
            Form1.RichTextBox6.ScrollToCaret()
            Form1.WebBrowser1.Navigate(NorverelLinks(i))
            ' Application.DoEvents keeps the form painting and lets the browser finish loading
            ' while this loop waits for the page.
            While Form1.WebBrowser1.ReadyState <> WebBrowserReadyState.Complete
                Application.DoEvents()
            End While

            'Scrape the web page and fetch Proxies to Richtextbox1
            Form1.WebBrowser1.Document.ExecCommand("SelectAll", True, VariantType.Null)
            Form1.WebBrowser1.Document.ExecCommand("Copy", True, VariantType.Null)
            Form1.RichTextBox1.Text = Clipboard.GetText

            'Add to Richtextbox4
            Form1.RichTextBox4.AppendText(Form1.RichTextBox1.Text)

            'ProgressBar
            If Form1.ProgressBar1.Value < 95 Then
                ' The bar climbs by 5 up to 95 and then drops back to 5. From 90 it goes to 95,
                ' and at 95 the next page sets 5.
                Form1.ProgressBar1.Value += 5
            Else
                Form1.ProgressBar1.Value = 5
            End If
        Next
        'Scraping from Web Ended; -> Extraction started;
        Form1.RichTextBox6.SelectionFont = New Font("Arial Bold", 9, FontStyle.Bold)
        Form1.RichTextBox6.SelectionColor = System.Drawing.Color.Black
        Form1.RichTextBox6.AppendText("Holy SEO Proxy Scraper has finished scraping and started extracting proxies;" + Environment.NewLine + "Wait Please... This may take a few moments..." + Environment.NewLine)
        Form1.RichTextBox6.ScrollToCaret()

        ' The saved text starts with a timestamp line followed by all the pages. RichTextBox4 is
        ' emptied so extraction can refill it with the final proxy list.
        Form1.RichTextBox1.Text = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")
        Form1.RichTextBox1.AppendText(Form1.RichTextBox4.Text)
        Form1.RichTextBox4.Clear()

        'Save Contents to File (NorverelFile_IN.dat) Part1
        Dim NorverelExePath As String = Application.ExecutablePath
        ' Everything up to the last backslash is kept, so files sit beside the program.
        ' "folder\Tool.exe" gives "folder\NorverelFile_IN.dat".
        Dim NorverelFolderLength As Integer = NorverelExePath.LastIndexOf("\") + 1
        Dim NorverelInName As String = NorverelExePath.Remove(NorverelFolderLength) + "NorverelFile_IN.dat"
        ' Passing False to OpenTextFileWriter overwrites any earlier file. WriteLine adds a final
        ' line break.
        Dim NorverelInFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(NorverelInName, False)
        NorverelInFile.WriteLine(Form1.RichTextBox1.Text)
        NorverelInFile.Close()
    End Sub

    Public Sub NorverelExtractFromFile()
        'Extract Proxies from file
        Dim NorverelInName = Application.ExecutablePath.Remove(Application.ExecutablePath.LastIndexOf("\") + 1) + "NorverelFile_IN.dat"
        If System.IO.File.Exists(NorverelInName) = True Then
            Dim NorverelReadContents As String = My.Computer.FileSystem.ReadAllText(NorverelInName)
            ' The file is read back, so extraction runs on the saved text rather than on the text
            ' box.
            Form1.RichTextBox1.Text = NorverelReadContents
        Else
            MessageBox.Show("       The file (NorverelFile_IN.dat) is missing;" + Environment.NewLine + "       Please add the file that contain Proxies, title it (NorverelFile.dat)," + Environment.NewLine + "       and run the Software again.", "Norverel Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End If

        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace(":", "|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("1 ", "1|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("2 ", "2|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("3 ", "3|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("4 ", "4|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("5 ", "5|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("6 ", "6|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("7 ", "7|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("8 ", "8|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("9 ", "9|")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("0 ", "0|")

        Form1.RichTextBox6.SelectionFont = New Font("Arial Bold", 9, FontStyle.Bold)
        Form1.RichTextBox6.SelectionColor = System.Drawing.Color.Red
        Form1.RichTextBox6.AppendText("Calculating... Wait Please..." + Environment.NewLine)
        Form1.RichTextBox6.ScrollToCaret()

        ' String.Replace is case-sensitive, so only these exact lower-case words are turned into
        ' spaces.
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("flag", " ")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace(":", " ")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("anonymous", " ")
        Form1.RichTextBox1.Text = Form1.RichTextBox1.Text.Replace("anonymity", " ")
        ' Each line is tested separately, and only the first address, port and country on a line
        ' are used.
        For i = 0 To Form1.RichTextBox1.Lines.Length() - 1
            Dim IP = System.Text.RegularExpressions.Regex.Match(Form1.RichTextBox1.Lines(i), "[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            ' Only ports of 1 to 5 digits with a pipe on each side match.
            Dim Port = System.Text.RegularExpressions.Regex.Match(Form1.RichTextBox1.Lines(i), "\|[0-9]{1,5}\|")
            ' The country is matched case-insensitively as a whole word, and Country.Value keeps
            ' the spelling found in the line.
            Dim Country = System.Text.RegularExpressions.Regex.Match(Form1.RichTextBox1.Lines(i), NorverelRegexString, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            ' A line needs an address, a port and a ticked country to be kept. Any other line is
            ' dropped.
            If IP.Success And Port.Success Then
                Form1.RichTextBox2.SelectionColor = System.Drawing.Color.FromArgb(0, 0, 0)
                Dim NorverelPort As String = Port.Value.Replace("|", "")
                If Country.Success Then
                    Form1.RichTextBox2.AppendText(IP.Value + ":" + NorverelPort + ":" + Country.Value + Environment.NewLine)
                End If
            End If

            'ProgressBar
            If Form1.ProgressBar1.Value < 100 Then
                ' This bar and the two below go up by one per line, held at 100.
                Form1.ProgressBar1.Value += 1
            End If
        Next

        Form1.RichTextBox6.SelectionFont = New Font("Arial Bold", 9, FontStyle.Bold)
        Form1.RichTextBox6.SelectionColor = System.Drawing.Color.Blue
        Form1.RichTextBox6.AppendText("Summarizing Scraped Proxies... Wait Please..." + Environment.NewLine)
        Form1.RichTextBox6.ScrollToCaret()

        ' The trailing line break is trimmed so Lines yields no empty final entry. An empty entry
        ' would split into a single part, and indexing part 1 would fail.
        Form1.RichTextBox2.Text = Form1.RichTextBox2.Text.TrimEnd(vbCrLf, vbLf)

        'Adding The Numbers to the Text
        Dim NorverelLine As String
        Dim Index As Integer = 0
        Form1.RichTextBox3.AppendText(Environment.NewLine)
        For Each NorverelLine In Form1.RichTextBox2.Lines
            Index = Index + 1
            Form1.RichTextBox3.SelectionFont = New Font("Arial", 9, FontStyle.Italic)
            Form1.RichTextBox3.SelectionColor = System.Drawing.Color.FromArgb(184, 134, 11)
            Form1.RichTextBox3.AppendText(String.Format(Index.ToString("D4") + "---" + NorverelLine) + Environment.NewLine)

            Dim NorverelParts = NorverelLine.Split(":")

            ' RichTextBox5 receives the full address:port:country line, and RichTextBox7 below
            ' receives address:port only.
            Dim NorverelText As String = NorverelParts(0) + ":" + NorverelParts(1) + ":" + NorverelParts(2)
            Form1.RichTextBox5.AppendText(NorverelText + Environment.NewLine)

            Dim NorverelProxy As String = NorverelParts(0) + ":" + NorverelParts(1)
            Form1.RichTextBox7.AppendText(NorverelProxy + Environment.NewLine)

            Form1.RichTextBox3.ScrollToCaret()
            Form1.RichTextBox5.ScrollToCaret()
            Form1.RichTextBox7.ScrollToCaret()


            'ProgressBar
            If Form1.ProgressBar1.Value < 100 Then
                Form1.ProgressBar1.Value += 1
            End If
        Next
        Form1.RichTextBox3.AppendText(Environment.NewLine)

        'Copy non-empty Proxy lines to Richtextbox4
        Dim i2 As Integer = 0
        For i2 = 0 To Form1.RichTextBox2.Lines.Length - 1
            If Form1.RichTextBox2.Lines(i2).Length > 0 Then
                Form1.RichTextBox4.AppendText(Form1.RichTextBox2.Lines(i2) + Environment.NewLine)
            End If

            'ProgressBar
            If Form1.ProgressBar1.Value < 100 Then
                Form1.ProgressBar1.Value += 1
            End If
        Next
        Form1.RichTextBox4.Text = Form1.RichTextBox4.Text.TrimEnd(vbCrLf, vbLf)

        'Save Contents to File (NorverelFile_OUT.dat)
        Dim NorverelExePath As String = Application.ExecutablePath
        Dim NorverelFolderLength As Integer = NorverelExePath.LastIndexOf("\") + 1
        Dim NorverelOutName As String = NorverelExePath.Remove(NorverelFolderLength) + "NorverelFile_OUT.dat"
        Dim NorverelOutFile As System.IO.StreamWriter
        NorverelOutFile = My.Computer.FileSystem.OpenTextFileWriter(NorverelOutName, False)
        NorverelOutFile.Write(Form1.RichTextBox4.Text)
        NorverelOutFile.Close()
    End Sub

    ''' <summary>
    ''' Returns the text after each match of StartPattern up to the first match of EndPattern. Both
    ''' are regex patterns. Source "&lt;b&gt;x&lt;/b&gt;&lt;b&gt;y&lt;/b&gt;" with "&lt;b&gt;" and
    ''' "&lt;/b&gt;" gives {"x", "y"}. If StartPattern never matches, the result is empty.
    ''' </summary>
    Private Function GetBetweenAll(ByVal Source As String, ByVal StartPattern As String, ByVal EndPattern As String) As String()
        Dim Found As New List(Of String)
        Dim Parts As New List(Of String)
        ' Regex.Split also returns the text of capturing groups in StartPattern as extra parts, so
        ' such groups would add entries to the result.
        Parts.AddRange(System.Text.RegularExpressions.Regex.Split(Source, StartPattern))
        ' The first part is the text before the first StartPattern, so it is dropped.
        Parts.RemoveAt(0)
        For Each Part As String In Parts
            ' Only the text before the first EndPattern match is kept. If EndPattern never
            ' matches, the whole part is kept.
            Found.Add(System.Text.RegularExpressions.Regex.Split(Part, EndPattern)(0))
            If Form1.ProgressBar1.Value < 100 Then
                Form1.ProgressBar1.Value += 1
            End If
        Next
        Return Found.ToArray
    End Function

    Public Sub NorverelReadFile()
        Form1.RichTextBox3.AppendText(Environment.NewLine)
        Dim NorverelPath As String = Application.ExecutablePath.Remove(Application.ExecutablePath.LastIndexOf("\") + 1) + "NorverelFile_OUT.dat"
        If System.IO.File.Exists(NorverelPath) = True Then
            ' An empty file gives no lines, so GetUpperBound returns -1 and the loop does not run.
            Dim NorverelLines() As String = System.IO.File.ReadAllLines(NorverelPath)
            For i = 0 To NorverelLines.GetUpperBound(0)
                Dim Index As Integer
                Index = i + 1
                Form1.RichTextBox3.SelectionFont = New Font("Arial", 9, FontStyle.Italic)
                Form1.RichTextBox3.SelectionColor = System.Drawing.Color.FromArgb(184, 134, 11)
                ' Uses the same "0001---" numbering as the extraction summary, so a reloaded list
                ' looks like a fresh run.
                Form1.RichTextBox3.AppendText(String.Format(Index.ToString("D4") + "---" + NorverelLines(i)) + Environment.NewLine)

                'ProgressBar
                If Form1.ProgressBar1.Value < 100 Then
                    Form1.ProgressBar1.Value += 1
                End If
            Next
        Else
            MessageBox.Show("       The file (NorverelFile_OUT.dat) is missing;" + Environment.NewLine + "       Please add the file that contain Proxies, title it (NorverelFile_OUT.dat)," + Environment.NewLine + "       and run the Software again.", "Norverel Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End If
    End Sub

    Public Sub NorverelEndText()
        Form1.RichTextBox3.SelectionFont = New Font("Arial Bold", 11, FontStyle.Bold)
        Form1.RichTextBox3.SelectionColor = System.Drawing.Color.Tomato
        Form1.RichTextBox3.AppendText("** Finished Proxies Scraping;" + Environment.NewLine)
        Form1.RichTextBox3.SelectionFont = New Font("Arial Bold", 11, FontStyle.Bold)
        Form1.RichTextBox3.SelectionColor = System.Drawing.Color.FromArgb(34, 139, 34)
        Form1.RichTextBox3.AppendText("  (FInished at: " + String.Format("{0:F}", DateTime.Now) + ")")
        Form1.RichTextBox3.AppendText(Environment.NewLine)
        Form1.RichTextBox3.ScrollToCaret()

        Form1.RichTextBox6.SelectionFont = New Font("Arial Bold", 9, FontStyle.Bold)
        Form1.RichTextBox6.SelectionColor = System.Drawing.Color.Green
        Form1.RichTextBox6.AppendText("Done... Proxy Lists are Ready in the Next Tab..." + Environment.NewLine)
    End Sub

    Public Sub NorverelReplaceCountry(ByVal NorverelCountryName As String)
        ' "France" becomes "*** France ***", which makes the text 8 characters longer per
        ' replacement.
        Dim NorverelNewText = "*** " + NorverelCountryName + " ***"
        Dim NorverelResult As Integer = 0
        Dim Start As Integer = 0
        Dim TextLength As Integer = Form1.RichTextBox1.TextLength
        ' A reverse search finds the last occurrence, which bounds the loop; the bound moves on as
        ' each replacement lengthens the text. Each match is selected, so setting SelectedText
        ' replaces it.
        Dim NorverelLast As Integer = Form1.RichTextBox1.Find(NorverelCountryName, 0, TextLength, RichTextBoxFinds.Reverse)
        While Start <= NorverelLast
            ' With RichTextBoxFinds.None the search ignores case and also matches inside longer
            ' words. If the name is absent, NorverelLast is -1 and the loop never starts.
            NorverelResult = Form1.RichTextBox1.Find(NorverelCountryName, Start, TextLength, RichTextBoxFinds.None)
            If NorverelResult >= 0 Then
                Form1.RichTextBox1.Select(NorverelResult, NorverelCountryName.Length)
                Form1.RichTextBox1.SelectedText = NorverelNewText
                ' Start moves past the inserted text, so the name inside "*** France ***" is not
                ' found and wrapped again.
                Start = NorverelResult + NorverelNewText.Length
                TextLength = Form1.RichTextBox1.TextLength
                ' Shifts the bound by the length difference, 8 for "France", so it still points at
                ' the last original occurrence.
                NorverelLast += NorverelNewText.Length - NorverelCountryName.Length
            End If
        End While
    End Sub

End Module

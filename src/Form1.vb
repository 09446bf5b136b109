Public Class Form1

    ''' <summary>
    ''' This tracks which of PictureBox1a and PictureBox1b is showing: "Select All" while 1a is
    ''' visible and "Deselect All" while 1b is. Every place that swaps their visibility sets this
    ''' too, so both stay in step.
    ''' </summary>
    Public Property PictureBox1abStatus As String = "Select All"
    Dim myFont As New Font("Microsoft Sans Serif", 11, FontStyle.Regular)
    Dim myFontUnderline As New Font("Microsoft Sans Serif", 12, Drawing.FontStyle.Underline)

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        NorverelArrangeTabs.NorverelArrangeAllTabs()

        ' Coding for Centering MyBase in the Center of Screen:
        Dim x As Integer = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        ' Dividing the height by 3 instead of 2 puts the window in the upper third rather than the
        ' exact centre. "/" gives a Double that VB rounds when it is stored in an Integer. For
        ' example, 1920 minus 795 is 1125, and 1125 / 2 = 562.5, which becomes 562.
        Dim y As Integer = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 3
        Me.Location = New Point(x, y)
        ' END of Coding for Centering MyBase in the Center of Screen:

        ' Get & Show Application Version: 
        Dim location As String = System.Reflection.Assembly.GetExecutingAssembly().Location
        ' The version comes from the file version of the running executable, not from the assembly
        ' version. If the file has none, the title ends with nothing after "Version ".
        Dim myFileVersionInfo As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(location)
        Dim versionInfo As String = myFileVersionInfo.FileVersion
        Me.Text = "Brightmark Proxy Scraper - Version " & versionInfo
        ' 'Get & Show Application Version' ENDS Successfully 

        ' Get the Country List from Resources
        NorverelProxyList.GetDataFromRes()

        ' The designer gives these buttons no Image, so calling each MouseLeave handler here loads
        ' its idle picture. A new button needs a call added here or it starts blank.
        PictureBox1a_MouseLeave(sender, e) 'NorverelSelectAllRegions
        PictureBox1b_MouseLeave(sender, e) 'NorverelDeselectAllRegions
        PictureBox2_MouseLeave(sender, e) 'NorverelScrapeProxies
        PictureBox3_MouseLeave(sender, e) 'NorverelCheckForNewVersion
        PictureBox4_MouseLeave(sender, e) 'NorverelSolneTiaLogo
        PictureBox5_MouseLeave(sender, e) 'NorverelCopyFromTab1
        PictureBox6_MouseLeave(sender, e) 'NorverelCopyFromTab2
        PictureBox7_MouseLeave(sender, e) 'NorverelCopyFromTab3
        PictureBox8_MouseLeave(sender, e) 'NorverelLocateCountry

        ' Navigate WebBrowser2 to the URL HereWhereToCheckForNewVersion 
        WebBrowser2.Navigate("http://www.brightmark.example/proxy_scraper.php")
        ' END of Navigating WebBrowser2 to the URL HereWhereToCheckForNewVersion 


    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Only indexes 0 to 2 are handled. Any other index, including -1 when no tab is selected,
        ' does nothing.
        Select Case TabControl1.SelectedIndex
            Case 0
                ' Arrange Tab0 - Gather
                NorverelArrangeTabs.NorverelArrangeTab0()

            Case 1
                ' Arrange Tab1 - Proxies
                NorverelArrangeTabs.NorverelArrangeTab1()

            Case 2
                ' Arrange Tab2 - Availabe Proxies
                NorverelArrangeTabs.NorverelArrangeTab2()

        End Select

    End Sub

    Private Sub LabelMouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ''''''''''''''''' label.forecolor SetBold WithUnderline when mouse_hover On a lable in ToolTipHelp Tab > Not in USE''''''''''''''''''
        Dim lbl As Label = DirectCast(sender, Label)
        lbl.ForeColor = Color.Purple
        lbl.Font = myFontUnderline

    End Sub

    Private Sub LabelMouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ''''''''''''''''' label.forecolor SetRegularNoUnderline when mouse_leave on a lable in ToolTipHelp Tab > Not in USE ''''''''''''''''''
        Dim lbl As Label = DirectCast(sender, Label)
        lbl.ForeColor = Color.Blue
        lbl.Font = myFont

    End Sub

    ' ************************ The next FOUR SUBs are picturebox1a y 1b BUTTON FUNCTIONS ( MouseHover/MouseLeave ) ************************

    Private Sub PictureBox1a_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox1a.MouseLeave
        ' GetObject returns Nothing for a name that is not in the resources, which leaves the box
        ' empty instead of raising an error. The "_1" names are the idle images and the "_2" names
        ' are the hover images.
        PictureBox1a.Image = My.Resources.ResourceManager.GetObject("but_select_1") 'NorverelSelectAllRegions
    End Sub

    Private Sub PictureBox1a_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox1a.MouseHover
        PictureBox1a.Image = My.Resources.ResourceManager.GetObject("but_select_2") 'NorverelSelectAllRegions
    End Sub

    Private Sub PictureBox1b_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox1b.MouseLeave
        PictureBox1b.Image = My.Resources.ResourceManager.GetObject("but_deselect_1") 'NorverelDeselectAllRegions
    End Sub

    Private Sub PictureBox1b_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox1b.MouseHover
        PictureBox1b.Image = My.Resources.ResourceManager.GetObject("but_deselect_2") 'NorverelDeselectAllRegions
    End Sub

    ' Here The Next Two SUBs are picturebox2 BUTTON FUNCTIONS ( MouseHover/MouseLeave )  

    Private Sub PictureBox2_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.ResourceManager.GetObject("but_scrape_1") 'NorverelScrapeProxies
    End Sub

    Private Sub PictureBox2_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox2.MouseHover
        PictureBox2.Image = My.Resources.ResourceManager.GetObject("but_scrape_2") 'NorverelScrapeProxies
    End Sub

    ' Here The Next Two SUBs are picturebox3 BUTTON FUNCTIONS ( MouseHover/MouseLeave )  

    Private Sub PictureBox3_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = My.Resources.ResourceManager.GetObject("but_version_1") 'NorverelCheckForNewVersion
    End Sub

    Private Sub PictureBox3_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox3.MouseHover
        PictureBox3.Image = My.Resources.ResourceManager.GetObject("but_version_2") 'NorverelCheckForNewVersion
    End Sub

    ' Here The Next Two SUBs are picturebox4 BUTTON FUNCTIONS ( MouseHover/MouseLeave )  

    Private Sub PictureBox4_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Image = My.Resources.ResourceManager.GetObject("but_solnetia_1") 'NorverelSolneTiaLogo
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox4.MouseHover
        PictureBox4.Image = My.Resources.ResourceManager.GetObject("but_solnetia_2") 'NorverelSolneTiaLogo
    End Sub

    ' Here The Next Two SUBs are picturebox5 BUTTON FUNCTIONS ( MouseHover/MouseLeave )  

    Private Sub PictureBox5_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.ResourceManager.GetObject("but_copy_1") 'NorverelCopyFromTab1
    End Sub

    Private Sub PictureBox5_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox5.MouseHover
        PictureBox5.Image = My.Resources.ResourceManager.GetObject("but_copy_2") 'NorverelCopyFromTab1
    End Sub

    ' Here The Next Two SUBs are picturebox6 BUTTON FUNCTIONS ( MouseHover/MouseLeave )  

    Private Sub PictureBox6_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox6.MouseLeave
        ' The three copy buttons share the same pair of images.
        PictureBox6.Image = My.Resources.ResourceManager.GetObject("but_copy_1") 'NorverelCopyFromTab2
    End Sub

    Private Sub PictureBox6_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox6.MouseHover
        PictureBox6.Image = My.Resources.ResourceManager.GetObject("but_copy_2") 'NorverelCopyFromTab2
    End Sub

    ' Here The Next Two SUBs are picturebox7 BUTTON FUNCTIONS ( MouseHover/MouseLeave )  

    Private Sub PictureBox7_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox7.MouseLeave
        PictureBox7.Image = My.Resources.ResourceManager.GetObject("but_copy_1") 'NorverelCopyFromTab3
    End Sub

    Private Sub PictureBox7_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox7.MouseHover
        PictureBox7.Image = My.Resources.ResourceManager.GetObject("but_copy_2") 'NorverelCopyFromTab3
    End Sub

    ' Here The Next Two SUBs are picturebox8 BUTTON FUNCTIONS ( MouseHover/MouseLeave )  

    Private Sub PictureBox8_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.ResourceManager.GetObject("but_locate_1") 'NorverelLocateCountry
    End Sub

    Private Sub PictureBox8_MouseHover(sender As Object, e As System.EventArgs) Handles PictureBox8.MouseHover
        PictureBox8.Image = My.Resources.ResourceManager.GetObject("but_locate_2") 'NorverelLocateCountry
    End Sub

    ' ******************************** Here The Next Two SUBs are pictureBox1a y 1b BUTTON FUNCTIONS ( Click ) ********************************
    Private Sub PictureBox1a_Click(sender As Object, e As EventArgs) Handles PictureBox1a.Click

        ' Only one of the two toggle buttons is visible at a time. Clicking one hides it and shows
        ' the other.
        PictureBox1a.Visible = False
        PictureBox1b.Visible = True
        PictureBox1abStatus = "Deselect All"


        ' Select All ITEMS IN Checkboxlist Control:
        Dim i As Integer
        ' An empty list runs this loop zero times.
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next

    End Sub

    Private Sub PictureBox1b_Click(sender As Object, e As EventArgs) Handles PictureBox1b.Click

        PictureBox1a.Visible = True
        PictureBox1b.Visible = False
        PictureBox1abStatus = "Select All"

        ' Deselect All ITEMS IN Checkboxlist Control:
        Dim i As Integer
        For i = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)

        Next
    End Sub

    ' Here The Next SUBs is picturebox8 BUTTON FUNCTIONS ( Click ) 
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click

        NorverelLocateCountry.LocateCountry() ' Norverel locate country by IP

    End Sub

    ' Here The Next SUBs is picturebox2 BUTTON FUNCTIONS ( Click ) 
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

        ' IsAvailable only reports that some network connection exists. It does not prove the
        ' internet can be reached.
        If My.Computer.Network.IsAvailable() Then
            'We ARE OnLine: Do whatever we need to do here!

            NorverelProxyList.NorverelClean() ' Norverel Clean all first

            ' IF CheckedListBox1.CheckedItems.Count < 1 Then Select ALL CheckedListBox1 Items:
            If CheckedListBox1.CheckedItems.Count < 1 Then

                ' Write on RichTextBox6:
                ' RichTextBox6 (RED TEXT):
                RichTextBox6.SelectionFont = New Font("Arial Bold", 11, FontStyle.Bold)
                RichTextBox6.SelectionColor = Color.Brown
                RichTextBox6.AppendText("** Note: Because You forgot to select Countries, All availabe Countries were selected automatically." + Environment.NewLine)
                ' Refresh repaints straight away, so the note shows before the long steps below
                ' start.
                RichTextBox6.Refresh()


                PictureBox1a.Visible = False
                PictureBox1b.Visible = True
                PictureBox1abStatus = "Deselect All"

                ' Repainted now so the swapped toggle shows before scraping.
                PictureBox1b.Refresh()

                ' Select All ITEMS IN Checkboxlist Control:
                Dim i As Integer
                For i = 0 To CheckedListBox1.Items.Count - 1
                    CheckedListBox1.SetItemChecked(i, True)
                Next

                ' Refresh CheckedListBox1 Control so that to show All ITEMS IN Checkboxlist Control Selected:
                CheckedListBox1.Refresh()

            End If
            ' END OF IF CheckedListBox1.CheckedItems.Count < 1 Then Select ALL CheckedListBox1 Items:

            ProgressBar1.Value = 20 ' Update ProgressBar1

            NorverelLocateCountry.LocateCountry() ' Norverel locate country by IP

            ' Norverel Scrape Proxies:
            NorverelProxyList.NorverelProxyScraper()

            ' Norverel Arrange Available Proxy List to show in a good way:
            NorverelArrangeTabs.NorverelArrangeTab1() ' Arrange Tab1 - Proxies

        Else
            'We are NOT OnLine : Show a Message to Let the User know
            MessageBox.Show("You're not connected to a network!", "Brightmark Proxy Scraper", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    ' Here The Next SUBs is picturebox3 BUTTON FUNCTIONS ( Click ) 
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click

        ' Show Version Form
        FormNorverelVersion.Show() ' HereWhereToCheckForNewVersion

    End Sub

    ' Here The Next SUBs is picturebox4 BUTTON FUNCTIONS ( Click ) 
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click

        ' Navigate To the Site's URL
        Dim SiteAddress As String = "http://www.brightmark.example/"
        ' Process.Start with a web address opens it in the user's default browser.
        System.Diagnostics.Process.Start(SiteAddress)


    End Sub

    ' Here The Next SUBs is picturebox5 BUTTON FUNCTIONS ( Click ) 
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' NorverelCopyFromTab1
        If Not RichTextBox3.Text = "" Then
            ' Clipboard.SetText throws on an empty string, so the empty check above is what keeps
            ' this call from failing when no scrape has run yet.
            Clipboard.SetText(RichTextBox3.Text)
            MessageBox.Show("Proxies have been Copied to Clipboard", "Brightmark Proxy Scraper", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            ' This overload adds a Help button to the box that opens the path given as the last
            ' argument. The 0 passes no MessageBoxOptions.
            MessageBox.Show("Run Brightmark Proxy Scraper first, " & Environment.NewLine & "     then Copy results;" & Environment.NewLine & "For more help, click the ""Help"" Button below...", "Brightmark Proxy Scraper", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, 0, "http://www.brightmark.example/")
        End If

    End Sub


    ' Here The Next SUBs is picturebox6 BUTTON FUNCTIONS ( Click ) 
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click

        ' NorverelCopyFromTab2
        If Not RichTextBox5.Text = "" Then
            Clipboard.SetText(RichTextBox5.Text)
            MessageBox.Show("Proxies have been Copied to Clipboard", "Brightmark Proxy Scraper", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            MessageBox.Show("Run Brightmark Proxy Scraper first, " & Environment.NewLine & "     then Copy results;" & Environment.NewLine & "For more help, click the ""Help"" Button below...", "Brightmark Proxy Scraper", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, 0, "http://www.brightmark.example/")
        End If

    End Sub


    ' Here The Next SUBs is picturebox7 BUTTON FUNCTIONS ( Click ) 
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click

        ' NorverelCopyFromTab3
        If Not RichTextBox7.Text = "" Then
            Clipboard.SetText(RichTextBox7.Text)
            MessageBox.Show("Proxies have been Copied to Clipboard", "Brightmark Proxy Scraper", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            MessageBox.Show("Run Brightmark Proxy Scraper first, " & Environment.NewLine & "     then Copy results;" & Environment.NewLine & "For more help, click the ""Help"" Button below...", "Brightmark Proxy Scraper", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, 0, "http://www.brightmark.example/")
        End If


    End Sub

End Class

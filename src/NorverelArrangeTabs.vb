Module NorverelArrangeTabs

    ' The controls that each tab shows: 0 Gather, 1 Proxies, 2 Available Proxies. They sit on the
    ' form below the tab strip, and each tab hides the other two tabs' controls.
    Private Function NorverelTabControls(ByVal NorverelTab As Integer) As Control()
        Select Case NorverelTab
            Case 0
                Return New Control() {Form1.CheckedListBox1, Form1.PictureBox1a, Form1.PictureBox1b, Form1.PictureBox2, Form1.PictureBox8, Form1.PictureBox3, Form1.PictureBox4, Form1.ProgressBar1, Form1.RichTextBox6, Form1.PictureBox33}
            Case 1
                Return New Control() {Form1.RichTextBox3, Form1.PictureBox5}
            Case Else
                Return New Control() {Form1.RichTextBox5, Form1.PictureBox6, Form1.RichTextBox7, Form1.PictureBox7}
        End Select
    End Function

    Private Sub NorverelShowTab(ByVal NorverelTab As Integer)
        For i = 0 To 2
            For Each NorverelControl As Control In NorverelTabControls(i)
                NorverelControl.Visible = (i = NorverelTab)
            Next
        Next
        Form1.TabControl1.SelectedIndex = NorverelTab
    End Sub

    Public Sub NorverelArrangeAllTabs()
        Form1.TabPage1.Text = "Gather"
        Form1.TabPage2.Text = "Proxies"
        Form1.TabPage3.Text = "Available Proxies"
        ' Only the tab strip of TabControl1 shows; it is how the user switches tabs. The layout
        ' follows the window's width and the buttons' size, which the form scales to its font.
        Dim FormWidth As Integer = Form1.ClientSize.Width
        Dim ButtonSize As Size = Form1.PictureBox2.Size
        Form1.TabControl1.SetBounds(0, 0, FormWidth, 24)
        Dim Top As Integer = Form1.TabControl1.Bottom + 8
        Dim Below As Integer = Top + ButtonSize.Height + 8

        ' Tab0 - Gather: the buttons in a row, the countries beside the map, the log below
        Dim NorverelButtons() As Control = {Form1.PictureBox2, Form1.PictureBox8, Form1.PictureBox3, Form1.PictureBox4}
        Form1.PictureBox1a.Location = New Point(12, Top)
        Form1.PictureBox1b.Location = New Point(12, Top)
        For i = 0 To NorverelButtons.Length - 1
            NorverelButtons(i).Location = New Point(12 + (i + 1) * (ButtonSize.Width + 6), Top)
        Next
        Form1.PictureBox31.SetBounds(FormWidth - 12 - ButtonSize.Width, Top, ButtonSize.Width, ButtonSize.Height)
        Dim MapWidth As Integer = FormWidth - 36 - FormWidth \ 4
        Form1.PictureBox33.SetBounds(FormWidth - 12 - MapWidth, Below, MapWidth, MapWidth \ 2)
        Form1.ProgressBar1.SetBounds(Form1.PictureBox33.Left, Form1.PictureBox33.Bottom + 6, MapWidth, 24)
        Form1.CheckedListBox1.SetBounds(12, Below, FormWidth \ 4, Form1.ProgressBar1.Bottom - Below)
        Form1.RichTextBox6.SetBounds(12, Form1.ProgressBar1.Bottom + 8, FormWidth - 24, 86)
        Form1.ClientSize = New Size(FormWidth, Form1.RichTextBox6.Bottom + 12)
        Dim ListHeight As Integer = Form1.RichTextBox6.Bottom - Below

        ' Tab1 - Proxies
        Form1.PictureBox5.Location = New Point(12, Top)
        Form1.RichTextBox3.SetBounds(12, Below, FormWidth - 24, ListHeight)

        ' Tab2 - Available Proxies
        Form1.PictureBox6.Location = New Point(12, Top)
        Form1.RichTextBox5.SetBounds(12, Below, (FormWidth - 36) \ 2, ListHeight)
        Form1.PictureBox7.Location = New Point(Form1.RichTextBox5.Right + 12, Top)
        Form1.RichTextBox7.SetBounds(Form1.RichTextBox5.Right + 12, Below, (FormWidth - 36) \ 2, ListHeight)

        NorverelArrangeTab0()
    End Sub

    Public Sub NorverelArrangeTab0()
        NorverelShowTab(0)
        ' Of the select/deselect toggle only the button that PictureBox1abStatus names shows.
        Form1.PictureBox1a.Visible = (Form1.PictureBox1abStatus = "Select All")
        Form1.PictureBox1b.Visible = (Form1.PictureBox1abStatus = "Deselect All")
    End Sub

    Public Sub NorverelArrangeTab1()
        NorverelShowTab(1)
    End Sub

    Public Sub NorverelArrangeTab2()
        NorverelShowTab(2)
    End Sub

End Module

Module NorverelLocateCountry

    Sub LocateCountry()

        Form1.PictureBox33.Refresh()

        ' Adding 5 only below 95 keeps the bar at most 100.
        If Form1.ProgressBar1.Value < 95 Then
            Form1.ProgressBar1.Value += 5
        Else
            Form1.ProgressBar1.Value = 5
        End If

        Dim SelectedWebsites As String = ""
        For Each CheckedWebsites In Form1.CheckedListBox1.CheckedItems
            SelectedWebsites += CheckedWebsites.ToString + "|"
        Next
        ' Closes the trailing bar so no empty entry appears, and the loop runs once even with
        ' nothing checked.
        SelectedWebsites += "Norverel"

        Dim Line() As String = SelectedWebsites.Split("|"c)

        For i = 0 To Line.Length - 1
            NorverelReplaceCountry(Line(i))
            DrawProxyLocations(Line(i))
        Next

        Form1.ProgressBar1.Value = 100

    End Sub

End Module

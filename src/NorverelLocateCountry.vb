''' <summary>
''' Collects the checked countries plus "Norverel", then runs NorverelReplaceCountry followed by
''' DrawProxyLocations for each, stepping the progress bar and finally filling it.
''' </summary>
Module NorverelLocateCountry

    Sub LocateCountry()

        Form1.PictureBox33.Refresh()

        ' Stepping by 5 keeps the value at most 100: 90 becomes 95, while 95 wraps to 5.
        If Form1.ProgressBar1.Value < 95 Then
            Form1.ProgressBar1.Value += 5
        Else
            Form1.ProgressBar1.Value = 5
        End If

        Dim SelectedCountries As String = ""
        For Each CheckedCountry In Form1.CheckedListBox1.CheckedItems
            SelectedCountries += CheckedCountry.ToString + "|"
        Next
        ' "Norverel" comes last with no trailing separator, so Split yields no empty entry and it
        ' is processed even when nothing is checked.
        SelectedCountries += "Norverel"

        Dim Countries() As String = SelectedCountries.Split("|"c)

        For i = 0 To Countries.Length - 1
            NorverelReplaceCountry(Countries(i))
            DrawProxyLocations(Countries(i))
        Next

        Form1.ProgressBar1.Value = 100

    End Sub

End Module

Module NorverelNavigate

    Public Sub StartNorverelNavigate()
        ' Each round of six list pages starts WebBrowser1 afresh on a blank page, waiting as the
        ' scrape itself does until the browser is ready.
        Form1.WebBrowser1.Navigate("about:blank")
        While Form1.WebBrowser1.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While
    End Sub

End Module

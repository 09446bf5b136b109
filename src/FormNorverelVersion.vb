Public Class FormNorverelVersion

    Private Sub FormNorverelVersion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The running version, from the file version of the executable as in Form1's title
        Dim location As String = System.Reflection.Assembly.GetExecutingAssembly().Location
        Label1.Text = "Your Version: " & System.Diagnostics.FileVersionInfo.GetVersionInfo(location).FileVersion

        ' The version page that Form1_Load pointed WebBrowser2 at
        If Form1.WebBrowser2.Document Is Nothing OrElse Form1.WebBrowser2.Document.Body Is Nothing Then
            Label2.Text = "The newest version could not be read." & Environment.NewLine & "Check your connection and try again later."
        Else
            Label2.Text = Form1.WebBrowser2.Document.Body.InnerText
        End If

    End Sub

End Class

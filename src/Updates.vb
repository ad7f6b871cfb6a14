''' <summary>
''' Checks for a newer release when the form loads: the server's reply to a cmd=version request is
''' compared as a Version with General.Software_Version, and the status label and the website link
''' are set to match.
''' </summary>
Public Class Updates

    ''' <summary>
    ''' Asks the server for the latest version and compares it with General.Software_Version.
    ''' </summary>
    Private Sub Updates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        linkWebsite.Visible = False
        Try
            Dim latest As String = EasyHttp.Send("http://api.pritelinsoftware.com/index.php", "cmd=version", EasyHttp.HTTPMethod.HTTP_POST)
            ' Version compares part by part as numbers, so 1.10 is newer than 1.9; a reply that
            ' isn't a version string throws and lands in the Catch, which shows the
            ' unreachable-server text.
            If New Version(latest) > New Version(General.Software_Version) Then
                lblStatus.Text = "Version " & latest & " is available. You can download it from our website:"
                linkWebsite.Visible = True
            Else
                lblStatus.Text = "You are using the latest version (" & General.Software_Version & ")."
            End If
        Catch
            lblStatus.Text = "The server couldn't be reached. Please try again later."
        End Try
    End Sub

    Private Sub linkWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkWebsite.LinkClicked
        Dim pInfo As New ProcessStartInfo

        pInfo.UseShellExecute = True
        pInfo.FileName = "http://www.pritelinsoftware.com/"

        General.OpenWebPage(pInfo)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Shows the credits form, which fills and colours lblRegistered from the registration state kept
''' in General, opens the website link in the browser through General.OpenWebPage, and closes itself
''' from the close button.
''' </summary>
Public Class Credits

#Region "Declaration"

#End Region

#Region "Main"
    Private Sub Credits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Software_Guenine starts as False in General, so the red trial message is shown unless
        ' something has set the flag to True.
        If General.Software_Guenine = True Then
            lblRegistered.ForeColor = System.Drawing.Color.Green
            lblRegistered.Text = "Name: " & General.Software_Name & vbNewLine & "Serial: " & General.Software_Serial
        Else
            lblRegistered.ForeColor = System.Drawing.Color.Red
            lblRegistered.Text = "You are currently using the trial version of this software."
        End If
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
#End Region

End Class

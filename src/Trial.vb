Public Class Trial

    ''' <summary>
    ''' A registration that Register saved earlier is checked with the server at each start; a
    ''' missing key, a refusal or an unreachable server leaves the trial as it is.
    ''' </summary>
    Private Sub Trial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim key As String = "HKEY_LOCAL_MACHINE\SOFTWARE\BelsaNo\PasswordFormBuilder"
        Dim name As String = My.Computer.Registry.GetValue(key, "Name", Nothing)
        Dim serial As String = My.Computer.Registry.GetValue(key, "Serial", Nothing)
        If name Is Nothing Or serial Is Nothing Then
            Exit Sub
        End If
        Try
            If General.Guenine(name, serial) Then
                General.Software_Name = name
                General.Software_Serial = serial
                General.Software_Guenine = True
                Main.toolBuy.Visible = False
                Main.Show()
            End If
        Catch
        End Try
    End Sub

    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click
        Register.ShowDialog()
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Main.Show()
    End Sub
End Class

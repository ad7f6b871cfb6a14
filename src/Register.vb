' Runs a registration dialog in which a name and serial are checked by General.Guenine. When the
' pair is accepted, it is written to the LocalMachine registry and copied into General's Software_
' fields. The Main toolBuy item is then hidden and Main is shown. The buy button passes a
' shell-execute start request to General.OpenWebPage, and cancel just closes the form.
Imports Microsoft.Win32

Public Class Register

    Private Sub Register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'make the icon and title transparent
        imgIcon.Parent = lblTitle
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click
        'open the web page
        Dim startInfo As New ProcessStartInfo()
        ' UseShellExecute makes the shell open the address with its default handler instead of
        ' treating it as an executable path.
        startInfo.UseShellExecute = True
        startInfo.FileName = "http://www.belsano.com/"
        General.OpenWebPage(startInfo)
    End Sub

    Private Sub btnValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidate.Click
        ' validate the name and serial number entered
        Try
            ' An exception from this check, from the registry writes or from any later step lands
            ' in the single Catch below, which always shows the same message.
            Dim valid As Boolean = General.Guenine(txtName.Text, txtSerial.Text)
            If valid = "True" Then
                MsgBox("Thank you!" + vbNewLine + "The software has been registered successfully and can now be used without limitations.", MsgBoxStyle.Information, "Sucess")
                ' The BelsaNo\PasswordFormBuilder keys must already exist under LocalMachine and
                ' be writable. Otherwise OpenSubKey returns Nothing and the Catch below runs after
                ' the thank-you message.
                Registry.LocalMachine.OpenSubKey("SOFTWARE").OpenSubKey("BelsaNo", True).OpenSubKey("PasswordFormBuilder", True).SetValue("Name", txtName.Text)
                Registry.LocalMachine.OpenSubKey("SOFTWARE").OpenSubKey("BelsaNo", True).OpenSubKey("PasswordFormBuilder", True).SetValue("Serial", txtSerial.Text)
                Me.Close()
                General.Software_Name = txtName.Text
                General.Software_Serial = txtSerial.Text
                Main.toolBuy.Visible = False
                ' Software_Guenine is set to True only on this accepted path, alongside hiding
                ' toolBuy.
                General.Software_Guenine = True
                Main.Show()
            Else
                MsgBox("The name and serial number are invalid." + vbNewLine + "Please note that both fields are case sensitive.", MsgBoxStyle.Critical, "Failed")
            End If
        Catch
            MsgBox("The server couldn't be reached. Please try again later.", MsgBoxStyle.Exclamation, "Error")
        End Try

        ' Both boxes are cleared after every outcome (acceptance, rejection or exception), so a
        ' retry starts empty.
        txtName.Text = ""
        txtSerial.Text = ""
    End Sub
End Class

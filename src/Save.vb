Public Class Save

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If diaFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFolder.Text = diaFolder.SelectedPath
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes a protected copy of each file of Main.listFiles into the folder; the listed files
    ''' themselves are only read.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtFolder.Text = "" Then
            MsgBox("You must select the folder where the protected files will be copied.", vbExclamation, "Warning")
            Exit Sub
        End If
        For Each item As ListViewItem In Main.listFiles.Items
            If IO.Path.GetFullPath(CopyPath(item)) = IO.Path.GetFullPath(item.SubItems(1).Text) Then
                MsgBox("A protected copy would replace its original file. Please select another folder.", vbExclamation, "Warning")
                Exit Sub
            End If
        Next

        IO.Directory.CreateDirectory(txtFolder.Text)
        For Each item As ListViewItem In Main.listFiles.Items
            Dim content As String = IO.File.ReadAllText(item.SubItems(1).Text)
            If Main.rdoPHP.Checked Then
                IO.File.WriteAllText(CopyPath(item), PHPPage(content))
            Else
                IO.File.WriteAllText(CopyPath(item), JavascriptPage(content))
            End If
        Next
        MsgBox(Main.listFiles.Items.Count & " protected file(s) have been written to " & txtFolder.Text & ".", vbInformation, "Save")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The copy keeps the file's name (taken from the Path column), with the extension .php for PHP.
    ''' </summary>
    Private Function CopyPath(ByVal item As ListViewItem) As String
        Dim name As String = IO.Path.GetFileName(item.SubItems(1).Text)
        If Main.rdoPHP.Checked Then
            name = IO.Path.ChangeExtension(name, ".php")
        End If
        Return IO.Path.Combine(txtFolder.Text, name)
    End Function

    ''' <summary>
    ''' The HTML page holds the passwords only as General.Checksum and the original page only as
    ''' General.StrToHex (code page 1252, with "é" written as 82); its script computes the same
    ''' checksum of what is typed and turns the hex pairs back into the page.
    ''' </summary>
    Private Function JavascriptPage(ByVal content As String) As String
        Dim users As String = ""
        For Each user As ListViewItem In Main.listUsers.Items
            users &= Quote(user.Text) & ": " & General.Checksum(user.SubItems(1).Text) & ", "
        Next
        Dim onError As String = "document.getElementById('error').style.display = 'block';"
        If Main.rdoErrorRedirect.Checked Then
            onError = "location.href = " & Quote(Main.txtErrorURL.Text) & ";"
        End If

        Return LoginPage("onsubmit='return login(this)'", "display:none", _
            "<script>" & vbLf & _
            "var users = {" & users & "};" & vbLf & _
            "var page = '" & General.StrToHex(content) & "';" & vbLf & _
            "function checksum(value) {" & vbLf & _
            "  var s = '                   azertyuiopqsdfghjklmwxcvbnAZERTYUIOPQSDFGHJKLMWXCVBN0123456789', p = 1;" & vbLf & _
            "  for (var c = 0; c < value.length; c++) { var v = s.indexOf(value.charAt(c)); p += v * value.length * c * v * c * c; }" & vbLf & _
            "  return p;" & vbLf & _
            "}" & vbLf & _
            "function login(form) {" & vbLf & _
            "  if (!users.hasOwnProperty(form.username.value) || users[form.username.value] != checksum(form.password.value)) { " & onError & " return false; }" & vbLf & _
            "  var bytes = new Uint8Array(page.length / 2);" & vbLf & _
            "  for (var i = 0; i < bytes.length; i++) bytes[i] = parseInt(page.substr(2 * i, 2), 16);" & vbLf & _
            "  document.open(); document.write(new TextDecoder('windows-1252').decode(bytes).replace(/\u201A/g, '\u00E9')); document.close();" & vbLf & _
            "  return false;" & vbLf & _
            "}" & vbLf & _
            "</script>")
    End Function

    ''' <summary>
    ''' The PHP code keeps the login in the session, so one login opens every page of the set;
    ''' anyone else gets the login box, which posts to the page itself.
    ''' </summary>
    Private Function PHPPage(ByVal content As String) As String
        Dim accounts As String = ""
        For Each user As ListViewItem In Main.listUsers.Items
            accounts &= Quote(user.Text) & " => " & Quote(user.SubItems(1).Text) & ", "
        Next
        Dim onError As String = ""
        If Main.rdoErrorRedirect.Checked Then
            onError = "    if ($failed) { header(" & Quote("Location: " & Main.txtErrorURL.Text) & "); exit; }" & vbLf
        End If

        Return "<?php" & vbLf & _
            "session_start();" & vbLf & _
            "$accounts = array(" & accounts & ");" & vbLf & _
            "$failed = false;" & vbLf & _
            "if (isset($_POST['username'], $_POST['password'])) {" & vbLf & _
            "    if (isset($accounts[$_POST['username']]) && $accounts[$_POST['username']] === $_POST['password']) $_SESSION['pfb_username'] = $_POST['username'];" & vbLf & _
            "    else $failed = true;" & vbLf & _
            "}" & vbLf & _
            "if (!isset($_SESSION['pfb_username'])) {" & vbLf & _
            onError & _
            "?>" & LoginPage("", "<?php if (!$failed) echo 'display:none'; ?>", "") & _
            "<?php" & vbLf & _
            "    exit;" & vbLf & _
            "}" & vbLf & _
            "?>" & content
    End Function

    ''' <summary>
    ''' The page with the login box of the preview of step 4: header bar, border and background
    ''' colours, the fields, the Reset button while chkResetButton is checked, and the error
    ''' message; the script, if any, follows the box.
    ''' </summary>
    Private Function LoginPage(ByVal formAttributes As String, ByVal errorStyle As String, ByVal script As String) As String
        Dim reset As String = ""
        If Main.chkResetButton.Checked Then
            reset = "<input type='reset' value='Reset'> "
        End If
        Return "<!DOCTYPE html>" & vbLf & "<html><head><meta charset='utf-8'><title>" & Html(Main.txtLabel.Text) & "</title></head><body>" & vbLf & _
            "<div style='width:296px;margin:80px auto;font:13px Tahoma,sans-serif;border:1px solid " & HexColor(Main.pnlBorder.BackColor) & ";background:" & HexColor(Main.pnlBg.BackColor) & "'>" & vbLf & _
            "<div style='padding:4px 5px;background:" & HexColor(Main.lblLogin.BackColor) & "'>" & Html(Main.txtLabel.Text) & "</div>" & vbLf & _
            "<form method='post' action='' " & formAttributes & " style='margin:10px'>" & vbLf & _
            "<p id='error' style='color:red;" & errorStyle & "'>" & Html(Main.txtErrorMessage.Text) & "</p>" & vbLf & _
            "<p>Username: <input name='username'></p>" & vbLf & _
            "<p>Password: <input name='password' type='password'></p>" & vbLf & _
            "<p style='text-align:right'>" & reset & "<input type='submit' value='Login'></p>" & vbLf & _
            "</form></div>" & vbLf & _
            script & "</body></html>" & vbLf
    End Function

    Private Function HexColor(ByVal value As Color) As String
        Return "#" & General.GetHexColor(value.R, value.G, value.B)
    End Function

    Private Function Html(ByVal value As String) As String
        Return Net.WebUtility.HtmlEncode(value)
    End Function

    ''' <summary>
    ''' A single-quoted string literal, as both Javascript and PHP read it.
    ''' </summary>
    Private Function Quote(ByVal value As String) As String
        Return "'" & value.Replace("\", "\\").Replace("'", "\'") & "'"
    End Function
End Class

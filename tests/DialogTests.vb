''' <summary>
''' Save, the start, and the toolbar's dialogs. The maker's server is the stub of stubs/, reached
''' through http_proxy and started with the latest version 1.1 (README).
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Runs action with the default web proxy pointed at port 9 on the local machine, where the
    ''' tests expect nothing to answer; Finally puts the previous proxy back even when an assertion
    ''' inside throws, so later tests reach the server again.
    ''' </summary>
    Private Shared Sub WithoutServer(ByVal action As Action)
        Dim proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9/")
        Try
            action()
        Finally
            Net.WebRequest.DefaultWebProxy = proxy
        End Try
    End Sub

    ''' <summary>
    ''' Steps 1 to 5 with two files and two accounts, ending on the Options step.
    ''' </summary>
    Private Shared Function Wizard(ByVal php As Boolean) As String
        ' Fresh resets to a new project with the designer's defaults, so choices a previous test
        ' left on Main's default instance don't leak in.
        Fresh()
        Dim source As String = NewFolder()
        IO.File.WriteAllText(IO.Path.Combine(source, "index.html"), "<h1>Welcome home</h1>")
        IO.File.WriteAllText(IO.Path.Combine(source, "about.htm"), "<p>About the club</p>")
        Main.rdoPHP.Checked = php
        Main.btn1Next.PerformClick()
        General.AddFolder(source)
        Main.btn2Next.PerformClick()
        ' Accounts go straight into the list rather than through AddUser; the quote in bob's
        ' password shows how Quote escapes it in each output.
        Main.listUsers.Items.Add("ann").SubItems.Add("secret1")
        Main.listUsers.Items.Add("bob").SubItems.Add("Pa'ss")
        Main.btn3Next.PerformClick()
        ' Steps 3 and 4 pass with accounts listed; the source folder is returned so a test can try
        ' to save into it.
        Main.btn4Next.PerformClick()
        Return source
    End Function

    ''' <summary>
    ''' Save... with the folder typed in; gives the title of the message that Save shows.
    ''' </summary>
    Private Shared Function SaveTo(ByVal folder As String) As String
        Dim title As String = Nothing
        ' Two handlers for the two dialogs in turn: Save itself, then the message box that
        ' btnSave_Click shows on success or on a warning.
        Using Answer(Sub(dialog)
                         Save.txtFolder.Text = folder
                         Save.btnSave.PerformClick()
                     End Sub,
                     Sub(box)
                         title = box.Text
                         box.Close()
                         ' Cancel closes Save when it is still showing, as after a warning, where
                         ' btnSave_Click leaves it open; this lets the click that opened it
                         ' return.
                         If Save.Visible Then Save.btnCancel.PerformClick()
                     End Sub)
            Main.btn5Next.PerformClick()
        End Using
        Return title
    End Function

    <Fact>
    Public Sub JavascriptCopiesHideThePasswordsAndThePages()
        OnUI(Sub()
                 Wizard(False)
                 Dim out As String = NewFolder()
                 ' The title Save is the MsgBox of a completed write; Warning would mean the
                 ' folder was refused.
                 Assert.Equal("Save", SaveTo(out))
                 ' File names are sorted because GetFiles gives no order; in Javascript mode
                 ' CopyPath keeps each name and extension.
                 Assert.Equal({"about.htm", "index.html"}, IO.Directory.GetFiles(out).Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
                 Dim page As String = IO.File.ReadAllText(IO.Path.Combine(out, "index.html"))
                 Assert.DoesNotContain("Welcome home", page)
                 Assert.DoesNotContain("secret1", page)
                 Assert.DoesNotContain("Pa'ss", page)
                 ' The page is kept as StrToHex inside the single quotes of var page, and each
                 ' account as its Checksum plus the comma JavascriptPage appends.
                 Assert.Contains("'" & General.StrToHex("<h1>Welcome home</h1>") & "'", page)
                 Assert.Contains("'ann': " & General.Checksum("secret1") & ",", page)
                 Assert.Contains("'bob': " & General.Checksum("Pa'ss") & ",", page)
             End Sub)
    End Sub

    <Fact>
    Public Sub PHPCopiesHoldTheContentAfterTheLoginCode()
        OnUI(Sub()
                 Wizard(True)
                 Dim out As String = NewFolder()
                 SaveTo(out)
                 Dim page As String = IO.File.ReadAllText(IO.Path.Combine(out, "about.php"))
                 Assert.True(IO.File.Exists(IO.Path.Combine(out, "index.php")))
                 Assert.StartsWith("<?php" & vbLf & "session_start();", page)
                 ' The original content follows the closing ?> with nothing between, so PHP
                 ' reaches it only when the session check doesn't exit first.
                 Assert.EndsWith("?><p>About the club</p>", page)
                 ' PHP copies hold the passwords as written, with Quote turning Pa'ss into
                 ' 'Pa\'ss' and the loop leaving a trailing comma before the closing bracket.
                 Assert.Contains("array('ann' => 'secret1', 'bob' => 'Pa\'ss', )", page)
             End Sub)
    End Sub

    <Fact>
    Public Sub ColorsTitleAndOptionsReachTheLoginBox()
        OnUI(Sub()
                 Wizard(False)
                 ' Typed colours reach the preview panels' BackColor, which LoginPage reads
                 ' through HexColor.
                 Main.txtHeaderColor.Text = "#102030"
                 Main.txtBorderColor.Text = "#405060"
                 Main.txtBgColor.Text = "#7080A0"
                 Main.txtLabel.Text = "Members <only>"
                 Main.rdoErrorRedirect.Checked = True
                 Main.txtErrorURL.Text = "http://example.org/denied"
                 Main.chkResetButton.Checked = False
                 Dim out As String = NewFolder()
                 SaveTo(out)
                 Dim page As String = IO.File.ReadAllText(IO.Path.Combine(out, "index.html"))
                 ' HtmlEncode turns the angle brackets of the label into &lt; and &gt; in the
                 ' header bar.
                 Assert.Contains("background:#102030'>Members &lt;only&gt;</div>", page)
                 Assert.Contains("border:1px solid #405060;background:#7080A0", page)
                 Assert.Contains("location.href = 'http://example.org/denied';", page)
                 Assert.DoesNotContain("type='reset'", page)

                 ' Second save into the same folder in PHP mode; index.php is written beside the
                 ' earlier index.html.
                 Main.rdoPHP.Checked = True
                 Main.rdoErrorMessage.Checked = True
                 Main.txtErrorMessage.Text = "Go away"
                 Main.chkResetButton.Checked = True
                 SaveTo(out)
                 page = IO.File.ReadAllText(IO.Path.Combine(out, "index.php"))
                 ' The error paragraph is hidden by PHP unless the posted login failed, and with
                 ' the message choice onError stays empty, so no Location header is written.
                 Assert.Contains("<?php if (!$failed) echo 'display:none'; ?>'>Go away</p>", page)
                 Assert.DoesNotContain("Location:", page)
                 Assert.Contains("type='reset'", page)
             End Sub)
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyFolderOrOneThatHoldsTheOriginals()
        OnUI(Sub()
                 Dim source As String = Wizard(False)
                 ' An empty folder is refused by the first check, and the source folder by the
                 ' second, since in Javascript mode each copy's full path equals its original's.
                 Assert.Equal("Warning", SaveTo(""))
                 Assert.Equal("Warning", SaveTo(source))
                 ' The original is unchanged and no file was added, since both checks end the
                 ' click before anything is written.
                 Assert.Equal("<h1>Welcome home</h1>", IO.File.ReadAllText(IO.Path.Combine(source, "index.html")))
                 Assert.Equal(2, IO.Directory.GetFiles(source).Length)
             End Sub)
    End Sub

    <Fact>
    Public Sub StartShowsTheTrialAndContinueOpensTheWizard()
        OnUI(Sub()
                 ' GuenineAtStart and TrialWasClosed are set only by the Fresh call that first
                 ' finds Main hidden, so they describe the program's start whichever test ran
                 ' first.
                 Fresh()
                 Assert.False(GuenineAtStart)
                 Assert.True(TrialWasClosed)
                 Assert.True(Main.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ASavedRegistrationThatTheServerRefusesStaysInTheTrial()
        OnUI(Sub()
                 Fresh()
                 ' A saved registration for Trial_Load to read; ApiStub answers every cmd=guenine
                 ' with False, so it is not accepted.
                 Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\BelsaNo\PasswordFormBuilder")
                 Try
                     key.SetValue("Name", "Ann")
                     key.SetValue("Serial", "1234-5678")
                     Trial.Show()
                     Assert.False(General.Software_Guenine)
                     Assert.True(Main.toolBuy.Visible)
                     Assert.True(Trial.Visible)
                 Finally
                     Trial.Close()
                     Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\BelsaNo")
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub CreditsShowsTheTrial()
        OnUI(Sub()
                 Fresh()
                 Dim text As String = Nothing
                 Using Answer(Sub(dialog)
                                  text = Credits.lblRegistered.Text
                                  Credits.btnClose.PerformClick()
                              End Sub)
                     Main.toolCredits.PerformClick()
                 End Using
                 Assert.Equal("You are currently using the trial version of this software.", text)
             End Sub)
    End Sub

    <Fact>
    Public Sub RegisterRefusesTheSerialOrTellsOfAnUnreachableServer()
        OnUI(Sub()
                 Fresh()
                 ' Opens Register through the toolbar, fills the name with a fixed serial and
                 ' validates; the second handler reads the resulting message box and cancels
                 ' Register.
                 Dim outcome As Func(Of String, String) = Function(name)
                                                      Dim message As String = Nothing
                                                      Using Answer(Sub(dialog)
                                                                       Register.txtName.Text = name
                                                                       Register.txtSerial.Text = "1234-5678"
                                                                       Register.btnValidate.PerformClick()
                                                                   End Sub,
                                                                   Sub(box)
                                                                       ' Mono's message box keeps its message in msgbox_text.
                                                                       message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                                                       box.Close()
                                                                       Register.btnCancel.PerformClick()
                                                                   End Sub)
                                                          Main.toolBuy.PerformClick()
                                                      End Using
                                                      ' The part after the bar is both fields joined, so
                                                      ' an empty string there expects them cleared once
                                                      ' Register has closed.
                                                      Return message & "|" & Register.txtName.Text & Register.txtSerial.Text
                                                  End Function
                 Assert.Equal("The name and serial number are invalid." & vbNewLine & "Please note that both fields are case sensitive.|", outcome("Ann"))
                 ' A name beyond ASCII reaches the server whole.
                 Assert.Equal("The name and serial number are invalid." & vbNewLine & "Please note that both fields are case sensitive.|", outcome("Zoé"))
                 Assert.False(General.Software_Guenine)
                 Assert.True(Main.toolBuy.Visible)
                 ' Without a server Register reports the failed connection instead of an invalid
                 ' serial.
                 WithoutServer(Sub() Assert.Equal("The server couldn't be reached. Please try again later.|", outcome("Ann")))
             End Sub)
    End Sub

    <Fact>
    Public Sub UpdatesTellsOfANewerVersionOrAnUnreachableServer()
        OnUI(Sub()
                 Fresh()
                 Dim status As Func(Of String) = Function()
                                                     Dim text As String = Nothing
                                                     Using Answer(Sub(dialog)
                                                                      ' The link's visibility is recorded because
                                                                      ' Updates_Load hides it first and shows it only for
                                                                      ' a newer version.
                                                                      text = Updates.lblStatus.Text & If(Updates.linkWebsite.Visible, " [link]", "")
                                                                      Updates.btnClose.PerformClick()
                                                                  End Sub)
                                                         Main.toolUpdate.PerformClick()
                                                     End Using
                                                     Return text
                                                 End Function
                 ' ApiStub runs with 1.1 as its latest version, so this holds while
                 ' General.Software_Version is below 1.1.
                 Assert.Equal("Version 1.1 is available. You can download it from our website: [link]", status())
                 WithoutServer(Sub() Assert.Equal("The server couldn't be reached. Please try again later.", status()))
             End Sub)
    End Sub
End Class

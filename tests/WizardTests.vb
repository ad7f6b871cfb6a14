''' <summary>
''' The steps of the wizard, driven through Main's default instance as the program shows it.
''' </summary>
Public Class WizardTests

    <Fact>
    Public Sub FilesStepListsEachFileOnceAndRefusesAnEmptyList()
        OnUI(Sub()
                 Fresh()
                 ' Step 1's Next shows the files panel, where the rest of this test works.
                 Main.btn1Next.PerformClick()
                 Assert.True(Main.pnlFiles.Visible)

                 Dim warning As String = Nothing
                 ' With no file listed, step 2's Next shows a Warning box and stays, so pnlUsers
                 ' is still hidden.
                 Using Answer(Sub(box)
                                  warning = box.Text
                                  box.Close()
                              End Sub)
                     Main.btn2Next.PerformClick()
                 End Using
                 Assert.Equal("Warning", warning)
                 Assert.False(Main.pnlUsers.Visible)

                 Dim folder As String = NewFolder()
                 ' A file in a subfolder checks that AddFolder reaches into subfolders, and the
                 ' second AddFolder of the same folder checks that no path is listed twice.
                 IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
                 IO.File.WriteAllText(IO.Path.Combine(folder, "a.html"), "a")
                 IO.File.WriteAllText(IO.Path.Combine(folder, "sub", "b.html"), "b")
                 General.AddFolder(folder)
                 General.AddFolder(folder)
                 ' Rows join the Text column, the file's name, with the second column, the full
                 ' path that Save reads; they are sorted since the order the folders are walked in
                 ' isn't asserted.
                 Dim rows = Main.listFiles.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text).OrderBy(Function(r) r).ToArray()
                 Assert.Equal({"a.html|" & IO.Path.Combine(folder, "a.html"), "b.html|" & IO.Path.Combine(folder, "sub", "b.html")}, rows)

                 ' Only the first item is selected, so Delete must remove it and leave the other.
                 Main.listFiles.Items(0).Selected = True
                 Dim kept As String = Main.listFiles.Items(1).Text
                 Main.btnDelete.PerformClick()
                 Assert.Equal(kept, Main.listFiles.Items.Cast(Of ListViewItem)().Single().Text)

                 ' With one file left step 2 passes; Previous returns to the files step, where
                 ' Reset empties the whole list.
                 Main.btn2Next.PerformClick()
                 Assert.True(Main.pnlUsers.Visible)
                 Main.btn3Previous.PerformClick()
                 Main.btnReset.PerformClick()
                 Assert.Empty(Main.listFiles.Items)
             End Sub)
    End Sub

    <Fact>
    Public Sub AccountsStepNeedsAnAccountAndDeletesOrResets()
        OnUI(Sub()
                 Fresh()
                 Main.btn1Next.PerformClick()
                 ' A file is added straight to the list so step 2's Next passes without AddFolder.
                 Main.listFiles.Items.Add("a.html").SubItems.Add("/tmp/a.html")
                 Main.btn2Next.PerformClick()

                 ' With no account, step 3's Next shows a box, closed here, and the colours step
                 ' stays hidden.
                 Using Answer(Sub(box) box.Close())
                     Main.btn3Next.PerformClick()
                 End Using
                 Assert.False(Main.pnlColors.Visible)

                 For Each name As String In {"ann", "ben", "cat"}
                     Main.listUsers.Items.Add(name).SubItems.Add("pw")
                 Next
                 ' Deleting the selected middle account keeps the others in their order.
                 Main.listUsers.Items(1).Selected = True
                 Main.btnDeleteUser.PerformClick()
                 Assert.Equal({"ann", "cat"}, Main.listUsers.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())

                 Main.btn3Next.PerformClick()
                 Assert.True(Main.pnlColors.Visible)
                 Main.btn4Previous.PerformClick()
                 Main.btnResetUsers.PerformClick()
                 Assert.Empty(Main.listUsers.Items)
             End Sub)
    End Sub

    <Fact>
    Public Sub TypedColorsAndTitleFollowInThePreview()
        OnUI(Sub()
                 Fresh()
                 ' Each colour box feeds its preview control: header to lblLogin, border to
                 ' pnlBorder, background to pnlBg, read back as RGB through ToArgb.
                 Main.txtHeaderColor.Text = "#102030"
                 Main.txtBorderColor.Text = "#405060"
                 Main.txtBgColor.Text = "#7080A0"
                 Assert.Equal(Color.FromArgb(&H10, &H20, &H30).ToArgb(), Main.lblLogin.BackColor.ToArgb())
                 Assert.Equal(Color.FromArgb(&H40, &H50, &H60).ToArgb(), Main.pnlBorder.BackColor.ToArgb())
                 Assert.Equal(Color.FromArgb(&H70, &H80, &HA0).ToArgb(), Main.pnlBg.BackColor.ToArgb())

                 ' An incomplete colour, here #12, leaves the last valid colour in place rather
                 ' than changing it or failing.
                 Main.txtBgColor.Text = "#12"
                 Assert.Equal(Color.FromArgb(&H70, &H80, &HA0).ToArgb(), Main.pnlBg.BackColor.ToArgb())

                 Main.txtLabel.Text = "Members"
                 Assert.Equal("Members", Main.lblLogin.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EachErrorChoiceEnablesOnlyItsOwnBox()
        OnUI(Sub()
                 Fresh()
                 ' Each radio button enables its own text box and disables the other.
                 Main.rdoErrorRedirect.Checked = True
                 Assert.True(Main.txtErrorURL.Enabled)
                 Assert.False(Main.txtErrorMessage.Enabled)
                 Main.rdoErrorMessage.Checked = True
                 Assert.False(Main.txtErrorURL.Enabled)
                 Assert.True(Main.txtErrorMessage.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub NewGivesBackStepOneWithTheDesignerDefaults()
        OnUI(Sub()
                 Fresh()
                 ' Every setting of every step is moved away from its default, so the checks after
                 ' New see each one restored.
                 Main.rdoPHP.Checked = True
                 Main.btn1Next.PerformClick()
                 Main.listFiles.Items.Add("a.html").SubItems.Add("/tmp/a.html")
                 Main.btn2Next.PerformClick()
                 Main.listUsers.Items.Add("ann").SubItems.Add("pw")
                 Main.btn3Next.PerformClick()
                 Main.txtHeaderColor.Text = "#000001"
                 Main.txtBorderColor.Text = "#000002"
                 Main.txtBgColor.Text = "#000003"
                 Main.txtLabel.Text = "Members"
                 Main.btn4Next.PerformClick()
                 Main.rdoErrorRedirect.Checked = True
                 Main.txtErrorMessage.Text = "No"
                 Main.txtErrorURL.Text = "http://example.org/"
                 Main.chkResetButton.Checked = False

                 ' Fresh ends with the same New, so every test starts from these defaults.
                 Main.toolNew.PerformClick()
                 Assert.True(Main.pnlMain.Visible)
                 Assert.False(Main.pnlFiles.Visible Or Main.pnlUsers.Visible Or Main.pnlColors.Visible Or Main.pnlOptions.Visible)
                 Assert.True(Main.rdoJavascript.Checked)
                 Assert.Empty(Main.listFiles.Items)
                 Assert.Empty(Main.listUsers.Items)
                 ' The default colours as text: #FF8000 is 255, 128, 0, matching the header colour
                 ' checked next.
                 Assert.Equal({"#FF8000", "#000000", "#FFFFFF", "Login"}, {Main.txtHeaderColor.Text, Main.txtBorderColor.Text, Main.txtBgColor.Text, Main.lblLogin.Text})
                 Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), Main.lblLogin.BackColor.ToArgb())
                 Assert.Equal(Color.Black.ToArgb(), Main.pnlBorder.BackColor.ToArgb())
                 Assert.Equal(Color.White.ToArgb(), Main.pnlBg.BackColor.ToArgb())
                 Assert.True(Main.rdoErrorMessage.Checked)
                 Assert.Equal("Invalid username and/or password.", Main.txtErrorMessage.Text)
                 Assert.Equal("", Main.txtErrorURL.Text)
                 Assert.True(Main.chkResetButton.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub AddUserAddsAccountsInOrderAndRefusesAnEmptyField()
        OnUI(Sub()
                 Fresh()
                 Main.btn1Next.PerformClick()
                 Main.listFiles.Items.Add("a.html").SubItems.Add("/tmp/a.html")
                 Main.btn2Next.PerformClick()
                 ' Each account needs its own Answer, because each click opens AddUser again as a
                 ' new modal dialog to be answered.
                 For Each account As String() In {New String() {"ann", "one"}, New String() {"ben", "two"}}
                     Using Answer(Sub(dialog)
                                      AddUser.txtUsername.Text = account(0)
                                      AddUser.txtPassword.Text = account(1)
                                      AddUser.btnOK.PerformClick()
                                  End Sub)
                         Main.btnAddUser.PerformClick()
                     End Using
                 Next
                 ' Accounts keep the order they were added in, username as Text and password in
                 ' the second column.
                 Assert.Equal({"ann|one", "ben|two"}, Main.listUsers.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text).ToArray())

                 Dim warning As String = Nothing
                 Using Answer(Sub(dialog)
                                  ' txtPassword is empty here, since btnOK_Click cleared it after
                                  ' ben's account, so OK gets the Warning box.
                                  AddUser.txtUsername.Text = "cat"
                                  AddUser.btnOK.PerformClick()
                              End Sub,
                              Sub(box)
                                  warning = box.Text
                                  box.Close()
                                  ' After the warning AddUser is still open, so Cancel closes it
                                  ' and lets the click on btnAddUser return.
                                  AddUser.btnCancel.PerformClick()
                              End Sub)
                     Main.btnAddUser.PerformClick()
                 End Using
                 Assert.Equal("Warning", warning)
                 Assert.Equal(2, Main.listUsers.Items.Count)
             End Sub)
    End Sub
End Class

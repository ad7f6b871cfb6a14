' Runs a setup wizard on one form by showing and hiding panels in turn: files, then accounts, then
' colors, then options. Next buttons mostly show the following panel, and Previous buttons hide
' the current one. The steps share two list views and a set of text boxes and radio buttons, and
' the toolbar's New action puts all of these back to their defaults. Colors move both ways: a
' picker writes a #RRGGBB string into a text box, and that box's TextChanged handler parses it
' back into the preview control. The user cannot leave the files step or the accounts step while
' its list is empty.
Imports Microsoft.VisualBasic.MsgBoxStyle

Public Class Main

#Region "Main"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlMain.Visible = False
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnlMain.Visible = True
    End Sub

    Private Sub btn1Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Next.Click
        pnlFiles.Visible = True
    End Sub

#End Region

#Region "Files"

    Private Sub btn2Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2Previous.Click
        pnlFiles.Visible = False
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        listFiles.Items.Clear()
    End Sub

    ''' <summary>
    ''' Nothing is added here. Rows are added in diaAddFile_FileOk, which runs when the user
    ''' confirms a file in the dialog.
    ''' </summary>
    Private Sub btnAddFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFile.Click
        diaAddFile.ShowDialog()
    End Sub

    Private Sub btnAddFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFolder.Click
        ' A cancelled folder dialog adds nothing. Only a confirmed path is handed to AddFolder.
        If diaAddFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            AddFolder(diaAddFolder.SelectedPath)
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected rows from the file list. If no row is selected, nothing happens.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim item As ListViewItem
        If listFiles.SelectedItems.Count >= 1 Then
            For Each item In listFiles.SelectedItems
                listFiles.Items.Remove(item)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each file row keeps the bare file name in its item text and the full path in sub-item 1. The
    ''' duplicate check reads that sub-item.
    ''' </summary>
    Private Sub diaAddFile_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles diaAddFile.FileOk
        Dim itm As ListViewItem
        ' The name is the text after the last backslash. For example, "C:\site\index.html" gives
        ' "index.html". If the path has no backslash, LastIndexOf returns -1, the start index
        ' becomes 0, and the whole path is kept.
        Dim name = diaAddFile.FileName.Substring(diaAddFile.FileName.LastIndexOf("\") + 1)
        Dim path = diaAddFile.FileName
        Dim li As ListViewItem

        ' The check compares full paths, not names. Two files with the same name in different
        ' folders can both be added.
        For Each li In listFiles.Items
            If li.SubItems(1).Text = path Then
                MsgBox("This file has already been added to the list.", vbExclamation, "Warning")
                ' e.Cancel is left unset, so the dialog still closes after the warning. Only the
                ' list stays unchanged.
                Exit Sub
            End If
        Next
        itm = New ListViewItem()
        itm.Text = name
        itm.SubItems.Add(path)
        listFiles.Items.Add(itm)
    End Sub

    Private Sub btn2Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2Next.Click
        ' The accounts panel cannot be reached with an empty file list.
        If listFiles.Items.Count < 1 Then
            MsgBox("You must select at least one file to protect.", vbExclamation, "Warning")
            Exit Sub
        End If
        pnlUsers.Visible = True
    End Sub

#End Region

#Region "Accounts"

    Private Sub btn3Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Previous.Click
        pnlUsers.Visible = False
    End Sub

    Private Sub btnAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUser.Click
        AddUser.ShowDialog()
    End Sub

    Private Sub btnDeleteUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUser.Click
        Dim item As ListViewItem
        If listUsers.SelectedItems.Count >= 1 Then
            For Each item In listUsers.SelectedItems
                listUsers.Items.Remove(item)
            Next
        End If
    End Sub

    Private Sub btnResetUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetUsers.Click
        listUsers.Items.Clear()
    End Sub

    Private Sub btn3Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Next.Click
        ' The colors panel cannot be reached until at least one account exists.
        If listUsers.Items.Count < 1 Then
            MsgBox("You must create at least one account.", vbExclamation, "Warning")
            Exit Sub
        End If
        pnlColors.Visible = True
    End Sub

#End Region

#Region "Toolbar"

    ''' <summary>
    ''' Returns the wizard to its starting state. It hides every step panel, empties both lists and
    ''' restores the default label, colors and error options.
    ''' </summary>
    Private Sub toolNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolNew.Click
        pnlUsers.Visible = False
        pnlFiles.Visible = False
        pnlColors.Visible = False
        pnlOptions.Visible = False
        rdoJavascript.Checked = True
        listFiles.Items.Clear()
        listUsers.Items.Clear()

        ' Setting these texts fires their TextChanged handlers, which also recolor the preview.
        txtLabel.Text = "Login"
        txtHeaderColor.Text = "#FF8000"
        txtBorderColor.Text = "#000000"
        txtBgColor.Text = "#FFFFFF"
        rdoErrorMessage.Checked = True
        txtErrorMessage.Text = "Invalid username and/or password."
        txtErrorURL.Text = ""
        chkResetButton.Checked = True

        ' The preview is set directly as well. A TextBox does not raise TextChanged when the new
        ' text equals the old, so the handlers may not run. 255, 128, 0 is the #FF8000 header
        ' default.
        lblLogin.BackColor = Color.FromArgb(255, 128, 0)
        pnlBg.BackColor = Color.White
        pnlBorder.BackColor = Color.Black
        lblLogin.Text = "Login"
    End Sub

#End Region

#Region "Colors"

    Private Sub btn4Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4Previous.Click
        pnlColors.Visible = False
    End Sub

    Private Sub btnBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorderColor.Click
        If diaColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Builds a #RRGGBB string from the picked color. Hex(0) returns "0", which becomes
            ' "00". Other values are padded to two digits. For example, R=255, G=8, B=0 gives
            ' "FF", "08", "00", so the text is "#FF0800".
            Dim R, G, B As String
            If Hex(diaColor.Color.R) = "0" Then
                R = "00"
            Else
                R = Hex(diaColor.Color.R).PadLeft(2, "0"c)
            End If

            If Hex(diaColor.Color.G) = "0" Then
                G = "00"
            Else
                G = Hex(diaColor.Color.G).PadLeft(2, "0"c)
            End If

            If Hex(diaColor.Color.B) = "0" Then
                B = "00"
            Else
                B = Hex(diaColor.Color.B).PadLeft(2, "0"c)
            End If

            ' Writing the text may also fire txtBorderColor_TextChanged, which parses it back. The
            ' direct assignment below sets the picked color either way.
            txtBorderColor.Text = "#" & R & G & B
            pnlBorder.BackColor = diaColor.Color
        End If
    End Sub

    Private Sub btnBgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBgColor.Click
        If diaColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim R, G, B As String
            If Hex(diaColor.Color.R) = "0" Then
                R = "00"
            Else
                R = Hex(diaColor.Color.R).PadLeft(2, "0"c)
            End If

            If Hex(diaColor.Color.G) = "0" Then
                G = "00"
            Else
                G = Hex(diaColor.Color.G).PadLeft(2, "0"c)
            End If

            If Hex(diaColor.Color.B) = "0" Then
                B = "00"
            Else
                B = Hex(diaColor.Color.B).PadLeft(2, "0"c)
            End If

            txtBgColor.Text = "#" & R & G & B
            pnlBg.BackColor = diaColor.Color
        End If
    End Sub

    ''' <summary>
    ''' Any exception from parsing or from Color.FromArgb is swallowed, so the preview keeps its
    ''' last good color. This covers half-typed or invalid hex text, and FromArgb rejects components
    ''' outside 0 to 255.
    ''' </summary>
    Private Sub txtBgColor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBgColor.TextChanged
        Dim R, G, B As Integer
        Try
            GetRGBColor(txtBgColor.Text, R, G, B)
            pnlBg.BackColor = Color.FromArgb(R, G, B)
        Catch
        End Try
    End Sub

    Private Sub txtBorderColor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBorderColor.TextChanged
        Dim R, G, B As Integer
        Try
            GetRGBColor(txtBorderColor.Text, R, G, B)
            pnlBorder.BackColor = Color.FromArgb(R, G, B)
        Catch
        End Try
    End Sub

    Private Sub btnHeaderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeaderColor.Click
        If diaColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim R, G, B As String
            If Hex(diaColor.Color.R) = "0" Then
                R = "00"
            Else
                R = Hex(diaColor.Color.R).PadLeft(2, "0"c)
            End If

            If Hex(diaColor.Color.G) = "0" Then
                G = "00"
            Else
                G = Hex(diaColor.Color.G).PadLeft(2, "0"c)
            End If

            If Hex(diaColor.Color.B) = "0" Then
                B = "00"
            Else
                B = Hex(diaColor.Color.B).PadLeft(2, "0"c)
            End If

            txtHeaderColor.Text = "#" & R & G & B
            lblLogin.BackColor = diaColor.Color
        End If
    End Sub

    ''' <summary>
    ''' Same parse-and-ignore pattern as the other color boxes. The result goes to the header label.
    ''' </summary>
    Private Sub txtHeaderColor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeaderColor.TextChanged
        Dim R, G, B As Integer
        Try
            GetRGBColor(txtHeaderColor.Text, R, G, B)
            lblLogin.BackColor = Color.FromArgb(R, G, B)
        Catch
        End Try
    End Sub

    Private Sub txtLabel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLabel.TextChanged
        lblLogin.Text = txtLabel.Text
    End Sub


    ''' <summary>
    ''' pnlColors must be hidden explicitly here. pnlOptions is reparented to the form in Main_Load,
    ''' so showing it does not cover or replace pnlColors.
    ''' </summary>
    Private Sub btn4Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4Next.Click
        pnlOptions.Visible = True
        pnlColors.Visible = False
    End Sub

#End Region

    Private Sub toolBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolBuy.Click
        Register.ShowDialog()
    End Sub

    ''' <summary>
    ''' End stops the whole application as soon as this form is disposed, along with any other forms
    ''' still open.
    ''' </summary>
    Private Sub Main_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        End
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Making the form the parent lets pnlOptions be visible on its own. A WinForms child
        ' control is not shown while its parent is hidden.
        pnlOptions.Parent = Me
        Trial.Close()
    End Sub

    Private Sub rdoErrorRedirect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoErrorRedirect.CheckedChanged
        ' The URL box is editable only while the redirect option is chosen.
        txtErrorURL.Enabled = rdoErrorRedirect.Checked
    End Sub

    Private Sub rdoErrorMessage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoErrorMessage.CheckedChanged
        ' Mirrors the redirect toggle. The message box is editable only while the message option
        ' is chosen.
        txtErrorMessage.Enabled = rdoErrorMessage.Checked
    End Sub



    Private Sub btn5Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5Next.Click
        Save.ShowDialog()
    End Sub

    Private Sub btn5Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5Previous.Click
        ' This reverses btn4Next: the options panel is hidden and the colors panel is shown again.
        pnlOptions.Visible = False
        pnlColors.Visible = True
    End Sub

    Private Sub toolCredits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolCredits.Click
        Credits.ShowDialog()
    End Sub

    Private Sub toolUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolUpdate.Click
        Updates.ShowDialog()
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlFiles = New System.Windows.Forms.Panel()
        Me.listFiles = New System.Windows.Forms.ListView()
        Me.listFilesColumnFile = New System.Windows.Forms.ColumnHeader()
        Me.listFilesColumnPath = New System.Windows.Forms.ColumnHeader()
        Me.btn2Previous = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAddFolder = New System.Windows.Forms.Button()
        Me.btnAddFile = New System.Windows.Forms.Button()
        Me.btn2Next = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn1Next = New System.Windows.Forms.Button()
        Me.imgWarning = New System.Windows.Forms.PictureBox()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.lblPHPInfos = New System.Windows.Forms.Label()
        Me.lbl1Infos = New System.Windows.Forms.Label()
        Me.lblJavascriptInfos = New System.Windows.Forms.Label()
        Me.rdoPHP = New System.Windows.Forms.RadioButton()
        Me.rdoJavascript = New System.Windows.Forms.RadioButton()
        Me.pnlHead = New System.Windows.Forms.Panel()
        Me.imgIcon = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.diaAddFile = New System.Windows.Forms.OpenFileDialog()
        Me.diaAddFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.pnlUsers = New System.Windows.Forms.Panel()
        Me.listUsers = New System.Windows.Forms.ListView()
        Me.listUsersUsername = New System.Windows.Forms.ColumnHeader()
        Me.listUsersPassword = New System.Windows.Forms.ColumnHeader()
        Me.btn3Previous = New System.Windows.Forms.Button()
        Me.btnResetUsers = New System.Windows.Forms.Button()
        Me.btnDeleteUser = New System.Windows.Forms.Button()
        Me.btnAddUser = New System.Windows.Forms.Button()
        Me.btn3Next = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolBar = New System.Windows.Forms.ToolStrip()
        Me.toolNew = New System.Windows.Forms.ToolStripButton()
        Me.toolUpdate = New System.Windows.Forms.ToolStripButton()
        Me.toolCredits = New System.Windows.Forms.ToolStripButton()
        Me.toolSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.toolBuy = New System.Windows.Forms.ToolStripButton()
        Me.pnlColors = New System.Windows.Forms.Panel()
        Me.btnHeaderColor = New System.Windows.Forms.Button()
        Me.btnBgColor = New System.Windows.Forms.Button()
        Me.btnBorderColor = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHeaderColor = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtBgColor = New System.Windows.Forms.TextBox()
        Me.txtLabel = New System.Windows.Forms.TextBox()
        Me.pnlBg = New System.Windows.Forms.Panel()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblLogin = New System.Windows.Forms.Label()
        Me.txtBorderColor = New System.Windows.Forms.TextBox()
        Me.pnlBorder = New System.Windows.Forms.Panel()
        Me.btn4Previous = New System.Windows.Forms.Button()
        Me.btn4Next = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.diaColor = New System.Windows.Forms.ColorDialog()
        Me.pnlOptions = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkResetButton = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtErrorURL = New System.Windows.Forms.TextBox()
        Me.txtErrorMessage = New System.Windows.Forms.TextBox()
        Me.rdoErrorRedirect = New System.Windows.Forms.RadioButton()
        Me.rdoErrorMessage = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btn5Previous = New System.Windows.Forms.Button()
        Me.btn5Next = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.pnlFiles.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHead.SuspendLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUsers.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolBar.SuspendLayout()
        Me.pnlColors.SuspendLayout()
        Me.pnlBg.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOptions.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BackColor = System.Drawing.SystemColors.Control
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlFiles)
        Me.pnlMain.Controls.Add(Me.Button1)
        Me.pnlMain.Controls.Add(Me.btn1Next)
        Me.pnlMain.Controls.Add(Me.imgWarning)
        Me.pnlMain.Controls.Add(Me.lblWarning)
        Me.pnlMain.Controls.Add(Me.lblPHPInfos)
        Me.pnlMain.Controls.Add(Me.lbl1Infos)
        Me.pnlMain.Controls.Add(Me.lblJavascriptInfos)
        Me.pnlMain.Controls.Add(Me.rdoPHP)
        Me.pnlMain.Controls.Add(Me.rdoJavascript)
        Me.pnlMain.Controls.Add(Me.pnlHead)
        Me.pnlMain.Location = New System.Drawing.Point(12, 52)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(492, 410)
        Me.pnlMain.TabIndex = 1
        '
        'pnlFiles
        '
        Me.pnlFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFiles.BackColor = System.Drawing.SystemColors.Control
        Me.pnlFiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFiles.Controls.Add(Me.listFiles)
        Me.pnlFiles.Controls.Add(Me.btn2Previous)
        Me.pnlFiles.Controls.Add(Me.btnReset)
        Me.pnlFiles.Controls.Add(Me.btnDelete)
        Me.pnlFiles.Controls.Add(Me.btnAddFolder)
        Me.pnlFiles.Controls.Add(Me.btnAddFile)
        Me.pnlFiles.Controls.Add(Me.btn2Next)
        Me.pnlFiles.Controls.Add(Me.Label3)
        Me.pnlFiles.Controls.Add(Me.Panel2)
        Me.pnlFiles.Location = New System.Drawing.Point(-1, -1)
        Me.pnlFiles.Name = "pnlFiles"
        Me.pnlFiles.Size = New System.Drawing.Size(492, 410)
        Me.pnlFiles.TabIndex = 2
        Me.pnlFiles.Visible = False
        '
        'listFiles
        '
        Me.listFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.listFilesColumnFile, Me.listFilesColumnPath})
        Me.listFiles.FullRowSelect = True
        Me.listFiles.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.listFiles.Location = New System.Drawing.Point(18, 146)
        Me.listFiles.Name = "listFiles"
        Me.listFiles.Size = New System.Drawing.Size(458, 216)
        Me.listFiles.TabIndex = 6
        Me.listFiles.UseCompatibleStateImageBehavior = False
        Me.listFiles.View = System.Windows.Forms.View.Details
        '
        'listFilesColumnFile
        '
        Me.listFilesColumnFile.Text = "File"
        Me.listFilesColumnFile.Width = 106
        '
        'listFilesColumnPath
        '
        Me.listFilesColumnPath.Text = "Path"
        Me.listFilesColumnPath.Width = 302
        '
        'btn2Previous
        '
        Me.btn2Previous.Location = New System.Drawing.Point(345, 370)
        Me.btn2Previous.Name = "btn2Previous"
        Me.btn2Previous.Size = New System.Drawing.Size(66, 29)
        Me.btn2Previous.TabIndex = 5
        Me.btn2Previous.Text = "Previous"
        Me.btn2Previous.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.Location = New System.Drawing.Point(405, 110)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnReset.Size = New System.Drawing.Size(71, 30)
        Me.btnReset.TabIndex = 5
        Me.btnReset.Text = "Reset"
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(207, 110)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnDelete.Size = New System.Drawing.Size(78, 30)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAddFolder
        '
        Me.btnAddFolder.Image = CType(resources.GetObject("btnAddFolder.Image"), System.Drawing.Image)
        Me.btnAddFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddFolder.Location = New System.Drawing.Point(106, 110)
        Me.btnAddFolder.Name = "btnAddFolder"
        Me.btnAddFolder.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnAddFolder.Size = New System.Drawing.Size(95, 30)
        Me.btnAddFolder.TabIndex = 5
        Me.btnAddFolder.Text = "Add Folder"
        Me.btnAddFolder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAddFolder.UseVisualStyleBackColor = True
        '
        'btnAddFile
        '
        Me.btnAddFile.Image = CType(resources.GetObject("btnAddFile.Image"), System.Drawing.Image)
        Me.btnAddFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddFile.Location = New System.Drawing.Point(18, 110)
        Me.btnAddFile.Name = "btnAddFile"
        Me.btnAddFile.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnAddFile.Size = New System.Drawing.Size(82, 30)
        Me.btnAddFile.TabIndex = 5
        Me.btnAddFile.Text = "Add File"
        Me.btnAddFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAddFile.UseVisualStyleBackColor = True
        '
        'btn2Next
        '
        Me.btn2Next.Location = New System.Drawing.Point(417, 370)
        Me.btn2Next.Name = "btn2Next"
        Me.btn2Next.Size = New System.Drawing.Size(59, 29)
        Me.btn2Next.TabIndex = 5
        Me.btn2Next.Text = "Next"
        Me.btn2Next.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(461, 61)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Add all the files you want to protect in the list below. No need to make any back" & _
            "up, Password Form Builder will not alter these files. A new protected copy will " & _
            "be made at the end of the process."
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.Menu
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(484, 27)
        Me.Panel2.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(7, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label5.Location = New System.Drawing.Point(31, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Files to protect"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(345, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 29)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Previous"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btn1Next
        '
        Me.btn1Next.Location = New System.Drawing.Point(417, 370)
        Me.btn1Next.Name = "btn1Next"
        Me.btn1Next.Size = New System.Drawing.Size(59, 29)
        Me.btn1Next.TabIndex = 5
        Me.btn1Next.Text = "Next"
        Me.btn1Next.UseVisualStyleBackColor = True
        '
        'imgWarning
        '
        Me.imgWarning.Image = CType(resources.GetObject("imgWarning.Image"), System.Drawing.Image)
        Me.imgWarning.Location = New System.Drawing.Point(65, 261)
        Me.imgWarning.Name = "imgWarning"
        Me.imgWarning.Size = New System.Drawing.Size(16, 16)
        Me.imgWarning.TabIndex = 4
        Me.imgWarning.TabStop = False
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.lblWarning.ForeColor = System.Drawing.Color.Gray
        Me.lblWarning.Location = New System.Drawing.Point(87, 263)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(243, 13)
        Me.lblWarning.TabIndex = 3
        Me.lblWarning.Text = "Requires PHP to be enabled on your Web server."
        '
        'lblPHPInfos
        '
        Me.lblPHPInfos.ForeColor = System.Drawing.Color.Gray
        Me.lblPHPInfos.Location = New System.Drawing.Point(34, 218)
        Me.lblPHPInfos.Name = "lblPHPInfos"
        Me.lblPHPInfos.Size = New System.Drawing.Size(418, 29)
        Me.lblPHPInfos.TabIndex = 3
        Me.lblPHPInfos.Text = "The PHP option offers a highly reliable and secure way to protect your pages. You" & _
            "r Web server must support PHP in order to run this logging system."
        '
        'lbl1Infos
        '
        Me.lbl1Infos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1Infos.Location = New System.Drawing.Point(10, 41)
        Me.lbl1Infos.Name = "lbl1Infos"
        Me.lbl1Infos.Size = New System.Drawing.Size(466, 61)
        Me.lbl1Infos.TabIndex = 3
        Me.lbl1Infos.Text = resources.GetString("lbl1Infos.Text")
        '
        'lblJavascriptInfos
        '
        Me.lblJavascriptInfos.ForeColor = System.Drawing.Color.Gray
        Me.lblJavascriptInfos.Location = New System.Drawing.Point(34, 146)
        Me.lblJavascriptInfos.Name = "lblJavascriptInfos"
        Me.lblJavascriptInfos.Size = New System.Drawing.Size(418, 29)
        Me.lblJavascriptInfos.TabIndex = 3
        Me.lblJavascriptInfos.Text = "Select this option if you don't have a Web server or if you don't know your serve" & _
            "r configuration. Javascript is an easy way to protect your pages."
        '
        'rdoPHP
        '
        Me.rdoPHP.AutoSize = True
        Me.rdoPHP.Location = New System.Drawing.Point(37, 198)
        Me.rdoPHP.Name = "rdoPHP"
        Me.rdoPHP.Size = New System.Drawing.Size(44, 17)
        Me.rdoPHP.TabIndex = 2
        Me.rdoPHP.Text = "PHP"
        Me.rdoPHP.UseVisualStyleBackColor = True
        '
        'rdoJavascript
        '
        Me.rdoJavascript.AutoSize = True
        Me.rdoJavascript.Checked = True
        Me.rdoJavascript.Location = New System.Drawing.Point(37, 124)
        Me.rdoJavascript.Name = "rdoJavascript"
        Me.rdoJavascript.Size = New System.Drawing.Size(74, 17)
        Me.rdoJavascript.TabIndex = 2
        Me.rdoJavascript.TabStop = True
        Me.rdoJavascript.Text = "Javascript"
        Me.rdoJavascript.UseVisualStyleBackColor = True
        '
        'pnlHead
        '
        Me.pnlHead.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHead.BackColor = System.Drawing.SystemColors.Menu
        Me.pnlHead.Controls.Add(Me.imgIcon)
        Me.pnlHead.Controls.Add(Me.lblTitle)
        Me.pnlHead.Location = New System.Drawing.Point(3, 3)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(484, 27)
        Me.pnlHead.TabIndex = 1
        '
        'imgIcon
        '
        Me.imgIcon.Image = CType(resources.GetObject("imgIcon.Image"), System.Drawing.Image)
        Me.imgIcon.Location = New System.Drawing.Point(7, 5)
        Me.imgIcon.Name = "imgIcon"
        Me.imgIcon.Size = New System.Drawing.Size(16, 16)
        Me.imgIcon.TabIndex = 2
        Me.imgIcon.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblTitle.Location = New System.Drawing.Point(31, 5)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(82, 16)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Login system"
        '
        'diaAddFile
        '
        Me.diaAddFile.Filter = "HTML Files|*.html;*.htm|Any file|*.*"
        Me.diaAddFile.Title = "Add File"
        '
        'pnlUsers
        '
        Me.pnlUsers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlUsers.BackColor = System.Drawing.SystemColors.Control
        Me.pnlUsers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUsers.Controls.Add(Me.listUsers)
        Me.pnlUsers.Controls.Add(Me.btn3Previous)
        Me.pnlUsers.Controls.Add(Me.btnResetUsers)
        Me.pnlUsers.Controls.Add(Me.btnDeleteUser)
        Me.pnlUsers.Controls.Add(Me.btnAddUser)
        Me.pnlUsers.Controls.Add(Me.btn3Next)
        Me.pnlUsers.Controls.Add(Me.Label1)
        Me.pnlUsers.Controls.Add(Me.Panel3)
        Me.pnlUsers.Location = New System.Drawing.Point(12, 52)
        Me.pnlUsers.Name = "pnlUsers"
        Me.pnlUsers.Size = New System.Drawing.Size(492, 410)
        Me.pnlUsers.TabIndex = 2
        Me.pnlUsers.Visible = False
        '
        'listUsers
        '
        Me.listUsers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listUsers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.listUsersUsername, Me.listUsersPassword})
        Me.listUsers.FullRowSelect = True
        Me.listUsers.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.listUsers.Location = New System.Drawing.Point(18, 146)
        Me.listUsers.Name = "listUsers"
        Me.listUsers.Size = New System.Drawing.Size(458, 216)
        Me.listUsers.TabIndex = 6
        Me.listUsers.UseCompatibleStateImageBehavior = False
        Me.listUsers.View = System.Windows.Forms.View.Details
        '
        'listUsersUsername
        '
        Me.listUsersUsername.Text = "Username"
        Me.listUsersUsername.Width = 147
        '
        'listUsersPassword
        '
        Me.listUsersPassword.Text = "Password"
        Me.listUsersPassword.Width = 302
        '
        'btn3Previous
        '
        Me.btn3Previous.Location = New System.Drawing.Point(345, 370)
        Me.btn3Previous.Name = "btn3Previous"
        Me.btn3Previous.Size = New System.Drawing.Size(66, 29)
        Me.btn3Previous.TabIndex = 5
        Me.btn3Previous.Text = "Previous"
        Me.btn3Previous.UseVisualStyleBackColor = True
        '
        'btnResetUsers
        '
        Me.btnResetUsers.Image = CType(resources.GetObject("btnResetUsers.Image"), System.Drawing.Image)
        Me.btnResetUsers.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResetUsers.Location = New System.Drawing.Point(405, 110)
        Me.btnResetUsers.Name = "btnResetUsers"
        Me.btnResetUsers.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnResetUsers.Size = New System.Drawing.Size(71, 30)
        Me.btnResetUsers.TabIndex = 5
        Me.btnResetUsers.Text = "Reset"
        Me.btnResetUsers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnResetUsers.UseVisualStyleBackColor = True
        '
        'btnDeleteUser
        '
        Me.btnDeleteUser.Image = CType(resources.GetObject("btnDeleteUser.Image"), System.Drawing.Image)
        Me.btnDeleteUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteUser.Location = New System.Drawing.Point(112, 110)
        Me.btnDeleteUser.Name = "btnDeleteUser"
        Me.btnDeleteUser.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnDeleteUser.Size = New System.Drawing.Size(78, 30)
        Me.btnDeleteUser.TabIndex = 5
        Me.btnDeleteUser.Text = "Delete"
        Me.btnDeleteUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDeleteUser.UseVisualStyleBackColor = True
        '
        'btnAddUser
        '
        Me.btnAddUser.Image = CType(resources.GetObject("btnAddUser.Image"), System.Drawing.Image)
        Me.btnAddUser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddUser.Location = New System.Drawing.Point(18, 110)
        Me.btnAddUser.Name = "btnAddUser"
        Me.btnAddUser.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnAddUser.Size = New System.Drawing.Size(88, 30)
        Me.btnAddUser.TabIndex = 5
        Me.btnAddUser.Text = "Add User"
        Me.btnAddUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAddUser.UseVisualStyleBackColor = True
        '
        'btn3Next
        '
        Me.btn3Next.Location = New System.Drawing.Point(417, 370)
        Me.btn3Next.Name = "btn3Next"
        Me.btn3Next.Size = New System.Drawing.Size(59, 29)
        Me.btn3Next.TabIndex = 5
        Me.btn3Next.Text = "Next"
        Me.btn3Next.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(461, 61)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "The list below contains all the accounts (username and password) that can be used " & _
            "to log into the protected pages. You can add as many accounts as you want."
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.Menu
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(484, 27)
        Me.Panel3.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label2.Location = New System.Drawing.Point(31, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Accounts"
        '
        'ToolBar
        '
        Me.ToolBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolNew, Me.toolUpdate, Me.toolCredits, Me.toolSeparator, Me.toolBuy})
        Me.ToolBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolBar.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar.Name = "ToolBar"
        Me.ToolBar.Size = New System.Drawing.Size(516, 42)
        Me.ToolBar.TabIndex = 3
        '
        'toolNew
        '
        Me.toolNew.AutoSize = False
        Me.toolNew.AutoToolTip = False
        Me.toolNew.Image = CType(resources.GetObject("toolNew.Image"), System.Drawing.Image)
        Me.toolNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.toolNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolNew.Name = "toolNew"
        Me.toolNew.Padding = New System.Windows.Forms.Padding(3)
        Me.toolNew.Size = New System.Drawing.Size(60, 39)
        Me.toolNew.Text = "New"
        Me.toolNew.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.toolNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolUpdate
        '
        Me.toolUpdate.AutoSize = False
        Me.toolUpdate.AutoToolTip = False
        Me.toolUpdate.Image = CType(resources.GetObject("toolUpdate.Image"), System.Drawing.Image)
        Me.toolUpdate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolUpdate.Name = "toolUpdate"
        Me.toolUpdate.Size = New System.Drawing.Size(60, 39)
        Me.toolUpdate.Text = "Update"
        Me.toolUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolCredits
        '
        Me.toolCredits.AutoSize = False
        Me.toolCredits.AutoToolTip = False
        Me.toolCredits.Image = CType(resources.GetObject("toolCredits.Image"), System.Drawing.Image)
        Me.toolCredits.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolCredits.Name = "toolCredits"
        Me.toolCredits.Size = New System.Drawing.Size(60, 39)
        Me.toolCredits.Text = "Credits"
        Me.toolCredits.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolSeparator
        '
        Me.toolSeparator.Name = "toolSeparator"
        Me.toolSeparator.Size = New System.Drawing.Size(6, 42)
        '
        'toolBuy
        '
        Me.toolBuy.AutoSize = False
        Me.toolBuy.AutoToolTip = False
        Me.toolBuy.Image = CType(resources.GetObject("toolBuy.Image"), System.Drawing.Image)
        Me.toolBuy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolBuy.Name = "toolBuy"
        Me.toolBuy.Size = New System.Drawing.Size(60, 39)
        Me.toolBuy.Text = "Buy"
        Me.toolBuy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'pnlColors
        '
        Me.pnlColors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlColors.BackColor = System.Drawing.SystemColors.Control
        Me.pnlColors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColors.Controls.Add(Me.btnHeaderColor)
        Me.pnlColors.Controls.Add(Me.btnBgColor)
        Me.pnlColors.Controls.Add(Me.btnBorderColor)
        Me.pnlColors.Controls.Add(Me.Label12)
        Me.pnlColors.Controls.Add(Me.Label10)
        Me.pnlColors.Controls.Add(Me.Label11)
        Me.pnlColors.Controls.Add(Me.txtHeaderColor)
        Me.pnlColors.Controls.Add(Me.Label9)
        Me.pnlColors.Controls.Add(Me.txtBgColor)
        Me.pnlColors.Controls.Add(Me.txtLabel)
        Me.pnlColors.Controls.Add(Me.pnlBg)
        Me.pnlColors.Controls.Add(Me.txtBorderColor)
        Me.pnlColors.Controls.Add(Me.pnlBorder)
        Me.pnlColors.Controls.Add(Me.btn4Previous)
        Me.pnlColors.Controls.Add(Me.btn4Next)
        Me.pnlColors.Controls.Add(Me.Label4)
        Me.pnlColors.Controls.Add(Me.Panel4)
        Me.pnlColors.Location = New System.Drawing.Point(12, 52)
        Me.pnlColors.Name = "pnlColors"
        Me.pnlColors.Size = New System.Drawing.Size(492, 410)
        Me.pnlColors.TabIndex = 2
        Me.pnlColors.Visible = False
        '
        'btnHeaderColor
        '
        Me.btnHeaderColor.Image = CType(resources.GetObject("btnHeaderColor.Image"), System.Drawing.Image)
        Me.btnHeaderColor.Location = New System.Drawing.Point(207, 305)
        Me.btnHeaderColor.Name = "btnHeaderColor"
        Me.btnHeaderColor.Size = New System.Drawing.Size(26, 26)
        Me.btnHeaderColor.TabIndex = 9
        Me.btnHeaderColor.UseVisualStyleBackColor = True
        '
        'btnBgColor
        '
        Me.btnBgColor.Image = CType(resources.GetObject("btnBgColor.Image"), System.Drawing.Image)
        Me.btnBgColor.Location = New System.Drawing.Point(437, 305)
        Me.btnBgColor.Name = "btnBgColor"
        Me.btnBgColor.Size = New System.Drawing.Size(26, 26)
        Me.btnBgColor.TabIndex = 9
        Me.btnBgColor.UseVisualStyleBackColor = True
        '
        'btnBorderColor
        '
        Me.btnBorderColor.Image = CType(resources.GetObject("btnBorderColor.Image"), System.Drawing.Image)
        Me.btnBorderColor.Location = New System.Drawing.Point(437, 270)
        Me.btnBorderColor.Name = "btnBorderColor"
        Me.btnBorderColor.Size = New System.Drawing.Size(26, 26)
        Me.btnBorderColor.TabIndex = 9
        Me.btnBorderColor.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(31, 311)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Header color:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(261, 311)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Background color:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(31, 276)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Header title:"
        '
        'txtHeaderColor
        '
        Me.txtHeaderColor.Location = New System.Drawing.Point(127, 308)
        Me.txtHeaderColor.Name = "txtHeaderColor"
        Me.txtHeaderColor.Size = New System.Drawing.Size(75, 21)
        Me.txtHeaderColor.TabIndex = 8
        Me.txtHeaderColor.Text = "#FF8000"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(261, 276)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Border color:"
        '
        'txtBgColor
        '
        Me.txtBgColor.Location = New System.Drawing.Point(357, 308)
        Me.txtBgColor.Name = "txtBgColor"
        Me.txtBgColor.Size = New System.Drawing.Size(75, 21)
        Me.txtBgColor.TabIndex = 8
        Me.txtBgColor.Text = "#FFFFFF"
        '
        'txtLabel
        '
        Me.txtLabel.Location = New System.Drawing.Point(127, 273)
        Me.txtLabel.Name = "txtLabel"
        Me.txtLabel.Size = New System.Drawing.Size(106, 21)
        Me.txtLabel.TabIndex = 8
        Me.txtLabel.Text = "Login"
        '
        'pnlBg
        '
        Me.pnlBg.BackColor = System.Drawing.Color.White
        Me.pnlBg.Controls.Add(Me.MaskedTextBox1)
        Me.pnlBg.Controls.Add(Me.Label8)
        Me.pnlBg.Controls.Add(Me.TextBox1)
        Me.pnlBg.Controls.Add(Me.Button3)
        Me.pnlBg.Controls.Add(Me.Button2)
        Me.pnlBg.Controls.Add(Me.Label7)
        Me.pnlBg.Controls.Add(Me.lblLogin)
        Me.pnlBg.Location = New System.Drawing.Point(91, 88)
        Me.pnlBg.Name = "pnlBg"
        Me.pnlBg.Size = New System.Drawing.Size(296, 129)
        Me.pnlBg.TabIndex = 6
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(77, 63)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(199, 21)
        Me.MaskedTextBox1.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Password:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(77, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(199, 21)
        Me.TextBox1.TabIndex = 8
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(152, 90)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(59, 26)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Reset"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(217, 90)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(59, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Login"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Username:"
        '
        'lblLogin
        '
        Me.lblLogin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLogin.Location = New System.Drawing.Point(1, 1)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblLogin.Size = New System.Drawing.Size(294, 21)
        Me.lblLogin.TabIndex = 0
        Me.lblLogin.Text = "Login"
        Me.lblLogin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBorderColor
        '
        Me.txtBorderColor.Location = New System.Drawing.Point(357, 273)
        Me.txtBorderColor.Name = "txtBorderColor"
        Me.txtBorderColor.Size = New System.Drawing.Size(75, 21)
        Me.txtBorderColor.TabIndex = 8
        Me.txtBorderColor.Text = "#000000"
        '
        'pnlBorder
        '
        Me.pnlBorder.BackColor = System.Drawing.Color.Black
        Me.pnlBorder.Location = New System.Drawing.Point(90, 87)
        Me.pnlBorder.Name = "pnlBorder"
        Me.pnlBorder.Size = New System.Drawing.Size(298, 131)
        Me.pnlBorder.TabIndex = 6
        '
        'btn4Previous
        '
        Me.btn4Previous.Location = New System.Drawing.Point(345, 370)
        Me.btn4Previous.Name = "btn4Previous"
        Me.btn4Previous.Size = New System.Drawing.Size(66, 29)
        Me.btn4Previous.TabIndex = 5
        Me.btn4Previous.Text = "Previous"
        Me.btn4Previous.UseVisualStyleBackColor = True
        '
        'btn4Next
        '
        Me.btn4Next.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4Next.Location = New System.Drawing.Point(417, 370)
        Me.btn4Next.Name = "btn4Next"
        Me.btn4Next.Size = New System.Drawing.Size(59, 29)
        Me.btn4Next.TabIndex = 5
        Me.btn4Next.Text = "Next"
        Me.btn4Next.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(10, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(461, 35)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "You may customize the login box by changing the values below. Several things can " & _
            "be changed including the colors, the text and more."
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.SystemColors.Menu
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(484, 27)
        Me.Panel4.TabIndex = 1
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(7, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label6.Location = New System.Drawing.Point(31, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Colors"
        '
        'pnlOptions
        '
        Me.pnlOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOptions.BackColor = System.Drawing.SystemColors.Control
        Me.pnlOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOptions.Controls.Add(Me.GroupBox2)
        Me.pnlOptions.Controls.Add(Me.GroupBox1)
        Me.pnlOptions.Controls.Add(Me.btn5Previous)
        Me.pnlOptions.Controls.Add(Me.btn5Next)
        Me.pnlOptions.Controls.Add(Me.Label20)
        Me.pnlOptions.Controls.Add(Me.Panel7)
        Me.pnlOptions.Location = New System.Drawing.Point(12, 52)
        Me.pnlOptions.Name = "pnlOptions"
        Me.pnlOptions.Size = New System.Drawing.Size(492, 410)
        Me.pnlOptions.TabIndex = 2
        Me.pnlOptions.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkResetButton)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 298)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 66)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Miscellaneous"
        '
        'chkResetButton
        '
        Me.chkResetButton.AutoSize = True
        Me.chkResetButton.Checked = True
        Me.chkResetButton.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkResetButton.Location = New System.Drawing.Point(26, 30)
        Me.chkResetButton.Name = "chkResetButton"
        Me.chkResetButton.Size = New System.Drawing.Size(123, 17)
        Me.chkResetButton.TabIndex = 9
        Me.chkResetButton.Text = "Display reset button"
        Me.chkResetButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtErrorURL)
        Me.GroupBox1.Controls.Add(Me.txtErrorMessage)
        Me.GroupBox1.Controls.Add(Me.rdoErrorRedirect)
        Me.GroupBox1.Controls.Add(Me.rdoErrorMessage)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 77)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 215)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Login error"
        '
        'txtErrorURL
        '
        Me.txtErrorURL.Enabled = False
        Me.txtErrorURL.Location = New System.Drawing.Point(123, 112)
        Me.txtErrorURL.Name = "txtErrorURL"
        Me.txtErrorURL.Size = New System.Drawing.Size(296, 21)
        Me.txtErrorURL.TabIndex = 8
        '
        'txtErrorMessage
        '
        Me.txtErrorMessage.Location = New System.Drawing.Point(123, 55)
        Me.txtErrorMessage.Name = "txtErrorMessage"
        Me.txtErrorMessage.Size = New System.Drawing.Size(296, 21)
        Me.txtErrorMessage.TabIndex = 8
        Me.txtErrorMessage.Text = "Invalid username and/or password."
        '
        'rdoErrorRedirect
        '
        Me.rdoErrorRedirect.AutoSize = True
        Me.rdoErrorRedirect.Location = New System.Drawing.Point(17, 91)
        Me.rdoErrorRedirect.Name = "rdoErrorRedirect"
        Me.rdoErrorRedirect.Size = New System.Drawing.Size(97, 17)
        Me.rdoErrorRedirect.TabIndex = 7
        Me.rdoErrorRedirect.Text = "Redirect visitor"
        Me.rdoErrorRedirect.UseVisualStyleBackColor = True
        '
        'rdoErrorMessage
        '
        Me.rdoErrorMessage.AutoSize = True
        Me.rdoErrorMessage.Checked = True
        Me.rdoErrorMessage.Location = New System.Drawing.Point(21, 33)
        Me.rdoErrorMessage.Name = "rdoErrorMessage"
        Me.rdoErrorMessage.Size = New System.Drawing.Size(146, 17)
        Me.rdoErrorMessage.TabIndex = 7
        Me.rdoErrorMessage.TabStop = True
        Me.rdoErrorMessage.Text = "Display an error message"
        Me.rdoErrorMessage.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(34, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(57, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Page URL:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(37, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Error message:"
        '
        'btn5Previous
        '
        Me.btn5Previous.Location = New System.Drawing.Point(345, 370)
        Me.btn5Previous.Name = "btn5Previous"
        Me.btn5Previous.Size = New System.Drawing.Size(66, 29)
        Me.btn5Previous.TabIndex = 5
        Me.btn5Previous.Text = "Previous"
        Me.btn5Previous.UseVisualStyleBackColor = True
        '
        'btn5Next
        '
        Me.btn5Next.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5Next.Location = New System.Drawing.Point(417, 370)
        Me.btn5Next.Name = "btn5Next"
        Me.btn5Next.Size = New System.Drawing.Size(59, 29)
        Me.btn5Next.TabIndex = 5
        Me.btn5Next.Text = "Save..."
        Me.btn5Next.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(10, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(461, 35)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "The following options can be changed in order to customize the features of the log" & _
            "in system. Also, you will have to select the folder where the protected files wil" & _
            "l be copied."
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.SystemColors.Menu
        Me.Panel7.Controls.Add(Me.PictureBox4)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(484, 27)
        Me.Panel7.TabIndex = 1
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(7, 5)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label21.Location = New System.Drawing.Point(31, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 16)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Options"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(516, 474)
        Me.Controls.Add(Me.pnlOptions)
        Me.Controls.Add(Me.pnlColors)
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.pnlUsers)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.Text = "Password Form Builder"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlFiles.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgWarning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHead.ResumeLayout(False)
        Me.pnlHead.PerformLayout()
        CType(Me.imgIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUsers.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolBar.ResumeLayout(False)
        Me.ToolBar.PerformLayout()
        Me.pnlColors.ResumeLayout(False)
        Me.pnlColors.PerformLayout()
        Me.pnlBg.ResumeLayout(False)
        Me.pnlBg.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOptions.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlHead As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents imgIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblJavascriptInfos As System.Windows.Forms.Label
    Friend WithEvents rdoJavascript As System.Windows.Forms.RadioButton
    Friend WithEvents lblPHPInfos As System.Windows.Forms.Label
    Friend WithEvents rdoPHP As System.Windows.Forms.RadioButton
    Friend WithEvents imgWarning As System.Windows.Forms.PictureBox
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents lbl1Infos As System.Windows.Forms.Label
    Friend WithEvents btn1Next As System.Windows.Forms.Button
    Friend WithEvents pnlFiles As System.Windows.Forms.Panel
    Friend WithEvents btn2Next As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btn2Previous As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents listFiles As System.Windows.Forms.ListView
    Friend WithEvents listFilesColumnFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents listFilesColumnPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAddFile As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnAddFolder As System.Windows.Forms.Button
    Friend WithEvents diaAddFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents diaAddFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents pnlUsers As System.Windows.Forms.Panel
    Friend WithEvents listUsers As System.Windows.Forms.ListView
    Friend WithEvents listUsersUsername As System.Windows.Forms.ColumnHeader
    Friend WithEvents listUsersPassword As System.Windows.Forms.ColumnHeader
    Friend WithEvents btn3Previous As System.Windows.Forms.Button
    Friend WithEvents btnResetUsers As System.Windows.Forms.Button
    Friend WithEvents btnDeleteUser As System.Windows.Forms.Button
    Friend WithEvents btnAddUser As System.Windows.Forms.Button
    Friend WithEvents btn3Next As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents toolNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlColors As System.Windows.Forms.Panel
    Friend WithEvents btn4Previous As System.Windows.Forms.Button
    Friend WithEvents btn4Next As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlBg As System.Windows.Forms.Panel
    Friend WithEvents pnlBorder As System.Windows.Forms.Panel
    Friend WithEvents lblLogin As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnBorderColor As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtBorderColor As System.Windows.Forms.TextBox
    Friend WithEvents diaColor As System.Windows.Forms.ColorDialog
    Friend WithEvents btnBgColor As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtBgColor As System.Windows.Forms.TextBox
    Friend WithEvents btnHeaderColor As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtHeaderColor As System.Windows.Forms.TextBox
    Friend WithEvents txtLabel As System.Windows.Forms.TextBox
    Friend WithEvents toolUpdate As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolCredits As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolBuy As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlOptions As System.Windows.Forms.Panel
    Friend WithEvents btn5Previous As System.Windows.Forms.Button
    Friend WithEvents btn5Next As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rdoErrorMessage As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoErrorRedirect As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtErrorURL As System.Windows.Forms.TextBox
    Friend WithEvents txtErrorMessage As System.Windows.Forms.TextBox
    Friend WithEvents chkResetButton As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class

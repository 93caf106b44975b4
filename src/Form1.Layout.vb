Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Installed as the form's Menu, carrying the File, Settings, About and Exit items.
    ''' </summary>
    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Attached to lstView only, offering its Update and Delete items on the entry list.
    ''' </summary>
    Public WithEvents mnuContext As System.Windows.Forms.ContextMenu
    Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mnuMain = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuView = New System.Windows.Forms.MenuItem
        Me.mnuTreeView = New System.Windows.Forms.MenuItem
        Me.mnuPlainView = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuPassword = New System.Windows.Forms.MenuItem
        Me.mnuSetting = New System.Windows.Forms.MenuItem
        Me.mnuAddCat = New System.Windows.Forms.MenuItem
        Me.mnuModifyCat = New System.Windows.Forms.MenuItem
        Me.mnuDeleteCat = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuPass = New System.Windows.Forms.MenuItem
        Me.mnuBackup = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.pnlViewTree = New System.Windows.Forms.Panel
        Me.lblTreeView = New System.Windows.Forms.Label
        Me.pnlTV = New System.Windows.Forms.Panel
        Me.btnUpd = New System.Windows.Forms.Button
        Me.lblT = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblSN = New System.Windows.Forms.Label
        Me.lblSP = New System.Windows.Forms.Label
        Me.lblSU = New System.Windows.Forms.Label
        Me.lblN = New System.Windows.Forms.Label
        Me.lblP = New System.Windows.Forms.Label
        Me.lblU = New System.Windows.Forms.Label
        Me.pnlTV1 = New System.Windows.Forms.Panel
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.pnlAddCategory = New System.Windows.Forms.Panel
        Me.btnCat = New System.Windows.Forms.Button
        Me.txtCatName = New System.Windows.Forms.TextBox
        Me.lblCat = New System.Windows.Forms.Label
        Me.lblAddCategory = New System.Windows.Forms.Label
        Me.pnlModCategory = New System.Windows.Forms.Panel
        Me.lblEditCat1 = New System.Windows.Forms.Label
        Me.pnlEditCategory = New System.Windows.Forms.Panel
        Me.btnEditCat = New System.Windows.Forms.Button
        Me.txtEditCat = New System.Windows.Forms.TextBox
        Me.lblEditCat = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.lblModCat = New System.Windows.Forms.Label
        Me.pnlViewCategory = New System.Windows.Forms.Panel
        Me.btnCatDel = New System.Windows.Forms.Button
        Me.lblViewCategory = New System.Windows.Forms.Label
        Me.lstCategory = New System.Windows.Forms.ListView
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.pnlNew = New System.Windows.Forms.Panel
        Me.bntGenPass = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.lblNotes = New System.Windows.Forms.Label
        Me.cmbCat = New System.Windows.Forms.ComboBox
        Me.lblCategory = New System.Windows.Forms.Label
        Me.txtPIN = New System.Windows.Forms.TextBox
        Me.lblPIN = New System.Windows.Forms.Label
        Me.txtUN = New System.Windows.Forms.TextBox
        Me.lblUN = New System.Windows.Forms.Label
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblNew = New System.Windows.Forms.Label
        Me.pnlView = New System.Windows.Forms.Panel
        Me.pnlProgress = New System.Windows.Forms.Panel
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblLoading = New System.Windows.Forms.Label
        Me.lblSrc = New System.Windows.Forms.Label
        Me.lstView = New System.Windows.Forms.ListView
        Me.mnuContext = New System.Windows.Forms.ContextMenu
        Me.mnuContextUpdate = New System.Windows.Forms.MenuItem
        Me.mnuContextDelete = New System.Windows.Forms.MenuItem
        Me.btnGo = New System.Windows.Forms.Button
        Me.txtTt = New System.Windows.Forms.TextBox
        Me.pnlPass = New System.Windows.Forms.Panel
        Me.lbldet = New System.Windows.Forms.Label
        Me.lblnote = New System.Windows.Forms.Label
        Me.btnSetPass = New System.Windows.Forms.Button
        Me.txtAns = New System.Windows.Forms.TextBox
        Me.lblAns = New System.Windows.Forms.Label
        Me.txtQues = New System.Windows.Forms.TextBox
        Me.lblQuest = New System.Windows.Forms.Label
        Me.txtRPass = New System.Windows.Forms.TextBox
        Me.lblRPass = New System.Windows.Forms.Label
        Me.txtPass = New System.Windows.Forms.TextBox
        Me.lblPass = New System.Windows.Forms.Label
        Me.lblSetPass = New System.Windows.Forms.Label
        Me.pnlLogin = New System.Windows.Forms.Panel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnForgetPass = New System.Windows.Forms.Button
        Me.btnLogin = New System.Windows.Forms.Button
        Me.txtLpass = New System.Windows.Forms.TextBox
        Me.pnlAbout = New System.Windows.Forms.Panel
        Me.lblAbt5 = New System.Windows.Forms.Label
        Me.lblAbt4 = New System.Windows.Forms.Label
        Me.lblAbt3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnlFpass = New System.Windows.Forms.Panel
        Me.btnResetPass = New System.Windows.Forms.Button
        Me.lblFP = New System.Windows.Forms.Label
        Me.txtHintAns = New System.Windows.Forms.TextBox
        Me.lblHintQues = New System.Windows.Forms.Label
        Me.lblForPass = New System.Windows.Forms.Label
        Me.pnlUpdate = New System.Windows.Forms.Panel
        Me.btnCancelEntry = New System.Windows.Forms.Button
        Me.btn_UGenP = New System.Windows.Forms.Button
        Me.bntUPEntry = New System.Windows.Forms.Button
        Me.txtUPNotes = New System.Windows.Forms.TextBox
        Me.cmbUPCat = New System.Windows.Forms.ComboBox
        Me.txtUPPass = New System.Windows.Forms.TextBox
        Me.txtUPUN = New System.Windows.Forms.TextBox
        Me.txtUPTitle = New System.Windows.Forms.TextBox
        Me.lblUPNote = New System.Windows.Forms.Label
        Me.lblUPCat = New System.Windows.Forms.Label
        Me.lblUPPass = New System.Windows.Forms.Label
        Me.lblUPUN = New System.Windows.Forms.Label
        Me.lblUPTitle = New System.Windows.Forms.Label
        Me.lblUpdate = New System.Windows.Forms.Label
        Me.EwalletDataSet = New eWallet.eWalletDataSet
        Me.EntryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EntryTableAdapter = New eWallet.eWalletDataSetTableAdapters.EntryTableAdapter
        Me.pnlBackup = New System.Windows.Forms.Panel
        Me.bntBackup = New System.Windows.Forms.Button
        Me.lblbkWtxt = New System.Windows.Forms.Label
        Me.lblBkWarn = New System.Windows.Forms.Label
        Me.lblTxtBackup = New System.Windows.Forms.Label
        Me.lblBackup = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.pnlGenPass1 = New System.Windows.Forms.Panel
        Me.cancelPass = New System.Windows.Forms.Button
        Me.lblGenPass = New System.Windows.Forms.Label
        Me.pnlGenPass2 = New System.Windows.Forms.Panel
        Me.AccPass = New System.Windows.Forms.Button
        Me.txtGenPass = New System.Windows.Forms.TextBox
        Me.genPass = New System.Windows.Forms.Button
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.lblPassLen = New System.Windows.Forms.Label
        Me.pnlViewTree.SuspendLayout()
        Me.pnlTV.SuspendLayout()
        Me.pnlAddCategory.SuspendLayout()
        Me.pnlModCategory.SuspendLayout()
        Me.pnlEditCategory.SuspendLayout()
        Me.pnlViewCategory.SuspendLayout()
        Me.pnlNew.SuspendLayout()
        Me.pnlView.SuspendLayout()
        Me.pnlProgress.SuspendLayout()
        Me.pnlPass.SuspendLayout()
        Me.pnlLogin.SuspendLayout()
        Me.pnlAbout.SuspendLayout()
        Me.pnlFpass.SuspendLayout()
        Me.pnlUpdate.SuspendLayout()
        Me.pnlBackup.SuspendLayout()
        Me.pnlGenPass1.SuspendLayout()
        Me.pnlGenPass2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.Add(Me.mnuFile)
        Me.mnuMain.MenuItems.Add(Me.mnuSetting)
        Me.mnuMain.MenuItems.Add(Me.mnuAbout)
        Me.mnuMain.MenuItems.Add(Me.mnuExit)
        '
        'mnuFile
        '
        Me.mnuFile.MenuItems.Add(Me.mnuView)
        Me.mnuFile.MenuItems.Add(Me.mnuNew)
        Me.mnuFile.MenuItems.Add(Me.mnuPassword)
        Me.mnuFile.Text = "File"
        '
        'mnuView
        '
        Me.mnuView.MenuItems.Add(Me.mnuTreeView)
        Me.mnuView.MenuItems.Add(Me.mnuPlainView)
        Me.mnuView.Text = "View"
        '
        'mnuTreeView
        '
        Me.mnuTreeView.Text = "Tree View..."
        '
        'mnuPlainView
        '
        Me.mnuPlainView.Text = "Plain View.."
        '
        'mnuNew
        '
        Me.mnuNew.Text = "New..."
        '
        'mnuPassword
        '
        Me.mnuPassword.Text = "Password..."
        '
        'mnuSetting
        '
        Me.mnuSetting.MenuItems.Add(Me.mnuAddCat)
        Me.mnuSetting.MenuItems.Add(Me.mnuModifyCat)
        Me.mnuSetting.MenuItems.Add(Me.mnuDeleteCat)
        Me.mnuSetting.MenuItems.Add(Me.MenuItem2)
        Me.mnuSetting.MenuItems.Add(Me.mnuPass)
        Me.mnuSetting.MenuItems.Add(Me.mnuBackup)
        Me.mnuSetting.Text = "Settings"
        '
        'mnuAddCat
        '
        Me.mnuAddCat.Text = "Add Category..."
        '
        'mnuModifyCat
        '
        Me.mnuModifyCat.Text = "Modify Category..."
        '
        'mnuDeleteCat
        '
        Me.mnuDeleteCat.Text = "View/Del Category..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "-"
        '
        'mnuPass
        '
        Me.mnuPass.Text = "Set eWallet Password..."
        '
        'mnuBackup
        '
        Me.mnuBackup.Text = "Text Backup..."
        '
        'mnuAbout
        '
        Me.mnuAbout.Text = "About"
        '
        'mnuExit
        '
        Me.mnuExit.Text = "Exit"
        '
        'pnlViewTree
        '
        Me.pnlViewTree.Controls.Add(Me.lblTreeView)
        Me.pnlViewTree.Controls.Add(Me.pnlTV)
        Me.pnlViewTree.Controls.Add(Me.pnlTV1)
        Me.pnlViewTree.Controls.Add(Me.TreeView1)
        Me.pnlViewTree.Location = New System.Drawing.Point(0, 0)
        Me.pnlViewTree.Name = "pnlViewTree"
        Me.pnlViewTree.Size = New System.Drawing.Size(240, 245)
        Me.pnlViewTree.Visible = False
        '
        'lblTreeView
        '
        Me.lblTreeView.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTreeView.Location = New System.Drawing.Point(2, 3)
        Me.lblTreeView.Name = "lblTreeView"
        Me.lblTreeView.Size = New System.Drawing.Size(75, 15)
        Me.lblTreeView.Text = "View Entry"
        '
        'pnlTV
        '
        Me.pnlTV.BackColor = System.Drawing.Color.LightGray
        Me.pnlTV.Controls.Add(Me.btnUpd)
        Me.pnlTV.Controls.Add(Me.lblT)
        Me.pnlTV.Controls.Add(Me.btnClose)
        Me.pnlTV.Controls.Add(Me.lblSN)
        Me.pnlTV.Controls.Add(Me.lblSP)
        Me.pnlTV.Controls.Add(Me.lblSU)
        Me.pnlTV.Controls.Add(Me.lblN)
        Me.pnlTV.Controls.Add(Me.lblP)
        Me.pnlTV.Controls.Add(Me.lblU)
        Me.pnlTV.Location = New System.Drawing.Point(26, 61)
        Me.pnlTV.Name = "pnlTV"
        Me.pnlTV.Size = New System.Drawing.Size(192, 132)
        Me.pnlTV.Visible = False
        '
        'btnUpd
        '
        Me.btnUpd.Font = New System.Drawing.Font("Verdana", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnUpd.Location = New System.Drawing.Point(74, 114)
        Me.btnUpd.Name = "btnUpd"
        Me.btnUpd.Size = New System.Drawing.Size(55, 15)
        Me.btnUpd.TabIndex = 13
        Me.btnUpd.Text = "Update"
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblT.Location = New System.Drawing.Point(8, 3)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(178, 20)
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Location = New System.Drawing.Point(131, 114)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(55, 15)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Cancel"
        '
        'lblSN
        '
        Me.lblSN.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblSN.Location = New System.Drawing.Point(72, 67)
        Me.lblSN.Name = "lblSN"
        Me.lblSN.Size = New System.Drawing.Size(117, 43)
        '
        'lblSP
        '
        Me.lblSP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblSP.Location = New System.Drawing.Point(72, 46)
        Me.lblSP.Name = "lblSP"
        Me.lblSP.Size = New System.Drawing.Size(100, 20)
        '
        'lblSU
        '
        Me.lblSU.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblSU.Location = New System.Drawing.Point(72, 26)
        Me.lblSU.Name = "lblSU"
        Me.lblSU.Size = New System.Drawing.Size(117, 20)
        '
        'lblN
        '
        Me.lblN.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblN.Location = New System.Drawing.Point(30, 67)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(43, 20)
        Me.lblN.Text = "Notes :"
        '
        'lblP
        '
        Me.lblP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblP.Location = New System.Drawing.Point(8, 46)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(65, 20)
        Me.lblP.Text = "Password :"
        '
        'lblU
        '
        Me.lblU.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblU.Location = New System.Drawing.Point(4, 25)
        Me.lblU.Name = "lblU"
        Me.lblU.Size = New System.Drawing.Size(70, 20)
        Me.lblU.Text = "Username :"
        '
        'pnlTV1
        '
        Me.pnlTV1.BackColor = System.Drawing.SystemColors.InfoText
        Me.pnlTV1.Location = New System.Drawing.Point(25, 60)
        Me.pnlTV1.Name = "pnlTV1"
        Me.pnlTV1.Size = New System.Drawing.Size(194, 134)
        Me.pnlTV1.Visible = False
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(0, 21)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(240, 224)
        Me.TreeView1.TabIndex = 0
        '
        'pnlAddCategory
        '
        Me.pnlAddCategory.Controls.Add(Me.btnCat)
        Me.pnlAddCategory.Controls.Add(Me.txtCatName)
        Me.pnlAddCategory.Controls.Add(Me.lblCat)
        Me.pnlAddCategory.Controls.Add(Me.lblAddCategory)
        Me.pnlAddCategory.Location = New System.Drawing.Point(0, 0)
        Me.pnlAddCategory.Name = "pnlAddCategory"
        Me.pnlAddCategory.Size = New System.Drawing.Size(240, 245)
        Me.pnlAddCategory.Visible = False
        '
        'btnCat
        '
        Me.btnCat.Location = New System.Drawing.Point(4, 86)
        Me.btnCat.Name = "btnCat"
        Me.btnCat.Size = New System.Drawing.Size(72, 20)
        Me.btnCat.TabIndex = 3
        Me.btnCat.Text = "ADD"
        '
        'txtCatName
        '
        Me.txtCatName.Location = New System.Drawing.Point(4, 55)
        Me.txtCatName.Name = "txtCatName"
        Me.txtCatName.Size = New System.Drawing.Size(165, 21)
        Me.txtCatName.TabIndex = 2
        '
        'lblCat
        '
        Me.lblCat.Location = New System.Drawing.Point(4, 31)
        Me.lblCat.Name = "lblCat"
        Me.lblCat.Size = New System.Drawing.Size(126, 20)
        Me.lblCat.Text = "Enter Category Name"
        '
        'lblAddCategory
        '
        Me.lblAddCategory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAddCategory.Location = New System.Drawing.Point(4, 5)
        Me.lblAddCategory.Name = "lblAddCategory"
        Me.lblAddCategory.Size = New System.Drawing.Size(100, 20)
        Me.lblAddCategory.Text = "Add Category"
        '
        'pnlModCategory
        '
        Me.pnlModCategory.Controls.Add(Me.lblEditCat1)
        Me.pnlModCategory.Controls.Add(Me.pnlEditCategory)
        Me.pnlModCategory.Controls.Add(Me.ComboBox1)
        Me.pnlModCategory.Controls.Add(Me.lblModCat)
        Me.pnlModCategory.Location = New System.Drawing.Point(0, 0)
        Me.pnlModCategory.Name = "pnlModCategory"
        Me.pnlModCategory.Size = New System.Drawing.Size(240, 245)
        Me.pnlModCategory.Visible = False
        '
        'lblEditCat1
        '
        Me.lblEditCat1.Location = New System.Drawing.Point(6, 25)
        Me.lblEditCat1.Name = "lblEditCat1"
        Me.lblEditCat1.Size = New System.Drawing.Size(143, 20)
        Me.lblEditCat1.Text = "Select a category to edit"
        '
        'pnlEditCategory
        '
        Me.pnlEditCategory.Controls.Add(Me.btnEditCat)
        Me.pnlEditCategory.Controls.Add(Me.txtEditCat)
        Me.pnlEditCategory.Controls.Add(Me.lblEditCat)
        Me.pnlEditCategory.Location = New System.Drawing.Point(2, 86)
        Me.pnlEditCategory.Name = "pnlEditCategory"
        Me.pnlEditCategory.Size = New System.Drawing.Size(196, 81)
        Me.pnlEditCategory.Visible = False
        '
        'btnEditCat
        '
        Me.btnEditCat.Location = New System.Drawing.Point(4, 53)
        Me.btnEditCat.Name = "btnEditCat"
        Me.btnEditCat.Size = New System.Drawing.Size(72, 20)
        Me.btnEditCat.TabIndex = 2
        Me.btnEditCat.Text = "Modify"
        '
        'txtEditCat
        '
        Me.txtEditCat.Location = New System.Drawing.Point(4, 26)
        Me.txtEditCat.Name = "txtEditCat"
        Me.txtEditCat.Size = New System.Drawing.Size(161, 21)
        Me.txtEditCat.TabIndex = 1
        '
        'lblEditCat
        '
        Me.lblEditCat.Location = New System.Drawing.Point(4, 4)
        Me.lblEditCat.Name = "lblEditCat"
        Me.lblEditCat.Size = New System.Drawing.Size(122, 20)
        Me.lblEditCat.Text = "Re enter category"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(6, 47)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 22)
        Me.ComboBox1.TabIndex = 1
        '
        'lblModCat
        '
        Me.lblModCat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblModCat.Location = New System.Drawing.Point(6, 4)
        Me.lblModCat.Name = "lblModCat"
        Me.lblModCat.Size = New System.Drawing.Size(126, 20)
        Me.lblModCat.Text = "Modify Category"
        '
        'pnlViewCategory
        '
        Me.pnlViewCategory.Controls.Add(Me.btnCatDel)
        Me.pnlViewCategory.Controls.Add(Me.lblViewCategory)
        Me.pnlViewCategory.Controls.Add(Me.lstCategory)
        Me.pnlViewCategory.Location = New System.Drawing.Point(0, 0)
        Me.pnlViewCategory.Name = "pnlViewCategory"
        Me.pnlViewCategory.Size = New System.Drawing.Size(240, 245)
        Me.pnlViewCategory.Visible = False
        '
        'btnCatDel
        '
        Me.btnCatDel.Location = New System.Drawing.Point(5, 220)
        Me.btnCatDel.Name = "btnCatDel"
        Me.btnCatDel.Size = New System.Drawing.Size(72, 20)
        Me.btnCatDel.TabIndex = 1
        Me.btnCatDel.Text = "Delete"
        '
        'lblViewCategory
        '
        Me.lblViewCategory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblViewCategory.Location = New System.Drawing.Point(4, 6)
        Me.lblViewCategory.Name = "lblViewCategory"
        Me.lblViewCategory.Size = New System.Drawing.Size(131, 20)
        Me.lblViewCategory.Text = "View/Del Category"
        '
        'lstCategory
        '
        Me.lstCategory.Location = New System.Drawing.Point(5, 31)
        Me.lstCategory.Name = "lstCategory"
        Me.lstCategory.Size = New System.Drawing.Size(231, 183)
        Me.lstCategory.TabIndex = 0
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StatusBar1.Location = New System.Drawing.Point(0, 246)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(240, 22)
        '
        'pnlNew
        '
        Me.pnlNew.Controls.Add(Me.bntGenPass)
        Me.pnlNew.Controls.Add(Me.btnAdd)
        Me.pnlNew.Controls.Add(Me.txtNotes)
        Me.pnlNew.Controls.Add(Me.lblNotes)
        Me.pnlNew.Controls.Add(Me.cmbCat)
        Me.pnlNew.Controls.Add(Me.lblCategory)
        Me.pnlNew.Controls.Add(Me.txtPIN)
        Me.pnlNew.Controls.Add(Me.lblPIN)
        Me.pnlNew.Controls.Add(Me.txtUN)
        Me.pnlNew.Controls.Add(Me.lblUN)
        Me.pnlNew.Controls.Add(Me.txtTitle)
        Me.pnlNew.Controls.Add(Me.lblTitle)
        Me.pnlNew.Controls.Add(Me.lblNew)
        Me.pnlNew.Location = New System.Drawing.Point(0, 0)
        Me.pnlNew.Name = "pnlNew"
        Me.pnlNew.Size = New System.Drawing.Size(240, 245)
        Me.pnlNew.Visible = False
        '
        'bntGenPass
        '
        Me.bntGenPass.Location = New System.Drawing.Point(96, 105)
        Me.bntGenPass.Name = "bntGenPass"
        Me.bntGenPass.Size = New System.Drawing.Size(140, 20)
        Me.bntGenPass.TabIndex = 18
        Me.bntGenPass.Text = "Generate Password"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(96, 206)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(72, 20)
        Me.btnAdd.TabIndex = 11
        Me.btnAdd.Text = "ADD"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(96, 155)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(141, 47)
        Me.txtNotes.TabIndex = 10
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(54, 169)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(40, 20)
        Me.lblNotes.Text = "Notes:"
        '
        'cmbCat
        '
        Me.cmbCat.Location = New System.Drawing.Point(96, 129)
        Me.cmbCat.Name = "cmbCat"
        Me.cmbCat.Size = New System.Drawing.Size(100, 22)
        Me.cmbCat.TabIndex = 8
        '
        'lblCategory
        '
        Me.lblCategory.Location = New System.Drawing.Point(37, 131)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(58, 20)
        Me.lblCategory.Text = "Category:"
        '
        'txtPIN
        '
        Me.txtPIN.Location = New System.Drawing.Point(96, 80)
        Me.txtPIN.MaxLength = 30
        Me.txtPIN.Name = "txtPIN"
        Me.txtPIN.Size = New System.Drawing.Size(141, 21)
        Me.txtPIN.TabIndex = 6
        '
        'lblPIN
        '
        Me.lblPIN.Location = New System.Drawing.Point(12, 82)
        Me.lblPIN.Name = "lblPIN"
        Me.lblPIN.Size = New System.Drawing.Size(85, 20)
        Me.lblPIN.Text = "PIN/Password:"
        '
        'txtUN
        '
        Me.txtUN.Location = New System.Drawing.Point(96, 55)
        Me.txtUN.MaxLength = 30
        Me.txtUN.Name = "txtUN"
        Me.txtUN.Size = New System.Drawing.Size(141, 21)
        Me.txtUN.TabIndex = 4
        '
        'lblUN
        '
        Me.lblUN.Location = New System.Drawing.Point(8, 57)
        Me.lblUN.Name = "lblUN"
        Me.lblUN.Size = New System.Drawing.Size(87, 20)
        Me.lblUN.Text = "Ac/User Name:"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(96, 30)
        Me.txtTitle.MaxLength = 30
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(141, 21)
        Me.txtTitle.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(62, 32)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(32, 20)
        Me.lblTitle.Text = "Title:"
        '
        'lblNew
        '
        Me.lblNew.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNew.Location = New System.Drawing.Point(6, 5)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(72, 20)
        Me.lblNew.Text = "New Entry"
        '
        'pnlView
        '
        Me.pnlView.Controls.Add(Me.pnlProgress)
        Me.pnlView.Controls.Add(Me.lblSrc)
        Me.pnlView.Controls.Add(Me.lstView)
        Me.pnlView.Controls.Add(Me.btnGo)
        Me.pnlView.Controls.Add(Me.txtTt)
        Me.pnlView.Location = New System.Drawing.Point(0, 0)
        Me.pnlView.Name = "pnlView"
        Me.pnlView.Size = New System.Drawing.Size(240, 245)
        Me.pnlView.Visible = False
        '
        'pnlProgress
        '
        Me.pnlProgress.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.pnlProgress.Controls.Add(Me.ProgressBar1)
        Me.pnlProgress.Controls.Add(Me.lblLoading)
        Me.pnlProgress.Location = New System.Drawing.Point(5, 74)
        Me.pnlProgress.Name = "pnlProgress"
        Me.pnlProgress.Size = New System.Drawing.Size(230, 100)
        Me.pnlProgress.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(31, 46)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(164, 20)
        '
        'lblLoading
        '
        Me.lblLoading.Location = New System.Drawing.Point(48, 18)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(134, 20)
        '
        'lblSrc
        '
        Me.lblSrc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSrc.Location = New System.Drawing.Point(5, 225)
        Me.lblSrc.Name = "lblSrc"
        Me.lblSrc.Size = New System.Drawing.Size(47, 20)
        Me.lblSrc.Text = "Search"
        '
        'lstView
        '
        Me.lstView.ContextMenu = Me.mnuContext
        Me.lstView.Location = New System.Drawing.Point(2, 2)
        Me.lstView.Name = "lstView"
        Me.lstView.Size = New System.Drawing.Size(238, 220)
        Me.lstView.TabIndex = 3
        '
        'mnuContext
        '
        Me.mnuContext.MenuItems.Add(Me.mnuContextUpdate)
        Me.mnuContext.MenuItems.Add(Me.mnuContextDelete)
        '
        'mnuContextUpdate
        '
        Me.mnuContextUpdate.Text = "Update..."
        '
        'mnuContextDelete
        '
        Me.mnuContextDelete.Text = "Delete"
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(212, 224)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(28, 20)
        Me.btnGo.TabIndex = 2
        Me.btnGo.Text = "GO"
        '
        'txtTt
        '
        Me.txtTt.Location = New System.Drawing.Point(52, 223)
        Me.txtTt.Name = "txtTt"
        Me.txtTt.Size = New System.Drawing.Size(158, 21)
        Me.txtTt.TabIndex = 0
        '
        'pnlPass
        '
        Me.pnlPass.Controls.Add(Me.lbldet)
        Me.pnlPass.Controls.Add(Me.lblnote)
        Me.pnlPass.Controls.Add(Me.btnSetPass)
        Me.pnlPass.Controls.Add(Me.txtAns)
        Me.pnlPass.Controls.Add(Me.lblAns)
        Me.pnlPass.Controls.Add(Me.txtQues)
        Me.pnlPass.Controls.Add(Me.lblQuest)
        Me.pnlPass.Controls.Add(Me.txtRPass)
        Me.pnlPass.Controls.Add(Me.lblRPass)
        Me.pnlPass.Controls.Add(Me.txtPass)
        Me.pnlPass.Controls.Add(Me.lblPass)
        Me.pnlPass.Controls.Add(Me.lblSetPass)
        Me.pnlPass.Location = New System.Drawing.Point(0, 0)
        Me.pnlPass.Name = "pnlPass"
        Me.pnlPass.Size = New System.Drawing.Size(240, 245)
        Me.pnlPass.Visible = False
        '
        'lbldet
        '
        Me.lbldet.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lbldet.Location = New System.Drawing.Point(4, 188)
        Me.lbldet.Name = "lbldet"
        Me.lbldet.Size = New System.Drawing.Size(230, 54)
        Me.lbldet.Text = "Hint answer will help you resetting your password, in case you forget it. Always " & _
            "set easily remembered hint question and answer, which can't be guessed by others." & _
            ""
        '
        'lblnote
        '
        Me.lblnote.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblnote.Location = New System.Drawing.Point(4, 173)
        Me.lblnote.Name = "lblnote"
        Me.lblnote.Size = New System.Drawing.Size(70, 20)
        Me.lblnote.Text = "Imp Note:"
        '
        'btnSetPass
        '
        Me.btnSetPass.Location = New System.Drawing.Point(115, 150)
        Me.btnSetPass.Name = "btnSetPass"
        Me.btnSetPass.Size = New System.Drawing.Size(72, 20)
        Me.btnSetPass.TabIndex = 9
        Me.btnSetPass.Text = "Submit"
        '
        'txtAns
        '
        Me.txtAns.Location = New System.Drawing.Point(115, 112)
        Me.txtAns.MaxLength = 100
        Me.txtAns.Multiline = True
        Me.txtAns.Name = "txtAns"
        Me.txtAns.Size = New System.Drawing.Size(118, 35)
        Me.txtAns.TabIndex = 8
        '
        'lblAns
        '
        Me.lblAns.Location = New System.Drawing.Point(33, 120)
        Me.lblAns.Name = "lblAns"
        Me.lblAns.Size = New System.Drawing.Size(75, 20)
        Me.lblAns.Text = "Hint Answer:"
        '
        'txtQues
        '
        Me.txtQues.Location = New System.Drawing.Point(115, 74)
        Me.txtQues.MaxLength = 100
        Me.txtQues.Multiline = True
        Me.txtQues.Name = "txtQues"
        Me.txtQues.Size = New System.Drawing.Size(118, 35)
        Me.txtQues.TabIndex = 6
        '
        'lblQuest
        '
        Me.lblQuest.Location = New System.Drawing.Point(25, 81)
        Me.lblQuest.Name = "lblQuest"
        Me.lblQuest.Size = New System.Drawing.Size(84, 20)
        Me.lblQuest.Text = "Hint Question:"
        '
        'txtRPass
        '
        Me.txtRPass.Location = New System.Drawing.Point(115, 50)
        Me.txtRPass.Name = "txtRPass"
        Me.txtRPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtRPass.Size = New System.Drawing.Size(118, 21)
        Me.txtRPass.TabIndex = 4
        '
        'lblRPass
        '
        Me.lblRPass.Location = New System.Drawing.Point(7, 53)
        Me.lblRPass.Name = "lblRPass"
        Me.lblRPass.Size = New System.Drawing.Size(102, 20)
        Me.lblRPass.Text = "Retype Password:"
        '
        'txtPass
        '
        Me.txtPass.Location = New System.Drawing.Point(115, 26)
        Me.txtPass.MaxLength = 20
        Me.txtPass.Name = "txtPass"
        Me.txtPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass.Size = New System.Drawing.Size(118, 21)
        Me.txtPass.TabIndex = 2
        '
        'lblPass
        '
        Me.lblPass.Location = New System.Drawing.Point(16, 29)
        Me.lblPass.Name = "lblPass"
        Me.lblPass.Size = New System.Drawing.Size(93, 20)
        Me.lblPass.Text = "Enter Password:"
        '
        'lblSetPass
        '
        Me.lblSetPass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSetPass.Location = New System.Drawing.Point(3, 4)
        Me.lblSetPass.Name = "lblSetPass"
        Me.lblSetPass.Size = New System.Drawing.Size(143, 20)
        Me.lblSetPass.Text = "Set/Change Password"
        '
        'pnlLogin
        '
        Me.pnlLogin.Controls.Add(Me.PictureBox5)
        Me.pnlLogin.Controls.Add(Me.PictureBox4)
        Me.pnlLogin.Controls.Add(Me.PictureBox3)
        Me.pnlLogin.Controls.Add(Me.PictureBox2)
        Me.pnlLogin.Controls.Add(Me.btnForgetPass)
        Me.pnlLogin.Controls.Add(Me.btnLogin)
        Me.pnlLogin.Controls.Add(Me.txtLpass)
        Me.pnlLogin.Location = New System.Drawing.Point(0, 0)
        Me.pnlLogin.Name = "pnlLogin"
        Me.pnlLogin.Size = New System.Drawing.Size(240, 245)
        Me.pnlLogin.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(26, 205)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(200, 31)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(194, 117)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 94)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(26, 117)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(25, 94)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(26, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 99)
        '
        'btnForgetPass
        '
        Me.btnForgetPass.Location = New System.Drawing.Point(60, 184)
        Me.btnForgetPass.Name = "btnForgetPass"
        Me.btnForgetPass.Size = New System.Drawing.Size(124, 20)
        Me.btnForgetPass.TabIndex = 8
        Me.btnForgetPass.Text = "Forgot Password"
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(85, 155)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(72, 20)
        Me.btnLogin.TabIndex = 4
        Me.btnLogin.Text = "Login"
        '
        'txtLpass
        '
        Me.txtLpass.Location = New System.Drawing.Point(63, 126)
        Me.txtLpass.Name = "txtLpass"
        Me.txtLpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLpass.Size = New System.Drawing.Size(119, 21)
        Me.txtLpass.TabIndex = 3
        '
        'pnlAbout
        '
        Me.pnlAbout.Controls.Add(Me.lblAbt5)
        Me.pnlAbout.Controls.Add(Me.lblAbt4)
        Me.pnlAbout.Controls.Add(Me.lblAbt3)
        Me.pnlAbout.Controls.Add(Me.PictureBox1)
        Me.pnlAbout.Location = New System.Drawing.Point(0, 0)
        Me.pnlAbout.Name = "pnlAbout"
        Me.pnlAbout.Size = New System.Drawing.Size(240, 245)
        Me.pnlAbout.Visible = False
        '
        'lblAbt5
        '
        Me.lblAbt5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblAbt5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblAbt5.Location = New System.Drawing.Point(46, 189)
        Me.lblAbt5.Name = "lblAbt5"
        Me.lblAbt5.Size = New System.Drawing.Size(108, 14)
        Me.lblAbt5.Text = "author@mail.example"
        '
        'lblAbt4
        '
        Me.lblAbt4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblAbt4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAbt4.Location = New System.Drawing.Point(46, 174)
        Me.lblAbt4.Name = "lblAbt4"
        Me.lblAbt4.Size = New System.Drawing.Size(128, 20)
        Me.lblAbt4.Text = "Sam Taylor"
        '
        'lblAbt3
        '
        Me.lblAbt3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblAbt3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblAbt3.Location = New System.Drawing.Point(48, 143)
        Me.lblAbt3.Name = "lblAbt3"
        Me.lblAbt3.Size = New System.Drawing.Size(75, 20)
        Me.lblAbt3.Text = "Developed By:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(26, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 218)
        '
        'pnlFpass
        '
        Me.pnlFpass.Controls.Add(Me.btnResetPass)
        Me.pnlFpass.Controls.Add(Me.lblFP)
        Me.pnlFpass.Controls.Add(Me.txtHintAns)
        Me.pnlFpass.Controls.Add(Me.lblHintQues)
        Me.pnlFpass.Controls.Add(Me.lblForPass)
        Me.pnlFpass.Location = New System.Drawing.Point(0, 0)
        Me.pnlFpass.Name = "pnlFpass"
        Me.pnlFpass.Size = New System.Drawing.Size(240, 245)
        Me.pnlFpass.Visible = False
        '
        'btnResetPass
        '
        Me.btnResetPass.Location = New System.Drawing.Point(60, 190)
        Me.btnResetPass.Name = "btnResetPass"
        Me.btnResetPass.Size = New System.Drawing.Size(120, 20)
        Me.btnResetPass.TabIndex = 4
        Me.btnResetPass.Text = "Reset Password"
        '
        'lblFP
        '
        Me.lblFP.Location = New System.Drawing.Point(24, 32)
        Me.lblFP.Name = "lblFP"
        Me.lblFP.Size = New System.Drawing.Size(192, 37)
        Me.lblFP.Text = "Answer the given hint question to reset the password."
        '
        'txtHintAns
        '
        Me.txtHintAns.Location = New System.Drawing.Point(24, 125)
        Me.txtHintAns.MaxLength = 100
        Me.txtHintAns.Multiline = True
        Me.txtHintAns.Name = "txtHintAns"
        Me.txtHintAns.Size = New System.Drawing.Size(192, 47)
        Me.txtHintAns.TabIndex = 2
        '
        'lblHintQues
        '
        Me.lblHintQues.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHintQues.Location = New System.Drawing.Point(24, 72)
        Me.lblHintQues.Name = "lblHintQues"
        Me.lblHintQues.Size = New System.Drawing.Size(192, 36)
        '
        'lblForPass
        '
        Me.lblForPass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblForPass.Location = New System.Drawing.Point(6, 5)
        Me.lblForPass.Name = "lblForPass"
        Me.lblForPass.Size = New System.Drawing.Size(112, 20)
        Me.lblForPass.Text = "Forgot Password"
        '
        'pnlUpdate
        '
        Me.pnlUpdate.Controls.Add(Me.btnCancelEntry)
        Me.pnlUpdate.Controls.Add(Me.btn_UGenP)
        Me.pnlUpdate.Controls.Add(Me.bntUPEntry)
        Me.pnlUpdate.Controls.Add(Me.txtUPNotes)
        Me.pnlUpdate.Controls.Add(Me.cmbUPCat)
        Me.pnlUpdate.Controls.Add(Me.txtUPPass)
        Me.pnlUpdate.Controls.Add(Me.txtUPUN)
        Me.pnlUpdate.Controls.Add(Me.txtUPTitle)
        Me.pnlUpdate.Controls.Add(Me.lblUPNote)
        Me.pnlUpdate.Controls.Add(Me.lblUPCat)
        Me.pnlUpdate.Controls.Add(Me.lblUPPass)
        Me.pnlUpdate.Controls.Add(Me.lblUPUN)
        Me.pnlUpdate.Controls.Add(Me.lblUPTitle)
        Me.pnlUpdate.Controls.Add(Me.lblUpdate)
        Me.pnlUpdate.Location = New System.Drawing.Point(0, 0)
        Me.pnlUpdate.Name = "pnlUpdate"
        Me.pnlUpdate.Size = New System.Drawing.Size(240, 245)
        Me.pnlUpdate.Visible = False
        '
        'btnCancelEntry
        '
        Me.btnCancelEntry.Location = New System.Drawing.Point(170, 211)
        Me.btnCancelEntry.Name = "btnCancelEntry"
        Me.btnCancelEntry.Size = New System.Drawing.Size(67, 20)
        Me.btnCancelEntry.TabIndex = 25
        Me.btnCancelEntry.Text = "Cancel"
        '
        'btn_UGenP
        '
        Me.btn_UGenP.Location = New System.Drawing.Point(101, 111)
        Me.btn_UGenP.Name = "btn_UGenP"
        Me.btn_UGenP.Size = New System.Drawing.Size(133, 20)
        Me.btn_UGenP.TabIndex = 18
        Me.btn_UGenP.Text = "Generate Password"
        '
        'bntUPEntry
        '
        Me.bntUPEntry.Location = New System.Drawing.Point(101, 211)
        Me.bntUPEntry.Name = "bntUPEntry"
        Me.bntUPEntry.Size = New System.Drawing.Size(67, 20)
        Me.bntUPEntry.TabIndex = 11
        Me.bntUPEntry.Text = "Update"
        '
        'txtUPNotes
        '
        Me.txtUPNotes.Location = New System.Drawing.Point(101, 162)
        Me.txtUPNotes.MaxLength = 100
        Me.txtUPNotes.Multiline = True
        Me.txtUPNotes.Name = "txtUPNotes"
        Me.txtUPNotes.Size = New System.Drawing.Size(135, 45)
        Me.txtUPNotes.TabIndex = 10
        '
        'cmbUPCat
        '
        Me.cmbUPCat.Location = New System.Drawing.Point(101, 136)
        Me.cmbUPCat.Name = "cmbUPCat"
        Me.cmbUPCat.Size = New System.Drawing.Size(100, 22)
        Me.cmbUPCat.TabIndex = 9
        '
        'txtUPPass
        '
        Me.txtUPPass.Location = New System.Drawing.Point(101, 85)
        Me.txtUPPass.MaxLength = 30
        Me.txtUPPass.Name = "txtUPPass"
        Me.txtUPPass.Size = New System.Drawing.Size(135, 21)
        Me.txtUPPass.TabIndex = 8
        '
        'txtUPUN
        '
        Me.txtUPUN.Location = New System.Drawing.Point(101, 59)
        Me.txtUPUN.MaxLength = 30
        Me.txtUPUN.Name = "txtUPUN"
        Me.txtUPUN.Size = New System.Drawing.Size(135, 21)
        Me.txtUPUN.TabIndex = 7
        '
        'txtUPTitle
        '
        Me.txtUPTitle.Location = New System.Drawing.Point(101, 33)
        Me.txtUPTitle.MaxLength = 30
        Me.txtUPTitle.Name = "txtUPTitle"
        Me.txtUPTitle.Size = New System.Drawing.Size(135, 21)
        Me.txtUPTitle.TabIndex = 6
        '
        'lblUPNote
        '
        Me.lblUPNote.Location = New System.Drawing.Point(57, 174)
        Me.lblUPNote.Name = "lblUPNote"
        Me.lblUPNote.Size = New System.Drawing.Size(41, 20)
        Me.lblUPNote.Text = "Notes:"
        '
        'lblUPCat
        '
        Me.lblUPCat.Location = New System.Drawing.Point(40, 138)
        Me.lblUPCat.Name = "lblUPCat"
        Me.lblUPCat.Size = New System.Drawing.Size(58, 20)
        Me.lblUPCat.Text = "Category:"
        '
        'lblUPPass
        '
        Me.lblUPPass.Location = New System.Drawing.Point(15, 87)
        Me.lblUPPass.Name = "lblUPPass"
        Me.lblUPPass.Size = New System.Drawing.Size(85, 20)
        Me.lblUPPass.Text = "PIN/Password:"
        '
        'lblUPUN
        '
        Me.lblUPUN.Location = New System.Drawing.Point(12, 61)
        Me.lblUPUN.Name = "lblUPUN"
        Me.lblUPUN.Size = New System.Drawing.Size(88, 20)
        Me.lblUPUN.Text = "Ac/User Name:"
        '
        'lblUPTitle
        '
        Me.lblUPTitle.Location = New System.Drawing.Point(66, 35)
        Me.lblUPTitle.Name = "lblUPTitle"
        Me.lblUPTitle.Size = New System.Drawing.Size(32, 20)
        Me.lblUPTitle.Text = "Title:"
        '
        'lblUpdate
        '
        Me.lblUpdate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblUpdate.Location = New System.Drawing.Point(4, 3)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(100, 20)
        Me.lblUpdate.Text = "Update Entry"
        '
        'EwalletDataSet
        '
        Me.EwalletDataSet.DataSetName = "EwalletDataSet"
        Me.EwalletDataSet.Prefix = ""
        Me.EwalletDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EntryBindingSource
        '
        Me.EntryBindingSource.DataMember = "Entry"
        Me.EntryBindingSource.DataSource = Me.EwalletDataSet
        '
        'EntryTableAdapter
        '
        Me.EntryTableAdapter.ClearBeforeFill = True
        '
        'pnlBackup
        '
        Me.pnlBackup.Controls.Add(Me.bntBackup)
        Me.pnlBackup.Controls.Add(Me.lblbkWtxt)
        Me.pnlBackup.Controls.Add(Me.lblBkWarn)
        Me.pnlBackup.Controls.Add(Me.lblTxtBackup)
        Me.pnlBackup.Controls.Add(Me.lblBackup)
        Me.pnlBackup.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackup.Name = "pnlBackup"
        Me.pnlBackup.Size = New System.Drawing.Size(240, 245)
        Me.pnlBackup.Visible = False
        '
        'bntBackup
        '
        Me.bntBackup.Location = New System.Drawing.Point(85, 183)
        Me.bntBackup.Name = "bntBackup"
        Me.bntBackup.Size = New System.Drawing.Size(72, 20)
        Me.bntBackup.TabIndex = 4
        Me.bntBackup.Text = "Backup"
        '
        'lblbkWtxt
        '
        Me.lblbkWtxt.Font = New System.Drawing.Font("Trebuchet MS", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblbkWtxt.Location = New System.Drawing.Point(5, 87)
        Me.lblbkWtxt.Name = "lblbkWtxt"
        Me.lblbkWtxt.Size = New System.Drawing.Size(228, 72)
        Me.lblbkWtxt.Text = "This will generate the plain text file of all your entries with their PIN/Passwor" & _
            "ds. It is highly recommended to keep the generated file at secure location or de" & _
            "lete the file immediately after use."
        '
        'lblBkWarn
        '
        Me.lblBkWarn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblBkWarn.Location = New System.Drawing.Point(6, 72)
        Me.lblBkWarn.Name = "lblBkWarn"
        Me.lblBkWarn.Size = New System.Drawing.Size(56, 20)
        Me.lblBkWarn.Text = "Warning:"
        '
        'lblTxtBackup
        '
        Me.lblTxtBackup.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.lblTxtBackup.Location = New System.Drawing.Point(4, 30)
        Me.lblTxtBackup.Name = "lblTxtBackup"
        Me.lblTxtBackup.Size = New System.Drawing.Size(233, 33)
        Me.lblTxtBackup.Text = "Tap 'Backup' button below to create the backup of your stored PIN/Passwords."
        '
        'lblBackup
        '
        Me.lblBackup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblBackup.Location = New System.Drawing.Point(4, 6)
        Me.lblBackup.Name = "lblBackup"
        Me.lblBackup.Size = New System.Drawing.Size(100, 20)
        Me.lblBackup.Text = "Create Backup"
        '
        'pnlGenPass1
        '
        Me.pnlGenPass1.BackColor = System.Drawing.Color.Teal
        Me.pnlGenPass1.Controls.Add(Me.cancelPass)
        Me.pnlGenPass1.Controls.Add(Me.lblGenPass)
        Me.pnlGenPass1.Controls.Add(Me.pnlGenPass2)
        Me.pnlGenPass1.Location = New System.Drawing.Point(25, 32)
        Me.pnlGenPass1.Name = "pnlGenPass1"
        Me.pnlGenPass1.Size = New System.Drawing.Size(191, 186)
        Me.pnlGenPass1.Visible = False
        '
        'cancelPass
        '
        Me.cancelPass.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cancelPass.Location = New System.Drawing.Point(164, 5)
        Me.cancelPass.Name = "cancelPass"
        Me.cancelPass.Size = New System.Drawing.Size(23, 18)
        Me.cancelPass.TabIndex = 7
        Me.cancelPass.Text = "X"
        '
        'lblGenPass
        '
        Me.lblGenPass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblGenPass.ForeColor = System.Drawing.Color.White
        Me.lblGenPass.Location = New System.Drawing.Point(3, 6)
        Me.lblGenPass.Name = "lblGenPass"
        Me.lblGenPass.Size = New System.Drawing.Size(127, 20)
        Me.lblGenPass.Text = "Generate Password"
        '
        'pnlGenPass2
        '
        Me.pnlGenPass2.Controls.Add(Me.AccPass)
        Me.pnlGenPass2.Controls.Add(Me.txtGenPass)
        Me.pnlGenPass2.Controls.Add(Me.genPass)
        Me.pnlGenPass2.Controls.Add(Me.CheckBox4)
        Me.pnlGenPass2.Controls.Add(Me.CheckBox3)
        Me.pnlGenPass2.Controls.Add(Me.CheckBox2)
        Me.pnlGenPass2.Controls.Add(Me.CheckBox1)
        Me.pnlGenPass2.Controls.Add(Me.NumericUpDown1)
        Me.pnlGenPass2.Controls.Add(Me.lblPassLen)
        Me.pnlGenPass2.Location = New System.Drawing.Point(1, 26)
        Me.pnlGenPass2.Name = "pnlGenPass2"
        Me.pnlGenPass2.Size = New System.Drawing.Size(189, 159)
        '
        'AccPass
        '
        Me.AccPass.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AccPass.Location = New System.Drawing.Point(98, 135)
        Me.AccPass.Name = "AccPass"
        Me.AccPass.Size = New System.Drawing.Size(78, 18)
        Me.AccPass.TabIndex = 10
        Me.AccPass.Text = "Accept"
        '
        'txtGenPass
        '
        Me.txtGenPass.Location = New System.Drawing.Point(15, 109)
        Me.txtGenPass.Name = "txtGenPass"
        Me.txtGenPass.Size = New System.Drawing.Size(161, 21)
        Me.txtGenPass.TabIndex = 9
        '
        'genPass
        '
        Me.genPass.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.genPass.Location = New System.Drawing.Point(15, 135)
        Me.genPass.Name = "genPass"
        Me.genPass.Size = New System.Drawing.Size(78, 18)
        Me.genPass.TabIndex = 6
        Me.genPass.Text = "Generate"
        '
        'CheckBox4
        '
        Me.CheckBox4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox4.Location = New System.Drawing.Point(11, 88)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(169, 20)
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.Text = "Allow special characters"
        '
        'CheckBox3
        '
        Me.CheckBox3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.Location = New System.Drawing.Point(11, 69)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(100, 20)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "Allow digits"
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.Location = New System.Drawing.Point(11, 50)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(171, 20)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "Allow lowercase letters"
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.Location = New System.Drawing.Point(11, 31)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(173, 20)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Allow uppercase letters"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(121, 7)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'lblPassLen
        '
        Me.lblPassLen.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPassLen.Location = New System.Drawing.Point(13, 9)
        Me.lblPassLen.Name = "lblPassLen"
        Me.lblPassLen.Size = New System.Drawing.Size(108, 20)
        Me.lblPassLen.Text = "Password length: "
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.pnlGenPass1)
        Me.Controls.Add(Me.pnlBackup)
        Me.Controls.Add(Me.pnlUpdate)
        Me.Controls.Add(Me.pnlFpass)
        Me.Controls.Add(Me.pnlAbout)
        Me.Controls.Add(Me.pnlLogin)
        Me.Controls.Add(Me.pnlPass)
        Me.Controls.Add(Me.pnlView)
        Me.Controls.Add(Me.pnlNew)
        Me.Controls.Add(Me.pnlViewCategory)
        Me.Controls.Add(Me.pnlModCategory)
        Me.Controls.Add(Me.pnlAddCategory)
        Me.Controls.Add(Me.pnlViewTree)
        Me.Controls.Add(Me.StatusBar1)
        Me.KeyPreview = True
        Me.Menu = Me.mnuMain
        Me.Name = "Form1"
        Me.Text = "eWallet"
        Me.pnlViewTree.ResumeLayout(False)
        Me.pnlTV.ResumeLayout(False)
        Me.pnlAddCategory.ResumeLayout(False)
        Me.pnlModCategory.ResumeLayout(False)
        Me.pnlEditCategory.ResumeLayout(False)
        Me.pnlViewCategory.ResumeLayout(False)
        Me.pnlNew.ResumeLayout(False)
        Me.pnlView.ResumeLayout(False)
        Me.pnlProgress.ResumeLayout(False)
        Me.pnlPass.ResumeLayout(False)
        Me.pnlLogin.ResumeLayout(False)
        Me.pnlAbout.ResumeLayout(False)
        Me.pnlFpass.ResumeLayout(False)
        Me.pnlUpdate.ResumeLayout(False)
        Me.pnlBackup.ResumeLayout(False)
        Me.pnlGenPass1.ResumeLayout(False)
        Me.pnlGenPass2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class

' One short test a job, driving Form1 through its menus, buttons and panels.
Public Class JobTests

    <Fact>
    Public Sub FirstStartAsksForAPassword()
        Using s As New Session()
            ' A new Session with no password set lands on the password panel with File and
            ' Settings disabled, so nothing else can be opened until a password exists.
            Assert.Equal("You are running this application for the first time or password not yet set.", s.LastMessage)
            Assert.True(s.Form.pnlPass.Visible)
            Assert.False(s.Form.mnuFile.Enabled)
            Assert.False(s.Form.mnuSetting.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SettingThePasswordStoresItAndShowsLogin()
        Using s As New Session()
            ' The first save is made to fail: the engine's "database full" text reaches the
            ' message, and the password panel stays up instead of moving on to login; the single
            ' row found later shows the failed attempt left nothing behind.
            s.RefuseInserts("Login")
            s.SetPassword("secret", "secret", "Pet?", "Rex")
            Assert.Contains("database full", s.LastMessage)
            Assert.True(s.Form.pnlPass.Visible)
            ' Dropping the trigger named refuse through a raw query lets the same input be saved
            ' on the retry.
            s.Query("DROP TRIGGER refuse")
            s.SetPassword("secret", "secret", "Pet?", "Rex")
            ' Query joins each row's columns with a bar; here the columns are id 1, the password,
            ' the hint question and the hint answer, in column order.
            Assert.Equal({"1|secret|Pet?|Rex"}, s.Query("SELECT * FROM Login"))
            Assert.True(s.Form.pnlLogin.Visible)
            ' After a successful save the login panel shows, but File stays disabled until a login
            ' succeeds.
            Assert.False(s.Form.mnuFile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoggingInOpensTheMenusAndTheTreeView()
        Using s As Session = Session.LoggedIn()
            Assert.True(s.Form.mnuFile.Enabled)
            Assert.True(s.Form.mnuSetting.Enabled)
            Assert.True(s.Form.pnlViewTree.Visible)
            ' With no category yet, the first screen after login points the user to Settings.
            Assert.Equal("Go to Settings & create a category.", s.LastMessage)
        End Using
    End Sub

    <Fact>
    Public Sub ForgotPasswordResetsItOnTheRightHintAnswer()
        Using s As New Session()
            s.SetPassword("secret", "secret", "Pet?", "Rex")
            ' The forgotten-password panel shows the stored hint question; the right answer resets
            ' the password to the fixed eWallet123, which then logs in.
            s.Form.btnForgetPass.PerformClick()
            Assert.Equal("Pet?", s.Form.lblHintQues.Text)
            s.Form.txtHintAns.Text = "Rex"
            s.Form.btnResetPass.PerformClick()
            Assert.StartsWith("Password reset to eWallet123.", s.LastMessage)
            s.LogIn("eWallet123")
            Assert.True(s.Form.mnuFile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChangedPasswordLogsInAndTheOldOneNoLonger()
        Using s As Session = Session.LoggedIn()
            s.Form.mnuPass.PerformClick()
            ' Opening the password menu after login fills all four fields with the stored values,
            ' so a change starts from the current row.
            Assert.Equal({"secret", "secret", "Pet?", "Rex"}, {s.Form.txtPass.Text, s.Form.txtRPass.Text, s.Form.txtQues.Text, s.Form.txtAns.Text})
            s.SetPassword("newpass", "newpass", "Pet?", "Rex")
            Assert.Equal("Password Created/Updated.", s.LastMessage)
        End Using
        ' The first Using block has ended, so its form and connection are gone. A second session
        ' on the same file with fresh set to False shows the change was saved: the old password
        ' now fails and the new one opens the menus.
        Using s As New Session(fresh:=False)
            s.LogIn("secret")
            Assert.Equal("Incorrect Password.", s.Form.StatusBar1.Text)
            s.LogIn("newpass")
            Assert.True(s.Form.mnuFile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AddsACategory()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            Assert.Equal("Category Created.", s.LastMessage)
            ' The first category gets id 1, as the row 1|Bank shows.
            Assert.Equal({"1|Bank"}, s.Query("SELECT * FROM Category"))
        End Using
    End Sub

    <Fact>
    Public Sub ModifiesACategoryPickedInTheCombo()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddCategory("Mail")
            s.Form.mnuModifyCat.PerformClick()
            ' Index 1 is Mail, the second added; picking it copies its name into the edit box, and
            ' the save keeps its id 2.
            s.Form.ComboBox1.SelectedIndex = 1
            Assert.Equal("Mail", s.Form.txtEditCat.Text)
            s.Form.txtEditCat.Text = "Email"
            s.Form.btnEditCat.PerformClick()
            Assert.Equal("Category Updated.", s.LastMessage)
            Assert.Equal({"1|Bank", "2|Email"}, s.Query("SELECT * FROM Category"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletingACategoryDeletesItsEntries()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddCategory("Mail")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank")
            s.AddEntry("Gmail", "jane", "pw2", "Mail")
            s.Form.mnuDeleteCat.PerformClick()
            ' The delete panel lists each category with its name in the second column, in id
            ' order, so checking item 0 marks Bank.
            Assert.Equal({"Bank", "Mail"}, s.Form.lstCategory.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
            s.Form.lstCategory.Items(0).Checked = True
            s.Form.btnCatDel.PerformClick()
            Assert.Equal("Deleted selected category.", s.LastMessage)
            Assert.Equal({"2|Mail"}, s.Query("SELECT * FROM Category"))
            ' Deleting Bank also removes Visa, its only entry, while Gmail under Mail survives;
            ' the list then drops to one item.
            Assert.Equal({"Gmail"}, s.Query("SELECT Entry_Title FROM Entry"))
            Assert.Equal(1, s.Form.lstCategory.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AddsAnEntryWithUserNameAndPasswordEncrypted()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.RefuseInserts("Entry")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank", "card")
            Assert.Contains("database full", s.LastMessage)
            ' The failed add keeps every field filled, so pressing Add again once the trigger is
            ' dropped saves the same entry without retyping.
            Assert.Equal({"Visa", "jdoe", "pw1", "card"}, {s.Form.txtTitle.Text, s.Form.txtUN.Text, s.Form.txtPIN.Text, s.Form.txtNotes.Text})
            s.Query("DROP TRIGGER refuse")
            s.Form.btnAdd.PerformClick()
            Assert.Equal("Entry Added.", s.LastMessage)
            Dim row() As String = s.Query("SELECT * FROM Entry").Single().Split("|"c)
            ' The columns are id, title, user name, password, category id and notes; only title,
            ' category id and notes are stored as typed.
            Assert.Equal({"1", "Visa", "1", "card"}, {row(0), row(1), row(4), row(5)})
            ' User name and password hold Simple3Des Base64 text instead; for example pw1 is 6
            ' bytes in UTF-16, padded to one 8-byte block, which encodes as 12 Base64 characters.
            Assert.DoesNotContain("jdoe", row(2))
            Assert.DoesNotContain("pw1", row(3))
        End Using
    End Sub

    <Fact>
    Public Sub GeneratedPasswordIsAcceptedIntoTheEntry()
        Using s As Session = Session.LoggedIn()
            s.Form.mnuNew.PerformClick()
            s.Form.bntGenPass.PerformClick()
            s.Form.NumericUpDown1.Value = 10
            s.Form.CheckBox3.Checked = True
            ' CheckBox3 alone limits the output to digits, and the length follows NumericUpDown1,
            ' hence exactly ten digits.
            s.Form.genPass.PerformClick()
            Dim generated As String = s.Form.txtGenPass.Text
            Assert.Matches("^[0-9]{10}$", generated)
            ' Accepting copies the generated text into the new entry's password box and closes the
            ' generator panel.
            s.Form.AccPass.PerformClick()
            Assert.Equal(generated, s.Form.txtPIN.Text)
            Assert.False(s.Form.pnlGenPass1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PlainViewShowsEveryEntryDecrypted()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddCategory("Mail")
            s.AddEntry("Visa", "jdoe", "it's", "Bank", "card")
            s.AddEntry("Gmail", "jane", "pw2", "Mail")
            ' PlainView gives title, category, user name, password and notes per row, decrypted;
            ' Gmail's empty notes leave a trailing bar, and the quote in it's checks that such a
            ' character comes back intact.
            Assert.Equal({"Visa|Bank|jdoe|it's|card", "Gmail|Mail|jane|pw2|"}, s.PlainView())
        End Using
    End Sub

    <Fact>
    Public Sub SearchListsTheTitlesThatStartWithTheText()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank")
            s.AddEntry("Mastercard", "jdoe", "pw2", "Bank")
            s.AddEntry("Amex Visa", "jdoe", "pw3", "Bank")
            s.PlainView()
            s.Form.txtTt.Text = "Vi"
            s.Form.btnGo.PerformClick()
            ' Amex Visa contains Vi but does not start with it, so only Visa is listed: the search
            ' matches the start of the title.
            Assert.Equal({"Visa"}, s.Form.lstView.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
        End Using
    End Sub

    <Fact>
    Public Sub TreeViewShowsCategoriesWithTheirEntriesAndTheDetails()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Mail")
            s.AddCategory("Bank")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank", "card")
            ' A second "Visa", in Mail: adding refuses a title that exists, renaming doesn't.
            s.AddEntry("Gmail", "jane", "pw2", "Mail")
            ' PlainView fills lstView, and the context menu acts on its focused item.
            s.PlainView()
            s.Form.lstView.Items(0).Focused = True
            s.Form.mnuContextUpdate.PerformClick()
            s.Form.txtUPTitle.Text = "Visa"
            s.Form.bntUPEntry.PerformClick()
            s.Form.mnuTreeView.PerformClick()
            Dim nodes = s.Form.TreeView1.Nodes
            ' Mail was added before Bank yet comes second, so the tree orders categories by name.
            Assert.Equal({"Bank", "Mail"}, nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            ' Bank holds one Visa even though a second Visa now sits under Mail, so each node
            ' lists only its own category's entries.
            Assert.Equal({"Visa"}, nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            ' Selecting an entry node fills the detail panel with decrypted values, and Update
            ' then carries them into the update panel.
            s.Form.TreeView1.SelectedNode = nodes(0).Nodes(0)
            Assert.True(s.Form.pnlTV.Visible)
            Assert.Equal({"Visa", "jdoe", "pw1", "card"}, {s.Form.lblT.Text, s.Form.lblSU.Text, s.Form.lblSP.Text, s.Form.lblSN.Text})
            s.Form.btnUpd.PerformClick()
            Assert.Equal("jdoe", s.Form.txtUPUN.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpdatesAnEntryFromThePlainViewAndFromTheTreeView()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddCategory("Mail")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank", "card")
            s.PlainView()
            s.Form.lstView.Items(0).Focused = True
            s.Form.mnuContextUpdate.PerformClick()
            Assert.True(s.Form.pnlUpdate.Visible)
            ' The update panel opens filled with the focused entry's decrypted values and its
            ' category name.
            Assert.Equal({"Visa", "jdoe", "pw1", "Bank", "card"}, {s.Form.txtUPTitle.Text, s.Form.txtUPUN.Text, s.Form.txtUPPass.Text, s.Form.cmbUPCat.Text, s.Form.txtUPNotes.Text})
            s.Form.txtUPPass.Text = "it's new"
            s.Form.bntUPEntry.PerformClick()
            Assert.Equal("Entry Updated.", s.LastMessage)
            Assert.Equal({"Visa|Bank|jdoe|it's new|card"}, s.PlainView())

            s.Form.mnuTreeView.PerformClick()
            ' Reaching the same panel through the tree must also load the saved, decrypted
            ' password.
            s.Form.TreeView1.SelectedNode = s.Form.TreeView1.Nodes(0).Nodes(0)
            s.Form.btnUpd.PerformClick()
            Assert.Equal("it's new", s.Form.txtUPPass.Text)
            s.Form.txtUPTitle.Text = "Gmail"
            ' Index 1 is Mail, so one save both renames the entry and moves it to Mail.
            s.Form.cmbUPCat.SelectedIndex = 1
            s.Form.bntUPEntry.PerformClick()
            Assert.Equal({"Gmail|Mail|jdoe|it's new|card"}, s.PlainView())
        End Using
    End Sub

    <Fact>
    Public Sub DeletesAnEntryFromThePlainView()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank")
            s.AddEntry("Amex", "jdoe", "pw2", "Bank")
            s.PlainView()
            s.Form.lstView.Items(0).Focused = True
            s.Form.mnuContextDelete.PerformClick()
            ' The last message is the confirmation prompt; the deletion still happens, and the
            ' focused first item, Visa, is the one removed from both the table and the list.
            Assert.Equal("Delete selected entry. Are you sure?", s.LastMessage)
            Assert.Equal({"Amex"}, s.Query("SELECT Entry_Title FROM Entry"))
            Assert.Equal(1, s.Form.lstView.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TextBackupHoldsEveryEntryDecrypted()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank", "card")
            s.AddEntry("Amex", "jane", "pw2", "Bank")
            s.SaveAs = Path.Combine(Path.GetTempPath(), "ewallet-backup.txt")
            ' The backup path comes from SaveAs, and deleting it first ensures the text read below
            ' was written by this run.
            File.Delete(s.SaveAs)
            s.Form.mnuBackup.PerformClick()
            s.Form.bntBackup.PerformClick()
            Assert.Equal("File generated.", s.LastMessage)
            Dim text As String = File.ReadAllText(s.SaveAs)
            ' Each entry is written as labelled lines joined by CRLF, with its values decrypted.
            Assert.Contains("Title: Visa" & vbCrLf & "Username/Ac: jdoe" & vbCrLf & "PIN/Password: pw1" & vbCrLf & "Notes: card", text)
            Assert.Contains("Title: Amex" & vbCrLf & "Username/Ac: jane" & vbCrLf & "PIN/Password: pw2", text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsItsPanel()
        Using s As Session = Session.LoggedIn()
            s.Form.mnuAbout.PerformClick()
            Assert.True(s.Form.pnlAbout.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitMenuShowsLoginBeforeLoginAndEndsTheProgramAfter()
        Using s As New Session()
            s.SetPassword("secret", "secret", "Pet?", "Rex")
            s.Form.mnuAbout.PerformClick()
            s.Form.mnuExit.PerformClick()
            ' Before login, Exit returns to the login panel instead of closing.
            Assert.True(s.Form.pnlLogin.Visible)
            s.LogIn("secret")
            s.Form.mnuExit.PerformClick()
            ' After login, the same menu item hides the form.
            Assert.False(s.Form.Visible)
        End Using
    End Sub
End Class

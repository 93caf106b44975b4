' The rules and error paths that the jobs rest on, grouped by rule.
Public Class RuleTests

    <Fact>
    Public Sub SetPasswordRefusesEmptyFieldsAndAMismatch()
        Using s As New Session()
            ' Each case fills every earlier field correctly, so exactly one check fails and its
            ' message names that field; the lone space in the last case shows a blank-looking
            ' answer is refused too.
            For Each bad In {({"", "x", "q", "a"}, "Password cannot be blank."), ({"x", "", "q", "a"}, "RePassword cannot be blank."),
                             ({"x", "y", "q", "a"}, "Password Mismatch"), ({"x", "x", "", "a"}, "Enter Hint Question."), ({"x", "x", "q", " "}, "Enter Hint Answer.")}
                s.SetPassword(bad.Item1(0), bad.Item1(1), bad.Item1(2), bad.Item1(3))
                Assert.Equal(bad.Item2, s.Form.StatusBar1.Text)
            Next
            ' None of the five refused attempts left a Login row.
            Assert.Empty(s.Query("SELECT * FROM Login"))
        End Using
    End Sub

    <Fact>
    Public Sub NewEntryRefusesEmptyFieldsAndAMissingCategory()
        Using s As Session = Session.LoggedIn()
            ' The category none does not exist, so the last case passes the three field checks and
            ' stops at the category.
            For Each bad In {({"", "u", "p"}, "Enter Title"), ({"t", " ", "p"}, "Enter AC No/Username"), ({"t", "u", ""}, "Enter PIN/Password"), ({"t", "u", "p"}, "Select Category")}
                s.AddEntry(bad.Item1(0), bad.Item1(1), bad.Item1(2), "none")
                Assert.Equal(bad.Item2, s.Form.StatusBar1.Text)
            Next
            ' The missing category also raises a message beyond the status bar text.
            Assert.StartsWith("If category is blank", s.LastMessage)
            Assert.Empty(s.Query("SELECT * FROM Entry"))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateRefusesEmptyFieldsAndAMissingCategory()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank")
            s.PlainView()
            s.Form.lstView.Items(0).Focused = True
            s.Form.mnuContextUpdate.PerformClick()
            ' Each field in turn is set to a single space and restored afterwards, so each round
            ' fails on its own field only.
            For Each field In {(s.Form.txtUPTitle, "Enter Title"), (s.Form.txtUPUN, "Enter AC No/Username"), (s.Form.txtUPPass, "Enter PIN/Password")}
                Dim kept As String = field.Item1.Text
                field.Item1.Text = " "
                s.Form.bntUPEntry.PerformClick()
                Assert.Equal(field.Item2, s.Form.StatusBar1.Text)
                field.Item1.Text = kept
            Next
            ' Clearing the selection leaves no category; the refused update keeps the panel open.
            s.Form.cmbUPCat.SelectedIndex = -1
            s.Form.bntUPEntry.PerformClick()
            Assert.Equal("Select Category", s.Form.StatusBar1.Text)
            Assert.True(s.Form.pnlUpdate.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CategoryNamesAreRequiredAndUnique()
        Using s As Session = Session.LoggedIn()
            ' An empty name is refused before anything is stored.
            s.AddCategory("")
            Assert.Equal("Enter category.", s.LastMessage)
            s.AddCategory("Bank")
            s.AddCategory("Mail")
            s.AddCategory("Bank")
            Assert.Equal("Category already exists.", s.LastMessage)
            s.Form.mnuModifyCat.PerformClick()
            s.Form.ComboBox1.SelectedIndex = 1
            ' Renaming Mail, at index 1, to Bank hits the same uniqueness rule as adding, and both
            ' rows keep their names and ids.
            s.Form.txtEditCat.Text = "Bank"
            s.Form.btnEditCat.PerformClick()
            Assert.Equal("Category already exists.", s.LastMessage)
            Assert.Equal({"1|Bank", "2|Mail"}, s.Query("SELECT * FROM Category"))
        End Using
    End Sub

    <Fact>
    Public Sub EntryTitlesAreUnique()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.AddEntry("Visa", "jdoe", "pw1", "Bank")
            ' Only the title clashes; a different user name and password do not make the second
            ' add acceptable.
            s.AddEntry("Visa", "jane", "pw2", "Bank")
            Assert.Equal("Entry with this title already exists.", s.LastMessage)
            Assert.Single(s.Query("SELECT * FROM Entry"))
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordAndWrongHintAnswerAreRefused()
        Using s As New Session()
            s.SetPassword("secret", "secret", "Pet?", "Rex")
            ' Secret differs from secret only in case, and it is refused, so the password check is
            ' case sensitive.
            s.LogIn("Secret")
            Assert.Equal("Incorrect Password.", s.Form.StatusBar1.Text)
            Assert.False(s.Form.mnuFile.Enabled)
            s.Form.btnForgetPass.PerformClick()
            ' Reset with the answer box still empty is refused before any answer is compared.
            s.Form.btnResetPass.PerformClick()
            Assert.Equal("Enter hint answer.", s.Form.StatusBar1.Text)
            s.Form.txtHintAns.Text = "Max"
            s.Form.btnResetPass.PerformClick()
            Assert.Equal("Hint answer not correct.", s.Form.StatusBar1.Text)
            ' Neither refused reset changed the stored password.
            Assert.Equal({"secret"}, s.Query("SELECT Login_Password FROM Login"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteWithNoCategoryCheckedDeletesNothing()
        Using s As Session = Session.LoggedIn()
            s.AddCategory("Bank")
            s.Form.mnuDeleteCat.PerformClick()
            ' With nothing checked, delete is refused and Bank remains.
            s.Form.btnCatDel.PerformClick()
            Assert.Equal("Select category to delete.", s.LastMessage)
            Assert.Single(s.Query("SELECT * FROM Category"))
        End Using
    End Sub

    <Fact>
    Public Sub GenerateNeedsACheckedBox()
        Using s As Session = Session.LoggedIn()
            s.Form.mnuPassword.PerformClick()
            ' With no box checked when the generator opens, Generate refuses and leaves the output
            ' box empty.
            s.Form.genPass.PerformClick()
            Assert.Equal("Check atleast one option to continue.", s.LastMessage)
            Assert.Equal("", s.Form.txtGenPass.Text)
        End Using
    End Sub

    ' Each box alone and each pair: the chosen length, only the checked classes, each of them used.
    <Fact>
    Public Sub GeneratedPasswordsHoldOnlyAndAllTheCheckedClasses()
        ' Capitals, lower case, digits, and the ASCII range from ! to ., which covers fourteen
        ' punctuation characters.
        Dim classes() As String = {"[A-Z]", "[a-z]", "[0-9]", "[!-.]"}
        Using s As Session = Session.LoggedIn()
            s.Form.mnuPassword.PerformClick()
            Dim boxes() As CheckBox = {s.Form.CheckBox1, s.Form.CheckBox2, s.Form.CheckBox3, s.Form.CheckBox4}
            For first As Integer = 0 To 3
                ' second starts at first, so the loops cover the four single boxes, where both
                ' indices match, and the six pairs: ten runs in all.
                For second As Integer = first To 3
                    For Each box In boxes
                        box.Checked = box Is boxes(first) OrElse box Is boxes(second)
                    Next
                    s.Form.NumericUpDown1.Value = 12
                    s.Form.genPass.PerformClick()
                    Dim pass As String = s.Form.txtGenPass.Text
                    Dim allowed As String = classes(first) & "|" & classes(second)
                    ' The whole password must be twelve characters from the allowed classes, and
                    ' the two matches after it require each chosen class to appear at least once.
                    Assert.Matches("^(" & allowed & "){12}$", pass)
                    Assert.Matches(classes(first), pass)
                    Assert.Matches(classes(second), pass)
                Next
            Next
        End Using
    End Sub
End Class

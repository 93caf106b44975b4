Imports System.Data.SqlServerCe
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the update panel back to the row whose ID is in entry_id, which getEntry or
    ''' getEntryTxt set when the panel was filled. Validation mirrors btnAdd_Click, reporting the
    ''' first empty field or missing category in the status bar.
    ''' </summary>
    Private Sub bntUPEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntUPEntry.Click
        If Trim(txtUPTitle.Text) = "" Then
            StatusBar1.Text = "Enter Title"
        ElseIf Trim(txtUPUN.Text) = "" Then
            StatusBar1.Text = "Enter AC No/Username"
        ElseIf Trim(txtUPPass.Text) = "" Then
            StatusBar1.Text = "Enter PIN/Password"
        ElseIf Convert.ToInt32(cmbUPCat.SelectedValue) < 1 Then
            StatusBar1.Text = "Select Category"
        Else
            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()
            ' The statement is built as text. Title and notes go through sqlsafe so their quotes
            ' are doubled, username and password are the encode output, and the category and entry
            ' IDs are inserted as unquoted numbers.
            Dim Query As String = "update Entry set Entry_Title='" & sqlsafe(txtUPTitle.Text) & "', Entry_Username='" & encode("YOUR_KEY", txtUPUN.Text) & "', Entry_Password='" & encode("YOUR_KEY", txtUPPass.Text) & "', Entry_Category_Id=" & cmbUPCat.SelectedValue & ", Entry_Notes='" & sqlsafe(txtUPNotes.Text) & "' where Entry_Id=" & entry_id
            cmd = New SqlCeCommand(Query, cn)
            cmd.CommandText = Query
            Try
                cmd.ExecuteNonQuery()
                MessageBox.Show("Entry Updated.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                ' On failure the update panel stays open with the edits intact, so the user can
                ' correct them and retry.
                MessageBox.Show(ex.Message)
                cn.Close()
                Exit Sub
            End Try
            ' On success the list view is shown and reloaded without a filter.
            ShowPanel(pnlView)
            fillEntry("")
        End If
        cn.Close()
    End Sub

    '*************************************************for update
    Private Sub getEntry(ByVal i As Integer)
        ' Loads one entry by ID into the update panel and records its ID in entry_id. cmbUPCat
        ' must be bound first so that assigning SelectedValue finds the category; both callers run
        ' fillcombo before this. If no row matches, the fields keep their previous contents.
        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()
        Dim Query As String = "SELECT * from Entry where Entry_ID=" & i
        Dim command As New SqlCeCommand(Query, cn)
        command.CommandType = CommandType.Text
        dr = command.ExecuteReader(CommandBehavior.Default)
        While dr.Read()
            txtUPTitle.Text = dr("Entry_Title")
            txtUPUN.Text = decode("YOUR_KEY", dr("Entry_Username"))
            txtUPPass.Text = decode("YOUR_KEY", dr("Entry_Password"))
            cmbUPCat.SelectedValue = dr("Entry_Category_ID")
            txtUPNotes.Text = dr("Entry_Notes")
            entry_id = dr("Entry_ID")
        End While
        dr.Close()
        cn.Close()
    End Sub
    ''' <summary>
    ''' Works like getEntry but matches by title. If several rows shared a title, the last one read
    ''' would win, though btnAdd_Click refuses duplicate titles.
    ''' </summary>
    Private Sub getEntryTxt(ByVal title As String)
        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()
        Dim Query As String = "SELECT * from Entry where Entry_Title=@title"
        Dim command As New SqlCeCommand(Query, cn)
        command.CommandType = CommandType.Text
        command.Parameters.AddWithValue("@title", title)
        dr = command.ExecuteReader(CommandBehavior.Default)
        While dr.Read()
            txtUPTitle.Text = dr("Entry_Title")
            txtUPUN.Text = decode("YOUR_KEY", dr("Entry_Username"))
            txtUPPass.Text = decode("YOUR_KEY", dr("Entry_Password"))
            cmbUPCat.SelectedValue = dr("Entry_Category_ID")
            txtUPNotes.Text = dr("Entry_Notes")
            entry_id = dr("Entry_ID")
        End While
        dr.Close()
        cn.Close()
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        ShowPanel(pnlNew)
        fillcombo(cmbCat)
    End Sub

    ''' <summary>
    ''' SubItems(0) is the zero-width first column that fillEntry fills with Entry_ID; its text is
    ''' converted to the Integer that getEntry expects.
    ''' </summary>
    Private Sub mnuContextUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextUpdate.Click
        fillcombo(cmbUPCat)
        getEntry(lstView.FocusedItem.SubItems(0).Text)
        ShowPanel(pnlUpdate)
    End Sub

    ''' <summary>
    ''' Deletes the focused list row, using the ID in its hidden first column, after a Yes answer;
    ''' No is the default button. The list is reloaded afterwards, even if the delete failed.
    ''' </summary>
    Private Sub mnuContextDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContextDelete.Click
        Dim del As DialogResult = MessageBox.Show("Delete selected entry. Are you sure?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        Select Case del
            Case Windows.Forms.DialogResult.Yes
                cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
                cn.Open()

                Dim Query As String = "delete from entry where entry_id = " & lstView.FocusedItem.SubItems(0).Text
                cmd = New SqlCeCommand(Query, cn)
                cmd.CommandType = CommandType.Text
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    cn.Close()
                End Try
                cn.Close()
                ShowPanel(pnlView)
                fillEntry("")
        End Select
    End Sub

    ''' <summary>
    ''' Fills lstView with entries joined to their category names, decoding username and password
    ''' for display. An empty title lists every entry, ordered by category ID; otherwise only titles
    ''' starting with the given text are listed. The row count also decides whether the context
    ''' menu's Update and Delete items are enabled.
    ''' </summary>
    Private Sub fillEntry(ByVal title As String)
        pnlProgress.Visible = True
        lblLoading.Text = "Loading...Please Wait"
        ' Lets the progress panel paint before the query blocks the UI thread.
        Application.DoEvents()
        ProgressBar1.Minimum = 5
        ProgressBar1.Maximum = 100
        ' The bar moves in steps equal to Minimum, which is 5. It starts at 5 and gains 5 on rows
        ' 0, 5, 10 and so on until it reaches 100. For 40 rows that is eight steps, ending at 45
        ' before the bar is set to 100 after the loop.
        ProgressBar1.Value = ProgressBar1.Minimum
        Dim lvitem As New ListViewItem()

        Dim category, title_entry, notes, u_name, pass As String
        Dim id As Integer
        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()
        Dim Query As String
        If title = "" Then
            Query = "SELECT Entry_ID, Entry_Title, Category_Name, Entry_Username, Entry_Password,Entry_Notes FROM Entry a, Category b where a.Entry_Category_Id = b.Category_Id order by a.Entry_Category_Id"
        Else
            ' Uses a prefix match: the text is quote-doubled and followed by %, so "ba" finds both
            ' "bank" and "badge".
            Query = "SELECT Entry_ID, Entry_Title, Category_Name, Entry_Username, Entry_Password, Entry_Notes FROM Entry a, Category b where a.Entry_Category_Id = b.Category_Id and a.Entry_Title like '" & sqlsafe(title) & "%'"
        End If
        Dim command As New SqlCeCommand(Query, cn)
        command.CommandType = CommandType.Text
        dr = command.ExecuteReader(CommandBehavior.Default)
        ' Clear removes the columns too, so they are rebuilt each time. Column 0 has width 0,
        ' which keeps Entry_ID hidden while the context menu handlers still read it.
        lstView.Clear()
        lstView.FullRowSelect = True
        lstView.Columns.Add("", 0, HorizontalAlignment.Left)
        lstView.Columns.Add("Title", 120, HorizontalAlignment.Left)
        lstView.Columns.Add("Category", 80, HorizontalAlignment.Left)
        lstView.Columns.Add("User Name", 100, HorizontalAlignment.Left)
        lstView.Columns.Add("Password", 80, HorizontalAlignment.Left)
        lstView.Columns.Add("Notes", 180, HorizontalAlignment.Left)
        lstView.View = View.Details
        Dim i As Integer = 0
        While dr.Read()
            id = CInt(dr(0))
            title_entry = dr(1).ToString()
            category = dr(2).ToString()
            u_name = decode("YOUR_KEY", dr(3).ToString())
            pass = decode("YOUR_KEY", dr(4).ToString())
            notes = dr(5).ToString()
            lvitem = New ListViewItem(CStr(id))
            lvitem.SubItems.Add(title_entry)
            lvitem.SubItems.Add(category)
            lvitem.SubItems.Add(u_name)
            lvitem.SubItems.Add(pass)
            lvitem.SubItems.Add(notes)
            lstView.Items.Add(lvitem)
            lvitem = Nothing
            If (i Mod 5 = 0) Then
                If ProgressBar1.Value < ProgressBar1.Maximum Then
                    ProgressBar1.Value += ProgressBar1.Minimum
                End If
            End If
            i += 1
        End While

        ProgressBar1.Value = ProgressBar1.Maximum
        lblLoading.Text = "Complete!"
        pnlProgress.Visible = False
        ' i counts the rows read, so 0 means the query returned nothing and the context actions
        ' are turned off.
        If i <= 0 Then
            StatusBar1.Text = "No record(s) found."
            mnuContextUpdate.Enabled = False
            mnuContextDelete.Enabled = False
        Else
            mnuContextUpdate.Enabled = True
            mnuContextDelete.Enabled = True
        End If
        dr.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Searches for entries whose titles begin with the text in txtTt.
    ''' </summary>
    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        ShowPanel(pnlView)
        fillEntry(txtTt.Text)
    End Sub
    '****************************************************************************password
    Private Sub btnSetPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPass.Click
        ' Saves the master password together with a hint question and answer. Every field must be
        ' filled and both password boxes must match after trimming, but the stored value is
        ' txtPass as typed, untrimmed. log_pass decides between updating and inserting the single
        ' Login row with ID 1.
        If Trim(txtPass.Text) = "" Then
            StatusBar1.Text = "Password cannot be blank."
        ElseIf Trim(txtRPass.Text) = "" Then
            StatusBar1.Text = "RePassword cannot be blank."
        ElseIf Trim(txtPass.Text) <> Trim(txtRPass.Text) Then
            StatusBar1.Text = "Password Mismatch"
        ElseIf Trim(txtQues.Text) = "" Then
            StatusBar1.Text = "Enter Hint Question."
        ElseIf Trim(txtAns.Text) = "" Then
            StatusBar1.Text = "Enter Hint Answer."
        Else

            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()
            Dim Query As String
            If log_pass Then
                Query = "update Login set Login_Password=@pass, Login_Ques='" & sqlsafe(txtQues.Text) & "', Login_Ans='" & sqlsafe(txtAns.Text) & "' where Login_ID=1"
            Else
                Query = "insert into Login (Login_ID, Login_Password, Login_Ques, Login_Ans) values (1,@pass,'" & sqlsafe(txtQues.Text) & "','" & sqlsafe(txtAns.Text) & "')"
            End If
            cmd = New SqlCeCommand(Query, cn)
            cmd.CommandText = Query
            cmd.Parameters.AddWithValue("@pass", txtPass.Text)
            Try
                cmd.ExecuteNonQuery()
                MessageBox.Show("Password Created/Updated.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                cn.Close()
                Exit Sub
            End Try

            cn.Close()
            ' After the first password is created, log_pass becomes True and the user is sent to
            ' the login panel. The menus stay locked until btnLogin_Click succeeds.
            If (Not log_pass) Then
                log_pass = True
                mnuFile.Enabled = False
                mnuSetting.Enabled = False
                mnuAbout.Enabled = True
                mnuExit.Text = "Login"
                mnuExit.Enabled = True
                ShowPanel(pnlLogin)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the password panel, with getHintQues prefilling the current password, question and
    ''' answer.
    ''' </summary>
    Private Sub mnuPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPass.Click
        getHintQues()
        ShowPanel(pnlPass)
    End Sub

    ''' <summary>
    ''' Succeeds when any Login row has exactly the typed password. It then unlocks the File and
    ''' Settings menus, relabels the Login item to Exit and shows the tree of entries.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()
        Dim Query As String = "SELECT * FROM Login where Login_Password=@pass"
        cmd = New SqlCeCommand(Query, cn)
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@pass", txtLpass.Text)
        dr = cmd.ExecuteReader()
        If dr.Read Then
            loggedin = True
            mnuFile.Enabled = True
            mnuSetting.Enabled = True
            mnuExit.Text = "Exit"
            ShowPanel(pnlViewTree)
            FillTree()
        Else
            StatusBar1.Text = "Incorrect Password."
        End If
        dr.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' The same menu item acts as Login before sign-in and as Exit after, following loggedin.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        If (Not loggedin) Then
            ShowPanel(pnlLogin)
        Else
            Application.Exit()
        End If
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ShowPanel(pnlAbout)
    End Sub
    '*******************************************************************access pass*******************************
    Private Sub getHintQues()
        ' Reads the Login table, and if there are several rows the last one read supplies the
        ' values. Besides filling the set-password boxes and the hint label, it stores the answer
        ' in hintAns, which btnResetPass_Click compares against; it must therefore run before a
        ' reset is attempted.
        Dim Query As String
        Dim ques As String
        Dim pass As String

        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()
        Query = "SELECT * from login"
        Dim command As New SqlCeCommand(Query, cn)
        command.CommandType = CommandType.Text
        dr = command.ExecuteReader(CommandBehavior.Default)
        While dr.Read()
            pass = dr("Login_Password")
            ques = dr("Login_Ques")
            hintAns = dr("Login_Ans")
        End While
        dr.Close()
        cn.Close()
        txtPass.Text = pass
        txtRPass.Text = pass
        txtQues.Text = ques
        txtAns.Text = hintAns
        lblHintQues.Text = ques

    End Sub

    ''' <summary>
    ''' The typed answer must equal hintAns exactly, with case and spaces counted. On a match, the
    ''' Login row with ID 1 gets the fixed password named in the message. The menus are then locked
    ''' and the login panel is shown.
    ''' </summary>
    Private Sub btnResetPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetPass.Click
        If Trim(txtHintAns.Text) = "" Then
            StatusBar1.Text = "Enter hint answer."
        ElseIf txtHintAns.Text <> hintAns Then
            StatusBar1.Text = "Hint answer not correct."
        Else
            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()
            Dim Query As String = "update Login set Login_Password='eWallet123' where Login_ID=1"
            cmd = New SqlCeCommand(Query, cn)
            cmd.CommandText = Query
            Try
                cmd.ExecuteNonQuery()
                MessageBox.Show("Password reset to eWallet123. Please change it after you login.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            cn.Close()
            mnuFile.Enabled = False
            mnuSetting.Enabled = False
            mnuAbout.Enabled = False
            ShowPanel(pnlLogin)
        End If
    End Sub

    ''' <summary>
    ''' Locks the menus and loads the hint question, so the forgot-password panel can show it and
    ''' hintAns is ready for btnResetPass_Click.
    ''' </summary>
    Private Sub btnForgetPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForgetPass.Click
        mnuFile.Enabled = False
        mnuSetting.Enabled = False
        mnuExit.Text = "Login"
        ShowPanel(pnlFpass)
        getHintQues()
    End Sub

    '*****************************************************backup
    Private Sub mnuBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackup.Click
        ' Shows the backup panel; the export itself happens in bntBackup_Click.
        ShowPanel(pnlBackup)
    End Sub

    ''' <summary>
    ''' Writes every entry to the chosen text file with username and password decoded, so the file
    ''' holds them as plain text; categories are not written. The StreamWriter replaces any existing
    ''' file of that name. Nothing is written if the dialog is cancelled.
    ''' </summary>
    Private Sub bntBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntBackup.Click
        SaveFileDialog1.FileName = "ewallet"
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        SaveFileDialog1.InitialDirectory = "c:\"
        Dim res As DialogResult = SaveFileDialog1.ShowDialog()
        If (res = DialogResult.OK) Then

            Dim s As StreamWriter
            s = New StreamWriter(SaveFileDialog1.FileName)
            s.Write("Created by backup utility of eWallet Password Manager." & vbCrLf)
            s.WriteLine("--------------------------------------" & vbCrLf)

            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()

            Dim Query As String = "SELECT * from Entry"
            cmd = New SqlCeCommand(Query, cn)
            cmd.CommandType = CommandType.Text
            dr = cmd.ExecuteReader(CommandBehavior.Default)
            While dr.Read()
                ' Each entry becomes four labelled lines followed by a dashed separator.
                s.WriteLine("Title: " & dr("Entry_Title") & vbCrLf & "Username/Ac: " & decode("YOUR_KEY", dr("Entry_Username")) & vbCrLf & "PIN/Password: " & decode("YOUR_KEY", dr("Entry_Password")) & vbCrLf & "Notes: " & dr("Entry_Notes") & vbCrLf)
                s.WriteLine("--------------------------------------" & vbCrLf)
            End While

            s.Close()
            dr.Close()
            cn.Close()
            MessageBox.Show("File generated.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If

    End Sub

    ''' <summary>
    ''' Leaves the update panel without saving and returns to the full list.
    ''' </summary>
    Private Sub btnCancelEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelEntry.Click
        ShowPanel(pnlView)
        fillEntry("")
    End Sub

    Private Sub mnuPlainView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPlainView.Click
        ShowPanel(pnlView)
        fillEntry("")
    End Sub

    ''' <summary>
    ''' Rebuilds TreeView1 with one root node per category, in name order, and one child node per
    ''' entry. Each child's Tag holds its Entry_ID, which TreeView1_AfterSelect and btnUpd_Click
    ''' read back. BeginUpdate and EndUpdate stop the control from repainting for each node.
    ''' </summary>
    Public Sub FillTree()
        TreeView1.BeginUpdate()
        TreeView1.Nodes.Clear()

        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()

        Dim Query As String = "SELECT * FROM Category order by Category_Name"
        cmd = New SqlCeCommand(Query, cn)
        cmd.CommandType = CommandType.Text
        dr = cmd.ExecuteReader(CommandBehavior.Default)
        ' i holds the index of the root node just added, so each entry goes under the right
        ' category; after the loop it equals the number of categories.
        Dim i As Integer = 0
        While dr.Read()
            TreeView1.Nodes.Add(New TreeNode(dr("Category_Name").ToString()))
            ' A second reader runs for each category while the outer reader stays open on the same
            ' connection. cmd is replaced here, but dr keeps reading the category query.
            Dim Query_Node As String = "SELECT Entry_ID, Entry_Title FROM Entry where Entry_Category_ID=" & dr("Category_ID").ToString()
            cmd = New SqlCeCommand(Query_Node, cn)
            cmd.CommandType = CommandType.Text
            dr1 = cmd.ExecuteReader(CommandBehavior.Default)
            While dr1.Read()
                TreeView1.Nodes(i).Nodes.Add(New TreeNode(dr1("Entry_Title").ToString()) With {.Tag = dr1("Entry_ID")})
            End While
            dr1.Close()
            i += 1
        End While

        dr.Close()

        TreeView1.EndUpdate()
        TreeView1.ExpandAll()
        cn.Close()
        ' When there are no categories at all, a status message and a prompt to create one are
        ' shown.
        If i < 1 Then
            StatusBar1.Text = "No record(s) to display."
            MessageBox.Show("Go to Settings & create a category.", "No category found.", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub mnuTreeView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTreeView.Click
        ShowPanel(pnlViewTree)
        FillTree()
    End Sub


    ''' <summary>
    ''' The detail panels are hidden first and shown again only for child nodes, which are entries.
    ''' Category nodes have no parent, so selecting one shows nothing. The entry is looked up by the
    ''' Entry_ID in the selected node's Tag.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        pnlTV.Visible = False
        pnlTV1.Visible = False
        Dim temp As String
        If e.Node.Parent IsNot Nothing Then
            pnlTV.Visible = True
            pnlTV1.Visible = True
            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()

            Dim Query As String = "SELECT * FROM Entry where Entry_ID=@id"
            cmd = New SqlCeCommand(Query, cn)
            cmd.CommandType = CommandType.Text
            cmd.Parameters.AddWithValue("@id", TreeView1.SelectedNode.Tag)
            dr = cmd.ExecuteReader(CommandBehavior.Default)
            While dr.Read()

                temp = dr("Entry_Title")
                ' Titles longer than 26 characters are cut to 26 and followed by "...". For
                ' example, a 30-character title shows its first 26 characters plus the dots.
                If Len(temp) > 26 Then
                    temp = Strings.Left(temp, 26) + "..."
                End If
                lblT.Text = temp
                lblSU.Text = decode("YOUR_KEY", dr("Entry_Username"))
                lblSP.Text = decode("YOUR_KEY", dr("Entry_Password"))
                lblSN.Text = dr("Entry_Notes")
            End While
            dr.Close()
            cn.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closes the entry details and reloads the tree so that edits made elsewhere appear.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        pnlTV.Visible = False
        pnlTV1.Visible = False
        ShowPanel(pnlViewTree)
        FillTree()
    End Sub

    ''' <summary>
    ''' Opens the entry behind the selected tree node for editing, using the Entry_ID in its Tag.
    ''' </summary>
    Private Sub btnUpd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpd.Click
        fillcombo(cmbUPCat)
        getEntry(TreeView1.SelectedNode.Tag)
        ShowPanel(pnlUpdate)
    End Sub

    ''' <summary>
    ''' Opens the generator on its own with AccPass hidden, so the result can be viewed in
    ''' txtGenPass but not copied into a form field from here.
    ''' </summary>
    Private Sub mnuPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPassword.Click
        pnlGenPass1.Visible = True
        AccPass.Visible = False

    End Sub

    ''' <summary>
    ''' Refuses to generate when no character group is checked, since GenratePass would then produce
    ''' no characters. CheckBox1 to CheckBox4 map, in that order, to uppercase, lowercase, digits
    ''' and special characters, and NumericUpDown1 gives the length.
    ''' </summary>
    Private Sub genPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genPass.Click
        If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then
            MessageBox.Show("Check atleast one option to continue.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Else
            genPassword = GenratePass(CInt(NumericUpDown1.Value), CheckBox1.Checked, CheckBox2.Checked, CheckBox3.Checked, CheckBox4.Checked)
            txtGenPass.Text = genPassword
        End If
    End Sub

    ''' <summary>
    ''' Copies the last generated password into the field named by genPassTarget. It then resets the
    ''' generator to length 6 with no groups checked and hides it.
    ''' </summary>
    Private Sub AccPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccPass.Click
        If genPassTarget = "txtPIN" Then
            txtPIN.Text = genPassword
        ElseIf genPassTarget = "txtUPPass" Then
            txtUPPass.Text = genPassword
        End If
        NumericUpDown1.Value = 6
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        txtGenPass.Text = ""
        pnlGenPass1.Visible = False
    End Sub

    ''' <summary>
    ''' Resets the generator the same way AccPass_Click does, but copies nothing.
    ''' </summary>
    Private Sub cancelPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelPass.Click
        NumericUpDown1.Value = 6
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        txtGenPass.Text = ""
        pnlGenPass1.Visible = False
    End Sub

End Class

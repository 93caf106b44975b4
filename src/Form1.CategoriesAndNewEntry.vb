Imports System.Data.SqlServerCe
Imports System.Security.Cryptography

Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region "add-category"

    ''' <summary>
    ''' Opens the add-category panel; the name is typed into txtCatName and saved by btnCat_Click.
    ''' </summary>
    Private Sub mnuAddCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddCat.Click
        ShowPanel(pnlAddCategory)
    End Sub

#End Region

#Region "Show-Panels"

    ''' <summary>
    ''' Hides every content panel in this list and clears the status bar, then shows the requested
    ''' panel, so afterwards only PanelToShow among these is visible. Showing a panel loads no data
    ''' by itself, so callers that need fresh data call fillcombo, fillEntry or FillTree as well.
    ''' </summary>
    Public Sub ShowPanel(ByVal PanelToShow As Panel)
        pnlAbout.Visible = False
        pnlAddCategory.Visible = False
        pnlViewTree.Visible = False
        pnlFpass.Visible = False
        pnlLogin.Visible = False
        pnlModCategory.Visible = False
        pnlViewCategory.Visible = False
        pnlNew.Visible = False
        pnlView.Visible = False
        pnlPass.Visible = False
        pnlLogin.Visible = False
        pnlUpdate.Visible = False
        pnlBackup.Visible = False
        pnlViewTree.Visible = False
        StatusBar1.Text = ""
        PanelToShow.Visible = True
    End Sub

#End Region

#Region "load categories in combobox"

    ''' <summary>
    ''' Binds a combo box to every Category row, showing Category_Name and giving Category_ID as
    ''' SelectedValue. It reuses the shared cmd object rather than creating one, so cmd must already
    ''' exist; Form1_Load assigns it.
    ''' </summary>
    Sub fillcombo(ByVal ComboToFill As ComboBox)

        ' Setting DataSource raises selection-change events, and the loading flag makes
        ' ComboBox1_SelectedIndexChanged ignore them until binding finishes. The flag is cleared
        ' after the Try, so an error does not leave it set.
        loading = True
        Try

            cn = New SqlCeConnection("Data Source=" & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cmd.Parameters.Clear()
            cmd.CommandText = "SELECT * FROM Category"
            cmd.Connection = cn
            ' The connection is never opened here; the data adapter opens and closes it itself
            ' around Fill.
            da = New SqlCeDataAdapter(cmd)
            dt = New DataTable("dTable")
            da.Fill(dt)
            ' The combo is hidden while the data source, display member and value member are
            ' switched, then shown again.
            ComboToFill.Visible = False
            ComboToFill.DataSource = dt
            ComboToFill.DisplayMember = "Category_Name"
            ComboToFill.ValueMember = "Category_ID"
            ComboToFill.Visible = True
        Catch exSQL As SqlCeException
            MsgBox(exSQL.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        loading = False
    End Sub

#End Region

#Region " Encode"

    ''' <summary>
    ''' Builds a Simple3Des from key and returns EncryptData's result for msg. btnAdd_Click and
    ''' bntUPEntry_Click store this output for usernames and passwords, and decode must be given the
    ''' same key to read it back.
    ''' </summary>
    Private Function encode(ByVal key As String, ByVal msg As String)

        Dim tdes As New Simple3Des(key)

        Return tdes.EncryptData(msg)

    End Function

#End Region

#Region " Decode"

    ''' <summary>
    ''' Works in reverse of encode, with the same key. When DecryptData throws
    ''' CryptographicException, the message box is shown and the function ends without a Return, so
    ''' callers get Nothing for that field.
    ''' </summary>
    Private Function decode(ByVal key As String, ByVal cipherTxt As String)

        Dim tdes As New Simple3Des(key)
        Try

            Return tdes.DecryptData(cipherTxt)
        Catch ex As System.Security.Cryptography.CryptographicException
            MsgBox("The data could not be decrypted with the password.")
        End Try
    End Function

#End Region

#Region "load database on FORM load"

    ''' <summary>
    ''' Opens the database and checks whether any Login row exists. If one does, the login panel is
    ''' shown and log_pass is True. If none does, the user is sent to the set-password panel with
    ''' log_pass False, so btnSetPass_Click inserts a row rather than updating one. In both cases
    ''' loggedin starts False, and the File and Settings menus stay disabled until btnLogin_Click
    ''' succeeds.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()
        Dim strSQL As String
        strSQL = "SELECT * FROM Login"
        ' This assignment creates the shared cmd that fillcombo later reuses.
        cmd = New SqlCeCommand(strSQL, cn)
        cmd.CommandType = CommandType.Text
        dr = cmd.ExecuteReader(CommandBehavior.Default)

        If dr.Read Then
            ShowPanel(pnlLogin)
            log_pass = True
            loggedin = False
            mnuFile.Enabled = False
            mnuSetting.Enabled = False
            mnuExit.Text = "Login"
            StatusBar1.Text = "Enter Password."

        Else
            ' On first run, About and the Login/Exit item are also disabled, leaving only the
            ' password panel usable until a password is saved.
            MessageBox.Show("You are running this application for the first time or password not yet set.", "Set Password", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ShowPanel(pnlPass)
            log_pass = False
            loggedin = False
            mnuFile.Enabled = False
            mnuSetting.Enabled = False
            mnuAbout.Enabled = False
            mnuExit.Text = "Login"
            mnuExit.Enabled = False
        End If
        dr.Close()
        cn.Close()
    End Sub

#End Region

#Region "SQL Safe function"


    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a quoted SQL literal; for example,
    ''' O'Brien becomes O''Brien. For an empty string no value is assigned, so the result is
    ''' Nothing, which concatenates as empty text.
    ''' </summary>
    Private Function sqlsafe(ByVal StringS)
        ' SqlStr must be Safe
        If StringS <> "" Then
            StringS = Replace(StringS, "'", "''")
            sqlsafe = StringS
        End If
    End Function

#End Region

    ''' <summary>
    ''' Returns the directory part of the executing assembly's CodeBase; every connection string in
    ''' the form looks for Ewallet.sdf here.
    ''' </summary>
    Private Function ApplicationLocation() As String
        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)
    End Function

#Region "Add category"

    ''' <summary>
    ''' Adds a category only after a lookup by name finds no existing row; an empty box just shows
    ''' an error.
    ''' </summary>
    Private Sub btnCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCat.Click
        If txtCatName.Text <> "" Then
            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()
            Dim sqlStr, strAdd As String
            sqlStr = "SELECT * FROM Category where Category_name=@name"
            cmd = New SqlCeCommand(sqlStr, cn)
            cmd.Parameters.AddWithValue("@name", txtCatName.Text)
            cmd.CommandType = CommandType.Text
            dr = cmd.ExecuteReader(CommandBehavior.Default)

            ' A matching row means the name is taken, so the box is cleared and nothing is
            ' inserted.
            If dr.Read Then
                MessageBox.Show("Category already exists.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtCatName.Text = ""
                dr.Close()
            Else
                ' The reader is closed before another command runs on the same connection.
                dr.Close()
                strAdd = "INSERT INTO Category (Category_Name) values (@name)"
                cmd = New SqlCeCommand(strAdd, cn)
                cmd.CommandText = strAdd
                cmd.Parameters.AddWithValue("@name", txtCatName.Text)
                Try
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Category Created.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    txtCatName.Text = ""
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
            cn.Close()
        Else
            MessageBox.Show("Enter category.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub

#End Region

#Region "Add entry"

    Private Sub mnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowPanel(pnlViewTree)
    End Sub

#End Region

#Region "modify category"

    ''' <summary>
    ''' Shows the modify panel and loads ComboBox1; choosing an item then fills the edit box.
    ''' </summary>
    Private Sub mnuModifyCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuModifyCat.Click
        ShowPanel(pnlModCategory)
        fillcombo(ComboBox1)
    End Sub

    ''' <summary>
    ''' Ignored while fillcombo is binding. A SelectedValue that does not convert to a number above
    ''' 0 loads nothing. Otherwise the category's current name is read by ID into txtEditCat, and
    ''' the edit sub-panel is shown.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If Not loading Then
            If Convert.ToInt32(ComboBox1.SelectedValue) > 0 Then
                cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
                cn.Open()

                Dim catnames, sqlStr As String

                sqlStr = "SELECT Category_Name FROM category Where Category_ID=@id"
                cmd = New SqlCeCommand(sqlStr, cn)
                cmd.Parameters.AddWithValue("@id", ComboBox1.SelectedValue)
                cmd.CommandType = CommandType.Text
                dr = cmd.ExecuteReader
                dr.Read()
                catnames = dr(0)
                dr.Close()
                cn.Close()
                pnlEditCategory.Visible = True
                txtEditCat.Text = catnames
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renames the category selected in ComboBox1. The new name is rejected if any category already
    ''' has it, including the selected category itself, so saving an unchanged name shows "already
    ''' exists".
    ''' </summary>
    Private Sub btnEditCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCat.Click
        Dim strUp, sqlStr As String
        If txtEditCat.Text <> "" Then
            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()
            sqlStr = "SELECT * FROM Category where Category_name=@name"
            cmd = New SqlCeCommand(sqlStr, cn)
            cmd.Parameters.AddWithValue("@name", txtEditCat.Text)
            cmd.CommandType = CommandType.Text
            dr = cmd.ExecuteReader(CommandBehavior.Default)

            If dr.Read Then
                MessageBox.Show("Category already exists.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                dr.Close()
            Else
                dr.Close()
                strUp = "update Category set Category_Name =@name where Category_ID=@id"
                cmd = New SqlCeCommand(strUp, cn)
                cmd.CommandText = strUp
                cmd.Parameters.AddWithValue("@name", txtEditCat.Text)
                cmd.Parameters.AddWithValue("@id", ComboBox1.SelectedValue)
                Try
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Category Updated.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
                ' The edit sub-panel closes after an update attempt, whether it succeeded or not.
                pnlEditCategory.Visible = False
            End If
            cn.Close()
        Else
            MessageBox.Show("Enter category.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
        ' Runs on every path, so the list reflects any rename, and the loading flag guards the
        ' selection events that rebinding raises.
        fillcombo(ComboBox1)

    End Sub

#End Region

#Region "delete category"

    ''' <summary>
    ''' Shows the checkbox list of categories for deletion.
    ''' </summary>
    Private Sub mnuDeleteCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteCat.Click
        ShowPanel(pnlViewCategory)
        fillCategory()
    End Sub

    ''' <summary>
    ''' Rebuilds lstCategory. Clear removes columns as well as items, so both columns are added
    ''' again each time. The first column holds Category_ID, which is also each item's Text;
    ''' btnCatDel_Click parses it back with CInt. The second column shows the name.
    ''' </summary>
    Private Sub fillCategory()
        Dim strDisplay As String
        Dim Itemx As New ListViewItem
        cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
        cn.Open()
        strDisplay = "SELECT category_id, category_name FROM Category"
        Dim command As New SqlCeCommand(strDisplay, cn)
        command.CommandType = CommandType.Text
        dr = command.ExecuteReader(CommandBehavior.Default)
        lstCategory.Clear()
        lstCategory.CheckBoxes = True
        lstCategory.Columns.Add("", 18, HorizontalAlignment.Left)
        lstCategory.Columns.Add("Category Name", 120, HorizontalAlignment.Left)
        lstCategory.View = View.Details
        While dr.Read
            Itemx = New ListViewItem(dr(0).ToString)
            Itemx.SubItems.Add(dr(1).ToString)
            lstCategory.Items.Add(Itemx)
            Itemx = Nothing

        End While
        dr.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Counts checked items first, so the confirmation appears only when something is selected.
    ''' </summary>
    Private Sub btnCatDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCatDel.Click

        Dim countr As Integer = 0
        For Each lvi As ListViewItem In lstCategory.Items
            If lvi.Checked = True Then
                countr += 1
            End If
        Next

        If countr > 0 Then
            ' Button2 makes No the default answer.
            Dim result As DialogResult = MessageBox.Show("This will delete all the entries associated with the selected category. Are you sure?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Select Case result
                Case DialogResult.Yes
                    ' Each checked category gets its own connection. The category row is deleted
                    ' first, then every Entry row with that category ID. A failure in either
                    ' delete is reported, and the loop continues with the next item.
                    For Each lvi As ListViewItem In lstCategory.Items
                        If lvi.Checked = True Then
                            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
                            cn.Open()
                            Dim sqlStr1, sqlStr2 As String


                            sqlStr1 = "delete from category where category_id=@id"
                            cmd = New SqlCeCommand(sqlStr1, cn)
                            cmd.CommandText = sqlStr1
                            cmd.Parameters.AddWithValue("@id", CInt(lvi.Text))
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                MessageBox.Show(ex.Message)
                            Finally
                            End Try

                            sqlStr2 = "delete from entry where entry_category_id=@id"
                            cmd = New SqlCeCommand(sqlStr2, cn)
                            cmd.CommandText = sqlStr2
                            cmd.Parameters.AddWithValue("@id", CInt(lvi.Text))
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                MessageBox.Show(ex.Message)
                            Finally
                            End Try

                            cn.Close()
                        End If
                    Next
                    ' Shown after the loop, whatever the individual deletes reported.
                    MessageBox.Show("Deleted selected category.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End Select
        Else
            MessageBox.Show("Select category to delete.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If
        ' Runs on every path, including No, so the list reloads and the checks are cleared.
        fillCategory()
    End Sub

#End Region

#Region "GENARATE PASSWORD"

    ''' <summary>
    ''' One shared cryptographic generator serves every NextRandom call.
    ''' </summary>
    Private Shared ReadOnly randomSource As New RNGCryptoServiceProvider()

    'returns a random number in the range [0, 1)
    Private Shared Function NextRandom() As Single
        ' Reads four random bytes as a UInt32 and shifts off the low 8 bits, leaving a 24-bit
        ' value from 0 to 16777215. Dividing by 16777216 gives a fraction in [0, 1). A 24-bit
        ' value fits a Single exactly, so the top value 16777215 stays just below 1. For example,
        ' a shifted value of 8388608 yields 0.5.
        Dim bytes(3) As Byte
        randomSource.GetBytes(bytes)
        Return CSng((BitConverter.ToUInt32(bytes, 0) >> 8) / 16777216.0)
    End Function

    ''' <summary>
    ''' Builds a password of passlen characters from the allowed character groups, retrying whole
    ''' passwords until each allowed group appears at least once. chkSum counts the allowed groups
    ''' and is the number of groups the finished password must contain. With passlen 0 the loop
    ''' exits at once and returns an empty string. At least one flag must be True for any character
    ''' to be produced, which genPass_Click checks before calling. passlen must also be at least
    ''' chkSum, since each character falls in only one group.
    ''' </summary>
    Private Function GenratePass(ByVal passlen As Integer, ByVal allowUcase As Boolean, ByVal allowLcase As Boolean, ByVal allowDigit As Boolean, ByVal allowSpChar As Boolean)

        'numbers 0 - 9
        Const numStart As Integer = 48
        Const numEnd As Integer = 57
        'big english characters A - Z
        Const bigStart As Integer = 65
        Const bigEnd As Integer = 90
        'small english characters a - z
        Const smallStart As Integer = 97
        Const smallEnd As Integer = 122
        'special characters {!, ..., .}
        Const spStart As Integer = 33
        Const spEnd As Integer = 46

        Dim bigCont As Integer = 0     'variable used to track if big characters were used
        Dim smallCont As Integer = 0   'variable used to track if small characters were used
        Dim numCont As Integer = 0     'variable used to track if numbers were used
        Dim spCont As Integer = 0      'variable used to track if special characters were used

        Dim newPass As String = ""
        Dim count As Integer = 0
        Dim x As Integer = 0
        'check that you selected atleast 1 parameter
        '1 parameter must be allowed for the function to produce the password

        Dim chkSum As Integer = 0
        If allowUcase = True Then chkSum = chkSum + 1
        If allowLcase = True Then chkSum = chkSum + 1
        If allowDigit = True Then chkSum = chkSum + 1
        If allowSpChar = True Then chkSum = chkSum + 1

        Do Until count = passlen
            x = 0
            ' Int(9 * NextRandom() + 2) gives a whole number from 2 to 10; for example, 0.05 gives
            ' 2 and 0.99 gives 10. Every test draws a new number, so the branches are separate
            ' random trials taken in order. A special character needs a single draw of 2.
            ' Lowercase needs one draw above 2 and another at most 5, and uppercase likewise needs
            ' one above 5 and another at most 7. Digits come otherwise.
            If Int((9 * NextRandom()) + 2) <= 2 And allowSpChar Then
                x = (Int((spEnd - spStart + 1) * NextRandom() + spStart))

            ElseIf Int((9 * NextRandom()) + 2) > 2 And Int((9 * NextRandom()) + 2) <= 5 And allowLcase Then
                ' Picks a code from the group's range as Int((end - start + 1) * r + start). For a
                ' to z, r = 0.5 gives Int(13 + 97) = 110, the letter n.
                x = (Int((smallEnd - smallStart + 1) * NextRandom() + smallStart))

            ElseIf Int((9 * NextRandom()) + 2) > 5 And Int((9 * NextRandom()) + 2) <= 7 And allowUcase Then
                x = (Int((bigEnd - bigStart + 1) * NextRandom() + bigStart))

            ElseIf allowDigit Then
                x = (Int((numEnd - numStart + 1) * NextRandom() + numStart))

            End If
            ' x stays 0 when the branch that came up is not allowed and digits are not allowed
            ' either. The draw is then retried without counting a character.
            If x = 0 Then Continue Do
            newPass = newPass + (Chr(x))
            count = count + 1
            'if all the required characters have been selected, check if all required types have been used
            If count = passlen Then
                ' Once the length is reached, each character is classified by its code range, and
                ' a group's flag is set only if that group is allowed.
                For i = 1 To passlen
                    If Asc(Mid(newPass, i, 1)) > bigStart - 1 And Asc(Mid(newPass, i, 1)) < bigEnd + 1 And allowUcase Then bigCont = 1
                    If Asc(Mid(newPass, i, 1)) > smallStart - 1 And Asc(Mid(newPass, i, 1)) < smallEnd + 1 And allowLcase Then smallCont = 1
                    If Asc(Mid(newPass, i, 1)) > numStart - 1 And Asc(Mid(newPass, i, 1)) < numEnd + 1 And allowDigit Then numCont = 1
                    If Asc(Mid(newPass, i, 1)) > spStart - 1 And Asc(Mid(newPass, i, 1)) < spEnd + 1 And allowSpChar Then spCont = 1
                Next
                ' If --chkSum-- is not equal to the sum of the optional parameters that were set to 1
                ' the password regenrated
                Dim chkSumIn As Integer = bigCont + smallCont + numCont + spCont
                ' If fewer groups were found than are allowed, the text and all counters are reset
                ' and generation starts over. For example, with all four groups allowed, "abcD1e"
                ' has no special character, so chkSumIn is 3 against chkSum 4 and a new password
                ' is built.
                If Not chkSumIn = chkSum Then
                    newPass = ""
                    bigCont = 0
                    smallCont = 0
                    numCont = 0
                    spCont = 0
                    count = 0
                End If
            End If
        Loop
        Return newPass
    End Function

    ''' <summary>
    ''' Opens the generator for the new-entry form; genPassTarget tells AccPass_Click to copy the
    ''' result into txtPIN.
    ''' </summary>
    Private Sub bntGenPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntGenPass.Click
        genPassTarget = "txtPIN"
        pnlGenPass1.Visible = True
        AccPass.Visible = True
    End Sub

#End Region

#Region "Add entry: validation and insert"

    ''' <summary>
    ''' Checks the fields in order and reports only the first problem in the status bar; a category
    ''' ID below 1 also shows a message box. The title must then be unused in Entry before a row is
    ''' inserted.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Trim(txtTitle.Text) = "" Then
            StatusBar1.Text = "Enter Title"
        ElseIf Trim(txtUN.Text) = "" Then
            StatusBar1.Text = "Enter AC No/Username"
        ElseIf Trim(txtPIN.Text) = "" Then
            StatusBar1.Text = "Enter PIN/Password"
        ElseIf Convert.ToInt32(cmbCat.SelectedValue) < 1 Then
            MessageBox.Show("If category is blank, go to Settings & create a category before you continue.", "Select Category", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            StatusBar1.Text = "Select Category"
        Else
            cn = New SqlCeConnection("Data Source= " & ApplicationLocation() & "\Ewallet.sdf;password=YOUR_DB_PASSWORD")
            cn.Open()
            Dim sqlStr, strAddEntry As String

            sqlStr = "SELECT * FROM Entry where Entry_Title=@title"
            cmd = New SqlCeCommand(sqlStr, cn)
            cmd.Parameters.AddWithValue("@title", txtTitle.Text)
            cmd.CommandType = CommandType.Text
            dr = cmd.ExecuteReader(CommandBehavior.Default)

            If dr.Read Then
                MessageBox.Show("Entry with this title already exists.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                txtTitle.Text = ""
            Else
                dr.Close()
                strAddEntry = "INSERT INTO Entry (Entry_Title, Entry_Username, Entry_Password, Entry_Category_Id, Entry_Notes) values (@title, @username, @password, @categoryId, @notes)"
                cmd = New SqlCeCommand(strAddEntry, cn)
                cmd.CommandText = strAddEntry
                cmd.Parameters.AddWithValue("@title", txtTitle.Text)
                ' Username and password are stored through encode with the fixed key, while title,
                ' category and notes are stored as entered. Code reading these two columns must
                ' therefore decode them with the same key.
                cmd.Parameters.AddWithValue("@username", encode("YOUR_KEY", txtUN.Text))
                cmd.Parameters.AddWithValue("@password", encode("YOUR_KEY", txtPIN.Text))
                cmd.Parameters.AddWithValue("@categoryId", cmbCat.SelectedValue)
                cmd.Parameters.AddWithValue("@notes", txtNotes.Text)
                Try
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("Entry Added.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    ' Fields are cleared only after a successful insert, so a failure keeps the
                    ' typed values for another try.
                    txtTitle.Text = ""
                    txtUN.Text = ""
                    txtPIN.Text = ""
                    txtNotes.Text = ""
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try

            End If
            cn.Close()
        End If
    End Sub

#End Region

#Region "Update entry: call GenPass panel"

    ''' <summary>
    ''' Opens the same generator as bntGenPass_Click, but the accepted result goes into txtUPPass on
    ''' the update panel.
    ''' </summary>
    Private Sub btn_UGenP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_UGenP.Click
        genPassTarget = "txtUPPass"
        pnlGenPass1.Visible = True
        AccPass.Visible = True
    End Sub

#End Region


End Class

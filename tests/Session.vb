Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs Form1 as the program does, from the shipped empty database beside eWallet.exe. A timer
' answers its message boxes with Yes (a box with OK alone just closes) and its save dialog, and keeps
' what each box said.
Public NotInheritable Class Session
    Implements IDisposable

    Public ReadOnly Form As Form1
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Folder As String = Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath)
    Public SaveAs As String
    Private ReadOnly answerer As New Timer With {.Interval = 20}
    Private Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    Public Sub New(Optional ByVal fresh As Boolean = True)
        If fresh Then
            For Each part As String In {"", "-wal", "-shm"}
                File.Delete(Path.Combine(Folder, "Ewallet.sdf" & part))
            Next
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Empty.sdf"), Path.Combine(Folder, "Ewallet.sdf"))
        End If
        AddHandler answerer.Tick, AddressOf Answer
        answerer.Start()
        Form = New Form1()
        Form.Show()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                box.DialogResult = DialogResult.Yes
            ElseIf box.GetType().Name = "DialogForm" Then
                ' The save dialog: type the file's path and press its Save button.
                CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(Form.SaveFileDialog1), ComboBox).Text = SaveAs
                CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(Form.SaveFileDialog1), Button).PerformClick()
            End If
        Next
    End Sub

    ' The last message box shown, or Nothing.
    Public ReadOnly Property LastMessage As String
        Get
            Return Messages.LastOrDefault()
        End Get
    End Property

    Public Sub SetPassword(ByVal pass As String, ByVal retyped As String, ByVal question As String, ByVal answer As String)
        Form.txtPass.Text = pass
        Form.txtRPass.Text = retyped
        Form.txtQues.Text = question
        Form.txtAns.Text = answer
        Form.btnSetPass.PerformClick()
    End Sub

    Public Sub LogIn(ByVal pass As String)
        Form.txtLpass.Text = pass
        Form.btnLogin.PerformClick()
    End Sub

    ' A first start whose password "secret" is set and logged in with.
    Public Shared Function LoggedIn() As Session
        Dim s As New Session()
        s.SetPassword("secret", "secret", "Pet?", "Rex")
        s.LogIn("secret")
        Return s
    End Function

    Public Sub AddCategory(ByVal name As String)
        Form.mnuAddCat.PerformClick()
        Form.txtCatName.Text = name
        Form.btnCat.PerformClick()
    End Sub

    Public Sub AddEntry(ByVal title As String, ByVal user As String, ByVal pass As String, ByVal category As String, Optional ByVal notes As String = "")
        Form.mnuNew.PerformClick()
        Form.txtTitle.Text = title
        Form.txtUN.Text = user
        Form.txtPIN.Text = pass
        Form.cmbCat.SelectedIndex = Form.cmbCat.FindStringExact(category)
        Form.txtNotes.Text = notes
        Form.btnAdd.PerformClick()
    End Sub

    ' The plain view's rows: title, category, user name, password, notes.
    Public Function PlainView() As List(Of String)
        Form.mnuPlainView.PerformClick()
        Return Form.lstView.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Skip(1).Select(Function(c) c.Text))).ToList()
    End Function

    ' Makes the database refuse every insert into the table, as a full one would, until the
    ' trigger "refuse" is dropped.
    Public Sub RefuseInserts(ByVal table As String)
        Query("CREATE TRIGGER refuse BEFORE INSERT ON " & table & " BEGIN SELECT RAISE(ABORT, 'database full'); END")
    End Sub

    ' The rows of a query on the database file, each as its values joined by "|".
    Public Function Query(ByVal sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Folder, "Ewallet.sdf") & ";Journal Mode=Wal")
            cn.Open()
            Using reader = New SqliteCommand(sql, cn).ExecuteReader()
                While reader.Read()
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
                End While
            End Using
        End Using
        Return rows
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        If Not Form.IsDisposed Then Form.Dispose()
        Application.DoEvents() ' lets a quit message left by Application.Exit go before the next test
    End Sub
End Class

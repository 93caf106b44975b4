' Declares the form-level state and the Windows Forms controls of the main window, which works
' with a SQL Server Compact database through the System.Data.SqlServerCe types. All the database
' objects are shared fields, so every handler of the form reuses the same connection, command,
' readers, adapter and table. Only cmd is created here; the other database fields start as Nothing
' and must be assigned before use. The controls are grouped into panels for password reset,
' updating an entry, backup, the tree view, progress and password generation. Dispose releases the
' designer's component container before the base form cleans up.
Imports System.Data.SqlServerCe.SqlCeConnection
Imports System.Data.SqlServerCe.SqlCeCommand
Imports System.Data.SqlServerCe.SqlCeCommandBuilder
Imports System.Data.SqlServerCe.SqlCeDataAdapter
Imports System.Data.SqlServerCe.SqlCeDataReader
Imports System.Data.SqlServerCe.SqlCeError
Imports System.Data.SqlServerCe.SqlCeErrorCollection
Imports System.Data.SqlServerCe.SqlCeException
Imports System.Data.SqlServerCe.SqlCeInfoMessageEventArgs
Imports System.Drawing.Printing
Imports System.Security
Imports System.Security.Cryptography


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "Global data types"
    ''' <summary>
    ''' Starts as Nothing, so cmd cannot run a query until cn is assigned, opened and set as its
    ''' connection.
    ''' </summary>
    Dim cn As System.Data.SqlServerCe.SqlCeConnection
    ''' <summary>
    ''' Created once with the form, so all handlers share one command, and its text and parameters
    ''' stay from one use to the next until they are replaced.
    ''' </summary>
    Dim cmd As System.Data.SqlServerCe.SqlCeCommand = New System.Data.SqlServerCe.SqlCeCommand
    ''' <summary>
    ''' Neither reader is opened here, and both start as Nothing.
    ''' </summary>
    Dim dr As System.Data.SqlServerCe.SqlCeDataReader
    Dim dr1 As System.Data.SqlServerCe.SqlCeDataReader
    Dim da As System.Data.SqlServerCe.SqlCeDataAdapter
    Dim dt As DataTable
    Dim mb As MessageBox
    ''' <summary>
    ''' Visual Basic starts all three flags as False.
    ''' </summary>
    Dim loading, loggedin, log_pass As Boolean
    ''' <summary>
    ''' These strings start as Nothing, not as empty strings. genPassTarget holds the name of the
    ''' text box that takes the generated password.
    ''' </summary>
    Dim hintAns, genPassword, genPassTarget As String
    ''' <summary>
    ''' Starts at 0 until a handler sets it.
    ''' </summary>
    Dim entry_id As Integer
#End Region

    ''' <summary>
    ''' The controls declared below are Nothing until InitializeComponent returns, so no code in the
    ''' constructor may touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization, so the managed components are
        ' left alone and only the base class cleans up.
        If disposing Then
            ' Checking for Nothing avoids a NullReferenceException when no component container was
            ' ever created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether disposing is True or False, so the base form always releases its own
        ' resources after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring each control WithEvents lets handler methods bind to its events through Handles
    ''' clauses; Friend lets other code in the same assembly reach the controls.
    ''' </summary>
    Friend WithEvents lblAbt4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Start of the controls for the password reset panel, which uses a hint question and an answer
    ''' box.
    ''' </summary>
    Friend WithEvents pnlFpass As System.Windows.Forms.Panel
    Friend WithEvents txtHintAns As System.Windows.Forms.TextBox
    Friend WithEvents lblHintQues As System.Windows.Forms.Label
    Friend WithEvents lblForPass As System.Windows.Forms.Label
    Friend WithEvents btnResetPass As System.Windows.Forms.Button
    Friend WithEvents lblFP As System.Windows.Forms.Label
    Friend WithEvents lblSrc As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls for the panel that edits an existing entry: title, user name, password, category
    ''' and notes.
    ''' </summary>
    Friend WithEvents pnlUpdate As System.Windows.Forms.Panel
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    ''' <summary>
    ''' These menu items open that update panel or delete the chosen entry.
    ''' </summary>
    Friend WithEvents mnuContextUpdate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuContextDelete As System.Windows.Forms.MenuItem
    Friend WithEvents lblUPPass As System.Windows.Forms.Label
    Friend WithEvents lblUPUN As System.Windows.Forms.Label
    Friend WithEvents lblUPTitle As System.Windows.Forms.Label
    Friend WithEvents txtUPTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblUPNote As System.Windows.Forms.Label
    Friend WithEvents lblUPCat As System.Windows.Forms.Label
    Friend WithEvents txtUPNotes As System.Windows.Forms.TextBox
    Friend WithEvents cmbUPCat As System.Windows.Forms.ComboBox
    Friend WithEvents txtUPPass As System.Windows.Forms.TextBox
    Friend WithEvents txtUPUN As System.Windows.Forms.TextBox
    Friend WithEvents bntUPEntry As System.Windows.Forms.Button
    Friend WithEvents bntGenPass As System.Windows.Forms.Button
    Friend WithEvents lbldet As System.Windows.Forms.Label
    Friend WithEvents lblnote As System.Windows.Forms.Label
    Friend WithEvents btn_UGenP As System.Windows.Forms.Button
    Friend WithEvents mnuBackup As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Controls for the backup panel and its warning text.
    ''' </summary>
    Friend WithEvents pnlBackup As System.Windows.Forms.Panel
    Friend WithEvents lblBackup As System.Windows.Forms.Label
    Friend WithEvents lblTxtBackup As System.Windows.Forms.Label
    Friend WithEvents lblbkWtxt As System.Windows.Forms.Label
    Friend WithEvents lblBkWarn As System.Windows.Forms.Label
    Friend WithEvents bntBackup As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancelEntry As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The tree view and the menu items that switch between tree and plain display.
    ''' </summary>
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents mnuTreeView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPlainView As System.Windows.Forms.MenuItem
    Friend WithEvents pnlTV As System.Windows.Forms.Panel
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents lblSU As System.Windows.Forms.Label
    Friend WithEvents lblN As System.Windows.Forms.Label
    Friend WithEvents lblP As System.Windows.Forms.Label
    Friend WithEvents lblSN As System.Windows.Forms.Label
    Friend WithEvents lblSP As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents pnlTV1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel with a label and a progress bar.
    ''' </summary>
    Friend WithEvents pnlProgress As System.Windows.Forms.Panel
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblTreeView As System.Windows.Forms.Label
    Friend WithEvents btnUpd As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls for the password generator panels: a length selector, four option check boxes, and
    ''' buttons to generate, accept or cancel.
    ''' </summary>
    Friend WithEvents pnlGenPass1 As System.Windows.Forms.Panel
    Friend WithEvents lblGenPass As System.Windows.Forms.Label
    Friend WithEvents pnlGenPass2 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPassLen As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents cancelPass As System.Windows.Forms.Button
    Friend WithEvents genPass As System.Windows.Forms.Button
    Friend WithEvents txtGenPass As System.Windows.Forms.TextBox
    Friend WithEvents AccPass As System.Windows.Forms.Button
    Friend WithEvents mnuPassword As System.Windows.Forms.MenuItem

End Class

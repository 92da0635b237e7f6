Imports System.Data.Odbc
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class usrMainFendeviaUpgrade
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Private _sourceText As String
    ''' <summary>
    ''' Created by the Access source test (RunUpgradeScripts); Nothing until then, since OLE DB
    ''' may not exist on the host.
    ''' </summary>
    Private _accessConnection As OleDbConnection
    Private _legacyConnection As New OdbcConnection
    Private _databasePath As String
    Private _reportFilePath As String
    ''' <summary>
    ''' This counter is per instance, unlike the Shared flags below, so each new form starts again
    ''' at 0.
    ''' </summary>
    Private _transferCount As Integer = 0
    ''' <summary>
    ''' Visual Basic array bounds are upper bounds, so these start with one element at index 0
    ''' holding Nothing, not as empty arrays.
    ''' </summary>
    Private _rowLookupKeys(0) As String
    Private _columnLookupKeys(0) As String

    ''' <summary>
    ''' The WithEvents fields stay Nothing until InitializeComponent assigns them, so no control can
    ''' be used before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Brings the screen back to its first step: both connections cleared, the later steps
    ''' disabled, the lists, log and counters emptied and the Shared flags reset.
    ''' </summary>
    Public Sub LoadUserControl()
        _isUpgradeRunning = False
        _isExporting = False
        _detectedSourceVersion = String.Empty
        _exportLogText = String.Empty
        _statusText = String.Empty
        _transferCount = 0
        ReDim _rowLookupKeys(0)
        ReDim _columnLookupKeys(0)

        ValueSource.ClearConnection()
        ModeSource.ClearConnection()
        ResultGroup.Enabled = False
        OptionsGroup.Enabled = False
        StartButton.Enabled = False
        EnableCheck.Checked = False
        EnableCheck.Enabled = False
        LogGroup.Enabled = False
        CountLabel.Text = String.Empty
        UserNameBox.Text = String.Empty
        PasswordBox.Text = String.Empty
        ServerBox.Text = String.Empty
        PortBox.Text = String.Empty
        DatabaseBox.Text = String.Empty
        WarningProvider.Clear()
        ValidationProvider.Clear()

        ResetButton.Visible = False
        HelpButton.Visible = False
        ErrorsP2Button.Visible = False
        LogFileLinkLabel.Visible = False
        ItemList.Items.Clear()
        LogBox.Clear()
        NotesBox.Clear()
        ResultsView.Items.Clear()
        SourcePathBox.Text = String.Empty
        MainProgress.Value = 0
        DetailProgress.Value = 0
        MainProgressLabel.Text = String.Empty
        ChangeTab("PostProcessing")
    End Sub

    ''' <summary>
    ''' These flags are Shared, so every instance of this form reads and writes the same values. A
    ''' second copy of the form does not get its own state.
    ''' </summary>
    Private Shared _isUpgradeRunning As Boolean = False
    Private Shared _isExporting As Boolean = False
    Private Shared _detectedSourceVersion As String = String.Empty
    Private Shared _exportLogText As String = String.Empty
    Private Shared _statusText As String = String.Empty
    ''' <summary>
    ''' Computed once, when the class is first touched, from the executable's folder. It is Shared
    ''' and Public, so it holds one value for the whole process and other code can read it without a
    ''' form instance.
    ''' </summary>
    Public Shared strResourcesPath As String = Application.StartupPath & StringLookup.ars(639730427)

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Dispose still runs if disposing the components throws.
        Try
            ' When disposing is False the call comes from the finalizer, where managed objects
            ' must not be touched.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

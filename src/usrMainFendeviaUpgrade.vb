Imports System.Data.Odbc
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFendeviaUpgrade
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a control to one of these fields attaches its Handles-clause
    ''' handlers. Replacing the reference moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents btnUpgrade As System.Windows.Forms.Button
    Friend WithEvents tcMainContainer As System.Windows.Forms.TabControl
    Friend WithEvents tbErrors As System.Windows.Forms.TabPage
    Friend WithEvents rtxtErrors As System.Windows.Forms.RichTextBox
    Friend WithEvents listErrors As System.Windows.Forms.ListBox
    Friend WithEvents tbReport As System.Windows.Forms.TabPage
    Friend WithEvents lvReports As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtTotalNoOfTables As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents tbMain As System.Windows.Forms.TabPage
    Friend WithEvents btnBrowseXMLData As System.Windows.Forms.Button
    Friend WithEvents btnBrowseLanguagesXMLData As System.Windows.Forms.Button
    Friend WithEvents txtPathXMLData As System.Windows.Forms.TextBox
    Friend WithEvents txtPathLanguagesXMLData As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grpDatabase As System.Windows.Forms.GroupBox
    Friend WithEvents grpDataMapping As System.Windows.Forms.GroupBox
    Friend WithEvents pnlExportInputs As System.Windows.Forms.Panel
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbTransfer As System.Windows.Forms.TabPage
    Friend WithEvents rtxtDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents btnExportReport As System.Windows.Forms.Button
    Friend WithEvents usrSourceDetails As ConnectionDetailsPanel
    Friend WithEvents lblDetected As System.Windows.Forms.Label
    Friend WithEvents gbDestination As System.Windows.Forms.GroupBox
    Friend WithEvents pbCurrentTable As System.Windows.Forms.ProgressBar
    Friend WithEvents pbExport As System.Windows.Forms.ProgressBar
    Friend WithEvents lblpbCurrentTable As System.Windows.Forms.Label
    Friend WithEvents lblpbExport As System.Windows.Forms.Label
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents usrDestinationDetails As ConnectionDetailsPanel
    Friend WithEvents gbBrowseWebConfig As System.Windows.Forms.GroupBox
    Friend WithEvents txtWebConfig As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseWebConfig As System.Windows.Forms.Button
    Friend WithEvents epWebConfig As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbImages As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseUploadsFolder As System.Windows.Forms.Button
    Friend WithEvents txtUploadsFolder As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnBrowseSrcFolder As System.Windows.Forms.Button
    Friend WithEvents txtSourceFolder As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkImportImages As System.Windows.Forms.CheckBox
    Friend WithEvents epImportSettings As System.Windows.Forms.ErrorProvider
    Friend WithEvents pnlDescription As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnMainP2 As System.Windows.Forms.Button
    Friend WithEvents btnReportP2 As System.Windows.Forms.Button
    Friend WithEvents btnErrorsP2 As System.Windows.Forms.Button
    Friend WithEvents btnReportP3 As System.Windows.Forms.Button
    Friend WithEvents btnSummaryP3 As System.Windows.Forms.Button
    Friend WithEvents btnMainP3 As System.Windows.Forms.Button
    Friend WithEvents btnErrorsP4 As System.Windows.Forms.Button
    Friend WithEvents btnSummaryP4 As System.Windows.Forms.Button
    Friend WithEvents btnMainP4 As System.Windows.Forms.Button
    Friend WithEvents lnkLogFile As System.Windows.Forms.LinkLabel

    Private _sourceText As String
    ''' <summary>
    ''' Created without a connection string, so one must be assigned before Open is called.
    ''' </summary>
    Private _accessConnection As New OleDbConnection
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

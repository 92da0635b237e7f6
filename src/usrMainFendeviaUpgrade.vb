Imports System.Data.Odbc
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class usrMainFendeviaUpgrade
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Private _sourceText As String
    ''' <summary>
    ''' Created by the Access source test (SourceConnectionSuccess); Nothing until then, since OLE DB
    ''' may not exist on the host.
    ''' </summary>
    Private _accessConnection As OleDbConnection
    Private _odbcConnection As New OdbcConnection
    Private _templateXmlPath As String
    Private _languageTemplateXmlPath As String
    ''' <summary>
    ''' This counter is per instance, unlike the Shared flags below, so each new form starts again
    ''' at 0.
    ''' </summary>
    Private _transferCount As Integer = 0
    ''' <summary>
    ''' Visual Basic array bounds are upper bounds, so these start with one element at index 0
    ''' holding Nothing, not as empty arrays.
    ''' </summary>
    Private _featureCaptions(0) As String
    Private _optionDescriptions(0) As String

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
        _isSourceValid = False
        _detectedSourceVersion = String.Empty
        _sourceDataFolder = String.Empty
        _targetMediaFolder = String.Empty
        _transferCount = 0
        ReDim _featureCaptions(0)
        ReDim _optionDescriptions(0)

        usrSourceDetails.ClearConnection()
        usrDestinationDetails.ClearConnection()
        grpDestination.Enabled = False
        grpTemplates.Enabled = False
        btnStartUpgrade.Enabled = False
        chkCopyFiles.Checked = False
        chkCopyFiles.Enabled = False
        grpWebConfig.Enabled = False
        lblConnectionStatus.Text = String.Empty
        txtTemplateXmlPath.Text = String.Empty
        txtLanguageTemplateXmlPath.Text = String.Empty
        txtWebConfigPath.Text = String.Empty
        txtSourceDataFolder.Text = String.Empty
        txtTargetMediaFolder.Text = String.Empty
        WarningProvider.Clear()
        ValidationProvider.Clear()

        MainP2Button.Visible = False
        ReportP2Button.Visible = False
        ErrorsP2Button.Visible = False
        LogFileLinkLabel.Visible = False
        lstErrors.Items.Clear()
        txtErrorDetail.Clear()
        rtbLog.Clear()
        lvReport.Items.Clear()
        txtTablesTransferred.Text = String.Empty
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
    Private Shared _isSourceValid As Boolean = False
    Private Shared _detectedSourceVersion As String = String.Empty
    Private Shared _sourceDataFolder As String = String.Empty
    Private Shared _targetMediaFolder As String = String.Empty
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

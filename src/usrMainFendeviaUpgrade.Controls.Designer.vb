Partial Class usrMainFendeviaUpgrade
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents LogBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ItemList As System.Windows.Forms.ListBox
    Friend WithEvents ResultsTab As System.Windows.Forms.TabPage
    Friend WithEvents ResultsView As System.Windows.Forms.ListView
    Friend WithEvents NameColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents PriceColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents StockColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents CodeColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents DescriptionColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SourcePathBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents TotalColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ExportDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExportTab As System.Windows.Forms.TabPage
    Friend WithEvents SelectButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents UserNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents CredentialsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents ImportDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImportPathLabel As System.Windows.Forms.Label
    Friend WithEvents ImportTab As System.Windows.Forms.TabPage
    Friend WithEvents NotesBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents ValueSource As NorlaZo.usrDatabaseDetails
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents ResultGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MainProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents DetailProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents MainProgressLabel As System.Windows.Forms.Label
    Friend WithEvents DetailProgressLabel As System.Windows.Forms.Label
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents ModeSource As NorlaZo.usrDatabaseDetails
    Friend WithEvents LogGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ServerBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents ValidationProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ConnectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents DatabaseBox As System.Windows.Forms.TextBox
    Friend WithEvents DatabaseLabel As System.Windows.Forms.Label
    Friend WithEvents TestButton As System.Windows.Forms.Button
    Friend WithEvents PortBox As System.Windows.Forms.TextBox
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents WarningProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents NoticeLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend Shadows WithEvents HelpButton As System.Windows.Forms.Button
End Class

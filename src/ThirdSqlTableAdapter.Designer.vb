Option Strict Off
Option Explicit On

<Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.DataObject(True), _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Partial Public NotInheritable Class ThirdSqlTableAdapter
    Inherits Global.System.ComponentModel.Component

    Friend WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    Private _connection As System.Data.SqlClient.SqlConnection
    Private _transaction As System.Data.SqlClient.SqlTransaction
    Private _commandArray() As System.Data.SqlClient.SqlCommand
    Private _clearBeforeFill As Boolean

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = True
    End Sub

End Class

Partial Public Class dsAdapters
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The layout's tables, looked up by name (frmFendeviaUpgrade).
    ''' </summary>
    Public Function GetDataTable() As Global.System.Data.DataTableCollection
        Return Me.Tables
    End Function

    ''' <summary>
    ''' The layout's tables, looked up by name (frmNorleviaUpgrade).
    ''' </summary>
    Public ReadOnly Property DataTables() As Global.System.Data.DataTableCollection
        Get
            Return Me.Tables
        End Get
    End Property

End Class

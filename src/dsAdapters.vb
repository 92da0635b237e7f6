Partial Public Class dsAdapters
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The layout's tables, looked up by name (frmFendeviaUpgrade).
    ''' </summary>
    Public Function GetDataTable() As Global.System.Data.DataTableCollection
        Return Me.Tables
    End Function

End Class

''' <summary>
''' The program's shared instances. Current2() returns the one instance, whose SettingsForm is the
''' import settings form (frmNorlaZo's default instance) and whose GetDataFileUpdateForm() is the
''' older data file update form (CommandLineRunner).
''' </summary>
Friend Class MyInstances
    Private Shared ReadOnly _current As New MyInstances

    Friend Shared Function Current2() As MyInstances
        Return _current
    End Function

    Friend ReadOnly Property SettingsForm() As frmNorlaZo
        Get
            Return My.Forms.frmNorlaZo
        End Get
    End Property

    Friend Function GetDataFileUpdateForm() As frmDataFileUpdate
        Return My.Forms.frmDataFileUpdate
    End Function
End Class

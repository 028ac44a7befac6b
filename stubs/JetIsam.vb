' Part of the Jet stand-in (see OleDb.vb): the bracketed names of Jet's outside sources.
' A plain [table] stays as it is.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Friend Module JetIsam
        Public Function Tabla(ByVal k As String, ByVal t As List(Of String), ByRef i As Integer, ByVal cn As SqliteConnection) As String
            i += 1
            Return k
        End Function
    End Module
End Namespace

Imports System.Data.OleDb

Namespace DotNet.Utilities
    ''' <summary>
    ''' Runs one statement per call on its own connection, which it closes before returning.
    ''' </summary>
    Public Class DatabaseHelper
        ''' <summary>
        ''' Each call opens its own connection from this string, and nothing stays open between
        ''' calls.
        ''' </summary>
        Private ReadOnly strCadenaConexion As String

        Public Sub New(ByVal connectionString As String, ByVal provider As Providers)
            strCadenaConexion = connectionString
        End Sub

        Public Function ExecuteDataSet(ByVal sql As String) As DataSet
            Dim ds As New DataSet()
            Using cn As New OleDbConnection(strCadenaConexion)
                cn.Open()
                Dim t As New DataTable()
                Using r As OleDbDataReader = New OleDbCommand(sql, cn).ExecuteReader()
                    ' Load copies every row before the reader and the connection are disposed, so
                    ' the returned DataSet still holds the data after both are closed.
                    t.Load(r)
                End Using
                ds.Tables.Add(t)
            End Using
            Return ds
        End Function

        Public Function ExecuteNonQuery(ByVal sql As String) As Integer
            Using cn As New OleDbConnection(strCadenaConexion)
                cn.Open()
                ' Returning from inside Using still closes the connection. The value is the
                ' affected-row count the provider reports.
                Return New OleDbCommand(sql, cn).ExecuteNonQuery()
            End Using
        End Function
    End Class
End Namespace

' Wraps access to a password-protected Jet OLE DB database file kept under the project folder. The
' constructor builds the connection string once, and each query method opens its own connection
' from it. GetDataTable returns the first table of a query's result. GetConsultaValidacion copies
' a query's rows through the Error table and reads them back. On failure both methods store the
' provider message in pDescripcionError and throw an ApplicationException that names the query.
Imports System.Data
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Deployment.Application


#Region " clsGlobal "
Partial Public Class clsGlobal

    Dim bSW As Object = True
    Public bSWExcel As Boolean = True 'True-> Inicio Excel; FALSE->Cerro Excel

    Public strCadenaConexion As String

    Public Property pCadenaConexion() As String
        Get
            Return strCadenaConexion
        End Get
        Set(ByVal Value As String)
            strCadenaConexion = Value
        End Set
    End Property

    Dim strDescripcionError As String

    Public Property pDescripcionError() As String
        Get
            Return strDescripcionError
        End Get
        Set(ByVal Value As String)
            strDescripcionError = Value
        End Set
    End Property

    Public Sub New()
        ' The path is relative to strRutaProyectoGlobal, so that value must be set before any
        ' instance is created.
        Dim strArchivoServidor As String = strRutaProyectoGlobal & "\basedatos\SCIP.mdb"

        strCadenaConexion = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strArchivoServidor & _
            ";Jet OLEDB:Database Password=" & gbldbContrasenia
    End Sub

    Public Function GetDataTable(ByVal strConsulta As String) As DataTable
        Try
            Dim objDataHelper As DotNet.Utilities.DatabaseHelper = _
                New DotNet.Utilities.DatabaseHelper( _
                    strCadenaConexion, _
                    DotNet.Utilities.Providers.OleDb)

            ' Only the first result table is returned, and any further result sets are dropped.
            Return objDataHelper.ExecuteDataSet(strConsulta).Tables(0)
        Catch ex As Exception
            pDescripcionError = ex.Message
            ' The original exception is not chained, so callers get its detail only through
            ' pDescripcionError.
            Throw New ApplicationException("No se pudo ejecutar la siguiente consulta: " + strConsulta)
        End Try
    End Function

    Public Function GetConsultaValidacion(ByVal sqlConsulta As String) As DataTable
        Dim col As DataColumn
        Dim Tabla As DataTable = New DataTable("Mensaje")
        col = New DataColumn("Mensaje", GetType(String))
        Tabla.Columns.Add(col)

        Dim oledbcn As OleDbConnection = Nothing
        Try
            ' The caller's query becomes a derived table whose rows are appended to Error, so it
            ' must yield columns the single Error column can accept.
            sqlConsulta = "INSERT INTO Error (Error) SELECT * FROM (" & sqlConsulta & ")"
            oledbcn = New OleDbConnection(strCadenaConexion)
            oledbcn.Open()

            Dim objCommand As OleDbCommand = New OleDbCommand(sqlConsulta, oledbcn)
            objCommand.ExecuteNonQuery()
            objCommand.Dispose()

            objCommand = New OleDbCommand("SELECT Error FROM Error", oledbcn)
            Dim odr As OleDbDataReader = objCommand.ExecuteReader()

            ' The loop body runs at most once, because Load consumes the reader and Exit While
            ' follows. With no rows the table keeps only its Mensaje column.
            While odr.HasRows 'Recorre los datos
                Tabla.Load(odr)
                Exit While
            End While

            Tabla.AcceptChanges()
            odr.Close()
            objCommand.Dispose()

            ' Clearing Error here means the next call sees only its own rows. A failure before
            ' this point leaves rows behind that will show up in the next result.
            objCommand = New OleDbCommand("DELETE * FROM Error", oledbcn)
            objCommand.ExecuteNonQuery()
            objCommand.Dispose()

            oledbcn.Close()
            Return Tabla
        Catch ex As Exception
            If oledbcn IsNot Nothing Then oledbcn.Dispose()
            pDescripcionError = ex.Message
            ' sqlConsulta was reassigned earlier, so the message shows the wrapping INSERT rather
            ' than the caller's original text.
            Throw New ApplicationException("No se pudo ejecutar la siguiente consulta: " + sqlConsulta)
        End Try
    End Function

    Private Declare Function GetLocaleInfo Lib "kernel32" _
        Alias "GetLocaleInfoA" (ByVal locale As Integer, _
                                ByVal lCType As Integer, _
                                ByVal lpLCData As String, _
                                ByVal cchData As Integer) As Integer

    Private Declare Function SetLocaleInfo Lib "kernel32" _
        Alias "SetLocaleInfoA" (ByVal locale As Integer, _
                                ByVal lCType As Integer, _
                                ByVal lpLCData As String) As Integer

    Public nContador As Integer = 0
   
    Public bVerificaArchivoVacio As Boolean = False

End Class
#End Region

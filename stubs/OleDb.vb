' Stand-in for System.Data.OleDb and the Jet 4.0 engine, which Mono lacks: the connection's
' "Data Source=...\X.mdb" names an SQLite file (built from basedatos\*.sql when missing), and the
' Jet SQL that the program writes is turned into SQLite's dialect (see JetSql) before it runs.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Friend Conexion As SqliteConnection
        Private Shared ordenRegistrado As Boolean = False

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As Global.System.Data.ConnectionState
            Get
                Return If(Conexion Is Nothing, Global.System.Data.ConnectionState.Closed, Conexion.State)
            End Get
        End Property

        ''' <summary>
        ''' Opening a connection that is already open replaces its SQLite connection in this stub,
        ''' whereas OleDb throws an InvalidOperationException; a database file that does not exist
        ''' is created here, where Jet fails to open it.
        ''' </summary>
        Public Sub Open()
            Dim archivo As String = JetSql.Valor(ConnectionString, "Data Source")
            Dim libro As String = Nothing
            ' An Excel workbook: its sheets are read into a database in memory (see JetIsam).
            If ConnectionString.IndexOf("Properties=""Excel", StringComparison.OrdinalIgnoreCase) >= 0 Then
                libro = archivo
                archivo = ":memory:"
            ElseIf Not File.Exists(archivo) Then
                JetSql.CreaBaseDatos(archivo)
            End If
            If Not ordenRegistrado Then SqliteFunction.RegisterFunction(GetType(JetSql.OrdenRegional))
            ordenRegistrado = True
            Conexion = New SqliteConnection("Data Source=" & archivo & ";Version=3;Default Timeout=30")
            Conexion.Open()
            If libro IsNot Nothing Then JetIsam.Libros.Add(Conexion, libro)
            Using c As SqliteCommand = Conexion.CreateCommand()
                c.CommandText = "PRAGMA foreign_keys = ON"
                c.ExecuteNonQuery()
            End Using
        End Sub

        ' Deferred, so that a transaction that only reads does not lock the file for other connections.
        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Conexion.BeginTransaction(True), Me)
        End Function

        Public Sub Close()
            If Conexion IsNot Nothing Then Conexion.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbTransaction
        Private ReadOnly transaccion As SqliteTransaction
        Public ReadOnly Property Connection As OleDbConnection

        Friend Sub New(ByVal transaccion As SqliteTransaction, ByVal connection As OleDbConnection)
            Me.transaccion = transaccion
            Me.Connection = connection
        End Sub

        Public Sub Commit()
            transaccion.Commit()
        End Sub

        Public Sub Rollback()
            transaccion.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ' The SQLite connection runs every command inside its open transaction.
        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            ' The transaction argument is dropped in this stub, unlike OleDb, which keeps it in
            ' the command's Transaction property.
            Me.New(commandText, connection)
        End Sub

        Private Function Comando() As SqliteCommand
            Dim c As SqliteCommand = Connection.Conexion.CreateCommand()
            c.CommandText = JetSql.Traduce(CommandText, Connection.Conexion)
            Return c
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = Comando()
                Try
                    Dim n As Integer = c.ExecuteNonQuery()
                    JetIsam.FechasDeTexto(c.CommandText, Connection.Conexion)
                    Return n
                Catch ex As SqliteException
                    Throw JetSql.ErrorJet(ex, c)
                End Try
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim t As New DataTable()
            Using c As SqliteCommand = Comando()
                ' Built by hand: the key columns of the tables a join reads are no keys of its result,
                ' and a column holding a value that its first type can't take (a UNION of a number
                ' and a text) is text, as in Jet.
                Using r As SqliteDataReader = c.ExecuteReader()
                    Dim filas As New List(Of Object())
                    Dim tipos As New List(Of Type)
                    For n As Integer = 0 To r.FieldCount - 1
                        tipos.Add(r.GetFieldType(n))
                    Next
                    While r.Read()
                        Dim valores(r.FieldCount - 1) As Object
                        r.GetValues(valores)
                        filas.Add(valores)
                    End While
                    For n As Integer = 0 To r.FieldCount - 1
                        Dim nombre As String = r.GetName(n)
                        ' Repeated column names gain a "1" until they are unique in this stub, so
                        ' three columns named a come out as a, a1 and a11; an OleDb reader returns
                        ' each name as the query gives it.
                        While t.Columns.Contains(nombre)
                            nombre &= "1"
                        End While
                        Dim columna As Integer = n
                        Dim tipo As Type = tipos(n)
                        Dim cabe As Func(Of Object, Boolean) = Function(v)
                                                                     Try
                                                                         Convert.ChangeType(v, tipo, CultureInfo.InvariantCulture)
                                                                         Return True
                                                                     Catch ex As Exception
                                                                         Return False
                                                                     End Try
                                                                 End Function
                        If Not filas.All(Function(f) IsDBNull(f(columna)) OrElse cabe(f(columna))) Then tipo = GetType(String)
                        t.Columns.Add(nombre, tipo)
                    Next
                    For Each f As Object() In filas
                        t.Rows.Add(f)
                    Next
                End Using
            End Using
            Return New OleDbDataReader(t.CreateDataReader())
        End Function

        ''' <summary>
        ''' Dispose does nothing in this stub, unlike OleDb, which releases the command's resources;
        ''' here each SQLite command is disposed as soon as the call that made it ends.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' The rows are read whole when the command runs, so the reader holds no lock on the file.
    Public Class OleDbDataReader
        Inherits DbDataReader
        Private ReadOnly r As DbDataReader

        Friend Sub New(ByVal r As DbDataReader)
            Me.r = r
        End Sub

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return r(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return r(name)
            End Get
        End Property
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return r.RecordsAffected
            End Get
        End Property
        Public Overrides Function GetBoolean(ByVal i As Integer) As Boolean
            Return r.GetBoolean(i)
        End Function
        Public Overrides Function GetByte(ByVal i As Integer) As Byte
            Return r.GetByte(i)
        End Function
        Public Overrides Function GetBytes(ByVal i As Integer, ByVal o As Long, ByVal b() As Byte, ByVal bo As Integer, ByVal n As Integer) As Long
            Return r.GetBytes(i, o, b, bo, n)
        End Function
        Public Overrides Function GetChar(ByVal i As Integer) As Char
            Return r.GetChar(i)
        End Function
        Public Overrides Function GetChars(ByVal i As Integer, ByVal o As Long, ByVal b() As Char, ByVal bo As Integer, ByVal n As Integer) As Long
            Return r.GetChars(i, o, b, bo, n)
        End Function
        Public Overrides Function GetDataTypeName(ByVal i As Integer) As String
            Return r.GetDataTypeName(i)
        End Function
        Public Overrides Function GetDateTime(ByVal i As Integer) As Date
            Return r.GetDateTime(i)
        End Function
        Public Overrides Function GetDecimal(ByVal i As Integer) As Decimal
            Return r.GetDecimal(i)
        End Function
        Public Overrides Function GetDouble(ByVal i As Integer) As Double
            Return r.GetDouble(i)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return r.GetEnumerator()
        End Function
        Public Overrides Function GetFieldType(ByVal i As Integer) As Type
            Return r.GetFieldType(i)
        End Function
        Public Overrides Function GetFloat(ByVal i As Integer) As Single
            Return r.GetFloat(i)
        End Function
        Public Overrides Function GetGuid(ByVal i As Integer) As Guid
            Return r.GetGuid(i)
        End Function
        Public Overrides Function GetInt16(ByVal i As Integer) As Short
            Return r.GetInt16(i)
        End Function
        Public Overrides Function GetInt32(ByVal i As Integer) As Integer
            Return r.GetInt32(i)
        End Function
        Public Overrides Function GetInt64(ByVal i As Integer) As Long
            Return r.GetInt64(i)
        End Function
        Public Overrides Function GetName(ByVal i As Integer) As String
            Return r.GetName(i)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return r.GetOrdinal(name)
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return r.GetSchemaTable()
        End Function
        Public Overrides Function GetString(ByVal i As Integer) As String
            Return r.GetString(i)
        End Function
        Public Overrides Function GetValue(ByVal i As Integer) As Object
            Return r.GetValue(i)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ByVal i As Integer) As Boolean
            Return r.IsDBNull(i)
        End Function
        Public Overrides Function NextResult() As Boolean
            Return r.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return r.Read()
        End Function
        Public Overrides Sub Close()
            r.Close()
        End Sub
    End Class
End Namespace

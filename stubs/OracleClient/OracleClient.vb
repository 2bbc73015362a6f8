'---------------------------------------------------------------------
' Stand-in for System.Data.OracleClient, not the framework's provider.
' Oracle's server and its client library (OCI) cannot be had here, so
' these classes keep the names and the members that MT1010 calls and
' hand the work on to SQLite through Mono.Data.Sqlite. The connection
' string's Data Source names the SQLite file; :NAME parameters bind as
' they do on Oracle.
'---------------------------------------------------------------------
Imports Mono.Data.Sqlite

Namespace System.Data.OracleClient

    ''' <summary>
    ''' Offers only these members and does not derive from DbConnection; the framework's
    ''' OracleConnection also has ConnectionString, State and the other DbConnection members.
    ''' </summary>
    Public NotInheritable Class OracleConnection
        Implements IDisposable

        Friend ReadOnly mcnnSqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            mcnnSqlite = New SqliteConnection(connectionString)
        End Sub

        Public Sub Open()
            mcnnSqlite.Open()
        End Sub

        Public Sub Close()
            mcnnSqlite.Close()
        End Sub

        Public Function BeginTransaction() As OracleTransaction
            Return New OracleTransaction(Me)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            mcnnSqlite.Dispose()
        End Sub

    End Class

    ''' <summary>
    ''' Has no Dispose and does not derive from DbTransaction, unlike the framework's
    ''' OracleTransaction.
    ''' </summary>
    Public NotInheritable Class OracleTransaction

        Friend ReadOnly mtrnSqlite As SqliteTransaction
        Private ReadOnly mcnnOracle As OracleConnection

        Friend Sub New(ByVal cnnOracle As OracleConnection)
            mcnnOracle = cnnOracle
            mtrnSqlite = cnnOracle.mcnnSqlite.BeginTransaction()
        End Sub

        Public ReadOnly Property Connection() As OracleConnection
            Get
                Return mcnnOracle
            End Get
        End Property

        Public Sub Commit()
            mtrnSqlite.Commit()
        End Sub

        Public Sub Rollback()
            mtrnSqlite.Rollback()
        End Sub

    End Class

    Public NotInheritable Class OracleCommand
        Implements IDisposable

        Private ReadOnly mcmdSqlite As SqliteCommand
        Private ReadOnly mprmOracle As OracleParameterCollection
        Private mtrnOracle As OracleTransaction

        Public Sub New(ByVal cmdText As String, ByVal connection As OracleConnection)
            mcmdSqlite = New SqliteCommand(cmdText, connection.mcnnSqlite)
            mprmOracle = New OracleParameterCollection(mcmdSqlite.Parameters)
        End Sub

        Public ReadOnly Property Parameters() As OracleParameterCollection
            Get
                Return mprmOracle
            End Get
        End Property

        Public Property Transaction() As OracleTransaction
            Get
                Return mtrnOracle
            End Get
            Set(ByVal value As OracleTransaction)
                mtrnOracle = value
                ' A Nothing value throws here because its SQLite transaction is read from it; the
                ' framework's OracleCommand accepts Nothing to clear the transaction.
                mcmdSqlite.Transaction = value.mtrnSqlite
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return mcmdSqlite.ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(mcmdSqlite.ExecuteReader())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            mcmdSqlite.Dispose()
        End Sub

    End Class

    ''' <summary>
    ''' Only AddWithValue is offered; the framework's collection also has Add, Count, indexers and
    ''' the other IList members.
    ''' </summary>
    Public NotInheritable Class OracleParameterCollection

        Private ReadOnly mprmSqlite As SqliteParameterCollection

        Friend Sub New(ByVal prmSqlite As SqliteParameterCollection)
            mprmSqlite = prmSqlite
        End Sub

        ''' <summary>
        ''' Returns nothing, unlike the framework's AddWithValue, which returns the OracleParameter
        ''' it adds.
        ''' </summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            mprmSqlite.AddWithValue(parameterName, value)
        End Sub

    End Class

    ' Hands each member on to the SQLite reader, so that DataTable.Load reads it as it reads
    ' the framework's OracleDataReader.
    Public NotInheritable Class OracleDataReader
        Inherits Common.DbDataReader

        Private ReadOnly mdrdSqlite As SqliteDataReader

        Friend Sub New(ByVal drdSqlite As SqliteDataReader)
            mdrdSqlite = drdSqlite
        End Sub

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return mdrdSqlite.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return mdrdSqlite.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return mdrdSqlite.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return mdrdSqlite.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return mdrdSqlite.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return mdrdSqlite(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return mdrdSqlite(name)
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return mdrdSqlite.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return mdrdSqlite.NextResult()
        End Function

        Public Overrides Sub Close()
            mdrdSqlite.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return mdrdSqlite.GetSchemaTable()
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return mdrdSqlite.GetOrdinal(name)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return mdrdSqlite.GetValues(values)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mdrdSqlite.GetEnumerator()
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return mdrdSqlite.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return mdrdSqlite.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return mdrdSqlite.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return mdrdSqlite.GetByte(ordinal)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return mdrdSqlite.GetChar(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return mdrdSqlite.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return mdrdSqlite.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return mdrdSqlite.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return mdrdSqlite.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return mdrdSqlite.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return mdrdSqlite.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return mdrdSqlite.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return mdrdSqlite.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return mdrdSqlite.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return mdrdSqlite.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return mdrdSqlite.GetName(ordinal)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return mdrdSqlite.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return mdrdSqlite.GetValue(ordinal)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return mdrdSqlite.IsDBNull(ordinal)
        End Function

    End Class

End Namespace

' STAND-IN for the Jet OLE DB provider (System.Data.OleDb), which Mono does not have: its
' OleDbConnection throws in the constructor. Only the members that SISNAV2000 calls. The SQL goes on
' to Mono.Data.Sqlite, on the file that "Data Source=" names: SISNAV2000.mdb beside the program is,
' here, an SQLite database holding the table CADNOMES (NOME, SENHA).
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public ConnectionString As String
        Friend CN As SqliteConnection

        Public Sub Open()
            Dim ARQ As String = Mid(ConnectionString, InStr(ConnectionString, "Data Source=") + 12)
            CN = New SqliteConnection("Data Source=" & ARQ.Replace("\", "/"))
            CN.Open()
        End Sub

        Public Sub Close()
            CN.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private CMD As SqliteCommand

        Public Sub New(ByVal SQL As String, ByVal CN As OleDbConnection)
            CMD = New SqliteCommand(SQL, CN.CN)
        End Sub

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return CMD.Parameters
            End Get
        End Property

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(CMD.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return CMD.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataReader
        Private DR As SqliteDataReader

        Friend Sub New(ByVal DR As SqliteDataReader)
            Me.DR = DR
        End Sub

        Public Function Read() As Boolean
            Return DR.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal NOME As String) As Object
            Get
                Return DR(NOME)
            End Get
        End Property
    End Class

End Namespace

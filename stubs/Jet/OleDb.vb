' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which does not exist on Linux.
' It keeps the System.Data.OleDb names that the program calls and does the work on the SQLite file
' that Data Source names, through Mono.Data.Sqlite, turning Jet's SQL into SQLite's where the two
' differ.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim sFile As String = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Connection = New SqliteConnection("Data Source=" & sFile.Replace("\"c, "/"c) & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly m_cmd As SqliteCommand
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            ' SQLite takes a bare column named index for the keyword; in brackets it is a name.
            m_cmd = New SqliteCommand(Regex.Replace(cmdText, "(?<![\[\w])index(?![\w\]])", "[index]", RegexOptions.IgnoreCase), connection.Connection)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            BindParameters()
            Return New OleDbDataReader(m_cmd.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            BindParameters()
            Return m_cmd.ExecuteNonQuery()
        End Function

        Public Sub Dispose()
            m_cmd.Dispose()
        End Sub

        ' Jet binds its ? placeholders by position, whatever the parameters are named.
        Private Sub BindParameters()
            m_cmd.Parameters.Clear()
            For Each value As Object In Parameters.Values
                m_cmd.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly m_reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            m_reader = reader
        End Sub

        Public Function Read() As Boolean
            Return m_reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return m_reader(name)
            End Get
        End Property

        Public Sub Close()
            m_reader.Close()
        End Sub
    End Class

End Namespace

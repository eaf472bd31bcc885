' Stand-in for System.Data.OleDb and the Jet engine, which Mono does not have: only the members the
' program calls, handing the work on to SQLite through Mono.Data.Sqlite. The build compiles it into
' the program where the real OleDb is absent (not on Windows); the program's own code then binds
' these classes ahead of System.Data's.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        ''' <summary>
        ''' Only the Data Source counts; |DataDirectory| is the folder AppDomain data "DataDirectory"
        ''' names, else the program's folder. A missing file fails to open, as it does with Jet.
        ''' </summary>
        Public Sub New(connectionString As String)
            Dim dir As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
            If dir Is Nothing Then dir = AppDomain.CurrentDomain.BaseDirectory
            Dim file As String = Regex.Match(connectionString, "Data Source\s*=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            file = file.Replace("|DataDirectory|", dir & "/").Replace("\", "/")
            Sqlite = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        ''' <summary>Jet binds by position: the name is not kept.</summary>
        Public Sub AddWithValue(parameterName As String, value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property CommandType As CommandType
        Public Property CommandTimeout As Integer
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        ''' <summary>As Jet does: every @name is a parameter, and they bind in the order they were added.</summary>
        Private Function ToSqlite() As SqliteCommand
            Dim sql As String = Regex.Replace(CommandText, "@\w+", "?")
            Dim cmd As New SqliteCommand(sql, Connection.Sqlite)
            For Each value As Object In Parameters
                Dim p As New SqliteParameter()
                If TypeOf value Is Single Then
                    ' A SINGLE column keeps the value as it was typed (160,575), not its binary double.
                    p.Value = CDbl(CDec(value))
                ElseIf TypeOf value Is String AndAlso CStr(value).Contains(ChrW(0)) Then
                    ' SQLite gives text back only up to its first NUL: such text goes in whole as a blob.
                    p.DbType = DbType.Binary
                    p.Value = Text.Encoding.UTF8.GetBytes(CStr(value))
                Else
                    p.Value = value
                End If
                cmd.Parameters.Add(p)
            Next
            Return cmd
        End Function
    End Class

    Public Class OleDbDataReader
        Friend ReadOnly Rows As SqliteDataReader

        Friend Sub New(rows As SqliteDataReader)
            Me.Rows = rows
        End Sub

        Public Function Read() As Boolean
            Return Rows.Read()
        End Function

        Public Sub Close()
            Rows.Close()
        End Sub

        Public Function GetOrdinal(name As String) As Integer
            Return Rows.GetOrdinal(name)
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(Rows.GetOrdinal(name))
            End Get
        End Property

        Public Function GetString(i As Integer) As String
            Return CStr(GetValue(i))
        End Function

        ''' <summary>Text kept as a blob (see OleDbCommand) comes back as text.</summary>
        Friend Function GetValue(i As Integer) As Object
            If Rows.IsDBNull(i) Then Return DBNull.Value
            Try
                Dim bytes(CInt(Rows.GetBytes(i, 0, Nothing, 0, 0)) - 1) As Byte
                Rows.GetBytes(i, 0, bytes, 0, bytes.Length)
                Return Text.Encoding.UTF8.GetString(bytes)
            Catch ex As InvalidCastException
                Return Rows.GetValue(i)
            End Try
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(table As DataTable) As Integer
            Dim reader As OleDbDataReader = SelectCommand.ExecuteReader()
            For i As Integer = 0 To reader.Rows.FieldCount - 1
                table.Columns.Add(reader.Rows.GetName(i), reader.Rows.GetFieldType(i))
            Next
            While reader.Read()
                Dim values(reader.Rows.FieldCount - 1) As Object
                For i As Integer = 0 To values.Length - 1
                    values(i) = reader.GetValue(i)
                Next
                table.Rows.Add(values)
            End While
            reader.Close()
            Return table.Rows.Count
        End Function
    End Class

End Namespace

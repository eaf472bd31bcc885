' Wraps database access over OleDb: each method taking connString builds one SQL statement, opens
' its own connection, runs the statement, closes the connection and returns its outcome. Table and
' column names are joined into the SQL text, while values go in as parameters that OleDb binds by
' position, so their add order must match the placeholders. GetRecords and GetRecordsByID pass
' their command to GetBindingSource, which loads a DataTable for grid binding, and ConnectMyDB
' hands that result to a DataGridView. Most methods catch failures and show a message box;
' CheckMultiRecord lets them throw.
Imports System.Data.OleDb
Imports System.Windows.Forms
Public Class clsOleDB

    ''' <summary>
    ''' Fills a new DataTable through an adapter on cmd and wraps it in a BindingSource; the adapter
    ''' opens and closes cmd's connection itself when it is closed. result reports success: a
    ''' failing Fill shows the error and returns Nothing with result False.
    ''' </summary>
    Public Shared Function GetBindingSource(cmd As OleDbCommand, ByRef result As Boolean) As BindingSource
        Try
            Dim bs As New BindingSource()

            Dim da = New OleDbDataAdapter(cmd)
            Dim dt As New DataTable()
            ' Set on the caller's command, so the 240-second limit stays on it after this call
            ' returns.
            cmd.CommandTimeout = 240

            Try
                da.Fill(dt)
            Catch ex As Exception
                MsgBox(ex.Message, vbInformation, "Errore in GetBindingSource")
                result = False
                Return Nothing
            End Try
            bs.DataSource = dt
            result = True
            Return bs
        Catch ex As Exception
            result = False
            Return Nothing

        End Try
    End Function

    ''' <summary>
    ''' Inserts one row and returns True when the provider reports at least one affected row. tab is
    ''' pasted into the SQL text, while values travel as parameters. After an exception the message
    ''' is shown and the function ends without Return, which yields False.
    ''' </summary>
    Public Function InsertNewRecord(connString As String, tab As String, _
                v1 As String, v2 As UInt32, v3 As String, v4 As UInt32, _
                vf As Single, v5 As String, v6 As String, snb As Integer) As Boolean
        ' v1 = Ident
        ' v2 = Code
        ' v3 = NomeArea
        ' v4 = CodeArea
        ' vf = Frequenza
        ' v5 = Parametri
        ' v6 = Note
        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()
        ' OleDb binds parameters by position, not by name, so the eight AddWithValue calls below
        ' must follow the placeholder order here; their differing names have no effect.
        Dim sql = "INSERT INTO " & tab & " (Ident,Codice,NomeArea,CodiceArea,Frequenza,Parametri,NoteDiInstallazione,Seriale) VALUES(@v1,@v2,@v3,@v4,@vf,@v5,@v6,@snb)"
        cmd.Parameters.Clear()

        Try
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@Ident", v1)
                .Parameters.AddWithValue("@Codice", v2)
                .Parameters.AddWithValue("@NomeArea", v3)
                .Parameters.AddWithValue("@CodiceArea", v4)
                .Parameters.AddWithValue("@Frequenza", vf)
                .Parameters.AddWithValue("@Parametri", v5)
                .Parameters.AddWithValue("@NoteDiInstallazione", v6)
                .Parameters.AddWithValue("@Seriale", snb)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            ' ExecuteNonQuery gives the affected-row count; 0 means the insert wrote nothing.
            Dim nb As Integer = cmd.ExecuteNonQuery()
            con.Close()
            If nb = 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            ' Closing here releases the connection when Open or ExecuteNonQuery fails.
            con.Close()
            MsgBox(ex.Message, vbInformation, "Error")
        End Try
    End Function

    ''' <summary>
    ''' Rewrites every data column of the row whose id matches, returning True only when the
    ''' affected-row count is nonzero, so an id with no row gives False.
    ''' </summary>
    Public Function UpdateRecordPar(connString As String, id As UInteger, tab As String, _
              v1 As String, v2 As UInt32, v3 As String, v4 As UInt32, vf As Single, v5 As String, v6 As String, snb As Integer) As Boolean
        ' v1 = Ident
        ' v2 = Code
        ' v3 = NomeArea
        ' v4 = CodeArea
        ' vf = Frequenza
        ' v5 = Parametri
        ' v6 = Note

        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()
        Dim sql = "UPDATE " & tab & " SET Ident = @v1, Codice = @v2, NomeArea = @v3, CodiceArea = @v4, Frequenza = @vf, Parametri = @v5, NoteDiInstallazione = @v6, Seriale = @snb WHERE id = @id"
        cmd.Parameters.Clear()

        Try
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@Ident", v1)
                .Parameters.AddWithValue("@Codice", v2)
                .Parameters.AddWithValue("@NomeArea", v3)
                .Parameters.AddWithValue("@CodiceArea", v4)
                .Parameters.AddWithValue("@Frequenza", vf)
                .Parameters.AddWithValue("@Parametri", v5)
                .Parameters.AddWithValue("@NoteDiInstallazione", v6)
                .Parameters.AddWithValue("@Seriale", snb)
                ' Added last because @id is the last placeholder in the UPDATE text; position, not
                ' the name, pairs them.
                .Parameters.AddWithValue("@ID", id)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            Dim nb As Integer = cmd.ExecuteNonQuery()
            con.Close()
            If nb = 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message, vbInformation, "Error")
        End Try
    End Function

    ''' <summary>
    ''' id = 0 selects an INSERT of a new row; any other id updates that row. The twelve values are
    ''' bound in the same order for both statements. On an exception the message is shown and False
    ''' is returned.
    ''' </summary>
    Public Function UpdateOrCreateRecordArea(connString As String, id As UInteger, tab As String, _
              v1 As String, v2 As UInt32, v3 As String, v4 As String, v5 As Integer, v6 As String, v7 As String, v8 As UInt32, v9 As Boolean, v10 As Boolean, v11 As Boolean, _
              v12 As String) As Boolean

        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()

        Dim sql As String = ""
        If id = 0 Then
            sql = "INSERT INTO " & tab & " (NomeArea,CodiceArea,MyPassword,Banda,IndiceBanda,FrequenzaTx,PassoCanale,VelocitaTx,UseGeneric,UseSafe,UseSos,NoteArea) VALUES(@v1,@v2,@v3,@v4,@v5,@v6,@v7,@v8,@v9,@v10,@v11,@v12)"
        Else
            sql = "UPDATE " & tab & " SET NomeArea = @v1, CodiceArea = @v2, MyPassword = @v3, Banda = @v4, IndiceBanda = @v5, FrequenzaTx = @v6,PassoCanale = @v7, VelocitaTx= @v8, UseGeneric = @v9, UseSafe = @v10, UseSos = @v11, NoteArea = @v12 WHERE id = @id"

        End If

        cmd.Parameters.Clear()

        Try
            With cmd
                ' V1 - V12 = NomeArea, CodiceArea, Password, Banda, IndiceBanda, FreqTx, PassoCanale,Velocita, UseGen, UseSafe,UseSos,Note
                .CommandText = sql
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@NomeArea", v1)
                .Parameters.AddWithValue("@CodiceArea", v2)
                .Parameters.AddWithValue("@MyPassword", v3)
                .Parameters.AddWithValue("@Banda", v4)
                .Parameters.AddWithValue("@IndiceBanda", v5)
                .Parameters.AddWithValue("@FrequenzaTx", v6)
                .Parameters.AddWithValue("@PassoCanale", v7)
                .Parameters.AddWithValue("@VelocitaTx", v8)
                .Parameters.AddWithValue("@UseGeneric", v9)
                .Parameters.AddWithValue("@UseSafe", v10)
                .Parameters.AddWithValue("@UseSos", v11)
                .Parameters.AddWithValue("@NoteArea", v12)

                ' id is unsigned, so id > 0 is exactly the UPDATE case chosen above; the INSERT
                ' has twelve placeholders and must get no thirteenth value.
                If id > 0 Then
                    .Parameters.AddWithValue("@ID", id)
                End If

                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim nb As Integer = cmd.ExecuteNonQuery()
            con.Close()
            If nb = 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Error")
        End Try
    End Function

    ''' <summary>
    ''' Sets one column of the row with the given id. Both tab and colname are pasted into the SQL
    ''' text, and colval is sent as a string, leaving conversion to the column's type to the
    ''' provider.
    ''' </summary>
    Public Function UpdateColumn(connString As String, id As UInteger, tab As String, colname As String, colval As String) As Boolean

        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()
        Dim sql As String = "UPDATE " & tab & " SET " & colname & " = @colval WHERE id = @id"

        cmd.Parameters.Clear()

        Try
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                ' The parameter is named after colname, yet it fills @colval because it is the
                ' first value added.
                .Parameters.AddWithValue(colname, colval)
                .Parameters.AddWithValue("@ID", id)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim nb As Integer = cmd.ExecuteNonQuery()
            con.Close()
            If nb = 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Error")
        End Try

    End Function

    ''' <summary>
    ''' Deletes the row with the given ID and returns True only if one or more rows were removed.
    ''' </summary>
    Function DeleteRecord(connString As String, id As UInteger, tab As String) As Boolean
        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()
        Dim sql = "DELETE FROM " & tab & " WHERE ID = @id"

        cmd.Parameters.Clear()

        Try
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                ' Named @Ident but bound to @id, the only placeholder, by position.
                .Parameters.AddWithValue("@Ident", id)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            Dim nb As Integer = cmd.ExecuteNonQuery()
            con.Close()
            If nb = 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shared, so it needs no instance. Runs SELECT * on tab through GetBindingSource. Any failure
    ''' ends in the Catch below with a message and Nothing; a failed Fill therefore shows two
    ''' messages, one from GetBindingSource and one here.
    ''' </summary>
    Public Shared Function GetRecords(connString As String, tab As String) As BindingSource
        Dim sql As String = "SELECT * FROM " & tab
        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()
        Dim da As New OleDbDataAdapter

        cmd.Parameters.Clear()
        Try
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim bs As BindingSource
            Dim isOK As Boolean = False

            bs = GetBindingSource(cmd, isOK)

            con.Close()
            If bs IsNot Nothing And isOK Then
                Return bs
            Else
                ' Thrown only to reach the Catch below, so a failed load is reported like any
                ' other error.
                Throw (New Exception("Nessun BindingSource"))
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Errore nella ricerca record")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Like GetRecords but limited to the row whose ID equals id; the parameter name YourId plays
    ''' no part, since OleDb matches by position.
    ''' </summary>
    Public Function GetRecordsByID(connString As String, tab As String, id As UInteger) As BindingSource

        Dim sql As String = "SELECT * FROM " & tab & " WHERE ID = @id"
        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()
        Dim da As New OleDbDataAdapter

        cmd.Parameters.Clear()
        Try
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("YourId", id)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim bs As BindingSource
            Dim isOK As Boolean = False

            bs = GetBindingSource(cmd, isOK)

            con.Close()
            If bs IsNot Nothing And isOK Then
                Return bs
            Else
                Throw (New Exception("Nessun BindingSource"))
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Errore nella ricerca record")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The connection opened here only checks that connString can be opened; GetRecords opens its
    ''' own. If GetRecords fails, the grid's DataSource becomes Nothing and the function still
    ''' returns True.
    ''' </summary>
    Function ConnectMyDB(connString As String, tabname As String, ByRef mydgw As DataGridView) As Boolean
        Dim con As New OleDbConnection(connString)
        Try
            If (con.State = ConnectionState.Closed) Then
                con.Open()
            End If
            If (mydgw IsNot Nothing) Then
                mydgw.DataSource = GetRecords(connString, tabname)
            End If
            con.Close()
            Return True

        Catch ex As Exception
            MsgBox("Connessione impossibile! ")
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Looks up rows where column ncol equals id, with both tab and ncol pasted into the SQL. Each
    ''' match overwrites myID, so the last row's ID wins; with no match myID keeps its value and
    ''' False is returned.
    ''' </summary>
    Public Function CheckReadRecord(connString As String, id As String, tab As String, ByRef myID As UInteger, ncol As String) As Boolean

        Dim sql As String = "SELECT * FROM " & tab & " WHERE " & ncol & " = @id"

        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()

        Try
            cmd.Parameters.Clear()
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@ncol", id)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim reader As OleDbDataReader = cmd.ExecuteReader()
            Dim trovato As Boolean = False
            While reader.Read()
                ' Implicit conversion to UInteger: a null or negative ID throws and ends in the
                ' Catch with False.
                myID = reader("ID")
                trovato = True
            End While
            reader.Close()
            con.Close()
            Return trovato

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Errore nella ricerca record!")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Finds rows whose Ident equals id and copies Parametri into strPara; with several matches the
    ''' last one's text is kept, and with none strPara is untouched and False is returned.
    ''' </summary>
    Public Function GetSingleRecordPar(connString As String, id As String, tab As String, ByRef strPara As String) As Boolean

        Dim sql As String = "SELECT * FROM " & tab & " WHERE Ident = @id"
        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()

        Try
            cmd.Parameters.Clear()
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@Ident", id)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim reader As OleDbDataReader = cmd.ExecuteReader()
            Dim ord As Integer
            Dim trovato As Boolean = False

            While reader.Read()
                ord = reader.GetOrdinal("Parametri")

                ' GetString throws on a null Parametri, which the Catch reports and turns into
                ' False.
                strPara = reader.GetString(ord)
                trovato = True
            End While
            reader.Close()
            con.Close()
            Return trovato

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Errore nella lettura del record!")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' A DBNull in a text column gives empty text. In any other column it fails the implicit
    ''' conversion and returns False, with the connection closed. Arguments assigned before that
    ''' column keep their new values.
    ''' </summary>
    Public Function GetSingleRecordArea(connString As String, id As UInt64, tab As String, ByRef v1 As String, ByRef v2 As UInt32, ByRef v3 As String, _
                                        ByRef v4 As String, ByRef v5 As Integer, ByRef v6 As String, ByRef v7 As String, ByRef v8 As UInt32, ByRef v9 As Boolean, _
                                        ByRef v10 As Boolean, ByRef v11 As Boolean, ByRef v12 As String) As Boolean

        Dim sql As String = "SELECT * FROM " & tab & " WHERE ID = @id"
        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()

        Try
            cmd.Parameters.Clear()
            With cmd
                .CommandText = sql
                .CommandType = CommandType.Text
                .Parameters.AddWithValue("@ID", id)
                .Connection = con
            End With

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim reader As OleDbDataReader = cmd.ExecuteReader()

            Dim trovato As Boolean = False

            While reader.Read()
                v1 = reader("NomeArea") & ""
                v2 = reader("CodiceArea")
                v3 = reader("MyPassword") & ""
                v4 = reader("Banda") & ""
                v5 = reader("IndiceBanda")
                v6 = reader("FrequenzaTx") & ""
                v7 = reader("PassoCanale") & ""
                v8 = reader("VelocitaTx")
                v9 = reader("UseGeneric")
                v10 = reader("UseSafe")
                v11 = reader("UseSos")
                v12 = reader("NoteArea") & ""
                trovato = True
                ' Leaves after the first matching row, so later rows with the same ID are never
                ' read.
                Exit While
            End While
            reader.Close()
            con.Close()
            Return trovato

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Errore nella lettura del record!")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a Jet 4.0 connection string; |DataDirectory| is replaced at open time by the
    ''' application's data directory, so "db1.mdb" points to db1.mdb in that folder.
    ''' </summary>
    Public Function CreateConnOledb(dbname As String) As String
        Dim cst As String
        cst = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= |DataDirectory|\" & dbname & ";"
        Return cst
    End Function

    ''' <summary>
    ''' Counts the rows whose Ident equals id by reading them one at a time. With no Try here, a bad
    ''' table name or a connection failure throws to the caller instead of showing a message.
    ''' </summary>
    Public Function CheckMultiRecord(connString As String, id As UInt64, tab As String) As UInt32

        Dim sql As String = "SELECT * FROM " & tab & " WHERE Ident = @id"
        Dim con As New OleDbConnection(connString)
        Dim cmd As New OleDbCommand()
        Dim num As Integer

        cmd.Parameters.Clear()

        With cmd
            .CommandText = sql
            .CommandType = CommandType.Text
            .Parameters.AddWithValue("@Ident", id)
            .Connection = con
        End With

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        Dim reader As OleDbDataReader = cmd.ExecuteReader()
        num = 0
        While reader.Read()
            num += 1
        End While
        con.Close()
        Return num

    End Function

End Class

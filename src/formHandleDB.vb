''' <summary>
''' Form that binds one table of an OLE DB database to DataGridView1 through clsOleDB, copies the
''' entered row into text boxes, and lets the user delete, update, insert, check or read records,
''' handing a read record to the caller through evAreaAvailable or evParamAvailable.
''' </summary>
Public Class formHandleDB
    ''' <summary>
    ''' Built by ConnectDb from lblDB.Text; every later clsDB call reuses it, so record actions rely
    ''' on ConnectDb having run at least once.
    ''' </summary>
    Private connString As String
    Private clsDB As clsOleDB = New clsOleDB
    ''' <summary>
    ''' Last row entered in the grid, set by RowEnter; it stays Nothing until a row is entered, and
    ''' btnSaveNote_Click uses it both as a guard and for the row index.
    ''' </summary>
    Private SelRow As DataGridViewRow
    ''' <summary>
    ''' Name of the open table, compared with NTABAREA and NTABPAR to pick the column layout, the
    ''' note cell and which read event is raised.
    ''' </summary>
    Private tabSelect As String
    Public Enum mydb As Integer
        aree
        parametri
        codrete
    End Enum

    ''' <summary>
    ''' Combo index 0 stands for the area table and 1 for the parameter table, the same mapping
    ''' cbTabel_SelectedIndexChanged uses; setting SelectedIndex here raises that handler, so
    ''' ConnectDb already runs inside the constructor, before Load.
    ''' </summary>
    Public Sub New(ByVal namedb As String, ByVal nametab As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If (namedb = Nothing Or nametab = Nothing) Then
            Me.Dispose()
        Else
            lblDB.Text = namedb
            tabSelect = nametab

            cbTabel.Items.Add("Tabella Aree")
            cbTabel.Items.Add("Tabella Parametri")
            ' A name matching neither constant leaves the combo unselected, keeps tabSelect as
            ' given and leaves the label with its designer text.
            If nametab = NTABAREA Then
                cbTabel.SelectedIndex = 0
                lblNomeIdent.Text = "Nome Area"
            ElseIf nametab = NTABPAR Then
                cbTabel.SelectedIndex = 1
                lblNomeIdent.Text = "Ident"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Disposing on close means a closed instance cannot be shown again; the caller must create a
    ''' new form.
    ''' </summary>
    Private Sub formHandleDB_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Column widths are set only after a successful connect, because the grid columns exist only
    ''' once a data source is bound; the font is applied either way.
    ''' </summary>
    Private Sub formHandleDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myret As Boolean
        'Debug
        pnlDebug.Visible = False

        'Funzione di connessione Db
        myret = ConnectDb()

        'Settaggio grafico
        If myret Then
            DataGridView1.Columns(1).Width = TextBox1.Width
            DataGridView1.Columns(2).Width = TextBox1.Width
            DataGridView1.Columns(5).Width = TextBox1.Width
            DataGridView1.Columns(8).Width = TextBox1.Width
        End If

        DataGridView1.Font = TextBox1.Font

        If myret = False Then
            MsgBox("Controllare il nome del database e della tabella da aprire!")
        End If

    End Sub

    ''' <summary>
    ''' Column 0 is hidden in both layouts. The layouts are positional: the parameter table needs at
    ''' least 9 columns and the area table at least 13, otherwise the indexer throws. The result is
    ''' always True, so ConnectDb's outcome rests on the binding alone.
    ''' </summary>
    Private Function SetDataGrid(ByVal tabname As String) As Boolean
        Dim i As Integer = 0

        DataGridView1.Columns(0).Visible = False

        If tabname = NTABPAR Then
            DataGridView1.Columns(2).HeaderText = "Codice Pocket"
            DataGridView1.Columns(3).HeaderText = "Nome Area"
            DataGridView1.Columns(3).Visible = False
            DataGridView1.Columns(4).HeaderText = "Codice Area"
            DataGridView1.Columns(4).Visible = False
            DataGridView1.Columns(5).HeaderText = "Frequenza"
            DataGridView1.Columns(6).Visible = False
            DataGridView1.Columns(7).HeaderText = "Note di Installazione"
            DataGridView1.Columns(8).HeaderText = "Serial Number"

        ElseIf tabname = NTABAREA Then
            DataGridView1.Columns(1).HeaderText = "Nome Area"
            DataGridView1.Columns(2).HeaderText = "Codice Area"
            DataGridView1.Columns(3).HeaderText = "Password"
            DataGridView1.Columns(4).HeaderText = "Banda"
            DataGridView1.Columns(5).HeaderText = "Indice"
            DataGridView1.Columns(5).Visible = False
            DataGridView1.Columns(6).HeaderText = "Frequenza Tx"
            DataGridView1.Columns(7).HeaderText = "Passo di Canale"
            DataGridView1.Columns(8).HeaderText = "Velocità di Tx"
            DataGridView1.Columns(9).HeaderText = "Impiego Generico"
            DataGridView1.Columns(10).HeaderText = "Attivazioni Protette"
            DataGridView1.Columns(11).HeaderText = "Impiego per SOS"
            DataGridView1.Columns(12).HeaderText = "Note di Installazione"

        End If

        Return True
    End Function

    Private Function ConnectDb() As Boolean

        ' Both names must be non-empty; VB's And evaluates both sides.
        If ((lblDB.Text <> "") And (tabSelect <> "")) Then
            ' Clearing the source first makes the IsNot Nothing test on the next line reflect only
            ' this call's binding, not a table left from an earlier one.
            DataGridView1.DataSource = Nothing
            connString = clsDB.CreateConnOledb(lblDB.Text)
            ConnectDb = clsDB.ConnectMyDB(connString, tabSelect, DataGridView1) And DataGridView1.DataSource IsNot Nothing
            If ConnectDb = True Then
                ConnectDb = SetDataGrid(tabSelect)
            End If
        Else
            ConnectDb = False
        End If


    End Function

    Private Sub btnConnectDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectDB.Click
        Dim ret As Boolean = False

        ret = ConnectDb()
        If ret = False Then
            MsgBox("Controllare il nome del database e della tabella da aprire!")
        End If

    End Sub


    ''' <summary>
    ''' The ID comes from txtIdRecord, filled by RowEnter or typed; the grid is not reloaded after a
    ''' deletion.
    ''' </summary>
    Private Sub btnClearRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearRecord.Click
        Dim ret As Boolean
        Dim myid As UInteger
        Dim myopt As Integer

        Try
            ' Both a failed CInt and a negative value assigned to the UInteger throw inside the
            ' Try; for example "-5" converts to -5, overflows UInteger and shows "ID non valido!".
            myid = CInt(txtIdRecord.Text)
        Catch mye As Exception
            MsgBox("ID non valido!")
            Exit Sub
        End Try

        ' Confirmation comes before the validity check, so "0" parses, is confirmed, and is then
        ' rejected with "Riferimenti errati o mancanti!".
        myopt = MsgBox("Il record selezionato sarà completamente" & vbCrLf & "cancellato dal database!" & vbCrLf & vbCrLf & "Confermi?", vbYesNo, "Attenzione")
        If myopt = vbNo Then
            Exit Sub
        End If

        If ((lblDB.Text <> "") And (tabSelect <> "") And myid <> 0) Then
            ret = clsDB.DeleteRecord(connString, CInt(txtIdRecord.Text), tabSelect)
            If ret = False Then
                MsgBox("Errore durante la cancellazione!")
            End If
        Else
            MsgBox("Riferimenti errati o mancanti!")
        End If
    End Sub

    ''' <summary>
    ''' Fires on every row entry, including the first row after binding; it assumes cell 0 holds a
    ''' numeric record ID.
    ''' </summary>
    Private Sub DataGridView1_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        Dim myint As Integer
        Dim myuint As UInteger

        myint = e.RowIndex
        SelRow = DataGridView1.Rows(myint)

        myuint = DataGridView1.Rows(myint).Cells(0).Value
        txtIdRecord.Text = myuint.ToString

        ' An empty (null) cell shows as empty text.
        If tabSelect = NTABAREA Then
            txtIdSelect.Text = DataGridView1.Rows(myint).Cells(1).Value & ""
            txtCodSelect.Text = DataGridView1.Rows(myint).Cells(2).Value & ""
            txtNote.Text = DataGridView1.Rows(myint).Cells(12).Value & ""
        ElseIf tabSelect = NTABPAR Then
            txtIdSelect.Text = DataGridView1.Rows(myint).Cells(1).Value & ""
            txtCodSelect.Text = DataGridView1.Rows(myint).Cells(2).Value & ""
            txtNote.Text = DataGridView1.Rows(myint).Cells(7).Value & ""
        End If

    End Sub

    ''' <summary>
    ''' The ID is validated as in delete, but the CULng conversions of txtIdRecord, txtV2 and txtV4
    ''' on the update call sit outside the Try, so non-numeric text there throws instead of showing
    ''' a message.
    ''' </summary>
    Private Sub btnSaveDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDB.Click
        Dim ret As Boolean
        Dim mymyid As UInteger
        Dim mypword As Integer

        Try
            mymyid = CInt(txtIdRecord.Text)
        Catch mye As Exception
            MsgBox("ID non valido!")
            Exit Sub
        End Try

        ' Fixed value 3333 passed as the last argument of the update and insert calls.
        mypword = 3333

        If ((lblDB.Text <> "") And (tabSelect <> "") And mymyid <> 0) Then
            ret = clsDB.UpdateRecordPar(connString, CULng(txtIdRecord.Text), tabSelect, txtV1.Text, CULng(txtV2.Text), txtV3.Text, CULng(txtV4.Text), txtVf.Text, txtV5.Text, txtV6.Text, mypword)
            If ret = False Then
                MsgBox("Errore durante l'aggiornamento!")
            End If
        Else
            MsgBox("Riferimenti errati o mancanti!")
        End If

    End Sub

    ''' <summary>
    ''' Unlike the update, every field goes to InsertNewRecord as raw text, and no record ID is
    ''' needed.
    ''' </summary>
    Private Sub btnAddRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRecord.Click
        Dim ret As Boolean

        Dim mypword As Integer
        mypword = 3333

        If ((lblDB.Text <> "") And (tabSelect <> "")) Then
            ret = clsDB.InsertNewRecord(connString, tabSelect, txtV1.Text, txtV2.Text, txtV3.Text, txtV4.Text, txtVf.Text, txtV5.Text, txtV6.Text, mypword)
            If ret = False Then
                MsgBox("Errore durante l'inserimento!")
            End If
        Else
            MsgBox("Riferimenti errati o mancanti!")
        End If
    End Sub

    ''' <summary>
    ''' Index 0 selects the area table and 1 the parameter table; any other index keeps the current
    ''' tabSelect. The grid is rebound after each change.
    ''' </summary>
    Private Sub cbTabel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTabel.SelectedIndexChanged
        Dim myint As Integer

        myint = cbTabel.SelectedIndex
        Select Case myint
            Case 0
                tabSelect = NTABAREA
                lblNomeIdent.Text = "Nome Area"
            Case 1
                tabSelect = NTABPAR
                lblNomeIdent.Text = "Ident"
            Case 2

        End Select

        Dim ret As Boolean = False
        ret = ConnectDb()
        If ret = False Then
            MsgBox("Controllare il nome del database e della tabella da aprire!")
        End If
    End Sub

    ''' <summary>
    ''' The grid cell is written first, then the same text is stored in column NoteArea or
    ''' NoteDiInstallazione of the record whose ID is in txtIdRecord.
    ''' </summary>
    Private Sub btnSaveNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNote.Click
        Dim i As Integer
        Dim ret As Boolean

        If SelRow Is Nothing Then Exit Sub
        i = SelRow.Index

        If tabSelect = NTABAREA Then
            DataGridView1.Rows(i).Cells(12).Value = txtNote.Text
            ret = clsDB.UpdateColumn(connString, CULng(txtIdRecord.Text), tabSelect, "NoteArea", txtNote.Text)

        ElseIf tabSelect = NTABPAR Then
            DataGridView1.Rows(i).Cells(7).Value = txtNote.Text
            ret = clsDB.UpdateColumn(connString, CULng(txtIdRecord.Text), tabSelect, "NoteDiInstallazione", txtNote.Text)

        End If
        ' If tabSelect matches neither table, ret keeps its default False and the error message is
        ' shown.
        If ret = False Then
            MsgBox("Errore durante l'aggiornamento!")
        End If
    End Sub

    ''' <summary>
    ''' Carries the twelve values GetSingleRecordArea fills, in the same order.
    ''' </summary>
    Public Event evAreaAvailable(ByVal v1 As String, ByVal v2 As UInteger, ByVal v3 As String, ByVal v4 As String, ByVal v5 As Integer, _
                                ByVal v6 As String, ByVal v7 As String, ByVal v8 As UInteger, ByVal v9 As Boolean, ByVal v10 As Boolean, _
                                ByVal v11 As Boolean, ByVal v12 As String)

    ''' <summary>
    ''' Raised with the single text GetSingleRecordPar returns; the ByRef parameter lets a handler
    ''' change the local Parms.
    ''' </summary>
    Public Event evParamAvailable(ByRef mystr As String)


    ''' <summary>
    ''' Area records are looked up by record ID, parameter records by the text in txtIdSelect, grid
    ''' column 1. Handlers run during RaiseEvent, before the form closes, and the form closes
    ''' whether or not the read succeeded.
    ''' </summary>
    Private Sub btnRdRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRdRecord.Click
        Dim ret As Boolean
        If tabSelect = NTABAREA Then

            Dim v1 As String = ""
            Dim v2 As UInteger = 0
            Dim v3 As String = ""
            Dim v4 As String = ""
            Dim v5 As Integer = 0
            Dim v6 As String = ""
            Dim v7 As String = ""
            Dim v8 As UInteger = 0
            Dim v9 As Boolean = False
            Dim v10 As Boolean = False
            Dim v11 As Boolean = False
            Dim v12 As String = ""

            ' The area record is read by record ID; an empty ID reads as 0. The event is raised
            ' only when the read succeeds.
            ret = clsDB.GetSingleRecordArea(connString, CULng(Val(txtIdRecord.Text)), tabSelect, v1, v2, v3, v4, v5, v6, v7, v8, v9, v10, v11, v12)
            If ret = True Then
                RaiseEvent evAreaAvailable(v1, v2, v3, v4, v5, v6, v7, v8, v9, v10, v11, v12)
            End If

            Me.Close()
        ElseIf tabSelect = NTABPAR Then
            Dim Parms As String = ""
            ' Parameter records are looked up by the text in txtIdSelect, not by ID.
            ret = clsDB.GetSingleRecordPar(connString, txtIdSelect.Text, tabSelect, Parms)
            If ret = True Then
                RaiseEvent evParamAvailable(Parms)
            End If

            Me.Close()
        End If
    End Sub

    Private Sub btnCheckRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckRecord.Click
        Dim ret As Boolean
        Dim mynumRec As UInteger = 0

        ' The record ID goes through CULng before being sent as text, so non-numeric input throws
        ' here. The lookup column is "ID".
        ret = clsDB.CheckReadRecord(connString, CStr(CULng(txtIdRecord.Text)), tabSelect, mynumRec, "ID")
        If ret = False Then
            MsgBox("Il record non esiste!")
        End If
    End Sub

    Private Sub btnGetRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRecord.Click

    End Sub

    ''' <summary>
    ''' CheckMultiRecord returns a count for the ID; for example a count of 3 shows "Ci sono 3
    ''' record!" and 0 shows the not-found message.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mynum As UInteger
        mynum = clsDB.CheckMultiRecord(connString, CULng(txtIdRecord.Text), tabSelect)
        If mynum = 0 Then
            MsgBox("Il record non esiste!")
        Else
            MsgBox("Ci sono " & mynum.ToString & " record!")
        End If
    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, which disposes the form.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class

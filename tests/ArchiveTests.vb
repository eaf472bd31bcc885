''' <summary>
''' A fresh archive made from the shipped schema (src/PktDBRadio.sql) in a folder of its own, which
''' |DataDirectory| names while the test runs.
''' </summary>
Friend Class Archive
    Implements IDisposable

    ''' <summary>
    ''' A GUID in "N" form (32 hex digits, no hyphens) gives each Archive its own folder, so no two
    ''' tests share a database file; Dispose removes the folder with everything in it.
    ''' </summary>
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "galretor-archive-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Conn As String = New clsOleDB().CreateConnOledb(nameDB)

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        ' The path climbs four folders from the test assembly's folder to reach the schema in src.
        Dim schema As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/PktDBRadio.sql")
        ' sqlite3 runs under sh so that the < redirection can feed the schema file to it. The
        ' single quotes keep the folder path as one word for the shell.
        Dim psi As New Diagnostics.ProcessStartInfo("sh", "-c ""sqlite3 '" & Folder & "/" & nameDB & "' < '" & schema & "'""") With {.UseShellExecute = False}
        Diagnostics.Process.Start(psi).WaitForExit()
        ' This is set only after the file has been made. Every connection built from here on,
        ' until Dispose, finds its database in this folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    ''' <summary>
    ''' CULng throws on an identifier that is not a number. The tests read the result as the number
    ''' of saved parameter records for that pocket.
    ''' </summary>
    Public Function Count(ByVal ident As String) As UInteger
        Return New clsOleDB().CheckMultiRecord(Conn, CULng(ident), NTABPAR)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' DataDirectory is cleared before the folder goes, so any later connection falls back to
        ' the program's folder instead of a deleted one.
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        IO.Directory.Delete(Folder, True)
    End Sub

End Class

Public Class ArchiveTests

    ''' <summary>
    ''' This fires the button's private handler as a click would. It then pumps 100 ms so the
    ''' archive window can load, and returns whatever instance the handler left in the form's evDB
    ''' field.
    ''' </summary>
    Private Shared Function ArchiveWindow(ByVal f As formBasePkt, ByVal button As String, ByVal sender As Object) As formHandleDB
        Line.Handler(f, button, sender, EventArgs.Empty)
        Pump(100)
        Return DirectCast(Line.Field(f, "evDB"), formHandleDB)
    End Function

    ''' <summary>
    ''' This counts rows in the grid's data source, not grid rows. The cast fails if the grid is
    ''' bound to anything but a BindingSource.
    ''' </summary>
    Private Shared Function Rows(ByVal db As formHandleDB) As Integer
        Return DirectCast(db.DataGridView1.DataSource, BindingSource).Count
    End Function

    ''' <summary>
    ''' Setting CurrentCell raises the grid's selection events. The 50 ms pump lets their handlers
    ''' fill the window's text boxes before the test reads them.
    ''' </summary>
    Private Shared Sub SelectRow(ByVal db As formHandleDB, ByVal row As Integer)
        db.DataGridView1.CurrentCell = db.DataGridView1.Rows(row).Cells(1)
        Pump(50)
    End Sub

    <Fact>
    Public Sub AWrittenPocketIsSavedOnceAndImportedAsItWas()
        RunUi(Sub()
                  Using archive As New Archive(), line As New Line(), answer As New Answer(DialogResult.Yes)
                      Dim f As formBasePkt = Line.Connected()
                      Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                      f.txtIdent.Text = "4660"
                      f.txtCode.Text = "77"
                      f.txtNote.Text = "ingresso"
                      Line.Handler(f, "btnWrite_Click", f.btnWrite, EventArgs.Empty)
                      ' WaitFor polls until the write reports it has finished. The label's text
                      ' becomes the failure message if it never does.
                      Assert.True(WaitFor(Function() f.lbl_Warning.Text.Contains("SCRITTURA PARAMETRI TERMINATA")), f.lbl_Warning.Text)
                      Assert.Equal(1UI, archive.Count("4660"))

                      ' An imported area with no frequency leaves the box empty; the record is still kept.
                      f.txtCode.Text = "78"
                      f.txtFTX1.Text = ""
                      ' The same identifier 4660 is written with code 78. The count stays 1, so
                      ' the earlier record is replaced rather than a second one added.
                      Line.Handler(f, "btnWrite_Click", f.btnWrite, EventArgs.Empty)
                      Assert.True(WaitFor(Function() f.lbl_Warning.Text.Contains("SCRITTURA PARAMETRI TERMINATA")), f.lbl_Warning.Text)
                      Assert.Equal(1UI, archive.Count("4660"))

                      ' The packet comes back byte for byte.
                      Dim kept As String = ""
                      Assert.True(New clsOleDB().GetSingleRecordPar(archive.Conn, "4660", NTABPAR, kept))
                      Assert.Equal(f.TxBuf, Text.Encoding.Default.GetBytes(kept))

                      ' The pocket then gets another input mapping, not saved: the import shows the record's.
                      Dim saved As Integer = f.cbInputSwitch2.SelectedIndex
                      f.cbInputSwitch2.SelectedIndex = saved + 1
                      ' With No, the third write still reaches the pocket but leaves the archive
                      ' record at the second write's state. The sync just after shows the pocket
                      ' holding saved + 1.
                      answer.Reply = DialogResult.No
                      Line.Handler(f, "btnWrite_Click", f.btnWrite, EventArgs.Empty)
                      Assert.True(WaitFor(Function() f.lbl_Warning.Text.Contains("SCRITTURA PARAMETRI TERMINATA")), f.lbl_Warning.Text)
                      Line.Handler(f, "btnSync_Click", f.btnRead, EventArgs.Empty)
                      Assert.Equal(saved + 1, f.cbInputSwitch2.SelectedIndex)

                      ' The code is set to 5 only so the import can be seen to overwrite it with
                      ' the record's 78.
                      f.txtCode.Text = "5"
                      Dim db As formHandleDB = ArchiveWindow(f, "btnDB_Click", f.btnDB)
                      Assert.Equal(1, Rows(db))
                      SelectRow(db, 0)
                      Assert.Equal("ingresso", db.txtNote.Text)
                      Line.Handler(db, "btnRdRecord_Click", db.btnRdRecord, EventArgs.Empty)
                      Assert.Equal("78", f.txtCode.Text)
                      Assert.Equal(saved, f.cbInputSwitch2.SelectedIndex)
                      ' Reading a record into the main window disposes the archive window, so a
                      ' later step has to open a new one.
                      Assert.True(db.IsDisposed)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub AnAreaMadeAndEditedInTheEditorLoadsIntoTheMainWindow()
        RunUi(Sub()
                  Using archive As New Archive(), answer As New Answer(DialogResult.OK)
                      Dim f As formBasePkt = MainForm()
                      Line.Handler(f, "btnCreaAree_Click", f.btnCreaAree, EventArgs.Empty)
                      Dim editor As formArea = DirectCast(Line.Field(f, "evArea"), formArea)
                      editor.txtID.Text = "0"
                      editor.txtNomeArea.Text = "Nord"
                      editor.txtCodiceArea.Text = "42"
                      editor.cbBanda.SelectedIndex = 1
                      editor.txtFrequenzaTx.Text = "169,425000"
                      editor.cbPasso.SelectedIndex = 2
                      editor.txtVelocita.Text = "1200"
                      editor.chkSos.Checked = True
                      Line.Handler(editor, "btnSalva_Click", editor.btnSalva, EventArgs.Empty)
                      ' Saving again with ID 1 changes the area the first save made; the archive
                      ' window below finds one row.
                      editor.txtID.Text = "1"
                      editor.txtNomeArea.Text = "Nord Est"
                      Line.Handler(editor, "btnSalva_Click", editor.btnSalva, EventArgs.Empty)

                      Dim db As formHandleDB = ArchiveWindow(f, "btnAree_Click", f.btnAreeDB)
                      Assert.Equal(1, Rows(db))
                      SelectRow(db, 0)
                      Assert.Equal("Nord Est", db.txtIdSelect.Text)
                      Line.Handler(db, "btnRdRecord_Click", db.btnRdRecord, EventArgs.Empty)
                      Assert.Equal("42", f.txtAreaCode.Text)
                      Assert.Equal(1, f.cbBanda.SelectedIndex)
                      Assert.Equal("169,425000", f.txtFTX1.Text)
                      ' The spacing chosen as index 2 in the editor arrives as the rb25 option
                      ' here.
                      Assert.True(f.rb25.Checked, "spacing")
                      Assert.True(f.chkForSos.Checked, "sos")
                      Assert.False(f.chkForGeneric.Checked)

                      ' An area of another band is refused, and the band choice still answers.
                      Call New clsOleDB().UpdateOrCreateRecordArea(archive.Conn, 0, NTABAREA, "Sud", 9, "pw", "", 5, "", "", 0, False, False, False, "")
                      db = ArchiveWindow(f, "btnAree_Click", f.btnAreeDB)
                      SelectRow(db, 1)
                      Line.Handler(db, "btnRdRecord_Click", db.btnRdRecord, EventArgs.Empty)
                      Assert.Equal("42", f.txtAreaCode.Text)
                      f.cbBanda.SelectedIndex = 0
                      ' Changing the band afterwards still sets the frequency box, showing the
                      ' refused import left the band handler working.
                      Assert.Equal("160,500000", f.txtFTX1.Text)

                      ' An area that cannot be read is not imported.
                      db = ArchiveWindow(f, "btnAree_Click", f.btnAreeDB)
                      ' No area has ID 999. The area code is reset to 42 first, so any import
                      ' would show up as a change.
                      db.txtIdRecord.Text = "999"
                      f.txtAreaCode.Text = "42"
                      Line.Handler(db, "btnRdRecord_Click", db.btnRdRecord, EventArgs.Empty)
                      Assert.Equal("42", f.txtAreaCode.Text)
                      f.Close()
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub TheArchiveWindowSwitchesTablesChangesNotesAndDeletesRows()
        RunUi(Sub()
                  Using archive As New Archive()
                      Dim sql As New clsOleDB
                      sql.InsertNewRecord(archive.Conn, NTABPAR, "11", 1, "-", 0, 160.575, "p", "prima", 1)
                      sql.InsertNewRecord(archive.Conn, NTABPAR, "12", 2, "-", 0, 160.575, "p", "seconda", 2)
                      sql.UpdateOrCreateRecordArea(archive.Conn, 0, NTABAREA, "Nord", 7, "pw", "", 0, "160,500000", "", 0, False, False, False, Nothing)
                      Dim f As formBasePkt = MainForm()
                      Dim db As formHandleDB = ArchiveWindow(f, "tstmcPar_Click", f.tstmcPar)
                      Assert.Equal(2, Rows(db))
                      ' The parameter table sits at index 1 of cbTabel and the area table at index
                      ' 0.
                      Assert.Equal(1, db.cbTabel.SelectedIndex)

                      Using answer As New Answer(DialogResult.OK)
                          db.cbTabel.SelectedIndex = 0
                          Assert.Equal(1, Rows(db))
                          SelectRow(db, 0)
                          Assert.Equal("Nord", db.txtIdSelect.Text)
                          Assert.Equal("", db.txtNote.Text)
                          Line.Handler(db, "btnRdRecord_Click", db.btnRdRecord, EventArgs.Empty)
                          Assert.Equal("7", f.txtAreaCode.Text)
                          ' Importing an area raises no message box here; answer.Count counts the
                          ' boxes answered.
                          Assert.Equal(0, answer.Count)
                      End Using
                      ' The import closed the archive window, so it is opened again on the
                      ' parameter table.
                      db = ArchiveWindow(f, "tstmcPar_Click", f.tstmcPar)

                      SelectRow(db, 1)
                      Assert.Equal("12", db.txtIdSelect.Text)
                      db.txtNote.Text = "cambiata"
                      Line.Handler(db, "btnSaveNote_Click", db.btnSaveNote, EventArgs.Empty)
                      ' Reconnecting reloads the grid from the database. The changed note is then
                      ' read from column 7 of the reloaded row.
                      Line.Handler(db, "btnConnectDB_Click", db.btnConnectDB, EventArgs.Empty)
                      Assert.Equal("cambiata", db.DataGridView1.Rows(1).Cells(7).Value)

                      ' A record found by its ID; a note that is not saved says so.
                      Using answer As New Answer(DialogResult.OK)
                          SelectRow(db, 1)
                          Line.Handler(db, "btnCheckRecord_Click", db.btnCheckRecord, EventArgs.Empty)
                          Assert.Equal(0, answer.Count)
                          db.txtIdRecord.Text = "999"
                          Line.Handler(db, "btnSaveNote_Click", db.btnSaveNote, EventArgs.Empty)
                          Assert.Equal(1, answer.Count)
                      End Using

                      Using answer As New Answer(DialogResult.OK)
                          db.txtIdRecord.Text = "x"
                          Line.Handler(db, "btnClearRecord_Click", db.btnClearRecord, EventArgs.Empty)
                          ' A non-numeric ID in the box is refused with one message before
                          ' anything is deleted.
                          Assert.Equal(1, answer.Count)
                      End Using
                      Using answer As New Answer(DialogResult.Yes)
                          SelectRow(db, 0)
                          ' Yes confirms the deletion of row 0, the record for 11; record 12 must
                          ' survive.
                          Line.Handler(db, "btnClearRecord_Click", db.btnClearRecord, EventArgs.Empty)
                      End Using
                      Assert.Equal(0UI, archive.Count("11"))
                      Assert.Equal(1UI, archive.Count("12"))
                      db.Close()

                      ' A table that cannot be opened is reported.
                      Using answer As New Answer(DialogResult.OK)
                          ' TabNessuna is not in the schema, so loading the window must report the
                          ' failure through at least one message box.
                          db = New formHandleDB(nameDB, "TabNessuna")
                          db.Show()
                          Pump(100)
                          Assert.True(answer.Count > 0)
                          db.Close()
                      End Using
                      f.Close()
                  End Using
              End Sub)
    End Sub

End Class

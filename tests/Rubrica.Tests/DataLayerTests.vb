' The table adapters and the TableAdapterManager on the stand-in database.
Imports Rubrica.RubricaLannobexDataSetTableAdapters

''' <summary>
''' Each test first calls TestDb.Reset, so no test sees another's rows. The tests then write through
''' the adapters and check the result with plain SQL through TestDb.
''' </summary>
Public Class DataLayerTests

    Private Shared Function NewAzienda(ds As RubricaLannobexDataSet, nominativo As String) As RubricaLannobexDataSet.AnagraficaRow
        ' The row is only Added to the table: nothing reaches the database until an adapter's
        ' Update. Cancellato is set False so that a later Fill, which leaves out cancelled rows
        ' (see the Cancella test), still returns the company.
        Dim row = ds.Anagrafica.NewAnagraficaRow()
        row.Nominativo = nominativo
        row.Cancellato = False
        ds.Anagrafica.AddAnagraficaRow(row)
        Return row
    End Function

    Private Shared Function Count(sql As String, ParamArray values() As Object) As Long
        ' The result goes through CLng, so the same helper reads a single key as well as a COUNT.
        ' The queries here name their one value @p0.
        Return CLng(TestDb.Scalar(sql, values))
    End Function

    ' ---- Anagrafica and Contatto ----

    <Fact>
    Public Sub UpdateWritesANewCompanyWithTheKeyTheDatabaseGaveIt()
        TestDb.Reset()
        Dim ds As New RubricaLannobexDataSet()
        Dim row = NewAzienda(ds, "Rossi Srl")

        Call New AnagraficaTableAdapter().Update(ds.Anagrafica)

        ' A key above zero shows that Update read the database's key back into the row, and
        ' Unchanged shows the row was accepted after the write.
        Assert.True(row.IDAnagrafica > 0)
        Assert.Equal(row.IDAnagrafica, Count("SELECT IDAnagrafica FROM Anagrafica WHERE Nominativo = 'Rossi Srl'"))
        Assert.Equal(DataRowState.Unchanged, row.RowState)
    End Sub

    <Fact>
    Public Sub AnEditWrittenWithUpdateIsReadBackByFill()
        TestDb.Reset()
        Dim id = TestDb.AddAzienda("Rossi Srl", "Milano", "info@rossi.example")
        Dim adapter As New AnagraficaTableAdapter()
        Dim ds As New RubricaLannobexDataSet()
        adapter.Fill(ds.Anagrafica)

        ds.Anagrafica.FindByIDAnagrafica(id).Localita = "Torino"
        ' Only the edited row is written: the other rows read by Fill are Unchanged, so Update
        ' reports 1.
        Assert.Equal(1, adapter.Update(ds.Anagrafica))

        ' A fresh data set makes the values come from the database rather than from the edited
        ' copy. The Email_1 check shows that the update kept the columns it did not touch.
        Dim reread As New RubricaLannobexDataSet()
        adapter.Fill(reread.Anagrafica)
        Assert.Equal("Torino", reread.Anagrafica.FindByIDAnagrafica(id).Localita)
        Assert.Equal("info@rossi.example", reread.Anagrafica.FindByIDAnagrafica(id).Email_1)
    End Sub

    <Fact>
    Public Sub CancellaHidesTheRowFromTheNextFillAndKeepsItInTheDatabase()
        TestDb.Reset()
        Dim kept = TestDb.AddAzienda("Resta Spa")
        Dim gone = TestDb.AddAzienda("Chiusa Spa")
        Dim contatto = TestDb.AddContatto("Mario Rossi", kept)

        ' Cancella takes the key and marks the row rather than removing it, as the COUNT with
        ' Cancellato = 1 below confirms.
        Call New AnagraficaTableAdapter().Cancella(gone)
        Call New ContattoTableAdapter().Cancella(contatto)

        Dim ds As New RubricaLannobexDataSet()
        Call New AnagraficaTableAdapter().Fill(ds.Anagrafica)
        Call New ContattoTableAdapter().Fill(ds.Contatto)
        Assert.Equal({kept}, ds.Anagrafica.Select(Function(r) r.IDAnagrafica))
        ' The contact was cancelled, so Contatto comes back empty even though its company is still
        ' listed.
        Assert.Empty(ds.Contatto)
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Anagrafica WHERE IDAnagrafica = @p0 AND Cancellato = 1", gone))
    End Sub

    <Fact>
    Public Sub AContactIsAChildRowOfItsCompanyAfterFill()
        TestDb.Reset()
        Dim azienda = TestDb.AddAzienda("Bianchi Snc")
        Dim altra = TestDb.AddAzienda("Verdi Snc")
        Dim contatto = TestDb.AddContatto("Luca Bianchi", azienda)
        TestDb.AddContatto("Anna Verdi", altra)
        TestDb.AddContatto("Senza Azienda", Nothing)

        Dim ds As New RubricaLannobexDataSet()
        Call New AnagraficaTableAdapter().Fill(ds.Anagrafica)
        Call New ContattoTableAdapter().Fill(ds.Contatto)

        ' Only the row of azienda counts: Anna Verdi hangs under altra, and the contact added with
        ' Nothing has no parent, yet Fill still accepts it.
        Dim children = ds.Anagrafica.FindByIDAnagrafica(azienda).GetChildRows("FK_Cliente_Contatto")
        Assert.Equal({contatto}, children.Select(Function(r) CLng(r("IDContatto"))))
    End Sub

    ' ---- Lookups, AziendeContatti and Permessi ----

    <Fact>
    Public Sub FillOfTheLookupTablesReturnsTheSeededRows()
        TestDb.Reset()
        TestDb.AddLookup("Categoria", "CLI", "Clienti")
        TestDb.AddLookup("SottoCategoria", "IND", "Industria")
        TestDb.AddLookup("TipoPreferenziale", "A", "Preferito")

        Dim ds As New RubricaLannobexDataSet()
        Call New CategoriaTableAdapter().Fill(ds.Categoria)
        Call New SottocategoriaTableAdapter().Fill(ds.Sottocategoria)
        Call New TipoPreferenzialeTableAdapter().Fill(ds.TipoPreferenziale)

        ' Single throws unless the table holds exactly one row, so each line also checks that Fill
        ' added nothing beyond the seeded row.
        Assert.Equal("CLI Clienti", ds.Categoria.Single().Codice & " " & ds.Categoria.Single().Descrizione)
        Assert.Equal("IND Industria", ds.Sottocategoria.Single().Codice & " " & ds.Sottocategoria.Single().Descrizione)
        Assert.Equal("A Preferito", ds.TipoPreferenziale.Single().Codice & " " & ds.TipoPreferenziale.Single().Descrizione)
    End Sub

    <Fact>
    Public Sub FillOfAziendeContattiListsCompaniesAndContactsButNotDeletedRows()
        TestDb.Reset()
        Dim azienda = TestDb.AddAzienda("Verdi Spa", "Roma")
        Dim contatto = TestDb.AddContatto("Anna Neri", azienda, "anna@verdi.example")
        Dim chiusa = TestDb.AddAzienda("Chiusa Spa")
        TestDb.AddContatto("Ex Dipendente", chiusa)
        ' The rows are marked cancelled straight in the database, without going through an
        ' adapter.
        TestDb.Scalar("UPDATE Anagrafica SET Cancellato = 1 WHERE IDAnagrafica = @p0", chiusa)
        TestDb.Scalar("UPDATE Contatto SET Cancellato = 1 WHERE Nominativo = 'Ex Dipendente'")

        Dim ds As New RubricaLannobexDataSet()
        Call New AziendeContattiTableAdapter().Fill(ds.AziendeContatti)

        ' The names are sorted before the comparison, so the order Fill returns does not matter.
        ' The result is one company and one contact; the cancelled company and its cancelled
        ' contact are both left out.
        Assert.Equal({"Anna Neri", "Verdi Spa"}, ds.AziendeContatti.Select(Function(r) r.Nominativo).OrderBy(Function(n) n))
        Dim riga = ds.AziendeContatti.Single(Function(r) r.Tipo = "Contatto")
        Assert.Equal(contatto, riga.ID)
        ' For a contact, Rif__Azienda carries the name of its company.
        Assert.Equal("Verdi Spa", riga.Rif__Azienda)
        Assert.Equal("anna@verdi.example", riga.Email_1)
        Assert.Equal("Roma", ds.AziendeContatti.Single(Function(r) r.Tipo = "Azienda").Localita)
    End Sub

    <Fact>
    Public Sub PermessiAreInsertedUpdatedAndDeletedThroughUpdate()
        TestDb.Reset()
        Dim ds As New RubricaLannobexDataSet()
        Dim adapter As New PermessiTableAdapter()
        ' The first two flags are Ins and Mod, as the query below reads them.
        Dim row = ds.Permessi.AddPermessiRow("mario", True, False, False)

        adapter.Update(ds.Permessi)
        Assert.True(row.ID > 0)
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Permessi WHERE ID = @p0 AND UserName = 'mario' AND Ins = 1 AND [Mod] = 0", row.ID))

        row._Mod = True
        ' The same row, now Modified, is written with the ID that the first Update read back.
        adapter.Update(ds.Permessi)
        Assert.True(CBool(TestDb.Scalar("SELECT [Mod] FROM Permessi WHERE ID = @p0", row.ID)))

        row.Delete()
        ' After Delete the row is written as a removal, which again relies on the ID read back
        ' earlier.
        adapter.Update(ds.Permessi)
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM Permessi"))
    End Sub

    ' ---- TableAdapterManager ----

    <Fact>
    Public Sub UpdateAllWritesEveryChangeParentsFirstAndChildrenFirstOnDelete()
        TestDb.Reset()
        Dim edited = TestDb.AddAzienda("Vecchio Nome")
        Dim removed = TestDb.AddAzienda("Da Togliere")
        Dim contatto = TestDb.AddContatto("Contatto Da Togliere", removed)
        Dim ds As New RubricaLannobexDataSet()
        Dim manager As New TableAdapterManager() With {
            .AnagraficaTableAdapter = New AnagraficaTableAdapter(),
            .ContattoTableAdapter = New ContattoTableAdapter(),
            .PermessiTableAdapter = New PermessiTableAdapter()}
        manager.AnagraficaTableAdapter.Fill(ds.Anagrafica)
        manager.ContattoTableAdapter.Fill(ds.Contatto)

        Dim added = NewAzienda(ds, "Nuova Srl")
        ds.Anagrafica.FindByIDAnagrafica(edited).Nominativo = "Nuovo Nome"
        ' The removed company still has a contact, so both deletions must be written with the
        ' child first, as the test name says.
        ds.Anagrafica.FindByIDAnagrafica(removed).Delete()
        ds.Contatto.FindByIDContatto(contatto).Delete()
        ds.Permessi.AddPermessiRow("anna", True, True, False)

        ' Five changes are written: the insert of Nuova Srl, the rename, the two deletions and the
        ' Permessi insert.
        Assert.Equal(5, manager.UpdateAll(ds))

        Assert.Equal(added.IDAnagrafica, Count("SELECT IDAnagrafica FROM Anagrafica WHERE Nominativo = 'Nuova Srl'"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Anagrafica WHERE IDAnagrafica = @p0 AND Nominativo = 'Nuovo Nome'", edited))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM Anagrafica WHERE IDAnagrafica = @p0", removed))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM Contatto"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Permessi WHERE UserName = 'anna'"))
        ' Every written row was accepted once the whole update succeeded.
        Assert.False(ds.HasChanges())
    End Sub

    <Fact>
    Public Sub UpdateAllLeavesTheChangesOfATableWhoseAdapterIsNotSet()
        TestDb.Reset()
        Dim contatto = TestDb.AddContatto("Mario Rossi", Nothing)
        Dim ds As New RubricaLannobexDataSet()
        Call New ContattoTableAdapter().Fill(ds.Contatto)
        ' As frmMain sets it: no Contatto or Permessi adapter.
        Dim manager As New TableAdapterManager() With {
            .AnagraficaTableAdapter = New AnagraficaTableAdapter(),
            .CategoriaTableAdapter = New CategoriaTableAdapter(),
            .SottocategoriaTableAdapter = New SottocategoriaTableAdapter(),
            .TipoPreferenzialeTableAdapter = New TipoPreferenzialeTableAdapter()}

        NewAzienda(ds, "Nuova Srl")
        ds.Contatto.FindByIDContatto(contatto).Nominativo = "Luigi Rossi"

        ' Only the new company counts: the Contatto edit has no adapter to write it, so it is
        ' neither sent nor accepted and stays Modified.
        Assert.Equal(1, manager.UpdateAll(ds))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM Anagrafica WHERE Nominativo = 'Nuova Srl'"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM Contatto WHERE Nominativo = 'Luigi Rossi'"))
        Assert.Equal(DataRowState.Modified, ds.Contatto.FindByIDContatto(contatto).RowState)
    End Sub

    <Fact>
    Public Sub UpdateAllWritesNothingWhenOneOfItsRowsIsRefused()
        TestDb.Reset()
        Dim id = TestDb.AddAzienda("Rossi Srl")
        Dim ds As New RubricaLannobexDataSet()
        Dim manager As New TableAdapterManager() With {
            .AnagraficaTableAdapter = New AnagraficaTableAdapter(),
            .PermessiTableAdapter = New PermessiTableAdapter()}
        manager.AnagraficaTableAdapter.Fill(ds.Anagrafica)
        ' Someone else changes the company after it was read: the update of the read copy is refused.
        TestDb.Scalar("UPDATE Anagrafica SET Localita = 'Napoli'")

        Dim added = NewAzienda(ds, "Nuova Srl")
        Dim permesso = ds.Permessi.AddPermessiRow("mario", True, False, False)
        ds.Anagrafica.FindByIDAnagrafica(id).Nominativo = "Rossi Spa"

        ' The data adapter raises DBConcurrencyException when the UPDATE of the renamed row
        ' touches no row.
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(ds))

        ' GROUP_CONCAT yields only the old name: neither the rename nor the Nuova Srl insert
        ' survived the refusal.
        Assert.Equal("Rossi Srl", TestDb.Scalar("SELECT GROUP_CONCAT(Nominativo) FROM Anagrafica"))
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM Permessi"))
        ' The new rows stay Added after the refusal, so the same data set can be written again.
        Assert.Equal(DataRowState.Added, added.RowState)
        Assert.Equal(DataRowState.Added, permesso.RowState)
    End Sub

End Class

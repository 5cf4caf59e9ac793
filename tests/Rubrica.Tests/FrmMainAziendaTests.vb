' Dati Azienda through frmMain: Nuova, Salva, Cancella, Aggiungi Contatto.
Public Class FrmMainAziendaTests

    ''' <summary>
    ''' Empty database plus the lookup rows whose descriptions the combos show and whose codes are
    ''' stored.
    ''' </summary>
    Private Shared Sub SeedLookups()
        TestDb.Reset()
        TestDb.AddLookup("Categoria", "CL", "Cliente")
        TestDb.AddLookup("Categoria", "FO", "Fornitore")
        TestDb.AddLookup("SottoCategoria", "IT", "Informatica")
        TestDb.AddLookup("TipoPreferenziale", "EM", "Email")
    End Sub

    ''' <summary>
    ''' Also used to read an ID. A query that finds no row returns DBNull, which CLng cannot
    ''' convert, so the test fails at that point.
    ''' </summary>
    Private Shared Function Count(sql As String, ParamArray values() As Object) As Long
        Return CLng(TestDb.Scalar(sql, values))
    End Function

    <Fact>
    Public Sub ANewCompanyTypedAndSavedIsInTheDatabaseWithItsFieldsAndComboCodes()
        SeedLookups()
        ' An existing company, checked at the end to make sure that saving the new one leaves it
        ' unchanged.
        TestDb.AddAzienda("Rossi Srl", "Milano", Nothing, "CL")

        Using form = Apri()
            form.btnNuovaAzienda.PerformClick()
            Assert.Same(form.uiTabAzienda, form.TabRubrica.SelectedTab)
            form.NominativoTextBox.Text = "Verdi Snc"
            form.LocalitaTextBox.Text = "Roma"
            ' The combos are set by description; the row is expected to get the codes FO, IT and
            ' EM.
            form.CategoriaUIComboBox.Text = "Fornitore"
            form.SottocategoriaUIComboBox.Text = "Informatica"
            form.Tipo_PreferenzialeUIComboBox.Text = "Email"
            form.SalvaAzienda.PerformClick()

            ' CONCAT_WS skips NULLs, so a field that is not written shortens the string, for
            ' example "Roma|FO|EM", instead of leaving an empty slot.
            Assert.Equal("Roma|FO|IT|EM", TestDb.Scalar("SELECT CONCAT_WS('|', Localita, Categoria, Sottocategoria, Tipo_Preferenziale) " &
                                                      "FROM Anagrafica WHERE Nominativo = 'Verdi Snc' AND Cancellato = 0"))
            Assert.Equal("Milano|CL", TestDb.Scalar("SELECT CONCAT_WS('|', Localita, Categoria) FROM Anagrafica WHERE Nominativo = 'Rossi Srl'"))
            Assert.Contains("Verdi Snc", Colonna(form.grdAziendaContatto, "Nominativo"))
        End Using
    End Sub

    <Fact>
    Public Sub CancellaMarksTheCompanyCancellatoAndTakesItOutOfTheGrids()
        SeedLookups()
        Dim rossi = TestDb.AddAzienda("Rossi Srl")
        TestDb.AddAzienda("Bianchi Spa")

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabAzienda
            ' Rossi Srl is the current company when the form opens, so Cancella acts on it.
            Assert.Equal("Rossi Srl", form.NominativoTextBox.Text)
            form.CancellaAzienda.PerformClick()

            ' This is a soft delete: the row stays in the table with Cancellato set to true.
            Assert.Equal(True, TestDb.Scalar("SELECT Cancellato FROM Anagrafica WHERE IDAnagrafica = @p0", rossi))
            Assert.Equal({"Bianchi Spa"}, Colonna(form.grdRubrica, "Nominativo"))
            Assert.Equal({"Bianchi Spa"}, Colonna(form.grdAziendaContatto, "Nominativo"))
        End Using
    End Sub

    <Fact>
    Public Sub AggiungiContattoOnANewCompanySavesItFirstAndTheContactGetsItsKey()
        SeedLookups()
        TestDb.AddContatto("Mario Rossi", TestDb.AddAzienda("Rossi Srl"))

        Using form = Apri()
            ' Starts a new company that has not been saved yet.
            form.NuovaAzienda.PerformClick()
            form.NominativoTextBox.Text = "Verdi Snc"
            ' Pressed while the new company is still unsaved. The contact can only get a key if
            ' the company is written first.
            form.AddContattoDaZienda.PerformClick()
            Assert.Same(form.uiTabPageContatto, form.TabRubrica.SelectedTab)
            form.NominativoTextBox1.Text = "Carlo Verdi"
            form.SalvaContatto.PerformClick()

            Dim verdi = Count("SELECT IDAnagrafica FROM Anagrafica WHERE Nominativo = 'Verdi Snc'")
            ' The contact's FK_Cliente must be the ID of the company that was just saved.
            Assert.Equal(verdi, Count("SELECT FK_Cliente FROM Contatto WHERE Nominativo = 'Carlo Verdi'"))
        End Using
    End Sub

    <Fact>
    Public Sub CancellaAndAggiungiContattoOnAnEmptyListDoNothing()
        ' No company and no contact, so both buttons find nothing to act on.
        SeedLookups()

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabAzienda
            form.CancellaAzienda.PerformClick()
            form.AddContattoDaZienda.PerformClick()

            Assert.Same(form.uiTabAzienda, form.TabRubrica.SelectedTab)
            Assert.Equal(0, form.RubricaLannobexDataSet.Contatto.Count)
            ' The sum of both counts is 0 only if neither table received a row.
            Assert.Equal(0L, Count("SELECT COUNT(*) FROM Anagrafica") + Count("SELECT COUNT(*) FROM Contatto"))
        End Using
    End Sub

End Class

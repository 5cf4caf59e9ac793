' frmMain's start, its two views' filter editors and Aggiorna.
Imports MySqlConnector

Public Class FrmMainAvvioTests

    ''' <summary>
    ''' Starts from an empty test database with two categories, two companies (Rossi Srl as CL in
    ''' Milano, Bianchi Spa as FO in Torino) and two contacts of Rossi Srl, so Vista Generale should
    ''' hold 4 rows and Vista Azienda/Contatti 2.
    ''' </summary>
    Private Shared Sub SeedRubrica()
        TestDb.Reset()
        TestDb.AddLookup("Categoria", "CL", "Cliente")
        TestDb.AddLookup("Categoria", "FO", "Fornitore")
        Dim rossi = TestDb.AddAzienda("Rossi Srl", "Milano", "info@rossi.example", "CL")
        TestDb.AddAzienda("Bianchi Spa", "Torino", "info@bianchi.example", "FO")
        TestDb.AddContatto("Mario Rossi", rossi, "mario@rossi.example")
        TestDb.AddContatto("Anna Rossi", rossi)
    End Sub

    ''' <summary>
    ''' Drives the filter editor through its inner controls, found by name at any depth.
    ''' Find(...)(0) throws if a name is missing. It returns the editor's clear button so the caller
    ''' can remove the filter afterwards.
    ''' </summary>
    Private Shared Function Applica(filtro As Janus.Windows.FilterEditor.FilterEditor, colonna As String, valore As String) As Button
        CType(filtro.Controls.Find("cboColumn", True)(0), ComboBox).SelectedValue = colonna
        ' Picks the first operator in the list; the assertions below expect it to keep only the
        ' rows whose value is the one typed.
        CType(filtro.Controls.Find("cboOperator", True)(0), ComboBox).SelectedIndex = 0
        filtro.Controls.Find("txtValue", True)(0).Text = valore
        CType(filtro.Controls.Find("btnApply", True)(0), Button).PerformClick()
        Return CType(filtro.Controls.Find("btnClear", True)(0), Button)
    End Function

    <Fact>
    Public Sub TheWindowOpensWithTheDatabaseRowsInEveryView()
        SeedRubrica()

        ' Apri makes the current user the admin, so every right is on and nothing is hidden by
        ' permissions.
        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabAzienda
            ' Lets the tab change be processed before the bound text boxes and the contacts grid
            ' are read.
            Application.DoEvents()

            ' Compared after sorting, because this test does not check the order of the combined
            ' view; the four rows are two companies plus two contacts.
            Assert.Equal({"Rossi Srl", "Bianchi Spa", "Mario Rossi", "Anna Rossi"}.OrderBy(Function(s) s),
                         Colonna(form.grdAziendaContatto, "Nominativo").OrderBy(Function(s) s))
            Assert.Equal({"Rossi Srl", "Bianchi Spa"}, Colonna(form.grdRubrica, "Nominativo"))
            Assert.Equal("Rossi Srl", form.NominativoTextBox.Text)
            ' The combo shows the description "Cliente" for the stored code CL.
            Assert.Equal("Cliente", form.CategoriaUIComboBox.Text)
            Assert.Equal({"Anna Rossi", "Mario Rossi"}, Colonna(form.grdContattiAzienda, "Nominativo").OrderBy(Function(s) s))
        End Using
    End Sub

    <Fact>
    Public Sub ADatabaseThatCannotBeReachedShowsAMessageAndTheWindowStillOpens()
        TestDb.Reset()
        Dim connectionString = Rubrica.My.MySettings.Default.RubricaLannobexConnectionString
        ' Only the port of the saved connection string changes, to 1, so opening the connection
        ' fails. The builder keeps every other setting, and the Finally block puts the original
        ' string back so the next tests can connect.
        Rubrica.My.MySettings.Default("RubricaLannobexConnectionString") = New MySqlConnectionStringBuilder(connectionString) With {.Port = 1}.ConnectionString
        Try
            Dim form As Rubrica.frmMain = Nothing
            ' Exactly one message box is expected. The form is assigned inside the lambda so the
            ' test can still use it after the box is closed.
            Assert.Equal(1, ChiudiMessaggi(Sub() form = Apri()))
            Using form
                Assert.True(form.Visible)
                Assert.Equal(0, form.grdAziendaContatto.RowCount)
            End Using
        Finally
            Rubrica.My.MySettings.Default("RubricaLannobexConnectionString") = connectionString
        End Try
    End Sub

    <Fact>
    Public Sub FilterEditor1LeavesOnlyTheRowsOfTheCityInVistaGenerale()
        SeedRubrica()

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageGenerale
            Dim rimuovi = Applica(form.FilterEditor1, "Localita", "Torino")
            ' Only Bianchi Spa is in Torino; the contacts have no Localita, so they drop out as
            ' well.
            Assert.Equal({"Bianchi Spa"}, Colonna(form.grdAziendaContatto, "Nominativo"))

            rimuovi.PerformClick()
            ' After the clear button is clicked, all 4 rows are back.
            Assert.Equal(4, form.grdAziendaContatto.RowCount)
        End Using
    End Sub

    'Dati Azienda shares the list of Vista Azienda/Contatti: from the first company or from a later one, the
    'company clicked after Applica is the one Salva writes
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub FilterEditor2FiltersTheCompaniesOfVistaAziendaContattiAndTheOneClickedIsSaved(dallUltima As Boolean)
        SeedRubrica()

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabAzienda
            ' With True, the current record is moved to the last company before the filter is
            ' applied, so the position differs from the one Apri leaves.
            If dallUltima Then form.BindingNavigatorMoveLastItem1.PerformClick()
            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            Dim rimuovi = Applica(form.FilterEditor2, "Localita", "Torino")
            Assert.Equal({"Bianchi Spa"}, Colonna(form.grdRubrica, "Nominativo"))
            ' FilterEditor2 acts only on grdRubrica; Vista Generale keeps its 4 rows.
            Assert.Equal(4, form.grdAziendaContatto.RowCount)

            ' Row 0 of the filtered grid is Bianchi Spa; clicking it should make it the current
            ' company of the list Dati Azienda shares.
            CliccaCella(form.grdRubrica, 0, "Nominativo")
            form.TabRubrica.SelectedTab = form.uiTabAzienda
            form.Telefono_2TextBox.Text = "02 555 0299"
            form.SalvaAzienda.PerformClick()
            ' The phone number must land on Bianchi Spa and not on the record that was current
            ' before the filter.
            Assert.Equal("02 555 0299", TestDb.Scalar("SELECT Telefono_2 FROM Anagrafica WHERE Nominativo = 'Bianchi Spa'"))

            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            rimuovi.PerformClick()
            Assert.Equal(2, form.grdRubrica.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub AggiornaShowsACompanyWrittenDirectlyInTheDatabase()
        SeedRubrica()

        Using form = Apri()
            ' Written after the form has loaded, so only a reload can show it.
            TestDb.AddAzienda("Verdi Snc", "Roma")
            form.btnAggiorna.PerformClick()

            Assert.Contains("Verdi Snc", Colonna(form.grdRubrica, "Nominativo"))
            Assert.Contains("Verdi Snc", Colonna(form.grdAziendaContatto, "Nominativo"))
        End Using
    End Sub

End Class

' Dati Contatto through frmMain: Nuovo, Salva, Elimina, Vedi Azienda.
Public Class FrmMainContattoTests

    ''' <summary>
    ''' Switches to Dati Contatto and makes the contact with that IDContatto current.
    ''' </summary>
    Private Shared Sub Vai(form As Rubrica.frmMain, contatto As Long)
        form.TabRubrica.SelectedTab = form.uiTabPageContatto
        form.ContattoBindingSource.Position = form.ContattoBindingSource.Find("IDContatto", contatto)
    End Sub

    <Fact>
    Public Sub AContactTypedAndSavedIsInTheDatabaseAndInVistaGeneraleWithItsCompanysName()
        TestDb.Reset()
        TestDb.AddContatto("Anna Rossi", TestDb.AddAzienda("Rossi Srl"), "anna@rossi.example")

        Using form = Apri()
            ' The first company, Rossi Srl, is current, so the new contact belongs to it.
            form.AddContattoDaZienda.PerformClick()
            form.NominativoTextBox1.Text = "Mario Rossi"
            form.Email_1TextBox1.Text = "mario@rossi.example"
            form.SalvaContatto.PerformClick()

            Assert.Equal("mario@rossi.example", TestDb.Scalar("SELECT Email_1 FROM Contatto WHERE Nominativo = 'Mario Rossi' AND Cancellato = 0"))
            ' Single fails if the name appears in no row or in more than one. The Rif_ Azienda
            ' cell shows the company's name, not its key.
            Dim riga = form.grdAziendaContatto.GetRows().Single(Function(r) r.Cells("Nominativo").Value.Equals("Mario Rossi"))
            Assert.Equal("Rossi Srl", riga.Cells("Rif_ Azienda").Value)
            ' The other contact of the same company keeps its email.
            Assert.Equal("anna@rossi.example", TestDb.Scalar("SELECT Email_1 FROM Contatto WHERE Nominativo = 'Anna Rossi'"))
            ' Dati Azienda's contacts list must show the new contact next to Anna Rossi.
            Assert.Equal({"Anna Rossi", "Mario Rossi"}, Colonna(form.grdContattiAzienda, "Nominativo").OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Public Sub NuovoMakesAContactWithoutCompanyThatSalvaWrites()
        TestDb.Reset()
        ' A contact with no company, so no company is current when Nuovo is pressed.
        TestDb.AddContatto("Anna Rossi", Nothing)

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageContatto
            form.NuovoContatto.PerformClick()
            form.NominativoTextBox1.Text = "Luca Neri"
            form.SalvaContatto.PerformClick()

            ' Exactly one matching row, with a NULL FK_Cliente.
            Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM Contatto WHERE Nominativo = 'Luca Neri' AND FK_Cliente IS NULL AND Cancellato = 0")))
            Assert.Equal({"Anna Rossi", "Luca Neri"}, Colonna(form.grdAziendaContatto, "Nominativo").OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Public Sub EliminaMarksTheContactCancellatoAndTakesItOutOfTheViews()
        TestDb.Reset()
        Dim rossi = TestDb.AddAzienda("Rossi Srl")
        Dim mario = TestDb.AddContatto("Mario Rossi", rossi)
        TestDb.AddContatto("Anna Rossi", rossi)

        Using form = Apri()
            ' Moves to Mario explicitly, because the contact that is current when the form opens
            ' is not fixed by this test.
            Vai(form, mario)
            form.CancellaContatto.PerformClick()

            Assert.Equal(True, TestDb.Scalar("SELECT Cancellato FROM Contatto WHERE IDContatto = @p0", mario))
            Assert.Equal({"Anna Rossi", "Rossi Srl"}, Colonna(form.grdAziendaContatto, "Nominativo").OrderBy(Function(s) s))
            ' The company's contacts list keeps only Anna Rossi.
            Assert.Equal({"Anna Rossi"}, Colonna(form.grdContattiAzienda, "Nominativo"))
        End Using
    End Sub

    <Fact>
    Public Sub VediAziendaShowsTheCompanyOfTheContactOnDatiAzienda()
        TestDb.Reset()
        TestDb.AddAzienda("Rossi Srl")
        ' Luca belongs to Bianchi Spa, the second company, while Rossi Srl is current when the
        ' form opens, so the jump can be seen.
        Dim luca = TestDb.AddContatto("Luca Bianchi", TestDb.AddAzienda("Bianchi Spa"))

        Using form = Apri()
            Vai(form, luca)
            form.ToolStripButton1.PerformClick()

            Assert.Same(form.uiTabAzienda, form.TabRubrica.SelectedTab)
            Assert.Equal("Bianchi Spa", form.NominativoTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub VediAziendaOnAContactWithNoCompanyChangesNothing()
        TestDb.Reset()
        TestDb.AddAzienda("Rossi Srl")
        TestDb.AddAzienda("Bianchi Spa")
        Dim neri = TestDb.AddContatto("Luca Neri", Nothing)

        Using form = Apri()
            ' Position 1 is Bianchi Spa. It is checked again after the click, to show the current
            ' company did not move.
            form.AnagraficaBindingSource.Position = 1
            Vai(form, neri)
            form.ToolStripButton1.PerformClick()

            Assert.Same(form.uiTabPageContatto, form.TabRubrica.SelectedTab)
            Assert.Equal(1, form.AnagraficaBindingSource.Position)
        End Using
    End Sub

End Class

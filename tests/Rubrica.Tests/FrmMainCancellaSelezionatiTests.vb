' Cancella selezionati through frmMain.
Public Class FrmMainCancellaSelezionatiTests

    ''' <summary>
    ''' Gives the names of the soft-deleted rows in both tables, sorted and joined with commas. With
    ''' none, GROUP_CONCAT returns NULL and DBNull's ToString gives "".
    ''' </summary>
    Private Shared Function Cancellati() As String
        Return TestDb.Scalar("SELECT GROUP_CONCAT(Nominativo ORDER BY Nominativo) FROM " &
                                  "(SELECT Nominativo FROM Anagrafica WHERE Cancellato = 1 UNION ALL SELECT Nominativo FROM Contatto WHERE Cancellato = 1) t").ToString()
    End Function

    <Fact>
    Public Sub ASelectedCompanyAndContactInVistaGeneraleAreCancellatoAndLeaveTheViews()
        TestDb.Reset()
        Dim rossi = TestDb.AddAzienda("Rossi Srl")
        TestDb.AddAzienda("Bianchi Spa")
        TestDb.AddContatto("Mario Rossi", rossi)
        TestDb.AddContatto("Anna Rossi", rossi)

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageGenerale
            ' The selection mixes one company and one contact of the combined view.
            Seleziona(form.grdAziendaContatto, "Bianchi Spa", "Mario Rossi")
            form.btnCancellaMultipla.PerformClick()

            Assert.Equal("Bianchi Spa,Mario Rossi", Cancellati())
            Assert.Equal({"Anna Rossi", "Rossi Srl"}, Colonna(form.grdAziendaContatto, "Nominativo").OrderBy(Function(s) s))
            Assert.Equal({"Rossi Srl"}, Colonna(form.grdRubrica, "Nominativo"))
        End Using
    End Sub

    <Fact>
    Public Sub TheCompaniesSelectedInVistaAziendaContattiAreCancellato()
        TestDb.Reset()
        Dim rossi = TestDb.AddAzienda("Rossi Srl")
        TestDb.AddAzienda("Bianchi Spa")
        TestDb.AddContatto("Mario Rossi", rossi)

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            ' Rossi Srl has a contact, Mario Rossi, who is expected to stay uncancelled.
            Seleziona(form.grdRubrica, "Rossi Srl")
            form.btnCancellaMultipla.PerformClick()

            Assert.Equal("Rossi Srl", Cancellati())
            Assert.Equal({"Bianchi Spa"}, Colonna(form.grdRubrica, "Nominativo"))
        End Using
    End Sub

    <Fact>
    Public Sub WithNothingSelectedTheDatabaseIsUnchanged()
        TestDb.Reset()
        TestDb.AddContatto("Mario Rossi", TestDb.AddAzienda("Rossi Srl"))

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageGenerale
            ' Clears any selection the grid starts with.
            form.grdAziendaContatto.SelectedItems.Clear()
            form.btnCancellaMultipla.PerformClick()

            Assert.Equal("", Cancellati())
            ' Both the company and its contact are still shown.
            Assert.Equal(2, form.grdAziendaContatto.RowCount)
        End Using
    End Sub

End Class

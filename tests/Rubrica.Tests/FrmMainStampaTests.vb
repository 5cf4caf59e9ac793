' Stampa selezionati through frmMain: the selected companies printed through rptListaAziende.
Public Class FrmMainStampaTests

    ''' <summary>
    ''' Three companies and one contact of Rossi Srl, so a contact can be selected next to
    ''' companies.
    ''' </summary>
    Private Shared Sub Seed()
        TestDb.Reset()
        Dim rossi = TestDb.AddAzienda("Rossi Srl")
        TestDb.AddAzienda("Bianchi Spa")
        TestDb.AddAzienda("Verdi Snc")
        TestDb.AddContatto("Mario Rossi", rossi)
    End Sub

    <Fact>
    Public Sub TheTwoSelectedCompaniesArePrintedAndNoOther()
        Seed()

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            Seleziona(form.grdRubrica, "Rossi Srl", "Verdi Snc")
            ' The report writes one line per printed company to standard output.
            Dim stampa = Output(Sub() form.btnStampaSelez.PerformClick())

            ' RemoveEmptyEntries drops the empty piece after a trailing line feed.
            Dim righe = stampa.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(2, righe.Length)
            Assert.Contains(righe, Function(r) r.Contains("Rossi Srl"))
            Assert.Contains(righe, Function(r) r.Contains("Verdi Snc"))
        End Using
    End Sub

    <Fact>
    Public Sub InVistaGeneraleOnlyTheSelectedCompaniesArePrintedNotTheContacts()
        Seed()
        ' The contact's ID is also a company's ID: a contact taken for a company would print Verdi Snc.
        TestDb.Scalar("UPDATE Contatto SET IDContatto = (SELECT IDAnagrafica FROM Anagrafica WHERE Nominativo = 'Verdi Snc')")

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageGenerale
            ' Selects one company and the contact whose ID now equals Verdi Snc's.
            Seleziona(form.grdAziendaContatto, "Bianchi Spa", "Mario Rossi")
            Dim stampa = Output(Sub() form.btnStampaSelez.PerformClick())

            ' Only Bianchi Spa is printed.
            Assert.Equal(1, stampa.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
            Assert.Contains("Bianchi Spa", stampa)
        End Using
    End Sub

    <Fact>
    Public Sub WithNothingSelectedAMessageSaysSoAndNothingIsPrinted()
        Seed()

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            form.grdRubrica.SelectedItems.Clear()
            Dim messaggi = 0
            ' One message box is expected, and nothing should be written to output.
            Dim stampa = Output(Sub() messaggi = ChiudiMessaggi(Sub() form.btnStampaSelez.PerformClick()))

            Assert.Equal(1, messaggi)
            Assert.Equal("", stampa)
        End Using
    End Sub

End Class

' The Email panel through frmMain (issue 12): rows dropped on To / CC / CCN, the mail opened in Outlook.
Public Class FrmMainEmailTests

    <Fact>
    Public Sub TwoRowsDroppedOnToAndOneOnCcnMakeTheMail()
        TestDb.Reset()
        Dim rossi = TestDb.AddAzienda("Rossi Srl", Nothing, "info@rossi.example")
        Dim bianchi = TestDb.AddAzienda("Bianchi Spa")
        TestDb.Scalar("UPDATE Anagrafica SET Email_2 = 'ufficio@bianchi.example' WHERE IDAnagrafica = @p0", bianchi)
        TestDb.AddContatto("Mario Rossi", rossi, "mario@rossi.example")

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            Seleziona(form.grdAziendaContatto, "Mario Rossi")
            Trascina(form.grdAziendaContatto, form.grdA)
            Seleziona(form.grdRubrica, "Bianchi Spa")
            Trascina(form.grdRubrica, form.grdA)
            form.TabRubrica.SelectedTab = form.uiTabAzienda
            Seleziona(form.grdContattiAzienda, "Mario Rossi")
            Trascina(form.grdContattiAzienda, form.grdCCN)
            Dim mail = Output(Sub() form.btnSend.PerformClick())

            Assert.Equal({"Mario Rossi", "Bianchi Spa"}, Colonna(form.grdA, "Nominativo"))
            Assert.Contains("To: mario@rossi.example; ufficio@bianchi.example", mail)
            Assert.Contains("CC: " & vbLf, mail.Replace(vbCrLf, vbLf))
            Assert.Contains("BCC: mario@rossi.example", mail)
        End Using
    End Sub

    <Fact>
    Public Sub ARowWithNoEmailAddsNoRecipient()
        TestDb.Reset()
        TestDb.AddAzienda("Rossi Srl")

        Using form = Apri()
            Seleziona(form.grdAziendaContatto, "Rossi Srl")
            Trascina(form.grdAziendaContatto, form.grdCC)

            Assert.Equal(0, form.grdCC.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub WithEveryListEmptyAMessageSaysSoAndNoMailIsMade()
        TestDb.Reset()

        Using form = Apri()
            Dim messaggi = 0
            Dim mail = Output(Sub() messaggi = ChiudiMessaggi(Sub() form.btnSend.PerformClick()))

            Assert.Equal(1, messaggi)
            Assert.Equal("", mail)
        End Using
    End Sub

End Class

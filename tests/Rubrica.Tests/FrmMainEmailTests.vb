' The Email panel through frmMain: rows dropped on To / CC / CCN, removed with Delete or typed in
' an added row, the mail opened in Outlook.
Public Class FrmMainEmailTests

    <Fact>
    Public Sub TwoRowsDroppedOnToAndOneOnCcnMakeTheMail()
        TestDb.Reset()
        ' Rossi Srl has an Email_1. Bianchi Spa gets only an Email_2 below, and that address is
        ' the one expected in To.
        Dim rossi = TestDb.AddAzienda("Rossi Srl", Nothing, "info@rossi.example")
        Dim bianchi = TestDb.AddAzienda("Bianchi Spa")
        TestDb.Scalar("UPDATE Anagrafica SET Email_2 = 'ufficio@bianchi.example' WHERE IDAnagrafica = @p0", bianchi)
        TestDb.AddContatto("Mario Rossi", rossi, "mario@rossi.example")

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            ' Selects and drops from a grid that is not on the tab being shown.
            Seleziona(form.grdAziendaContatto, "Mario Rossi")
            ' Trascina calls OnDragDrop directly, carrying the source's selected items.
            Trascina(form.grdAziendaContatto, form.grdA)
            Seleziona(form.grdRubrica, "Bianchi Spa")
            Trascina(form.grdRubrica, form.grdA)
            form.TabRubrica.SelectedTab = form.uiTabAzienda
            Seleziona(form.grdContattiAzienda, "Mario Rossi")
            Trascina(form.grdContattiAzienda, form.grdCCN)
            ' The mail's text is read from standard output.
            Dim mail = Output(Sub() form.btnSend.PerformClick())

            ' grdA keeps the rows in the order they were dropped.
            Assert.Equal({"Mario Rossi", "Bianchi Spa"}, Colonna(form.grdA, "Nominativo"))
            Assert.Contains("To: mario@rossi.example; ufficio@bianchi.example", mail)
            ' Line endings are normalised, so an empty CC shows as "CC: " followed by a newline.
            Assert.Contains("CC: " & vbLf, mail.Replace(vbCrLf, vbLf))
            Assert.Contains("BCC: mario@rossi.example", mail)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesARecipientAndAnAddedRowTakesTheTypedOne()
        TestDb.Reset()
        Dim rossi = TestDb.AddAzienda("Rossi Srl")
        TestDb.AddContatto("Mario Rossi", rossi, "mario@rossi.example")
        TestDb.AddContatto("Anna Rossi", rossi, "anna@rossi.example")

        Using form = Apri()
            'The user clicks the row, then presses it again to drag it: that press starts the edit of its cell
            For Each nome In {"Mario Rossi", "Anna Rossi"}
                ' The row's index in the order the grid shows.
                Dim riga = Array.IndexOf(Colonna(form.grdAziendaContatto, "Nominativo"), nome)
                CliccaCella(form.grdAziendaContatto, riga, "Nominativo")
                CliccaCella(form.grdAziendaContatto, riga, "Nominativo")
                Seleziona(form.grdAziendaContatto, nome)
                Trascina(form.grdAziendaContatto, form.grdCC)
            Next
            ' Mario Rossi is the first row dropped on CC.
            CliccaCella(form.grdCC, 0, "Nominativo")
            ' Delete is sent to the control that has the focus, which should remove Mario Rossi
            ' from CC.
            Premi(form, Keys.Delete)
            Dim griglia = form.grdCC.Controls.OfType(Of DataGridView)().First()
            ' After the Delete, the CC grid is expected to refuse to start an edit of its current
            ' cell.
            Assert.False(griglia.BeginEdit(True))

            ' Clicks the Aggiungi link of CC, which is expected to add an editable row.
            Clicca(form.grdCC.Controls.Find("lnkAggiungi", True)(0), New Drawing.Point(5, 5))
            For Each campo In {"Nominativo", "Email"}
                ' Moves to the cell of the new row and types into its editing control.
                griglia.CurrentCell = griglia.CurrentRow.Cells(campo)
                Assert.True(griglia.BeginEdit(True))
                griglia.EditingControl.Text = If(campo = "Email", "luca@bianchi.example", "Luca Bianchi")
            Next
            ' Clicking Aggiungi in CCN takes the focus out of the CC edit. At send time CCN is
            ' expected to hold no row and BCC to be empty.
            Clicca(form.grdCCN.Controls.Find("lnkAggiungi", True)(0), New Drawing.Point(5, 5))
            ' The send button gets a mouse click sent as window messages, not PerformClick.
            Dim mail = Output(Sub() Clicca(form.btnSend, New Drawing.Point(5, 5))).Replace(vbCrLf, vbLf)

            Assert.Contains("CC: anna@rossi.example; luca@bianchi.example" & vbLf, mail)
            Assert.Contains("BCC: " & vbLf, mail)
            Assert.Equal(0, form.grdCCN.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub ARowWithNoEmailAddsNoRecipient()
        TestDb.Reset()
        TestDb.AddAzienda("Rossi Srl")

        Using form = Apri()
            ' Rossi Srl has no email address at all.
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
            ' Output wraps ChiudiMessaggi, so the count of message boxes and the text written are
            ' both captured.
            Dim mail = Output(Sub() messaggi = ChiudiMessaggi(Sub() form.btnSend.PerformClick()))

            Assert.Equal(1, messaggi)
            Assert.Equal("", mail)
        End Using
    End Sub

End Class

' Permessi through frmMain: the admin's rights and tab, the other users' rows.

Public Class FrmMainPermessiTests

    ''' <summary>
    ''' Joins the names of the enabled buttons with commas. With none enabled, Join gives "".
    ''' </summary>
    Private Shared Function Abilitati(form As Rubrica.frmMain) As String
        Dim pulsanti As New Dictionary(Of String, Boolean) From {
            {"NuovaAzienda", form.NuovaAzienda.Enabled}, {"btnNuovaAzienda", form.btnNuovaAzienda.Enabled},
            {"NuovoContatto", form.NuovoContatto.Enabled}, {"AddContattoDaZienda", form.AddContattoDaZienda.Enabled},
            {"SalvaAzienda", form.SalvaAzienda.Enabled}, {"SalvaContatto", form.SalvaContatto.Enabled},
            {"CancellaAzienda", form.CancellaAzienda.Enabled}, {"CancellaContatto", form.CancellaContatto.Enabled},
            {"btnCancellaMultipla", form.btnCancellaMultipla.Enabled}}
        Return String.Join(",", pulsanti.Where(Function(p) p.Value).Select(Function(p) p.Key))
    End Function

    <Fact>
    Public Sub TheAdminSeesPermessiAndARowAddedInItsGridIsWritten()
        TestDb.Reset()

        Using form = Apri(UtenteCorrente)
            Assert.Contains(form.UiTabPage2, form.TabRubrica.TabPages.Cast(Of TabPage)())
            ' All nine buttons are expected to be enabled for the admin.
            Assert.Equal(9, Abilitati(form).Split(","c).Length)

            form.TabRubrica.SelectedTab = form.UiTabPage2
            Clicca(form.grdPermessi.Controls.Find("lnkAggiungi", True)(0), New Drawing.Point(5, 5))
            Dim griglia = form.grdPermessi.Controls.OfType(Of DataGridView)().First()
            griglia.CurrentRow.Cells("UserName").Value = "DOMINIO\rossi"
            ' Commits the typed UserName to the bound row before the Ins cell is clicked.
            form.PermessiBindingSource.EndEdit()
            CliccaCella(form.grdPermessi, griglia.CurrentRow.Index, "Ins")

            ' In a MySQL string literal, "\\" is one backslash, so this matches DOMINIO\rossi.
            Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM Permessi WHERE UserName = 'DOMINIO\\rossi' AND Ins = 1")))
        End Using
    End Sub

    <Fact>
    Public Sub AUserWhoseRowHasInsOnlyMayInsertButNotSaveOrDelete()
        TestDb.Reset()
        ' The row holds the current user in upper case; the test expects it to match anyway.
        TestDb.Scalar("INSERT INTO Permessi (UserName, Ins, `Mod`, Canc) VALUES (@p0, 1, 0, 0)", UtenteCorrente.ToUpper())

        ' Another AdminName is given, so the current user is not the admin and gets only the row's
        ' rights.
        Using form = Apri("DOMINIO\admin")
            Assert.Equal("NuovaAzienda,btnNuovaAzienda,NuovoContatto,AddContattoDaZienda", Abilitati(form))
            Assert.DoesNotContain(form.UiTabPage2, form.TabRubrica.TabPages.Cast(Of TabPage)())
        End Using
    End Sub

    <Fact>
    Public Sub AUserWithNoRowHasNoRight()
        TestDb.Reset()
        ' A row for a different user, none for the current one.
        TestDb.Scalar("INSERT INTO Permessi (UserName, Ins, `Mod`, Canc) VALUES ('DOMINIO\\altro', 1, 1, 1)")

        Using form = Apri("DOMINIO\admin")
            Assert.Equal("", Abilitati(form))
            Assert.DoesNotContain(form.UiTabPage2, form.TabRubrica.TabPages.Cast(Of TabPage)())
        End Using
    End Sub

End Class

' Salva Layout, Reset Layout and Campi through frmMain.
Public Class FrmMainLayoutTests

    <Fact>
    Public Sub AColumnHiddenInCampiAndSavedIsHiddenInANewWindowUntilResetLayout()
        TestDb.Reset()
        TestDb.AddAzienda("Rossi Srl", "Milano")
        Dim files As String()
        Using form = Apri()
            ' The layout files of both grids. Reset Layout runs first so a layout saved earlier
            ' cannot affect this test.
            files = {form.FileLayout(form.grdAziendaContatto), form.FileLayout(form.grdRubrica)}
            form.btnResetLayout.PerformClick()

            form.TabRubrica.SelectedTab = form.uiTabPageGenerale
            form.btnCampi.PerformClick()
            ' The Campi window is found by its title; Single fails if there is none or more than
            ' one.
            Dim campi = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "Campi")
            Dim lista = CType(campi.Controls.Find("lstCampi", True)(0), CheckedListBox)
            lista.SetItemChecked(lista.Items.IndexOf(lista.Items.Cast(Of Object)().First(Function(i) i.ToString() = "Localita")), False)
            campi.Close()
            Assert.False(form.grdAziendaContatto.RootTable.Columns("Localita").Visible)
            ' Saves the layout, which the second window is expected to load.
            form.btnLayout.PerformClick()
        End Using

        Using form = Apri()
            Assert.False(form.grdAziendaContatto.RootTable.Columns("Localita").Visible)
            Assert.True(form.grdAziendaContatto.RootTable.Columns("Nominativo").Visible)

            form.btnResetLayout.PerformClick()
            Assert.True(form.grdAziendaContatto.RootTable.Columns("Localita").Visible)
            ' Reset Layout must also delete both layout files.
            Assert.False(files.Any(AddressOf IO.File.Exists))
        End Using
    End Sub

End Class

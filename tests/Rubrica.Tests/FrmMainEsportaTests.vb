' Esporta xls through frmMain: the view on the current tab written as SpreadsheetML.
Imports System.Xml.Linq

Public Class FrmMainEsportaTests

    ''' <summary>
    ''' Row and Cell are in the SpreadsheetML namespace; a query without it finds nothing.
    ''' </summary>
    Private Shared ReadOnly Ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"

    ' The rows of the exported sheet, each as its cells' text.
    Private Shared Function Esporta(form As Rubrica.frmMain) As List(Of String())
        ' GetTempFileName creates the file. The Finally block deletes it even if the export or the
        ' parse throws.
        Dim file = IO.Path.GetTempFileName()
        Try
            form.EsportaXls(file)
            ' The first Row is the header, and each later Row is one row of the grid.
            Return XDocument.Load(file).Descendants(Ss + "Row").
                Select(Function(r) r.Elements(Ss + "Cell").Select(Function(c) c.Value).ToArray()).ToList()
        Finally
            IO.File.Delete(file)
        End Try
    End Function

    <Fact>
    Public Sub VistaGeneraleIsExportedWithItsCaptionsAndOneRowPerGridRow()
        TestDb.Reset()
        TestDb.AddContatto("Mario Rossi", TestDb.AddAzienda("Rossi Srl", "Milano"))

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageGenerale
            Dim righe = Esporta(form)

            ' The visible columns in their shown order, which the header is expected to follow.
            Dim visibili = form.grdAziendaContatto.RootTable.Columns.Cast(Of Janus.Windows.GridEX.GridEXColumn)().
                Where(Function(c) c.Visible).OrderBy(Function(c) c.Position).ToList()
            Assert.Equal(visibili.Select(Function(c) c.Caption), righe(0))
            ' One header row, one company and one contact.
            Assert.Equal(3, righe.Count)
            Dim nominativo = visibili.FindIndex(Function(c) c.Key = "Nominativo")
            Dim localita = visibili.FindIndex(Function(c) c.Key = "Localita")
            ' Sorted descending: "Rossi Srl" comes after "Mario Rossi".
            Assert.Equal({"Rossi Srl", "Mario Rossi"}, righe.Skip(1).Select(Function(r) r(nominativo)).OrderByDescending(Function(s) s))
            Assert.Equal("Milano", righe.Single(Function(r) r(nominativo) = "Rossi Srl")(localita))
        End Using
    End Sub

    <Fact>
    Public Sub VistaAziendaContattiIsExportedAsEachCompanyFollowedByItsContacts()
        TestDb.Reset()
        Dim rossi = TestDb.AddAzienda("Rossi Srl")
        Dim bianchi = TestDb.AddAzienda("Bianchi Spa")
        TestDb.AddContatto("Mario Rossi", rossi)
        TestDb.AddContatto("Luca Bianchi", bianchi)
        TestDb.AddContatto("Anna Rossi", rossi)

        Using form = Apri()
            form.TabRubrica.SelectedTab = form.uiTabPageRubrica
            ' Takes the first non-empty cell of each row after the header, so names are read
            ' whichever column they start in. First throws on a row with no text.
            Dim nomi = Esporta(form).Skip(1).Select(Function(r) r.First(Function(c) c <> "")).ToList()

            ' Each company is followed by its contacts, in the order they were added.
            Assert.Equal({"Rossi Srl", "Mario Rossi", "Anna Rossi", "Bianchi Spa", "Luca Bianchi"}, nomi)
        End Using
    End Sub

End Class

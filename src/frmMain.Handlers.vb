Imports Janus.Windows.GridEX
Imports System.Data.SqlClient
Imports AutoUpdate

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in order. Data is filled first. Then any saved grid layouts are read, and the
    ''' recipient grids get their empty tables. ImpostaPermessi runs last because it reads the
    ''' Permessi rows that CaricaDati has just filled. If the fill fails, Permessi stays empty and
    ''' only the admin name in the settings grants any rights.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Sotto Mono la lista dei contatti dell'azienda si lega alla relazione solo se la si imposta di nuovo
        ContattoDellAziendaBindingSource.DataMember = "FK_Cliente_Contatto"
        CaricaDati()
        For Each griglia As GridEX In New GridEX() {grdAziendaContatto, grdRubrica}
            ' A grid with no layout file keeps its design layout. The files are written by
            ' btnLayout_Click and deleted by btnResetLayout_Click.
            If IO.File.Exists(FileLayout(griglia)) Then
                Using file As IO.Stream = IO.File.OpenRead(FileLayout(griglia))
                    griglia.LoadLayoutFile(file)
                End Using
            End If
        Next
        ' Each of the three recipient grids gets its own table with two columns.
        ' grdDestinatari_DragDrop adds rows to it, Indirizzi reads the Email column back, and
        ' btnSend_Click uses the three grids as To, CC and BCC.
        For Each griglia As GridEX In New GridEX() {grdA, grdCC, grdCCN}
            Dim destinatari As New DataTable("Destinatari")
            destinatari.Columns.Add("Nominativo")
            destinatari.Columns.Add("Email")
            griglia.DataSource = destinatari
        Next
        ImpostaPermessi()
    End Sub

    'Legge di nuovo tutte le tabelle dal database
    Private Sub CaricaDati()
        ' The fills share one Try. A failure stops the fills that follow it, so those tables keep
        ' their previous rows (or stay empty on first load), and the user sees only the message.
        Try
            CategoriaTableAdapter.Fill(RubricaLannobexDataSet.Categoria)
            SottocategoriaTableAdapter.Fill(RubricaLannobexDataSet.Sottocategoria)
            TipoPreferenzialeTableAdapter.Fill(RubricaLannobexDataSet.TipoPreferenziale)
            AnagraficaTableAdapter.Fill(RubricaLannobexDataSet.Anagrafica)
            ContattoTableAdapter.Fill(RubricaLannobexDataSet.Contatto)
            AziendeContattiTableAdapter.Fill(RubricaLannobexDataSet.AziendeContatti)
            PermessiTableAdapter.Fill(RubricaLannobexDataSet.Permessi)
        Catch ex As Exception
            MsgBox("Impossibile collegarsi al database." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' This reloads every table, Permessi included. ImpostaPermessi is not called again here, so
    ''' changed rights change the buttons only when the form loads again.
    ''' </summary>
    Private Sub btnAggiorna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAggiorna.Click
        CaricaDati()
    End Sub

    '---- Dati Azienda ----

    Private Sub NuovaAzienda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NuovaAzienda.Click, btnNuovaAzienda.Click
        ' Cancellato is set on the new row right away so that it is False rather than null when
        ' saved.
        CType(AnagraficaBindingSource.AddNew(), DataRowView)("Cancellato") = False
        'Sotto Mono AddNew non porta la posizione sulla nuova riga
        AnagraficaBindingSource.MoveLast()
        TabRubrica.SelectedTab = uiTabAzienda
        NominativoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' The order matters. ValidateChildren writes the controls into the row, and EndEdit commits
    ''' the row being edited into the table. Only then does UpdateAll write every pending change of
    ''' the dataset, Contatto included. AziendeContatti is filled again last because it is read from
    ''' the database and shows the saved rows only after the write.
    ''' </summary>
    Private Sub SalvaAzienda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalvaAzienda.Click
        'ValidateChildren e non Validate, che sotto Mono non scrive i campi nei dati
        Me.ValidateChildren()
        AnagraficaBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(RubricaLannobexDataSet)
        AziendeContattiTableAdapter.Fill(RubricaLannobexDataSet.AziendeContatti)
    End Sub

    ''' <summary>
    ''' Cancella takes only the ID. The full reload afterwards makes the grids show what the
    ''' database now holds.
    ''' </summary>
    Private Sub CancellaAzienda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancellaAzienda.Click
        If AnagraficaBindingSource.Current Is Nothing Then Exit Sub
        AnagraficaTableAdapter.Cancella(CType(AnagraficaBindingSource.Current, DataRowView)("IDAnagrafica"))
        CaricaDati()
    End Sub

    Private Sub AddContattoDaZienda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddContattoDaZienda.Click
        If AnagraficaBindingSource.Current Is Nothing Then Exit Sub
        If CType(AnagraficaBindingSource.Current, DataRowView)("IDAnagrafica") < 0 Then SalvaAzienda_Click(sender, e)
        ' AddNew returns an Object, which is converted here to DataRowView.
        Dim contatto As DataRowView = ContattoBindingSource.AddNew()
        contatto("FK_Cliente") = CType(AnagraficaBindingSource.Current, DataRowView)("IDAnagrafica")
        contatto("Cancellato") = False
        ContattoBindingSource.MoveLast()
        TabRubrica.SelectedTab = uiTabPageContatto
        NominativoTextBox1.Focus()
    End Sub

    '---- Dati Contatto ----

    Private Sub NuovoContatto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NuovoContatto.Click
        ' A contact created here has no FK_Cliente, which stays DBNull. ToolStripButton1_Click
        ' checks for that case.
        CType(ContattoBindingSource.AddNew(), DataRowView)("Cancellato") = False
        ContattoBindingSource.MoveLast()
        NominativoTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Only the Contatto table is written here. Pending changes to companies wait for SalvaAzienda.
    ''' </summary>
    Private Sub SalvaContatto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalvaContatto.Click
        Me.ValidateChildren()
        ContattoBindingSource.EndEdit()
        ContattoTableAdapter.Update(RubricaLannobexDataSet.Contatto)
        AziendeContattiTableAdapter.Fill(RubricaLannobexDataSet.AziendeContatti)
    End Sub

    ''' <summary>
    ''' The row is removed through the Cancella query by its ID, then everything is reloaded.
    ''' </summary>
    Private Sub CancellaContatto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancellaContatto.Click
        ContattoTableAdapter.Cancella(CType(ContattoBindingSource.Current, DataRowView)("IDContatto"))
        CaricaDati()
    End Sub

    'Vedi Azienda: l'azienda del contatto corrente in Dati Azienda
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim cliente As Object = CType(ContattoBindingSource.Current, DataRowView)("FK_Cliente")
        ' A contact with no company stops here, before Find.
        If IsDBNull(cliente) Then Exit Sub
        AnagraficaBindingSource.Position = AnagraficaBindingSource.Find("IDAnagrafica", cliente)
        TabRubrica.SelectedTab = uiTabAzienda
    End Sub

    '---- Comandi ----

    'La griglia della vista corrente: Vista Azienda/Contatti o, altrimenti, Vista generale
    Private Function GrigliaVista() As GridEX
        If TabRubrica.SelectedTab Is uiTabPageRubrica Then Return grdRubrica
        Return grdAziendaContatto
    End Function

    ''' <summary>
    ''' Each grid gets its own file named after the grid, for example grdRubrica.layout, in the
    ''' per-user application data folder. That folder's path includes the application version, so
    ''' layouts saved under one version are not read by another.
    ''' </summary>
    Friend Function FileLayout(ByVal griglia As GridEX) As String
        Return IO.Path.Combine(Application.UserAppDataPath, griglia.Name & ".layout")
    End Function

    Private Sub btnLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLayout.Click
        For Each griglia As GridEX In New GridEX() {grdAziendaContatto, grdRubrica}
            ' File.Create overwrites a layout saved earlier.
            Using file As IO.Stream = IO.File.Create(FileLayout(griglia))
                griglia.SaveLayoutFile(file)
            End Using
        Next
    End Sub

    Private Sub btnResetLayout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnResetLayout.Click
        For Each griglia As GridEX In New GridEX() {grdAziendaContatto, grdRubrica}
            ' File.Delete does not throw when the file does not exist, so a reset works even with
            ' no saved layout.
            IO.File.Delete(FileLayout(griglia))
            'Riassegnare il layout di progetto ne ricostruisce le colonne
            griglia.CurrentLayout = griglia.CurrentLayout
        Next
    End Sub

    Private Sub btnCampi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCampi.Click
        GrigliaVista().ShowFieldChooser()
    End Sub

    Private Sub btnEsporta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEsporta.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then EsportaXls(SaveFileDialog1.FileName)
    End Sub

    Friend Sub EsportaXls(ByVal fileName As String)
        ' GridEXExporter1 serves grdRubrica and GridEXExporter2 every other view, following the
        ' same choice as GrigliaVista.
        Dim esportatore As Export.GridEXExporter = GridEXExporter2
        If GrigliaVista() Is grdRubrica Then esportatore = GridEXExporter1
        Using file As IO.Stream = IO.File.Create(fileName)
            esportatore.Export(file)
        End Using
    End Sub

    'Le righe selezionate nella vista corrente, come Tipo ("Azienda" o "Contatto") e ID
    Private Function Selezionati() As List(Of KeyValuePair(Of String, Long))
        Dim lista As New List(Of KeyValuePair(Of String, Long))
        Dim griglia As GridEX = GrigliaVista()
        ' In grdRubrica every row is a company keyed by IDAnagrafica. In grdAziendaContatto each
        ' row carries its own Tipo and ID. For example, a selected contact row with Tipo
        ' "Contatto" and ID 42 gives the pair ("Contatto", 42).
        For i As Integer = 0 To griglia.SelectedItems.Count - 1
            Dim riga As DataRowView = griglia.SelectedItems(i).GetRow().DataRow
            If griglia Is grdRubrica Then
                lista.Add(New KeyValuePair(Of String, Long)("Azienda", riga("IDAnagrafica")))
            Else
                lista.Add(New KeyValuePair(Of String, Long)(riga("Tipo"), riga("ID")))
            End If
        Next
        Return lista
    End Function

    Private Sub btnStampaSelez_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStampaSelez.Click
        ' A separate dataset holds only the selected companies, so the report lists just those.
        ' Selected contacts are skipped.
        Dim stampa As New RubricaLannobexDataSet
        For Each riga As KeyValuePair(Of String, Long) In Selezionati()
            If riga.Key = "Azienda" Then stampa.Anagrafica.ImportRow(RubricaLannobexDataSet.Anagrafica.FindByIDAnagrafica(riga.Value))
        Next
        If stampa.Anagrafica.Count = 0 Then
            MsgBox("Nessuna azienda selezionata.", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim report As New rptListaAziende
        report.SetDataSource(stampa)
        ' The arguments are one copy, not collated, and 0 and 0 for the page range.
        report.PrintToPrinter(1, False, 0, 0)
    End Sub

    Private Sub btnCancellaMultipla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancellaMultipla.Click
        ' Any Tipo other than "Azienda" is deleted as a contact. There is no confirmation. The
        ' data is reloaded once, after the last row, not after each one.
        For Each riga As KeyValuePair(Of String, Long) In Selezionati()
            If riga.Key = "Azienda" Then
                AnagraficaTableAdapter.Cancella(riga.Value)
            Else
                ContattoTableAdapter.Cancella(riga.Value)
            End If
        Next
        CaricaDati()
    End Sub

    '---- Email ----

    Private Sub grdRighe_RowDrag(ByVal sender As Object, ByVal e As RowDragEventArgs) Handles grdAziendaContatto.RowDrag, grdRubrica.RowDrag, grdContattiAzienda.RowDrag
        ' The selected-item collection itself is the drag data. grdDestinatari_DragDrop reads it
        ' back by the same type.
        CType(sender, GridEX).DoDragDrop(e.Items, DragDropEffects.Copy)
    End Sub

    Private Sub grdDestinatari_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles grdA.DragEnter, grdCC.DragEnter, grdCCN.DragEnter
        ' Every drag over the recipient grids is accepted as a copy, whatever data it carries.
        e.Effect = DragDropEffects.Copy
    End Sub

    'Ogni riga trascinata aggiunge il suo Nominativo e la prima Email non vuota
    Private Sub grdDestinatari_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles grdA.DragDrop, grdCC.DragDrop, grdCCN.DragDrop
        Dim destinatari As DataTable = CType(sender, GridEX).DataSource
        Dim righe As GridEXSelectedItemCollection = e.Data.GetData(GetType(GridEXSelectedItemCollection))
        For i As Integer = 0 To righe.Count - 1
            Dim riga As DataRow = CType(righe(i).GetRow().DataRow, DataRowView).Row
            ' The columns are scanned in table order, not grid order, so hidden Email_ columns
            ' count too. For example, if Email_1 is empty and Email_2 holds an address, the row
            ' adds Email_2. A row with no address adds nothing, and dropping the same row twice
            ' adds it twice.
            For Each colonna As DataColumn In riga.Table.Columns
                If colonna.ColumnName.StartsWith("Email_") AndAlso riga(colonna).ToString() <> "" Then
                    destinatari.Rows.Add(riga("Nominativo"), riga(colonna))
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Function Indirizzi(ByVal griglia As GridEX) As String
        Dim lista As New List(Of String)
        For Each riga As DataRow In CType(griglia.DataSource, DataTable).Rows
            lista.Add(riga("Email").ToString())
        Next
        ' For example, two rows give "a; b", and an empty table gives "".
        Return String.Join("; ", lista.ToArray())
    End Function

    Private Sub btnSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim a As String = Indirizzi(grdA), cc As String = Indirizzi(grdCC), ccn As String = Indirizzi(grdCCN)
        ' The result is empty only when all three grids have no addresses.
        If a & cc & ccn = "" Then
            MsgBox("Nessun destinatario.", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Outlook is reached by late binding through COM, and item type 0 is a mail item.
        ' CreateObject throws if Outlook is not installed. Display only shows the message so the
        ' user can finish and send it; nothing is sent from here.
        Dim mail As Object = CreateObject("Outlook.Application").CreateItem(0)
        mail.To = a
        mail.CC = cc
        mail.BCC = ccn
        mail.Display()
    End Sub

    '---- Permessi ----

    'L'amministratore ha ogni diritto e vede i Permessi; gli altri utenti quelli della loro riga
    Private Sub ImpostaPermessi()
        Dim utente As String = Environment.UserDomainName & "\" & Environment.UserName
        Dim admin As Boolean = String.Compare(utente, My.Settings.AdminName, True) = 0
        ' The admin starts with every right. Each matching Permessi row can only add rights,
        ' because of the Or, and never remove one. True.Equals treats DBNull as no right. For
        ' example, rows (Ins True, Mod null) and (Mod True) give insert and modify but not delete.
        Dim ins As Boolean = admin, modifica As Boolean = admin, canc As Boolean = admin
        For Each permesso As RubricaLannobexDataSet.PermessiRow In RubricaLannobexDataSet.Permessi
            If String.Compare(permesso("UserName").ToString(), utente, True) = 0 Then
                ins = ins Or True.Equals(permesso("Ins"))
                modifica = modifica Or True.Equals(permesso("Mod"))
                canc = canc Or True.Equals(permesso("Canc"))
            End If
        Next
        ' Only the admin sees this tab.
        UiTabPage2.TabVisible = admin
        NuovaAzienda.Enabled = ins
        btnNuovaAzienda.Enabled = ins
        NuovoContatto.Enabled = ins
        AddContattoDaZienda.Enabled = ins
        SalvaAzienda.Enabled = modifica
        SalvaContatto.Enabled = modifica
        CancellaAzienda.Enabled = canc
        CancellaContatto.Enabled = canc
        btnCancellaMultipla.Enabled = canc
    End Sub

    Private Sub grdPermessi_Modificato(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdPermessi.RecordAdded, grdPermessi.RecordUpdated, grdPermessi.RecordsDeleted
        ' Every add, edit or delete in grdPermessi is written to the database at once. The current
        ' user's buttons do not change until ImpostaPermessi runs again.
        PermessiTableAdapter.Update(RubricaLannobexDataSet.Permessi)
    End Sub

End Class

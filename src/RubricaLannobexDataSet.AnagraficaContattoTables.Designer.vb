Option Strict Off
Option Explicit On

Partial Public Class RubricaLannobexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAnagraficaRow(ByVal row As AnagraficaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAnagraficaRow( _
                    ByVal Codice_Gestionale As String,  _
                    ByVal Nominativo As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Indirizzo_1 As String,  _
                    ByVal CAP As String,  _
                    ByVal Localita As String,  _
                    ByVal Provincia As String,  _
                    ByVal Nazione As String,  _
                    ByVal Telefono_1 As String,  _
                    ByVal Telefono_2 As String,  _
                    ByVal Fax_1 As String,  _
                    ByVal Fax_2 As String,  _
                    ByVal Email_1 As String,  _
                    ByVal Email_2 As String,  _
                    ByVal Email_3 As String,  _
                    ByVal Attivita As String,  _
                    ByVal Note As String,  _
                    ByVal WEB As String,  _
                    ByVal Tipo_Preferenziale As String,  _
                    ByVal Categoria As String,  _
                    ByVal Sottocategoria As String,  _
                    ByVal Partita_IVA As String,  _
                    ByVal Codice_Fiscale As String,  _
                    ByVal Banca As String,  _
                    ByVal Agenzia As String,  _
                    ByVal Conto_Corrente As String,  _
                    ByVal IBAN As String,  _
                    ByVal SWIFT As String,  _
                    ByVal CIN As String,  _
                    ByVal ABI As String,  _
                    ByVal CAB As String,  _
                    ByVal Fido As Decimal,  _
                    ByVal Valuta As String,  _
                    ByVal Codice_CCIAA As String,  _
                    ByVal Cellulare_1 As String,  _
                    ByVal Cellulare_2 As String,  _
                    ByVal Cancellato As Boolean,  _
                    ByVal Telefono_3 As String,  _
                    ByVal Cellulare_3 As String,  _
                    ByVal Cellulare_4 As String,  _
                    ByVal Cellulare_5 As String,  _
                    ByVal Cellulare_6 As String,  _
                    ByVal Fax_3 As String,  _
                    ByVal Email_4 As String,  _
                    ByVal WEB_2 As String,  _
                    ByVal Rubrica_Originale As String) As AnagraficaRow
            Dim rowAnagraficaRow As AnagraficaRow = CType(Me.NewRow,AnagraficaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codice_Gestionale, Nominativo, Indirizzo, Indirizzo_1, CAP, Localita, Provincia, Nazione, Telefono_1, Telefono_2, Fax_1, Fax_2, Email_1, Email_2, Email_3, Attivita, Note, WEB, Tipo_Preferenziale, Categoria, Sottocategoria, Partita_IVA, Codice_Fiscale, Banca, Agenzia, Conto_Corrente, IBAN, SWIFT, CIN, ABI, CAB, Fido, Valuta, Codice_CCIAA, Cellulare_1, Cellulare_2, Cancellato, Telefono_3, Cellulare_3, Cellulare_4, Cellulare_5, Cellulare_6, Fax_3, Email_4, WEB_2, Rubrica_Originale}
            rowAnagraficaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagraficaRow)
            Return rowAnagraficaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDAnagrafica(ByVal IDAnagrafica As Long) As AnagraficaRow
            Return CType(Me.Rows.Find(New Object() {IDAnagrafica}),AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnagraficaDataTable = CType(MyBase.Clone,AnagraficaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnagraficaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDAnagrafica = MyBase.Columns("IDAnagrafica")
            Me.columnCodice_Gestionale = MyBase.Columns("Codice_Gestionale")
            Me.columnNominativo = MyBase.Columns("Nominativo")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnIndirizzo_1 = MyBase.Columns("Indirizzo_1")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalita = MyBase.Columns("Localita")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnTelefono_1 = MyBase.Columns("Telefono_1")
            Me.columnTelefono_2 = MyBase.Columns("Telefono_2")
            Me.columnFax_1 = MyBase.Columns("Fax_1")
            Me.columnFax_2 = MyBase.Columns("Fax_2")
            Me.columnEmail_1 = MyBase.Columns("Email_1")
            Me.columnEmail_2 = MyBase.Columns("Email_2")
            Me.columnEmail_3 = MyBase.Columns("Email_3")
            Me.columnAttivita = MyBase.Columns("Attivita")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnWEB = MyBase.Columns("WEB")
            Me.columnTipo_Preferenziale = MyBase.Columns("Tipo_Preferenziale")
            Me.columnCategoria = MyBase.Columns("Categoria")
            Me.columnSottocategoria = MyBase.Columns("Sottocategoria")
            Me.columnPartita_IVA = MyBase.Columns("Partita_IVA")
            Me.columnCodice_Fiscale = MyBase.Columns("Codice_Fiscale")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnAgenzia = MyBase.Columns("Agenzia")
            Me.columnConto_Corrente = MyBase.Columns("Conto_Corrente")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnSWIFT = MyBase.Columns("SWIFT")
            Me.columnCIN = MyBase.Columns("CIN")
            Me.columnABI = MyBase.Columns("ABI")
            Me.columnCAB = MyBase.Columns("CAB")
            Me.columnFido = MyBase.Columns("Fido")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnCodice_CCIAA = MyBase.Columns("Codice_CCIAA")
            Me.columnCellulare_1 = MyBase.Columns("Cellulare_1")
            Me.columnCellulare_2 = MyBase.Columns("Cellulare_2")
            Me.columnCancellato = MyBase.Columns("Cancellato")
            Me.columnTelefono_3 = MyBase.Columns("Telefono_3")
            Me.columnCellulare_3 = MyBase.Columns("Cellulare_3")
            Me.columnCellulare_4 = MyBase.Columns("Cellulare_4")
            Me.columnCellulare_5 = MyBase.Columns("Cellulare_5")
            Me.columnCellulare_6 = MyBase.Columns("Cellulare_6")
            Me.columnFax_3 = MyBase.Columns("Fax_3")
            Me.columnEmail_4 = MyBase.Columns("Email_4")
            Me.columnWEB_2 = MyBase.Columns("WEB_2")
            Me.columnRubrica_Originale = MyBase.Columns("Rubrica_Originale")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDAnagrafica = New Global.System.Data.DataColumn("IDAnagrafica", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAnagrafica)
            Me.columnCodice_Gestionale = New Global.System.Data.DataColumn("Codice_Gestionale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Gestionale)
            Me.columnNominativo = New Global.System.Data.DataColumn("Nominativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnIndirizzo_1 = New Global.System.Data.DataColumn("Indirizzo_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo_1)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnLocalita = New Global.System.Data.DataColumn("Localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalita)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnTelefono_1 = New Global.System.Data.DataColumn("Telefono_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_1)
            Me.columnTelefono_2 = New Global.System.Data.DataColumn("Telefono_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_2)
            Me.columnFax_1 = New Global.System.Data.DataColumn("Fax_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_1)
            Me.columnFax_2 = New Global.System.Data.DataColumn("Fax_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_2)
            Me.columnEmail_1 = New Global.System.Data.DataColumn("Email_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_1)
            Me.columnEmail_2 = New Global.System.Data.DataColumn("Email_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_2)
            Me.columnEmail_3 = New Global.System.Data.DataColumn("Email_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_3)
            Me.columnAttivita = New Global.System.Data.DataColumn("Attivita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttivita)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnWEB = New Global.System.Data.DataColumn("WEB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB)
            Me.columnTipo_Preferenziale = New Global.System.Data.DataColumn("Tipo_Preferenziale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Preferenziale)
            Me.columnCategoria = New Global.System.Data.DataColumn("Categoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria)
            Me.columnSottocategoria = New Global.System.Data.DataColumn("Sottocategoria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSottocategoria)
            Me.columnPartita_IVA = New Global.System.Data.DataColumn("Partita_IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartita_IVA)
            Me.columnCodice_Fiscale = New Global.System.Data.DataColumn("Codice_Fiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Fiscale)
            Me.columnBanca = New Global.System.Data.DataColumn("Banca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanca)
            Me.columnAgenzia = New Global.System.Data.DataColumn("Agenzia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenzia)
            Me.columnConto_Corrente = New Global.System.Data.DataColumn("Conto_Corrente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConto_Corrente)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnSWIFT = New Global.System.Data.DataColumn("SWIFT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWIFT)
            Me.columnCIN = New Global.System.Data.DataColumn("CIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIN)
            Me.columnABI = New Global.System.Data.DataColumn("ABI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABI)
            Me.columnCAB = New Global.System.Data.DataColumn("CAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAB)
            Me.columnFido = New Global.System.Data.DataColumn("Fido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFido)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnCodice_CCIAA = New Global.System.Data.DataColumn("Codice_CCIAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_CCIAA)
            Me.columnCellulare_1 = New Global.System.Data.DataColumn("Cellulare_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_1)
            Me.columnCellulare_2 = New Global.System.Data.DataColumn("Cellulare_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_2)
            Me.columnCancellato = New Global.System.Data.DataColumn("Cancellato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancellato)
            Me.columnTelefono_3 = New Global.System.Data.DataColumn("Telefono_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_3)
            Me.columnCellulare_3 = New Global.System.Data.DataColumn("Cellulare_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_3)
            Me.columnCellulare_4 = New Global.System.Data.DataColumn("Cellulare_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_4)
            Me.columnCellulare_5 = New Global.System.Data.DataColumn("Cellulare_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_5)
            Me.columnCellulare_6 = New Global.System.Data.DataColumn("Cellulare_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_6)
            Me.columnFax_3 = New Global.System.Data.DataColumn("Fax_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_3)
            Me.columnEmail_4 = New Global.System.Data.DataColumn("Email_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_4)
            Me.columnWEB_2 = New Global.System.Data.DataColumn("WEB_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_2)
            Me.columnRubrica_Originale = New Global.System.Data.DataColumn("Rubrica_Originale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRubrica_Originale)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDAnagrafica}, true))
            Me.columnIDAnagrafica.AutoIncrement = true
            Me.columnIDAnagrafica.AutoIncrementSeed = -1
            Me.columnIDAnagrafica.AutoIncrementStep = -1
            Me.columnIDAnagrafica.AllowDBNull = false
            Me.columnIDAnagrafica.ReadOnly = true
            Me.columnIDAnagrafica.Unique = true
            Me.columnCodice_Gestionale.MaxLength = 50
            Me.columnNominativo.AllowDBNull = false
            Me.columnNominativo.MaxLength = 250
            Me.columnIndirizzo.MaxLength = 250
            Me.columnIndirizzo_1.MaxLength = 250
            Me.columnCAP.MaxLength = 50
            Me.columnLocalita.MaxLength = 250
            Me.columnProvincia.MaxLength = 50
            Me.columnNazione.MaxLength = 50
            Me.columnTelefono_1.MaxLength = 50
            Me.columnTelefono_2.MaxLength = 50
            Me.columnFax_1.MaxLength = 50
            Me.columnFax_2.MaxLength = 50
            Me.columnEmail_1.MaxLength = 250
            Me.columnEmail_2.MaxLength = 250
            Me.columnEmail_3.MaxLength = 250
            Me.columnAttivita.MaxLength = 2147483647
            Me.columnNote.MaxLength = 2147483647
            Me.columnWEB.MaxLength = 250
            Me.columnTipo_Preferenziale.MaxLength = 50
            Me.columnCategoria.MaxLength = 50
            Me.columnSottocategoria.MaxLength = 50
            Me.columnPartita_IVA.MaxLength = 50
            Me.columnCodice_Fiscale.MaxLength = 50
            Me.columnBanca.MaxLength = 250
            Me.columnAgenzia.MaxLength = 250
            Me.columnConto_Corrente.MaxLength = 250
            Me.columnIBAN.MaxLength = 250
            Me.columnSWIFT.MaxLength = 250
            Me.columnCIN.MaxLength = 50
            Me.columnABI.MaxLength = 50
            Me.columnCAB.MaxLength = 50
            Me.columnValuta.MaxLength = 50
            Me.columnCodice_CCIAA.MaxLength = 50
            Me.columnCellulare_1.MaxLength = 50
            Me.columnCellulare_2.MaxLength = 50
            Me.columnCancellato.AllowDBNull = false
            Me.columnTelefono_3.MaxLength = 50
            Me.columnCellulare_3.MaxLength = 50
            Me.columnCellulare_4.MaxLength = 50
            Me.columnCellulare_5.MaxLength = 50
            Me.columnCellulare_6.MaxLength = 50
            Me.columnFax_3.MaxLength = 50
            Me.columnEmail_4.MaxLength = 250
            Me.columnWEB_2.MaxLength = 250
            Me.columnRubrica_Originale.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAnagraficaRow() As AnagraficaRow
            Return CType(Me.NewRow,AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnagraficaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Call MyBase.OnRowChanged(e)
            If (Not (Me.AnagraficaRowChangedEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowChanged(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Call MyBase.OnRowChanging(e)
            If (Not (Me.AnagraficaRowChangingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowChanging(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Call MyBase.OnRowDeleted(e)
            If (Not (Me.AnagraficaRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleted(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            Call MyBase.OnRowDeleting(e)
            If (Not (Me.AnagraficaRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleting(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAnagraficaRow(ByVal row As AnagraficaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RubricaLannobexDataSet = New RubricaLannobexDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AnagraficaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ContattoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContattoRow)
        
        Private columnIDContatto As Global.System.Data.DataColumn
        
        Private columnNominativo As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnIndirizzo_1 As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnLocalita As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnTelefono_1 As Global.System.Data.DataColumn
        
        Private columnTelefono_2 As Global.System.Data.DataColumn
        
        Private columnCellulare_1 As Global.System.Data.DataColumn
        
        Private columnCellulare_2 As Global.System.Data.DataColumn
        
        Private columnFax_1 As Global.System.Data.DataColumn
        
        Private columnFax_2 As Global.System.Data.DataColumn
        
        Private columnEmail_1 As Global.System.Data.DataColumn
        
        Private columnEmail_2 As Global.System.Data.DataColumn
        
        Private columnEmail_3 As Global.System.Data.DataColumn
        
        Private columnFK_Cliente As Global.System.Data.DataColumn
        
        Private columnTipo_Preferenziale As Global.System.Data.DataColumn
        
        Private columnAttivita As Global.System.Data.DataColumn
        
        Private columnCancellato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contatto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDContattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDContatto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NominativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNominativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Indirizzo_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
    End Class
    
End Class

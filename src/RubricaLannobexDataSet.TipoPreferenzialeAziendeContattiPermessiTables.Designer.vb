Partial Public Class RubricaLannobexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TipoPreferenzialeDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipoPreferenzialeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TipoPreferenzialeRowChangingEvent) Is Nothing) Then
                RaiseEvent TipoPreferenzialeRowChanging(Me, New TipoPreferenzialeRowChangeEvent(CType(e.Row,TipoPreferenzialeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TipoPreferenzialeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TipoPreferenzialeRowDeleted(Me, New TipoPreferenzialeRowChangeEvent(CType(e.Row,TipoPreferenzialeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TipoPreferenzialeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TipoPreferenzialeRowDeleting(Me, New TipoPreferenzialeRowChangeEvent(CType(e.Row,TipoPreferenzialeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTipoPreferenzialeRow(ByVal row As TipoPreferenzialeRow)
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
            attribute2.FixedValue = "TipoPreferenzialeDataTable"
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
    Public Class AziendeContattiDataTable
        Inherits Global.System.Data.TypedTableBase(Of AziendeContattiRow)
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNominativo As Global.System.Data.DataColumn
        
        Private columnAttivita As Global.System.Data.DataColumn
        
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
        
        Private columnCancellato As Global.System.Data.DataColumn
        
        Private columnRif__Azienda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AziendeContatti"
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
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NominativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNominativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttivita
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telefono_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Telefono_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cellulare_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellulare_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cellulare_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellulare_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fax_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fax_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Email_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CancellatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancellato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rif__AziendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRif__Azienda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AziendeContattiRow
            Get
                Return CType(Me.Rows(index),AziendeContattiRow)
            End Get
        End Property
        
        Public Event AziendeContattiRowChanging As AziendeContattiRowChangeEventHandler
        
        Public Event AziendeContattiRowChanged As AziendeContattiRowChangeEventHandler
        
        Public Event AziendeContattiRowDeleting As AziendeContattiRowChangeEventHandler
        
        Public Event AziendeContattiRowDeleted As AziendeContattiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAziendeContattiRow(ByVal row As AziendeContattiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAziendeContattiRow( _
                    ByVal Tipo As String,  _
                    ByVal ID As Long,  _
                    ByVal Nominativo As String,  _
                    ByVal Attivita As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal Indirizzo_1 As String,  _
                    ByVal CAP As String,  _
                    ByVal Localita As String,  _
                    ByVal Provincia As String,  _
                    ByVal Nazione As String,  _
                    ByVal Telefono_1 As String,  _
                    ByVal Telefono_2 As String,  _
                    ByVal Cellulare_1 As String,  _
                    ByVal Cellulare_2 As String,  _
                    ByVal Fax_1 As String,  _
                    ByVal Fax_2 As String,  _
                    ByVal Email_1 As String,  _
                    ByVal Email_2 As String,  _
                    ByVal Email_3 As String,  _
                    ByVal Cancellato As Boolean,  _
                    ByVal Rif__Azienda As String) As AziendeContattiRow
            Dim rowAziendeContattiRow As AziendeContattiRow = CType(Me.NewRow,AziendeContattiRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, ID, Nominativo, Attivita, Indirizzo, Indirizzo_1, CAP, Localita, Provincia, Nazione, Telefono_1, Telefono_2, Cellulare_1, Cellulare_2, Fax_1, Fax_2, Email_1, Email_2, Email_3, Cancellato, Rif__Azienda}
            rowAziendeContattiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAziendeContattiRow)
            Return rowAziendeContattiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AziendeContattiDataTable = CType(MyBase.Clone,AziendeContattiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AziendeContattiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnID = MyBase.Columns("ID")
            Me.columnNominativo = MyBase.Columns("Nominativo")
            Me.columnAttivita = MyBase.Columns("Attivita")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnIndirizzo_1 = MyBase.Columns("Indirizzo_1")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalita = MyBase.Columns("Localita")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnTelefono_1 = MyBase.Columns("Telefono_1")
            Me.columnTelefono_2 = MyBase.Columns("Telefono_2")
            Me.columnCellulare_1 = MyBase.Columns("Cellulare_1")
            Me.columnCellulare_2 = MyBase.Columns("Cellulare_2")
            Me.columnFax_1 = MyBase.Columns("Fax_1")
            Me.columnFax_2 = MyBase.Columns("Fax_2")
            Me.columnEmail_1 = MyBase.Columns("Email_1")
            Me.columnEmail_2 = MyBase.Columns("Email_2")
            Me.columnEmail_3 = MyBase.Columns("Email_3")
            Me.columnCancellato = MyBase.Columns("Cancellato")
            Me.columnRif__Azienda = MyBase.Columns("Rif_ Azienda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNominativo = New Global.System.Data.DataColumn("Nominativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo)
            Me.columnAttivita = New Global.System.Data.DataColumn("Attivita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttivita)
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
            Me.columnCellulare_1 = New Global.System.Data.DataColumn("Cellulare_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_1)
            Me.columnCellulare_2 = New Global.System.Data.DataColumn("Cellulare_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare_2)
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
            Me.columnCancellato = New Global.System.Data.DataColumn("Cancellato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancellato)
            Me.columnRif__Azienda = New Global.System.Data.DataColumn("Rif_ Azienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRif__Azienda)
            Me.columnTipo.AllowDBNull = false
            Me.columnTipo.MaxLength = 8
            Me.columnID.AllowDBNull = false
            Me.columnNominativo.MaxLength = 250
            Me.columnAttivita.MaxLength = 2147483647
            Me.columnIndirizzo.MaxLength = 250
            Me.columnIndirizzo_1.MaxLength = 250
            Me.columnCAP.MaxLength = 50
            Me.columnLocalita.MaxLength = 250
            Me.columnProvincia.MaxLength = 50
            Me.columnNazione.MaxLength = 50
            Me.columnTelefono_1.MaxLength = 50
            Me.columnTelefono_2.MaxLength = 50
            Me.columnCellulare_1.MaxLength = 50
            Me.columnCellulare_2.MaxLength = 50
            Me.columnFax_1.MaxLength = 50
            Me.columnFax_2.MaxLength = 50
            Me.columnEmail_1.MaxLength = 250
            Me.columnEmail_2.MaxLength = 250
            Me.columnEmail_3.MaxLength = 250
            Me.columnCancellato.AllowDBNull = false
            Me.columnRif__Azienda.Caption = "Rif. Azienda"
            Me.columnRif__Azienda.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAziendeContattiRow() As AziendeContattiRow
            Return CType(Me.NewRow,AziendeContattiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AziendeContattiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AziendeContattiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AziendeContattiRowChangedEvent) Is Nothing) Then
                RaiseEvent AziendeContattiRowChanged(Me, New AziendeContattiRowChangeEvent(CType(e.Row,AziendeContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AziendeContattiRowChangingEvent) Is Nothing) Then
                RaiseEvent AziendeContattiRowChanging(Me, New AziendeContattiRowChangeEvent(CType(e.Row,AziendeContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AziendeContattiRowDeletedEvent) Is Nothing) Then
                RaiseEvent AziendeContattiRowDeleted(Me, New AziendeContattiRowChangeEvent(CType(e.Row,AziendeContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AziendeContattiRowDeletingEvent) Is Nothing) Then
                RaiseEvent AziendeContattiRowDeleting(Me, New AziendeContattiRowChangeEvent(CType(e.Row,AziendeContattiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAziendeContattiRow(ByVal row As AziendeContattiRow)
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
            attribute2.FixedValue = "AziendeContattiDataTable"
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
    Partial Public Class PermessiDataTable
        Inherits Global.System.Data.TypedTableBase(Of PermessiRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnIns As Global.System.Data.DataColumn
        
        Private columnMod As Global.System.Data.DataColumn
        
        Private columnCanc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Permessi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event PermessiRowChanging As PermessiRowChangeEventHandler
        
        Public Event PermessiRowChanged As PermessiRowChangeEventHandler
        
        Public Event PermessiRowDeleting As PermessiRowChangeEventHandler
        
        Public Event PermessiRowDeleted As PermessiRowChangeEventHandler
        
    End Class
    
End Class

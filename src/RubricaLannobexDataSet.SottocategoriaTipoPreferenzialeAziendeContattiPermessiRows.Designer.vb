Partial Public Class RubricaLannobexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SottocategoriaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableSottocategoria.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'SottoCategoria' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSottocategoria.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableSottocategoria.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'SottoCategoria' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSottocategoria.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableSottocategoria.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableSottocategoria.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableSottocategoria.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableSottocategoria.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TipoPreferenzialeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoPreferenziale As TipoPreferenzialeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoPreferenziale = CType(Me.Table,TipoPreferenzialeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableTipoPreferenziale.IDColumn),Long)
            End Get
            Set
                Me(Me.tableTipoPreferenziale.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoPreferenziale.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'TipoPreferenziale' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoPreferenziale.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoPreferenziale.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'TipoPreferenziale' è DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoPreferenziale.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableTipoPreferenziale.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableTipoPreferenziale.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTipoPreferenziale.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableTipoPreferenziale.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AziendeContattiRow
        Inherits Global.System.Data.DataRow
        
        Private tableAziendeContatti As AziendeContattiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAziendeContatti = CType(Me.Table,AziendeContattiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo() As String
            Get
                Return CType(Me(Me.tableAziendeContatti.TipoColumn),String)
            End Get
            Set
                Me(Me.tableAziendeContatti.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableAziendeContatti.IDColumn),Long)
            End Get
            Set
                Me(Me.tableAziendeContatti.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nominativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.NominativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nominativo' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.NominativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attivita() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.AttivitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Attivita' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Indirizzo_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo_1' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Indirizzo_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.LocalitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.LocalitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazione' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.NazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Telefono_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono_1' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Telefono_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Telefono_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono_2' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Telefono_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Cellulare_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_1' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Cellulare_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Cellulare_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_2' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Cellulare_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Fax_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax_1' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Fax_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Fax_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax_2' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Fax_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Email_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_1' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Email_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Email_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_2' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Email_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Email_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_3' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Email_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cancellato() As Boolean
            Get
                Return CType(Me(Me.tableAziendeContatti.CancellatoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAziendeContatti.CancellatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rif__Azienda() As String
            Get
                Try 
                    Return CType(Me(Me.tableAziendeContatti.Rif__AziendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rif_ Azienda' nella tabella 'AziendeContatti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAziendeContatti.Rif__AziendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNominativoNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.NominativoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNominativoNull()
            Me(Me.tableAziendeContatti.NominativoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttivitaNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttivitaNull()
            Me(Me.tableAziendeContatti.AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableAziendeContatti.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_1Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Indirizzo_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_1Null()
            Me(Me.tableAziendeContatti.Indirizzo_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPNull()
            Me(Me.tableAziendeContatti.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalitaNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.LocalitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalitaNull()
            Me(Me.tableAziendeContatti.LocalitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableAziendeContatti.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazioneNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.NazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazioneNull()
            Me(Me.tableAziendeContatti.NazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono_1Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Telefono_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono_1Null()
            Me(Me.tableAziendeContatti.Telefono_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono_2Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Telefono_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono_2Null()
            Me(Me.tableAziendeContatti.Telefono_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_1Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Cellulare_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_1Null()
            Me(Me.tableAziendeContatti.Cellulare_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_2Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Cellulare_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_2Null()
            Me(Me.tableAziendeContatti.Cellulare_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_1Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Fax_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_1Null()
            Me(Me.tableAziendeContatti.Fax_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_2Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Fax_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_2Null()
            Me(Me.tableAziendeContatti.Fax_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_1Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Email_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_1Null()
            Me(Me.tableAziendeContatti.Email_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_2Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Email_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_2Null()
            Me(Me.tableAziendeContatti.Email_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_3Null() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Email_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_3Null()
            Me(Me.tableAziendeContatti.Email_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRif__AziendaNull() As Boolean
            Return Me.IsNull(Me.tableAziendeContatti.Rif__AziendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRif__AziendaNull()
            Me(Me.tableAziendeContatti.Rif__AziendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PermessiRow
        Inherits Global.System.Data.DataRow
        
        Private tablePermessi As PermessiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePermessi = CType(Me.Table,PermessiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tablePermessi.IDColumn),Long)
            End Get
            Set
                Me(Me.tablePermessi.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePermessi.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UserName' nella tabella 'Permessi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermessi.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ins() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermessi.InsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ins' nella tabella 'Permessi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermessi.InsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Mod() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermessi.ModColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mod' nella tabella 'Permessi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermessi.ModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Canc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePermessi.CancColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Canc' nella tabella 'Permessi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePermessi.CancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tablePermessi.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tablePermessi.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

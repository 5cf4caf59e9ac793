Partial Public Class RubricaLannobexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_Fiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Codice_FiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_Fiscale' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Codice_FiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Banca() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.BancaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banca' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.BancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agenzia() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.AgenziaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Agenzia' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.AgenziaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conto_Corrente() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Conto_CorrenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Conto_Corrente' nella tabella 'Anagrafica' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Conto_CorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IBAN' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.IBANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SWIFT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.SWIFTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SWIFT' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SWIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CIN' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ABI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ABIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ABI' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ABIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAB' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.FidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fido' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.FidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valuta' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_CCIAA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Codice_CCIAAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice_CCIAA' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Codice_CCIAAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Cellulare_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Cellulare_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Cellulare_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Cellulare_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cancellato() As Boolean
            Get
                Return CType(Me(Me.tableAnagrafica.CancellatoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAnagrafica.CancellatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Telefono_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono_3' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Telefono_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Cellulare_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_3' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Cellulare_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Cellulare_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_4' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Cellulare_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Cellulare_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_5' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Cellulare_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Cellulare_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_6' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Cellulare_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Fax_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax_3' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Fax_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Email_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_4' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Email_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEB_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.WEB_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'WEB_2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.WEB_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rubrica_Originale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Rubrica_OriginaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rubrica_Originale' nella tabella 'Anagrafica' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Rubrica_OriginaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_GestionaleNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Codice_GestionaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_GestionaleNull()
            Me(Me.tableAnagrafica.Codice_GestionaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableAnagrafica.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Indirizzo_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_1Null()
            Me(Me.tableAnagrafica.Indirizzo_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPNull()
            Me(Me.tableAnagrafica.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.LocalitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalitaNull()
            Me(Me.tableAnagrafica.LocalitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableAnagrafica.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazioneNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazioneNull()
            Me(Me.tableAnagrafica.NazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono_1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Telefono_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono_1Null()
            Me(Me.tableAnagrafica.Telefono_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono_2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Telefono_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono_2Null()
            Me(Me.tableAnagrafica.Telefono_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Fax_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_1Null()
            Me(Me.tableAnagrafica.Fax_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Fax_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_2Null()
            Me(Me.tableAnagrafica.Fax_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Email_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_1Null()
            Me(Me.tableAnagrafica.Email_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Email_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_2Null()
            Me(Me.tableAnagrafica.Email_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Email_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_3Null()
            Me(Me.tableAnagrafica.Email_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttivitaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttivitaNull()
            Me(Me.tableAnagrafica.AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableAnagrafica.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEBNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.WEBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEBNull()
            Me(Me.tableAnagrafica.WEBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_PreferenzialeNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Tipo_PreferenzialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_PreferenzialeNull()
            Me(Me.tableAnagrafica.Tipo_PreferenzialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoriaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoriaNull()
            Me(Me.tableAnagrafica.CategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSottocategoriaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SottocategoriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSottocategoriaNull()
            Me(Me.tableAnagrafica.SottocategoriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartita_IVANull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Partita_IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartita_IVANull()
            Me(Me.tableAnagrafica.Partita_IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_FiscaleNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Codice_FiscaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_FiscaleNull()
            Me(Me.tableAnagrafica.Codice_FiscaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBancaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.BancaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBancaNull()
            Me(Me.tableAnagrafica.BancaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgenziaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.AgenziaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgenziaNull()
            Me(Me.tableAnagrafica.AgenziaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConto_CorrenteNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Conto_CorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConto_CorrenteNull()
            Me(Me.tableAnagrafica.Conto_CorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIBANNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.IBANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIBANNull()
            Me(Me.tableAnagrafica.IBANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSWIFTNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.SWIFTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSWIFTNull()
            Me(Me.tableAnagrafica.SWIFTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCINNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCINNull()
            Me(Me.tableAnagrafica.CINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsABINull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ABIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetABINull()
            Me(Me.tableAnagrafica.ABIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCABNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.CABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCABNull()
            Me(Me.tableAnagrafica.CABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFidoNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.FidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFidoNull()
            Me(Me.tableAnagrafica.FidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.ValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValutaNull()
            Me(Me.tableAnagrafica.ValutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodice_CCIAANull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Codice_CCIAAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodice_CCIAANull()
            Me(Me.tableAnagrafica.Codice_CCIAAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_1Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cellulare_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_1Null()
            Me(Me.tableAnagrafica.Cellulare_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cellulare_2Column)
        End Function
        
    End Class
    
End Class

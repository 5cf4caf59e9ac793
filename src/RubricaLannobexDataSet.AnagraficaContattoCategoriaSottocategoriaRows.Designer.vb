Option Strict Off
Option Explicit On

Partial Public Class RubricaLannobexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_2Null()
            Me(Me.tableAnagrafica.Cellulare_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono_3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Telefono_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono_3Null()
            Me(Me.tableAnagrafica.Telefono_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cellulare_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_3Null()
            Me(Me.tableAnagrafica.Cellulare_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_4Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cellulare_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_4Null()
            Me(Me.tableAnagrafica.Cellulare_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_5Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cellulare_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_5Null()
            Me(Me.tableAnagrafica.Cellulare_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_6Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Cellulare_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_6Null()
            Me(Me.tableAnagrafica.Cellulare_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_3Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Fax_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_3Null()
            Me(Me.tableAnagrafica.Fax_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_4Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Email_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_4Null()
            Me(Me.tableAnagrafica.Email_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEB_2Null() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.WEB_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEB_2Null()
            Me(Me.tableAnagrafica.WEB_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRubrica_OriginaleNull() As Boolean
            Return Me.IsNull(Me.tableAnagrafica.Rubrica_OriginaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRubrica_OriginaleNull()
            Me(Me.tableAnagrafica.Rubrica_OriginaleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetContattoRows() As ContattoRow()
            If (Me.Table.ChildRelations("FK_Cliente_Contatto") Is Nothing) Then
                Return New ContattoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Cliente_Contatto")),ContattoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContattoRow
        Inherits Global.System.Data.DataRow
        
        Private tableContatto As ContattoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContatto = CType(Me.Table,ContattoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDContatto() As Long
            Get
                Return CType(Me(Me.tableContatto.IDContattoColumn),Long)
            End Get
            Set
                Me(Me.tableContatto.IDContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nominativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.NominativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nominativo' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.NominativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Indirizzo_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo_1' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Indirizzo_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Localita() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.LocalitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Localita' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.LocalitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazione' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.NazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Telefono_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono_1' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Telefono_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Telefono_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono_2' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Telefono_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Cellulare_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_1' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Cellulare_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Cellulare_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare_2' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Cellulare_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Fax_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax_1' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Fax_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Fax_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax_2' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Fax_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Email_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_1' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Email_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Email_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_2' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Email_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Email_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email_3' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Email_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FK_Cliente() As Long
            Get
                Try 
                    Return CType(Me(Me.tableContatto.FK_ClienteColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FK_Cliente' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.FK_ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipo_Preferenziale() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.Tipo_PreferenzialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo_Preferenziale' nella tabella 'Contatto' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.Tipo_PreferenzialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attivita() As String
            Get
                Try 
                    Return CType(Me(Me.tableContatto.AttivitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Attivita' nella tabella 'Contatto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContatto.AttivitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cancellato() As Boolean
            Get
                Return CType(Me(Me.tableContatto.CancellatoColumn),Boolean)
            End Get
            Set
                Me(Me.tableContatto.CancellatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnagraficaRow() As AnagraficaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Cliente_Contatto")),AnagraficaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Cliente_Contatto"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNominativoNull() As Boolean
            Return Me.IsNull(Me.tableContatto.NominativoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNominativoNull()
            Me(Me.tableContatto.NominativoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tableContatto.IndirizzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tableContatto.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndirizzo_1Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Indirizzo_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndirizzo_1Null()
            Me(Me.tableContatto.Indirizzo_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCAPNull() As Boolean
            Return Me.IsNull(Me.tableContatto.CAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCAPNull()
            Me(Me.tableContatto.CAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalitaNull() As Boolean
            Return Me.IsNull(Me.tableContatto.LocalitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalitaNull()
            Me(Me.tableContatto.LocalitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableContatto.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableContatto.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazioneNull() As Boolean
            Return Me.IsNull(Me.tableContatto.NazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazioneNull()
            Me(Me.tableContatto.NazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono_1Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Telefono_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono_1Null()
            Me(Me.tableContatto.Telefono_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefono_2Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Telefono_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefono_2Null()
            Me(Me.tableContatto.Telefono_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_1Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Cellulare_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_1Null()
            Me(Me.tableContatto.Cellulare_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellulare_2Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Cellulare_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellulare_2Null()
            Me(Me.tableContatto.Cellulare_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_1Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Fax_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_1Null()
            Me(Me.tableContatto.Fax_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_2Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Fax_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_2Null()
            Me(Me.tableContatto.Fax_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_1Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Email_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_1Null()
            Me(Me.tableContatto.Email_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_2Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Email_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_2Null()
            Me(Me.tableContatto.Email_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_3Null() As Boolean
            Return Me.IsNull(Me.tableContatto.Email_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_3Null()
            Me(Me.tableContatto.Email_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFK_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableContatto.FK_ClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFK_ClienteNull()
            Me(Me.tableContatto.FK_ClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipo_PreferenzialeNull() As Boolean
            Return Me.IsNull(Me.tableContatto.Tipo_PreferenzialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipo_PreferenzialeNull()
            Me(Me.tableContatto.Tipo_PreferenzialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttivitaNull() As Boolean
            Return Me.IsNull(Me.tableContatto.AttivitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttivitaNull()
            Me(Me.tableContatto.AttivitaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CategoriaRow
        Inherits Global.System.Data.DataRow
        
        Private tableCategoria As CategoriaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCategoria = CType(Me.Table,CategoriaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableCategoria.IDColumn),Long)
            End Get
            Set
                Me(Me.tableCategoria.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice() As String
            Get
                Try 
                    Return CType(Me(Me.tableCategoria.CodiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice' nella tabella 'Categoria' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCategoria.CodiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCategoria.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Categoria' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCategoria.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceNull() As Boolean
            Return Me.IsNull(Me.tableCategoria.CodiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceNull()
            Me(Me.tableCategoria.CodiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableCategoria.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableCategoria.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SottocategoriaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSottocategoria As SottocategoriaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSottocategoria = CType(Me.Table,SottocategoriaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableSottocategoria.IDColumn),Long)
            End Get
            Set
                Me(Me.tableSottocategoria.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

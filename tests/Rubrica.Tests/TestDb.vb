' The tests' access to the stand-in database: each test empties the tables and seeds the rows it needs.
Imports MySqlConnector

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestDb

    ' Under the test runner the settings provider does not read this assembly's config file: hand the
    ' program the connection string that the config names.
    Sub New()
        Rubrica.My.MySettings.Default("RubricaLannobexConnectionString") = Configuration.ConfigurationManager _
            .ConnectionStrings("Rubrica.My.MySettings.RubricaLannobexConnectionString").ConnectionString
    End Sub

    Public Function Connect() As MySqlConnection
        Dim connection As New MySqlConnection(Rubrica.My.MySettings.Default.RubricaLannobexConnectionString)
        connection.Open()
        Return connection
    End Function

    ' Runs sql with its values bound to @p0, @p1, ... and returns the first column of the first row.
    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using connection = Connect(), command As New MySqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Sub Reset()
        Scalar("DELETE FROM Contatto; DELETE FROM Anagrafica; DELETE FROM Categoria; DELETE FROM SottoCategoria; " &
               "DELETE FROM TipoPreferenziale; DELETE FROM Permessi")
    End Sub

    Public Function AddAzienda(nominativo As String, Optional localita As String = Nothing,
                               Optional email As String = Nothing, Optional categoria As String = Nothing) As Long
        Return CLng(Scalar("INSERT INTO Anagrafica (Nominativo, Localita, Email_1, Categoria) VALUES (@p0, @p1, @p2, @p3); " &
                           "SELECT LAST_INSERT_ID()", nominativo, localita, email, categoria))
    End Function

    Public Function AddContatto(nominativo As String, azienda As Long?, Optional email As String = Nothing) As Long
        Return CLng(Scalar("INSERT INTO Contatto (Nominativo, FK_Cliente, Email_1) VALUES (@p0, @p1, @p2); " &
                           "SELECT LAST_INSERT_ID()", nominativo, azienda, email))
    End Function

    Public Sub AddLookup(table As String, codice As String, descrizione As String)
        Scalar("INSERT INTO " & table & " (Codice, Descrizione) VALUES (@p0, @p1)", codice, descrizione)
    End Sub

End Module

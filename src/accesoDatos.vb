Imports System.Data.SqlServerCe
Imports System.Configuration

''' <summary>
''' Data access shared by every form, on the connection string "cnconexion".
''' </summary>
Module accesoDatos

    ''' <summary>
    ''' Runs a statement and returns the number of rows it touched. Parameter values follow the
    ''' statement as name and value pairs, e.g. "@codigo", 3.
    ''' </summary>
    Public Function ejecutaSQL(ByVal strSQL As String, ByVal ParamArray parametros() As Object) As Integer
        Dim cn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cn.Open()
        Dim cmd As New SqlCeCommand(strSQL, cn)
        For i As Integer = 0 To parametros.Length - 2 Step 2
            cmd.Parameters.AddWithValue(parametros(i), parametros(i + 1))
        Next
        ejecutaSQL = cmd.ExecuteNonQuery()
        cn.Close()
        cn.Dispose()
        cmd.Dispose()
    End Function

    ''' <summary>
    ''' Returns the first column of the first row. No row, or NULL, gives Nothing, which a text
    ''' box shows as "" and CInt reads as 0.
    ''' </summary>
    Public Function DevuelveValor(ByVal strSQL As String) As Object
        Dim cn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnconexion").ToString)
        cn.Open()
        Dim cmd As New SqlCeCommand(strSQL, cn)
        DevuelveValor = cmd.ExecuteScalar()
        If IsDBNull(DevuelveValor) Then DevuelveValor = Nothing
        cn.Close()
        cn.Dispose()
        cmd.Dispose()
    End Function

    ''' <summary>
    ''' Type 3, the only one the forms use: a date as the text boxes hold it (current culture)
    ''' becomes the SQL date literal that the statements concatenate, in the form the stored dates
    ''' have, so that they compare and sort as dates.
    ''' </summary>
    Public Function Convier(ByVal valor As String, ByVal tipo As Integer) As String
        Return "'" & Format(CDate(valor), "yyyy-MM-dd HH:mm:ss") & "'"
    End Function

End Module

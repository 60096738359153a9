''' <summary>
''' Holds shared state as public module fields that any code in the project can read or set without
''' qualification, and that last for the application's lifetime.
''' </summary>
Module defineVariables

    Public elementoLista As System.Windows.Forms.ListViewItem
    ''' <summary>
    ''' The single As String clause types both fields.
    ''' </summary>
    Public Nombre, NombreServidor As String
    Public cadenaConexion As String
    Public strSQL As String
    Public RegistrosAfectados As Integer
    Public LlamadoDesde As String
    Public varEquipo As Integer
    Public varComponente As Integer
    Public varRevision As Integer
    Public varManto As Integer
    Public varFechaBuscada As String
    Public varValorBuscado As String
    Public varCodigoBuscado As Integer


End Module

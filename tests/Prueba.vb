Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each one runs on a fresh database made from src/Mantenimientos.sql in a
''' temporary folder, with two equipos and three componentes, and closes the forms it used.
''' </summary>
Public MustInherit Class Prueba
    Implements IDisposable

    Private ReadOnly Carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Carpeta)
        AppDomain.CurrentDomain.SetData("DataDirectory", Carpeta)
        Dim esquema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mantenimientos.sql"))
        For Each sentencia In esquema.Split(";"c).Where(Function(s) s.Trim <> "")
            ejecutaSQL(sentencia)
        Next
        ejecutaSQL("INSERT INTO equipos (codigoequipo, denominacion) VALUES (1, 'Motor'), (2, 'Bomba')")
        ejecutaSQL("INSERT INTO componentes (codigocomponente, codigoequipo, nombre, actuacion, frecuencia) VALUES " &
                   "(1, 1, 'Aceite', 'Cambio de aceite', 90), (2, 1, 'Filtro', 'Sustituir filtro', 30), (3, 2, 'Impulsor', 'Revisar impulsor', 60)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each formulario In Formularios.GetType().GetProperties()
            formulario.SetValue(Formularios, Nothing)
        Next
        Directory.Delete(Carpeta, True)
    End Sub

    ''' <summary>The program's default form instances, the ones its code reaches by name.</summary>
    Friend Shared ReadOnly Property Formularios As Global.Mantenimientos.My.MyProject.MyForms
        Get
            Return Global.Mantenimientos.My.MyProject.Forms
        End Get
    End Property

    Protected Shared Sub Revision(ByVal codigo As Integer, ByVal componente As Integer, ByVal fecha As Date, Optional ByVal realizada As String = Nothing)
        ejecutaSQL("INSERT INTO revisiones (codigo, codigoequipo, codigocomponente, proximarevision, realizada) " &
                   "SELECT @codigo, codigoequipo, codigocomponente, @fecha, @realizada FROM componentes WHERE codigocomponente = @componente",
                   "@codigo", codigo, "@fecha", fecha, "@realizada", realizada, "@componente", componente)
    End Sub

    Protected Shared Sub Mantenimiento(ByVal codigo As Integer, ByVal componente As Integer, ByVal tipo As String, ByVal incidencia As String)
        ejecutaSQL("INSERT INTO mantenimientos (codigo, fecha, codigoequipo, codigocomponente, tipo, incidencia, origen, consecuencia, observaciones, siguiente) " &
                   "SELECT @codigo, @fecha, codigoequipo, codigocomponente, @tipo, @incidencia, 'origen', 'consecuencia', 'observado', @fecha FROM componentes WHERE codigocomponente = @componente",
                   "@codigo", codigo, "@fecha", #1/10/2027#, "@tipo", tipo, "@incidencia", incidencia, "@componente", componente)
    End Sub

    ''' <summary>Runs accion on the next modal dialog (a message box, a pick dialog) once the code opens it.</summary>
    Protected Shared Sub AlAbrirDialogo(ByVal accion As Action(Of Form))
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   Dim dialogo = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialogo IsNot Nothing Then
                                       reloj.Dispose()
                                       accion(dialogo)
                                   End If
                               End Sub
        reloj.Start()
    End Sub

    ''' <summary>Picks the first row of the next MuestraDatos dialog.</summary>
    Protected Shared Sub EligeElPrimero()
        AlAbrirDialogo(Sub(dialogo)
                           DirectCast(dialogo, MuestraDatos).lista.Items(0).Focused = True
                           DirectCast(dialogo, MuestraDatos).btnSelecciona.PerformClick()
                       End Sub)
    End Sub

    ''' <summary>Raises a control's event as a user's click or key would, e.g. "OnClick".</summary>
    Protected Shared Sub Dispara(ByVal control As Control, ByVal metodo As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Protected Shared Function Columna(ByVal lista As ListView, ByVal indice As Integer) As String()
        Return lista.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(indice).Text).ToArray()
    End Function

End Class

''' <summary>
''' Drives the maintenance and history forms through their default instances and checks what reaches
''' the database and the lists. Each test stores revisions and sets the shared varRevision,
''' varEquipo or LlamadoDesde before Show, then presses buttons or raises click and key events. A
''' modal dialog that a press will open is answered by a handler queued beforehand with
''' AlAbrirDialogo or EligeElPrimero, since PerformClick returns only once that dialog closes.
''' Expected next dates are a date plus the component's frequency: 90, 30 and 60 days for
''' componentes 1 to 3.
''' </summary>
Public Class PruebasRealizadosPreventivos
    Inherits Prueba

    <Fact>
    Public Sub GuardarAnotaElPreventivoYPasaLaRevisionALaSiguienteFecha()
        ' The revision falls five days ahead on componente 2, whose frequency is 30 days. The new
        ' proximarevision is therefore expected at five plus 30 days, in the table and in column 5
        ' of the open menu's list.
        Revision(1, 2, Today.AddDays(5))
        Formularios.MenuPrincipal.Show()
        varRevision = 1
        Formularios.RealizadosPreventivos.Show()
        Formularios.RealizadosPreventivos.txtObserva.Text = "hecho"
        Formularios.RealizadosPreventivos.btnAceptar.PerformClick()
        Assert.Equal("pr hecho", DevuelveValor("SELECT tipo || ' ' || observaciones FROM mantenimientos WHERE codigocomponente = 2"))
        ' Still one row, because the save moves the existing revision instead of adding another.
        Assert.Equal(1, CInt(DevuelveValor("SELECT COUNT(*) FROM revisiones")))
        Assert.Equal(Today.AddDays(35), CDate(DevuelveValor("SELECT proximarevision FROM revisiones WHERE codigocomponente = 2")))
        Assert.Equal({Format(Today.AddDays(35), "Short date")}, Columna(Formularios.MenuPrincipal.listaRevisiones, 5))
    End Sub

    <Fact>
    Public Sub EnterEnFechaSumaLaFrecuenciaDelComponente()
        Revision(1, 1, #3/1/2027#)
        varRevision = 1
        Formularios.RealizadosPreventivos.Show()
        Formularios.RealizadosPreventivos.txtFecha.Text = Format(#4/1/2027#, "Short date")
        ' Character 13 is Enter. The expected next date is the typed date plus 90 days, the
        ' frequency of componente 1.
        Dispara(Formularios.RealizadosPreventivos.txtFecha, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal(#6/30/2027#, CDate(Formularios.RealizadosPreventivos.txtSiguiente.Text))
    End Sub

    <Fact>
    Public Sub SinFechaValidaElegirComponenteOEnterNoCalculanLaSiguiente()
        ' With no revision chosen and varEquipo at 1, the first component offered is expected to
        ' be componente 1.
        varRevision = 0
        varEquipo = 1
        Dim preventivo = Formularios.RealizadosPreventivos
        preventivo.Show()
        EligeElPrimero()
        preventivo.btnBuscaCompo.PerformClick()
        Assert.Equal("Cambio de aceite", preventivo.txtCompo.Text)
        ' No day/month order makes this a real date, so Enter must leave the next date empty.
        preventivo.txtFecha.Text = "31/02/2027"
        Dispara(preventivo.txtFecha, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("", preventivo.txtSiguiente.Text)
    End Sub

End Class

Public Class PruebasRealizados
    Inherits Prueba

    <Fact>
    Public Sub GuardarUnCorrectivoLoAnotaYPasaLaRevisionALaSiguienteFecha()
        ' Componente 3 has a 60-day frequency. The expected new proximarevision is the revision's
        ' own date plus 60 days.
        Revision(1, 3, #3/1/2027#)
        Formularios.MenuPrincipal.Show()
        varRevision = 1
        Formularios.Realizados.Show()
        Formularios.Realizados.txtIncidencia.Text = "fuga"
        Formularios.Realizados.txtOrigen.Text = "junta"
        Formularios.Realizados.txtConsecuencia.Text = "parada"
        Formularios.Realizados.btnAceptar.PerformClick()
        Assert.Equal("co fuga junta parada", DevuelveValor("SELECT tipo || ' ' || incidencia || ' ' || origen || ' ' || consecuencia FROM mantenimientos WHERE codigocomponente = 3"))
        Assert.Equal(1, CInt(DevuelveValor("SELECT COUNT(*) FROM revisiones")))
        Assert.Equal(#4/30/2027#, CDate(DevuelveValor("SELECT proximarevision FROM revisiones WHERE codigocomponente = 3")))
    End Sub

    <Fact>
    Public Sub ModificarCambiaElMantenimientoCargadoSinAnadirOtro()
        Revision(1, 3, #3/1/2027#)
        Mantenimiento(1, 3, "co", "fuga")
        Formularios.MenuPrincipal.Show()
        varRevision = 1
        Dim correctivo = Formularios.Realizados
        correctivo.Show()
        ' Cancel and then the history button fill listaMantiene with stored rows. ListView has no
        ' PerformClick, so a focused row plus a click raised through OnClick loads that row's
        ' fields.
        correctivo.btnCancelar.PerformClick()
        correctivo.btnVerHistorico.PerformClick()
        correctivo.listaMantiene.Items(0).Focused = True
        Dispara(correctivo.listaMantiene, "OnClick", EventArgs.Empty)
        Assert.Equal("fuga", correctivo.txtIncidencia.Text)
        ' After Modificar, Aceptar updates the loaded row, codigo 1. The incidencia changes,
        ' origen keeps its stored text, and the count stays at one.
        correctivo.btnModificar.PerformClick()
        correctivo.txtIncidencia.Text = "rotura"
        correctivo.btnAceptar.PerformClick()
        Assert.Equal("rotura origen", DevuelveValor("SELECT incidencia || ' ' || origen FROM mantenimientos WHERE codigo = 1"))
        Assert.Equal(1, CInt(DevuelveValor("SELECT COUNT(*) FROM mantenimientos")))
    End Sub

    <Fact>
    Public Sub SinUnCampoObligatorioNoSeGuardaNada()
        Revision(1, 3, #3/1/2027#)
        varRevision = 1
        Formularios.Realizados.Show()
        ' An emptied txtCompo makes Aceptar show a message, which is closed here. Neither
        ' mantenimientos nor the revision's date may change.
        Formularios.Realizados.txtCompo.Text = ""
        AlAbrirDialogo(Sub(mensaje) mensaje.Close())
        Formularios.Realizados.btnAceptar.PerformClick()
        Assert.Equal(0, CInt(DevuelveValor("SELECT COUNT(*) FROM mantenimientos")))
        Assert.Equal(#3/1/2027#, CDate(DevuelveValor("SELECT proximarevision FROM revisiones")))
    End Sub

    <Fact>
    Public Sub TrasAnadirSinFechaElegirComponenteOEnterNoCalculanLaSiguiente()
        Revision(1, 3, #3/1/2027#)
        varRevision = 1
        Dim correctivo = Formularios.Realizados
        correctivo.Show()
        correctivo.btnCancelar.PerformClick()
        ' After Añadir, the first component offered is expected to be componente 3, the only one
        ' of equipo 2, which is the revision's equipment.
        correctivo.btnAñadir.PerformClick()
        EligeElPrimero()
        correctivo.btnBuscaCompo.PerformClick()
        Assert.Equal("Revisar impulsor", correctivo.txtCompo.Text)
        correctivo.txtFecha.Text = "31/02/2027"
        Dispara(correctivo.txtFecha, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("", correctivo.txtSiguiente.Text)
    End Sub

    <Fact>
    Public Sub EliminarBorraLaFilaEnfocadaConElTecladoQueNombraLaPregunta()
        Revision(1, 3, #3/1/2027#)
        Mantenimiento(1, 1, "co", "fuga")
        Mantenimiento(2, 3, "co", "rotura")
        varRevision = 1
        Dim correctivo = Formularios.Realizados
        correctivo.Show()
        correctivo.btnCancelar.PerformClick()
        correctivo.btnVerHistorico.PerformClick()
        ' Row "2" is given focus, not selection, and the delete acts on it. Setting DialogResult
        ' answers the confirmation with Yes and closes it.
        correctivo.listaMantiene.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "2").Focused = True
        AlAbrirDialogo(Sub(pregunta) pregunta.DialogResult = DialogResult.Yes)
        correctivo.btnEliminar.PerformClick()
        Assert.Equal({"1"}, Columna(correctivo.listaMantiene, 0))
    End Sub

    <Fact>
    Public Sub LaFechaElegidaConFPasaAFechaYSiguienteYCerrarSinElegirNoCambiaNada()
        Revision(1, 3, #3/1/2027#)
        varRevision = 1
        Dim correctivo = Formularios.Realizados
        correctivo.Show()
        ' The date picked in SeleccionaFecha fills txtFecha. The next date follows it at 60 days,
        ' the frequency of componente 3.
        AlAbrirDialogo(Sub(dialogo)
                           DirectCast(dialogo, SeleccionaFecha).calendario.SelectionStart = #5/10/2027#
                           DirectCast(dialogo, SeleccionaFecha).btnSelecciona.PerformClick()
                       End Sub)
        correctivo.btnBuscaFecha.PerformClick()
        Assert.Equal(#5/10/2027#, CDate(correctivo.txtFecha.Text))
        Assert.Equal(#7/9/2027#, CDate(correctivo.txtSiguiente.Text))
        correctivo.txtFecha.Text = Format(#6/1/2027#, "Short date")
        ' Closing the calendar without a pick leaves varFechaBuscada empty. Both text boxes are
        ' then expected to keep their values.
        AlAbrirDialogo(Sub(dialogo) dialogo.Close())
        correctivo.btnBuscaFecha.PerformClick()
        Assert.Equal(#6/1/2027#, CDate(correctivo.txtFecha.Text))
        Assert.Equal(#7/9/2027#, CDate(correctivo.txtSiguiente.Text))
    End Sub

End Class

Public Class PruebasVerHistorico
    Inherits Prueba

    <Fact>
    Public Sub PorEquipoOPorComponenteListaSoloSusMantenimientos()
        Mantenimiento(1, 1, "pr", "")
        Mantenimiento(2, 2, "co", "fuga")
        Mantenimiento(3, 3, "co", "rotura")
        varEquipo = 1
        varComponente = 2
        LlamadoDesde = "equipo"
        Formularios.VerHistorico.Show()
        Assert.Equal({"1", "2"}, Columna(Formularios.VerHistorico.listaMantiene, 0).OrderBy(Function(c) c))
        ' Setting the default instance to Nothing makes the next reference build a new form, so
        ' Load runs again with the new LlamadoDesde.
        Formularios.VerHistorico = Nothing
        LlamadoDesde = "actua"
        Formularios.VerHistorico.Show()
        Assert.Equal({"2"}, Columna(Formularios.VerHistorico.listaMantiene, 0))
    End Sub

    <Fact>
    Public Sub UnClicEnUnCorrectivoMuestraSusDetalles()
        ' Componente 2 belongs to equipo 1, named Motor. The last four texts are the ones the
        ' Mantenimiento helper stores.
        Mantenimiento(1, 2, "co", "fuga")
        Dim historico = Formularios.VerHistorico
        historico.Show()
        historico.listaMantiene.Items(0).Focused = True
        Dispara(historico.listaMantiene, "OnClick", EventArgs.Empty)
        Assert.Equal({"Motor", "Sustituir filtro", "fuga", "origen", "consecuencia", "observado"},
                     {historico.txtEquipo.Text, historico.txtCompo.Text, historico.txtIncidencia.Text, historico.txtOrigen.Text, historico.txtConsecuencia.Text, historico.txtObserva.Text})
    End Sub

    <Fact>
    Public Sub UnMantenimientoSinComponenteNiTextosSeListaConLasCeldasVacias()
        ' Componente 9 has no componentes row, and tipo and observaciones are NULL. The row must
        ' still be listed with empty cells, and its equipment must still load in Realizados.
        ejecutaSQL("INSERT INTO mantenimientos (codigo, fecha, codigoequipo, codigocomponente, tipo, observaciones, siguiente) VALUES (1, @fecha, 1, 9, NULL, NULL, @fecha)", "@fecha", #1/10/2027#)
        Formularios.VerHistorico.Show()
        Assert.Equal({"", "", ""}, {Columna(Formularios.VerHistorico.listaMantiene, 3)(0), Columna(Formularios.VerHistorico.listaMantiene, 7)(0), Columna(Formularios.VerHistorico.listaMantiene, 8)(0)})
        Dim correctivo = Formularios.Realizados
        correctivo.Show()
        correctivo.btnCancelar.PerformClick()
        correctivo.btnVerHistorico.PerformClick()
        correctivo.listaMantiene.Items(0).Focused = True
        Dispara(correctivo.listaMantiene, "OnClick", EventArgs.Empty)
        Assert.Equal("Motor", correctivo.txtEquipo.Text)
    End Sub

End Class

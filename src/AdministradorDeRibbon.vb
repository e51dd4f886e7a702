''' <summary>
''' Enables and disables the parts of the main form's ribbon that depend on what is loaded: running
''' the model needs input data, and the result views need results.
''' </summary>
Public Class AdministradorDeRibbon
#Region "Inicializacion"

    Private Shared formularioPrincipal As FormCyveNia

    Public Shared Sub InicializarConFormulario(ByRef formulario As FormCyveNia)
        formularioPrincipal = formulario
    End Sub
#End Region

    Public Shared Sub HabilitarCorrer()
        SetearCorrer(True)
    End Sub

    Public Shared Sub DeshabilitarCorrer()
        SetearCorrer(False)
    End Sub

    ''' <summary>
    ''' The buttons that run the model on the exported run folder, and the Res. 21 items that work on
    ''' the open base (save, export, thermal unit). The pre-processor buttons work on the current
    ''' folder and are left alone.
    ''' </summary>
    Private Shared Sub SetearCorrer(ByVal habilitado As Boolean)
        formularioPrincipal.BarButtonRunMARGOALL.Enabled = habilitado
        formularioPrincipal.BarButtonRunMARGOallIZZ.Enabled = habilitado
        formularioPrincipal.BarButtonCorreMargoR21.Enabled = habilitado
        formularioPrincipal.BarButtonGuardaR21.Enabled = habilitado
        formularioPrincipal.BarButtonExportarDatosCorrida.Enabled = habilitado
        formularioPrincipal.BarEditItemTermica1.Enabled = habilitado
    End Sub

    ''' <summary>
    ''' Callers have just built the analysis tree and views, so the analysis group is shown too, as
    ''' opening a VMdbPE base or reloading RTOT does.
    ''' </summary>
    Public Shared Sub HabilitarResultados()
        SetearResultados(True)
        formularioPrincipal.RibbonPageGroupAnalisis.Visible = True
    End Sub

    Public Shared Sub DeshabilitarResultados()
        SetearResultados(False)
    End Sub

    Private Shared Sub SetearResultados(ByVal habilitado As Boolean)
        formularioPrincipal.RibbonPageGroupResultados.Enabled = habilitado
        formularioPrincipal.RibbonPageGroupResultadosR21.Enabled = habilitado
        formularioPrincipal.RibbonPageGroupAnalisis.Enabled = habilitado
    End Sub

    ''' <summary>
    ''' Hides the analysis group, which the percentile views of a VMdbPE base use. Opening such a base,
    ''' reloading RTOT or HabilitarResultados shows it again.
    ''' </summary>
    Public Shared Sub DeshabilitarResultadosPE()
        formularioPrincipal.RibbonPageGroupAnalisis.Enabled = False
        formularioPrincipal.RibbonPageGroupAnalisis.Visible = False
    End Sub

    Public Shared Sub HabilitarModoAnalisis()
        formularioPrincipal.RibbonPageGroupModoAnalisis.Enabled = True
        formularioPrincipal.RibbonPageGroupModoAnalisis.Visible = True
    End Sub
End Class

''' <summary>
''' Holds the current program mode (simulation or analysis) and user mode, and shows the ribbon
''' pages of the program mode.
''' </summary>
Public Class AdministradorDeModos
#Region "Inicializacion"

    Private Shared formularioPrincipal As FormCyveNia
    Private Shared modoPrograma As ModoTipoPrograma
    Private Shared modoUsuario As ModoTipoUsuario

    Public Shared Sub Inicializar(ByRef formulario As FormCyveNia, ByVal unModoPrograma As ModoTipoPrograma, ByVal unModoUsuario As ModoTipoUsuario)
        formularioPrincipal = formulario
        modoUsuario = unModoUsuario
        CambiarModoPrograma(unModoPrograma)
    End Sub
#End Region

    Public Shared ReadOnly Property modoTipoProgramaActual As ModoTipoPrograma
        Get
            Return modoPrograma
        End Get
    End Property

    Public Shared ReadOnly Property modoTipoUsuarioActual As ModoTipoUsuario
        Get
            Return modoUsuario
        End Get
    End Property

    Public Shared Sub CambiarModoPrograma(ByVal unModoPrograma As ModoTipoPrograma)
        modoPrograma = unModoPrograma
        modoPrograma.MostrarPaginas(formularioPrincipal)
    End Sub
End Class

''' <summary>
''' A program mode. Each mode shows its own ribbon pages and hides those of the other mode. The run
''' pages (Corre and MargoR21) and Herramientas, which holds the mode selector, stay as they are.
''' </summary>
Public MustInherit Class ModoTipoPrograma
    Public MustOverride Sub MostrarPaginas(ByVal formulario As FormCyveNia)

    Protected Shared Sub MostrarPaginasSimulacion(ByVal formulario As FormCyveNia, ByVal visible As Boolean)
        formulario.RibbonPageResultados.Visible = visible
        formulario.RibbonPageBalance.Visible = visible
        formulario.RibbonPageTER.Visible = visible
        formulario.RibbonPageHID.Visible = visible
        formulario.RibbonPageDM.Visible = visible
        formulario.RibbonPageAnalisis.Visible = Not visible
    End Sub
End Class

Public Class ModoSimulacion
    Inherits ModoTipoPrograma

    Public Overrides Sub MostrarPaginas(ByVal formulario As FormCyveNia)
        MostrarPaginasSimulacion(formulario, True)
        formulario.Ribbon.SelectedPage = formulario.RibbonPageResultados
    End Sub
End Class

Public Class ModoAnalisis
    Inherits ModoTipoPrograma

    Public Overrides Sub MostrarPaginas(ByVal formulario As FormCyveNia)
        MostrarPaginasSimulacion(formulario, False)
        formulario.Ribbon.SelectedPage = formulario.RibbonPageAnalisis
    End Sub
End Class

''' <summary>
''' The user mode, chosen once at start-up from the user's domain and answer.
''' </summary>
Public MustInherit Class ModoTipoUsuario
End Class

Public Class ModoUsuarioAnonimo
    Inherits ModoTipoUsuario
End Class

Public Class ModoUsuarioInternoPelvavan
    Inherits ModoTipoUsuario
End Class

''' <summary>
''' The main form under Xvfb, started as the program starts it.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' J1: Show runs Load (engine callback, config, case folder, percentiles; anonymous mode without
    ''' a Pelvavan domain), and a click on a ribbon item that needs no file runs its handler.
    ''' </summary>
    <Fact>
    Public Sub StartedFormLoadsAndARibbonClickRunsItsHandler()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    Assert.NotNull(f.config)
                    Assert.Equal(Environment.CurrentDirectory, f.config.curDir)
                    Assert.Equal(15, CInt(f.BarPE1.EditValue))
                    Assert.True(f.RibbonPageMargoR21.Visible)
                    Assert.False(f.XtraTabPageAnalisisR21.PageVisible)

                    f.XtraTabControl1.SelectedTabPage = f.XtraTabPageConsola
                    f.BarButtonVerResultados.PerformClick()
                    Assert.Same(f.XtraTabPageGV, f.XtraTabControl1.SelectedTabPage)
                    Assert.IsType(Of ds.RTOTDataTable)(f.gc1BindingSource.DataSource)
                End Sub)
    End Sub

    ''' <summary>
    ''' J28: the mode selector shows the pages of the chosen mode.
    ''' </summary>
    <Fact>
    Public Sub ModeSelectorShowsThePagesOfTheMode()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.BarEditItemModos.EditValue = "analisis"
                    Assert.True(f.RibbonPageAnalisis.Visible)
                    Assert.False(f.RibbonPageResultados.Visible)
                    Assert.Same(f.RibbonPageAnalisis, f.Ribbon.SelectedPage)
                    f.BarEditItemModos.EditValue = "simulacion"
                    Assert.True(f.RibbonPageResultados.Visible)
                    Assert.False(f.RibbonPageAnalisis.Visible)
                End Sub)
    End Sub

    ''' <summary>
    ''' The run buttons and result groups start off and follow AdministradorDeRibbon, which the open,
    ''' import and run jobs call.
    ''' </summary>
    <Fact>
    Public Sub RunAndResultItemsFollowAdministradorDeRibbon()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    Dim correr As DevExpress.XtraBars.BarItem() = {f.BarButtonRunMARGOALL, f.BarButtonRunMARGOallIZZ, f.BarButtonCorreMargoR21, f.BarButtonGuardaR21, f.BarButtonExportarDatosCorrida, f.BarEditItemTermica1}
                    Assert.All(correr, Sub(b) Assert.False(b.Enabled))
                    Assert.False(f.RibbonPageGroupResultados.Enabled)
                    Assert.False(f.RibbonPageGroupAnalisis.Visible)

                    AdministradorDeRibbon.HabilitarCorrer()
                    AdministradorDeRibbon.HabilitarResultados()
                    Assert.All(correr, Sub(b) Assert.True(b.Enabled))
                    Assert.True(f.RibbonPageGroupResultados.Enabled)
                    Assert.True(f.RibbonPageGroupAnalisis.Visible)

                    AdministradorDeRibbon.DeshabilitarCorrer()
                    Assert.All(correr, Sub(b) Assert.False(b.Enabled))
                End Sub)
    End Sub

    ''' <summary>
    ''' "Cerrar VMdb" with no base open (so no reports) unbinds the grid, with no error.
    ''' </summary>
    <Fact>
    Public Sub CloseWithNoBaseOpenUnbindsTheGrid()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.BarButtonVerResultados.PerformClick()
                    f.BarButtonCerrarVMdb.PerformClick()
                    Assert.Null(f.gc1BindingSource.DataSource)
                End Sub)
    End Sub

    ''' <summary>
    ''' J20 then J21 (anonymous): after the base case, a base that is not case 1 opens as case 2, the
    ''' case the Res. 21 run then takes.
    ''' </summary>
    <Fact>
    Public Sub BaseOpenedAfterTheBaseCaseKeepsCaseTwo()
        Aislado(Sub(corrida)
                    Dim f = FormIniciado()
                    f.config.xPlanDir = XPlantillas
                    f.BarButtonItemAbrirCasoBase.PerformClick()
                    Assert.True(f.BarCheckItemCasoBase.Checked)
                    AbrirBaseSinResultados(f)
                    Assert.Equal(2, CInt(f.BarEditCaso.EditValue))
                End Sub)
    End Sub
End Class

' Ribbon handlers of the main form for the base case. One handler loads a fixed base file into
' DsTOT and rewrites the run folder from it; when the file holds results, it also fills the result
' grids and report views. The other handler loads two chosen bases and compares them into a third
' data set bound to the analysis views. Both show the default wait form while they work and report
' failures in a message box. Ribbon items are first enabled through AdministradorDeRibbon and then
' turned off again here for anonymous runs, so the order of those steps decides what stays
' enabled.
Imports System.IO
Imports System.Text
Imports System.IO.MemoryStream
Imports DevExpress.Utils
Imports DevExpress.XtraCharts.ModelConverters
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.Data.PivotGrid
Imports System.Runtime.InteropServices
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Layout

Partial Public Class FormCyveNia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Variables"

#End Region

    Private Sub BarButtonItemAbrirCasoBase_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAbrirCasoBase.ItemClick
        Dim VMdbFile As String = config.xPlanDir & "C1.VMdb21"
        ' Timer counts seconds since midnight. Each log line rounds the elapsed time to one
        ' decimal and CInt then rounds to even, so 12.46 s prints as 12.
        Dim TimeStart As Single = DateAndTime.Timer

        LimpiarDsTOT() 'para que corra sin importar cuantas veces lo corramos
        Try
            SplashScreenManager.ShowDefaultWaitForm()
            BarStaticVMdb.Caption = "Caso Base"
            CargarDsTOTDeArchivo(VMdbFile)
            Consola.EscribirLinea(VMdbFile & ": <FIN lectura VMdb>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
            ' The run folder is emptied before the export, so it ends up holding only the files
            ' written from this base.
            AdministradorArchivos.VaciarDirectorio(config.corridaDir)
            AdministradorArchivos.ExportaDatos(DsTOT, config.corridaDir)

            ObtenerTermicasParaLookupEditDesdeTerpal()


            Consola.EscribirLinea(VMdbFile & ": <FIN obtener termicas combo-box de terpal>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
            DsTOT.HacerBase()
            ' In an anonymous run the case is fixed to 1 and the case, base-case and thermal
            ' controls are locked; the base-case check is enabled just long enough to be checked.
            If RunAnonimo Then
                BarCheckItemCasoBase.Enabled = True
                BarCheckItemCasoBase.Checked = True
                BarEditCaso.EditValue = 1
                BarEditCaso.Enabled = False
                BarCheckItemCasoBase.Enabled = False
                BarEditItemTermica1.Enabled = False
                BarEditCaso.Enabled = False
            Else
                BarCheckItemCasoBase.Enabled = True
            End If

            ' The SINI read, the analysis tree, the grids and the report views are built only when
            ' the base holds results; otherwise only the run items are enabled below.
            If DsTOT.TieneResultados Then
                '*** Leemos SINI para obtener los bloques y bandas 
                LeeArchivos.LeeSINIdesdeVMdb(periodoActual, DsTOT)

                Consola.EscribirLinea(VMdbFile & ": <FIN exportar datos y leer SINI VMdb>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
                ArmarTreeListAnalisis(DsTOT)
                Consola.EscribirLinea(VMdbFile & ": <FIN armar treelist Analisis>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")

                DsTOT.ResultadosR21 = True

                'Cargamos grillas con los resultados
                gc1BindingSource.DataSource = DsTOT.RTOT
                ' RefreshDataSource makes each grid show the tables that were just loaded.
                gc1.RefreshDataSource()
                Consola.EscribirLinea(VMdbFile & ": <carga gc>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
                gcR21BindingSource.DataSource = DsTOT.RTOTR21
                gcR21.RefreshDataSource()
                Consola.EscribirLinea(VMdbFile & ": <carga gc21>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")

                ArmaVistasReportes()
            End If
            Consola.EscribirLinea(VMdbFile & ":  " & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
            ' HabilitarCorrer also enables BarButtonCorreMargoR21 and the save and export items;
            ' the lines after the Try turn some of these off again.
            AdministradorDeRibbon.HabilitarCorrer()
            If DsTOT.TieneResultados Then  'si hay resultados cargados
                AdministradorDeRibbon.HabilitarResultados()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Error en Abrir VMdb21: " & ex.Message)
        End Try
        ' Placed outside the Try, so the wait form closes after both success and error.
        SplashScreenManager.CloseDefaultWaitForm()
        If RunAnonimo Then
            BarEditCaso.Enabled = False
            BarCheckItemCasoBase.Enabled = False
            BarEditItemTermica1.Enabled = False
            BarEditCaso.Enabled = False
            BarButtonGuardaR21.Enabled = False
            BarButtonExportarDatosCorrida.Enabled = False
        End If
        ' Disabled after every load, whatever the mode, even though HabilitarCorrer enabled it
        ' above.
        BarButtonCorreMargoR21.Enabled = False
        ' Forces a full collection, so the memory of the cleared tables is returned before the
        ' next load.
        FreeMemory.FlushMemory()
    End Sub

    ''' <summary>
    ''' Compares a base case with an alternative. The dialog supplies both paths and five costs, and
    ''' each file loads into its own data set. The analysis writes into a third, empty data set,
    ''' whose tables are then bound to the Res. 21 grid and the pivot views.
    ''' </summary>
    Private Sub BarButtonTempIzz5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonTempIzz5.ItemClick
        Dim VMdbFileCasoBase As String = "C1-5izz.VMdb21"
        Dim VMdbFileAlternativo As String = " "
        Dim Cost As New costo(1500, 5.2, 120, 250, 300)
        Dim CargarDialogo As New CargarSimulacionesVMdb21(config, VMdbFileCasoBase, VMdbFileAlternativo, Cost, RunAnonimo)
        CargarDialogo.ShowDialog()
        VMdbFileCasoBase = CargarDialogo.casobase
        VMdbFileAlternativo = CargarDialogo.alternativo
        ' The costs are read back from the dialog's text edits after it closes and replace the
        ' defaults that were passed to it.
        Cost.Falla = CargarDialogo.TextEditCostoFalla.Text
        Cost.Gas = CargarDialogo.TextEditCostoGas.Text
        Cost.Carbon = CargarDialogo.TextEditCostoCarbon.Text
        Cost.FuelOil = CargarDialogo.TextEditCostoFuelOil.Text
        Cost.GasOil = CargarDialogo.TextEditCostoGasOil.Text
        CargarDialogo.Close()
        ' Each missing file gets its own message; the load below runs only when both files exist.
        If Not IO.File.Exists(VMdbFileCasoBase) Then
            MsgBox("No se encuentra " & VMdbFileCasoBase)
        End If
        If Not IO.File.Exists(VMdbFileAlternativo) Then
            MsgBox("No se encuentra " & VMdbFileAlternativo)
        End If
        If IO.File.Exists(VMdbFileCasoBase) And IO.File.Exists(VMdbFileAlternativo) Then
            SplashScreenManager.ShowDefaultWaitForm()
            Try
                Dim AnalisisR21 As analisis
                Dim DsTOTCasoBase As New ds
                Dim DsTOTAlternativo As New ds
                Dim DsTOTAnalisis As New ds
                CargarDsTOTDeArchivo(DsTOTCasoBase, VMdbFileCasoBase)
                CargarDsTOTDeArchivo(DsTOTAlternativo, VMdbFileAlternativo)
                AnalisisR21 = New analisis(DsTOTCasoBase.RTOTR21, DsTOTAlternativo.RTOTR21, DsTOTAnalisis.RTOTR21, Cost)
                ' Each normalization runs right before the percentile calculation that follows it,
                ' and all three calculations receive DsTOTAnalisis.IdBhR21.
                AnalisisR21.ArmaComparaCasos()
                AnalisisR21.CargaAnalisisROWs()
                AnalisisR21.normalizaANALISIS()
                AnalisisR21.CalculaPE(DsTOTAnalisis.IdBhR21)
                AnalisisR21.normalizaFALLA()
                AnalisisR21.CalculaPEFalla(DsTOTAnalisis.IdBhR21)
                AnalisisR21.normalizaTerEnergia()
                AnalisisR21.CalculaPEFterEnergia(DsTOTAnalisis.IdBhR21)

                gcR21BindingSource.DataSource = DsTOTAnalisis.RTOTR21
                ' The result pivot and the benefits, ENS, generation and consumption pivots all
                ' share this one IdBhR21 table.
                pvR21BindingSource.DataSource = DsTOTAnalisis.IdBhR21

                pvBeneficiosBindingSource.DataSource = DsTOTAnalisis.IdBhR21
                pvENSBindingSource.DataSource = DsTOTAnalisis.IdBhR21
                pvGeneracionBindingSource.DataSource = DsTOTAnalisis.IdBhR21
                pvConsumoBindingSource.DataSource = DsTOTAnalisis.IdBhR21

                XtraTabControl1.SelectedTabPage = XtraTabPageBeneficios
                If Not RunAnonimo Then
                    AdministradorDeRibbon.HabilitarModoAnalisis()
                End If
                SplashScreenManager.CloseDefaultWaitForm()
            Catch ex As Exception
                SplashScreenManager.CloseDefaultWaitForm()
                MsgBox("Cargar simulaciones: " & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cdecl delegate for a native callback that passes text in a StringBuilder, which the
    ''' marshaller treats as a writable character buffer.
    ''' </summary>
    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Public Delegate Sub WriteDelegate(ByVal texto As StringBuilder)

End Class

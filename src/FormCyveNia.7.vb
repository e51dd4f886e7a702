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
        Dim TimeStart As Single = DateAndTime.Timer

        ' Clearing DsTOT first lets this command run any number of times without adding tables on
        ' top of the previous case.
        LimpiarDsTOT() 'para que corra sin importar cuantas veces lo corramos
        Try
            SplashScreenManager.ShowDefaultWaitForm()
            BarStaticVMdb.Caption = "Caso Base"
            CargarDsTOTDeArchivo(VMdbFile)
            Consola.EscribirLinea(VMdbFile & ": <FIN lectura VMdb>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
            ' The run directory is emptied before exporting, so it holds only the files of the
            ' case just loaded.
            AdministradorArchivos.VaciarDirectorio(config.corridaDir)
            AdministradorArchivos.ExportaDatos(DsTOT, config.corridaDir)

            ObtenerTermicasParaLookupEditDesdeTerpal()


            Consola.EscribirLinea(VMdbFile & ": <FIN obtener termicas combo-box de terpal>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
            DsTOT.HacerBase()
            ' In anonymous mode the case is fixed to 1 and the selectors are locked. The same
            ' controls are disabled again after the Try, so they stay locked even when loading
            ' fails.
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

            ' The SINI reading, the analysis tree and the grid binding all depend on results. A
            ' case without results only enables running.
            If DsTOT.TieneResultados Then
                '*** Leemos SINI para obtener los bloques y bandas 
                LeeArchivos.LeeSINIdesdeVMdb(periodoActual, DsTOT)

                Consola.EscribirLinea(VMdbFile & ": <FIN exportar datos y leer SINI VMdb>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
                ArmarTreeListAnalisis(DsTOT)
                Consola.EscribirLinea(VMdbFile & ": <FIN armar treelist Analisis>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")

                DsTOT.ResultadosR21 = True

                'Cargamos grillas con los resultados
                gc1BindingSource.DataSource = DsTOT.RTOT
                gc1.RefreshDataSource()
                Consola.EscribirLinea(VMdbFile & ": <carga gc>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
                gcR21BindingSource.DataSource = DsTOT.RTOTR21
                gcR21.RefreshDataSource()
                Consola.EscribirLinea(VMdbFile & ": <carga gc21>" & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")

                ArmaVistasReportes()
            End If
            Consola.EscribirLinea(VMdbFile & ":  " & CInt(Math.Round(DateAndTime.Timer - TimeStart, 1)) & " seg")
            AdministradorDeRibbon.HabilitarCorrer()
            If DsTOT.TieneResultados Then  'si hay resultados cargados
                AdministradorDeRibbon.HabilitarResultados()
            End If
        Catch ex As Exception
            XtraMessageBox.Show("Error en Abrir VMdb21: " & ex.Message)
        End Try
        ' This runs after the Try block, so the wait form is closed whether or not loading raised
        ' an error.
        SplashScreenManager.CloseDefaultWaitForm()
        If RunAnonimo Then
            BarEditCaso.Enabled = False
            BarCheckItemCasoBase.Enabled = False
            BarEditItemTermica1.Enabled = False
            BarEditCaso.Enabled = False
            BarButtonGuardaR21.Enabled = False
            BarButtonExportarDatosCorrida.Enabled = False
        End If
        ' The R21 run button is left disabled after every open, whether or not it succeeded.
        BarButtonCorreMargoR21.Enabled = False
        FreeMemory.FlushMemory()
    End Sub

    Private Sub BarButtonTempIzz5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonTempIzz5.ItemClick
        Dim VMdbFileCasoBase As String = "C1-5izz.VMdb21"
        Dim VMdbFileAlternativo As String = " "
        Dim Cost As New costo(1500, 5.2, 120, 250, 300)
        Dim CargarDialogo As New CargarSimulacionesVMdb21(config, VMdbFileCasoBase, VMdbFileAlternativo, Cost, RunAnonimo)
        CargarDialogo.ShowDialog()
        VMdbFileCasoBase = CargarDialogo.casobase
        VMdbFileAlternativo = CargarDialogo.alternativo
        ' The costs shown in the dialog replace the defaults passed in, so the values the user
        ' edited are the ones used in the analysis.
        Cost.Falla = CargarDialogo.TextEditCostoFalla.Text
        Cost.Gas = CargarDialogo.TextEditCostoGas.Text
        Cost.Carbon = CargarDialogo.TextEditCostoCarbon.Text
        Cost.FuelOil = CargarDialogo.TextEditCostoFuelOil.Text
        Cost.GasOil = CargarDialogo.TextEditCostoGasOil.Text
        CargarDialogo.Close()
        If Not IO.File.Exists(VMdbFileCasoBase) Then
            MsgBox("No se encuentra " & VMdbFileCasoBase)
        End If
        If Not IO.File.Exists(VMdbFileAlternativo) Then
            MsgBox("No se encuentra " & VMdbFileAlternativo)
        End If
        ' Both files must exist. If either is missing, a message names it and nothing is loaded.
        If IO.File.Exists(VMdbFileCasoBase) And IO.File.Exists(VMdbFileAlternativo) Then
            SplashScreenManager.ShowDefaultWaitForm(, )
            Try
                Dim AnalisisR21 As analisis
                Dim DsTOTCasoBase As New ds
                Dim DsTOTAlternativo As New ds
                Dim DsTOTAnalisis As New ds
                CargarDsTOTDeArchivo(DsTOTCasoBase, VMdbFileCasoBase)
                CargarDsTOTDeArchivo(DsTOTAlternativo, VMdbFileAlternativo)
                ' Results are written into DsTOTAnalisis.RTOTR21 and IdBhR21. A new ds is created on
                ' each run, so earlier analyses are not mixed in.
                AnalisisR21 = New analisis(DsTOTCasoBase.RTOTR21, DsTOTAlternativo.RTOTR21, DsTOTAnalisis.RTOTR21, Cost)
                AnalisisR21.ArmaComparaCasos()
                AnalisisR21.CargaAnalisisROWs()
                ' Each normaliza step comes before the CalculaPE call that fills IdBhR21 from it, and
                ' these pairs are kept in this order.
                AnalisisR21.normalizaANALISIS()
                AnalisisR21.CalculaPE(DsTOTAnalisis.IdBhR21)
                AnalisisR21.normalizaFALLA()
                AnalisisR21.CalculaPEFalla(DsTOTAnalisis.IdBhR21)
                AnalisisR21.normalizaTerEnergia()
                AnalisisR21.CalculaPEFterEnergia(DsTOTAnalisis.IdBhR21)

                gcR21BindingSource.DataSource = DsTOTAnalisis.RTOTR21
                pvR21BindingSource.DataSource = DsTOTAnalisis.IdBhR21

                ' All four pivot views bind to the same IdBhR21 table and differ only in the fields
                ' they show.
                pvBeneficiosBindingSource.DataSource = DsTOTAnalisis.IdBhR21
                pvENSBindingSource.DataSource = DsTOTAnalisis.IdBhR21
                pvGeneracionBindingSource.DataSource = DsTOTAnalisis.IdBhR21
                pvConsumoBindingSource.DataSource = DsTOTAnalisis.IdBhR21

                XtraTabControl1.SelectedTabPage = XtraTabPageBeneficios
                If Not RunAnonimo Then
                    AdministradorDeRibbon.HabilitarModoAnalisis()
                End If
                ' The wait form is shown only inside this If, so it is closed here too.
                SplashScreenManager.CloseDefaultWaitForm()
            Catch ex As Exception
                SplashScreenManager.CloseDefaultWaitForm()
                MsgBox("Cargar simulaciones: " & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cdecl makes native code that calls back through this delegate use the matching calling
    ''' convention.
    ''' </summary>
    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Public Delegate Sub WriteDelegate(ByVal SomeString As StringBuilder)

End Class

Public Class FuncionesGenerales
    Public Shared Function BTIPO(ByVal TIPO As String, ByVal var As String) As String
        Dim auxTipo As String = "---"
        Try
            Select Case TIPO
                Case "DEM", "EXP", "BOM", "PER"
                    auxTipo = "DEM"
                Case "HID", "SOL", "TER", "IMP", "FAL", "EOL"
                    auxTipo = "GEN"
            End Select
            ' Any var containing "INT" is classed as "---", whatever TIPO is. A TIPO not listed in
            ' either case also gives "---".
            If InStr(var, "INT") > 0 Then
                auxTipo = "---"
            End If
        Catch ex As Exception
        End Try
        Return auxTipo
    End Function
    Public Shared Function TotalString(ByVal var As String) As String
        Dim aux As String = "TOT"
        ' "-" and "--" are shown as the total label "TOT". Every other value passes through
        ' unchanged.
        Select Case var
            Case "-"
            Case "--"
            Case Else
                aux = var
        End Select
        Return aux

    End Function

    Public Shared Function MemStream2String(ByVal memStream As System.IO.MemoryStream) As String

        Dim pos As Long = memStream.Position

        ' Ir a la posición de comienzo de la corriente.
        memStream.Position = 0

        ' Crear un nuevo StreamReader

        Dim reader As System.IO.StreamReader
        ' The true argument lets the reader detect the encoding from a byte order mark. The reader
        ' is not disposed, because disposing a StreamReader also closes memStream.
        reader = New System.IO.StreamReader(memStream, True)

        Dim resultado As String

        resultado = reader.ReadToEnd()

        ' El puntero de la corriente de nuevo donde estaba antes:
        memStream.Position = pos

        Return resultado
    End Function

    Public Shared Function UsuarioDePelvavan(ByVal dominio As String) As Boolean
        UsuarioDePelvavan = False
        ' The match ignores case and surrounding spaces, and succeeds when the text appears
        ' anywhere in the domain.
        If InStr(Trim(UCase(dominio)), "PELVAVAN") > 0 Then
            UsuarioDePelvavan = True
        End If
        Return UsuarioDePelvavan
    End Function

    Public Shared Function NombreSE(ByVal numeroSemana As Integer) As String
        ' Only the last two digits are kept: 5 gives "SE05" and 123 gives "SE23".
        NombreSE = "SE" & Right("00" & numeroSemana.ToString(), 2)
    End Function

    Public Shared Function NombreMes(ByVal numeroMes As Integer) As String
        ' Same padding rule as NombreSE: 7 gives "M07".
        NombreMes = "M" & Right("00" & numeroMes.ToString(), 2)
    End Function

    Public Shared Function CrearOpenFileDialogVMdb(ByVal config As config) As OpenFileDialog
        Dim openFileDialog1 As New OpenFileDialog()

        ' Configura el cuadro de diálogo para abrir 
        openFileDialog1.Title = ("Abrir Base datos")
        openFileDialog1.DefaultExt = "VMdb"
        openFileDialog1.Filter = ("VMdb files (*.VMdb)|*.VMdb")
        openFileDialog1.FilterIndex = 1
        openFileDialog1.RestoreDirectory = True
        openFileDialog1.InitialDirectory = config.curDir
        Return openFileDialog1
    End Function
    Public Shared Function CrearOpenFileDialogVMdb21(ByVal config As config) As OpenFileDialog
        Dim openFileDialog21 As New OpenFileDialog()

        ' Configura el cuadro de diálogo para abrir 
        openFileDialog21.Title = ("Abrir Base datos")
        openFileDialog21.DefaultExt = "VMdb21"
        openFileDialog21.Filter = ("VMdb21 files (*.VMdb21)|*.VMdb21")
        openFileDialog21.FilterIndex = 1
        openFileDialog21.RestoreDirectory = True
        openFileDialog21.InitialDirectory = config.curDir
        Return openFileDialog21
    End Function


    Public Shared Function CrearSaveFileDialog(ByVal titulo As String, ByVal filtro As String, ByVal dir As String, ByVal extension As String) As SaveFileDialog
        Dim saveFileDialog As New SaveFileDialog()
        ' Configure the save file dialog box
        saveFileDialog.Title = (titulo)
        saveFileDialog.DefaultExt = extension
        saveFileDialog.InitialDirectory = dir
        saveFileDialog.Filter = (filtro)
        saveFileDialog.FilterIndex = 1
        saveFileDialog.RestoreDirectory = True
        Return saveFileDialog
    End Function

    ''' <summary>
    ''' Returns an empty array when x has fewer than n4 elements, when n1 &lt; n2 &lt; n3 &lt; n4
    ''' does not hold, or when n1 is 0 or less. Otherwise it returns seven values: z(0) is the mean
    ''' of elements 1..n1, z(1) the mean of n1+1..n2, z(2) the mean of n2+1..n3, z(3) the mean of
    ''' all of x, and z(4) to z(6) stay 0. For example, x = {10,8,6,4,2,0} with n = 1,2,3,4 gives
    ''' 10, 8, 6 and 30/6 = 5.
    ''' </summary>
    Public Shared Function CalculoPEprom(ByVal x As Double(), ByVal n1 As Integer, ByVal n2 As Integer, ByVal n3 As Integer, ByVal n4 As Integer, Optional Ordena As Boolean = False) As Double()
        ' Se debe verificar n1<n2<n3<n4 y n1>0
        If UBound(x) < n4 - 1 OrElse Not (n1 < n2 And n2 < n3 And n3 < n4) OrElse n1 <= 0 Then
            Return {}
        End If
        Dim i As Integer
        Dim y(x.Count - 1 + 1 - 1) As Double
        x.CopyTo(y, 0)
        ' The sort is applied to x itself, so the caller's array comes back in ascending order,
        ' while y holds the same values in descending order.
        If Ordena Then
            System.Array.Sort(x)
            For i = 0 To UBound(x)
                y(UBound(x) - i) = x(i)
            Next
        End If
        Dim z(6) As Double
        For i = 1 To UBound(x) + 1
            Select Case i
                Case 1 To n1
                    z(0) += y(i - 1)
                Case n1 + 1 To n2
                    z(1) += y(i - 1)
                Case n2 + 1 To n3
                    z(2) += y(i - 1)
                ' The n3+1..n4 band adds nothing of its own. Elements past n4 match no case, but
                ' they are still summed into z(3) below, so z(3) always averages the whole array.
                Case n3 + 1 To n4
            End Select
            z(3) += y(i - 1)
        Next
        z(0) = z(0) / n1
        z(1) = z(1) / (n2 - n1)
        z(2) = z(2) / (n3 - n2)
        z(3) = z(3) / x.Count
        Return z
    End Function
    Public Shared Sub CrearBorrarDirectorioCorrida()
        ' The temp folder is created before its run subfolder config.corridaDir. The folder is then
        ' emptied, so every run starts with no leftover files.
        If Not FileIO.FileSystem.DirectoryExists(IO.Path.GetTempPath()) Then
            System.IO.Directory.CreateDirectory(IO.Path.GetTempPath())
        End If
        If Not FileIO.FileSystem.DirectoryExists(config.corridaDir) Then
            System.IO.Directory.CreateDirectory(config.corridaDir)
        End If
        AdministradorArchivos.VaciarDirectorio(config.corridaDir)
    End Sub

End Class

Public Class AdministradorDeGrillas
#Region "Inicializacion"

    Private Shared formularioPrincipal As FormCyveNia

    Public Shared Sub Inicializar(ByRef formulario As FormCyveNia)
        formularioPrincipal = formulario
    End Sub
#End Region

    Public Shared Sub ExportarAxlsx()
        Dim optAxlsx As DevExpress.XtraPrinting.XlsxExportOptionsEx
        Dim gridSelected As DevExpress.XtraGrid.GridControl = ObtenerGridControlSeleccionada()
        ' Only the two result tabs have a grid. On any other tab nothing is exported.
        If IsNothing(gridSelected) Then
            Exit Sub
        End If
        optAxlsx = New DevExpress.XtraPrinting.XlsxExportOptionsEx
        ' WYSIWYG exports the grid as displayed, including the decimal formats set by
        ' ModificarDecimales.
        optAxlsx.ExportType = DevExpress.Export.ExportType.WYSIWYG
        Dim saveFileDialog As SaveFileDialog = FuncionesGenerales.CrearSaveFileDialog("Guardar grilla como ...", "xlsx files (*.xlsx)|*.xlsx", formularioPrincipal.config.planDir, "xlsx")
        Dim res As DialogResult = saveFileDialog.ShowDialog()
        If res = DialogResult.OK Then
            Try
                gridSelected.ExportToXlsx(saveFileDialog.FileName, optAxlsx)
            Catch ex As Exception
                MsgBox("Error al exportar: " & ex.Message)
            End Try
        End If
    End Sub

    Public Shared Sub AumentarDecimales()
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = ObtenerGridViewSeleccionada()
        AumentarDecimalesGridView(gv)
    End Sub

    Public Shared Sub DisminuirDecimales()
        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = ObtenerGridViewSeleccionada()
        DisminuirDecimalesGridView(gv)
    End Sub

    Public Shared Sub AumentarDecimalesGridView(ByRef gv As DevExpress.XtraGrid.Views.Grid.GridView)
        ModificarDecimales(gv, True)
    End Sub

    Public Shared Sub DisminuirDecimalesGridView(ByRef gv As DevExpress.XtraGrid.Views.Grid.GridView)
        ModificarDecimales(gv, False)
    End Sub

    Private Shared Sub ModificarDecimales(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal aumentar As Boolean)
        Dim dec As Integer
        Try
            If Not IsNothing(gv) Then
                For Each gCol As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                    If gCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric Then
                        If gCol.DisplayFormat.FormatString <> "" Then
                            ' The decimal count is read from the last character, so "n3" gives 3.
                            ' A format that does not end in a digit fails this conversion, shows
                            ' the error message and leaves the remaining columns unchanged.
                            dec = Right(gCol.DisplayFormat.FormatString, 1)
                        Else
                            ' A numeric column with no format string is treated as if it had two
                            ' decimals.
                            dec = 2
                        End If
                        If aumentar Then
                            ' The cap of 8 keeps the format to a single trailing digit, which is
                            ' all that Right(..., 1) can read back.
                            If dec < 8 Then
                                gCol.DisplayFormat.FormatString = "n" & dec + 1
                            End If
                        Else
                            If dec >= 1 Then
                                gCol.DisplayFormat.FormatString = "n" & dec - 1
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("error en grid")
        End Try
    End Sub

    Public Shared Sub CopiarTodaGrillaActualAlPortapapeles()
        Dim activeGridView As DevExpress.XtraGrid.Views.Grid.GridView = ObtenerGridViewSeleccionada()
        If Not IsNothing(activeGridView) Then
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowDefaultWaitForm()
            ' SelectAll replaces the user's current selection, so the whole view is copied.
            activeGridView.SelectAll()
            activeGridView.CopyToClipboard()
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseDefaultWaitForm()
        End If
    End Sub

    Private Shared Function ObtenerGridViewSeleccionada() As DevExpress.XtraGrid.Views.Grid.GridView
        Dim selectedTabPage As DevExpress.XtraTab.XtraTabPage = formularioPrincipal.XtraTabControl1.SelectedTabPage
        ' Only the two grid tabs map to a view. Every other tab returns Nothing, which callers
        ' check before use.
        If selectedTabPage.Equals(formularioPrincipal.XtraTabPageGV) Then
            Return formularioPrincipal.gv1
        ElseIf selectedTabPage.Equals(formularioPrincipal.XtraTabPageGV21) Then
            Return formularioPrincipal.gvR21
        Else
            Return Nothing
        End If
    End Function

    Private Shared Function ObtenerGridViewControlOPivotGridControl() As Object
        Dim selectedTabPage As DevExpress.XtraTab.XtraTabPage = formularioPrincipal.XtraTabControl1.SelectedTabPage
        If selectedTabPage.Equals(formularioPrincipal.XtraTabPageGV) Then
            Return formularioPrincipal.gv1
        ElseIf selectedTabPage.Equals(formularioPrincipal.XtraTabPageGV21) Then
            Return formularioPrincipal.gvR21
        ElseIf selectedTabPage.Equals(formularioPrincipal.XtraTabPageAnalisisR21) Then
            Return Nothing
        Else
            Return Nothing
        End If
    End Function

    Private Shared Function ObtenerGridControlSeleccionada() As DevExpress.XtraGrid.GridControl
        Dim selectedTabPage As DevExpress.XtraTab.XtraTabPage = formularioPrincipal.XtraTabControl1.SelectedTabPage
        If selectedTabPage.Equals(formularioPrincipal.XtraTabPageGV) Then
            Return formularioPrincipal.gc1
        ElseIf selectedTabPage.Equals(formularioPrincipal.XtraTabPageGV21) Then
            Return formularioPrincipal.gcR21
        Else
            Return Nothing
        End If
    End Function
End Class

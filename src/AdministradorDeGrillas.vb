''' <summary>
''' Acts on whichever data grid the main form's tab control is showing. It can export that grid to
''' an xlsx file, copy all of it to the clipboard, or step the decimals of its numeric columns up or
''' down. Each public action first resolves the grid from the selected tab page through the private
''' lookups, which read the form stored by Inicializar, so Inicializar must run before any other
''' call. Only the two grid tab pages map to a grid; any other tab gives Nothing and the action does
''' nothing.
''' </summary>
Public Class AdministradorDeGrillas
#Region "Inicializacion"

    ''' <summary>
    ''' Set by Inicializar and read by every lookup; until then it is Nothing and the lookups fail
    ''' on it.
    ''' </summary>
    Private Shared formularioPrincipal As FormCyveNia

    Public Shared Sub Inicializar(ByRef formulario As FormCyveNia)
        formularioPrincipal = formulario
    End Sub
#End Region

    Public Shared Sub ExportarAxlsx()
        Dim optAxlsx As DevExpress.XtraPrinting.XlsxExportOptionsEx
        ' Any tab page other than the two grid pages gives Nothing, which ends the export before a
        ' dialog opens.
        Dim gridSelected As DevExpress.XtraGrid.GridControl = ObtenerGridControlSeleccionada()
        If IsNothing(gridSelected) Then
            Exit Sub
        End If
        optAxlsx = New DevExpress.XtraPrinting.XlsxExportOptionsEx
        optAxlsx.ExportType = DevExpress.Export.ExportType.WYSIWYG
        ' The dialog opens in the configured plan folder and appends .xlsx when the user types a
        ' name without an extension.
        Dim saveFileDialog As SaveFileDialog = FuncionesGenerales.CrearSaveFileDialog("Guardar grilla como ...", "xlsx files (*.xlsx)|*.xlsx", formularioPrincipal.config.planDir, "xlsx")
        Dim res As DialogResult = saveFileDialog.ShowDialog()
        If res = DialogResult.OK Then
            Try
                gridSelected.ExportToXlsx(saveFileDialog.FileName, optAxlsx)
            Catch ex As Exception
                ' A failed write is shown in a message box instead of being raised to the ribbon
                ' handler.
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

    ''' <summary>
    ''' Reads the decimal count from the last character of each numeric column's format and rewrites
    ''' it as "n" plus one more or one fewer, kept within 0 to 8. For example, "n2" becomes "n3" or
    ''' "n1", and an empty format counts as 2. When increasing, "n8" stays as it is; when
    ''' decreasing, "n0" stays. Columns of other format types are left as they are, and a Nothing
    ''' view changes nothing.
    ''' </summary>
    Private Shared Sub ModificarDecimales(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal aumentar As Boolean)
        Dim dec As Integer
        Try
            If Not IsNothing(gv) Then
                For Each gCol As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                    If gCol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric Then
                        If gCol.DisplayFormat.FormatString <> "" Then
                            ' Right gives a one-character string that is converted to Integer, so
                            ' only a single trailing digit is read.
                            dec = Right(gCol.DisplayFormat.FormatString, 1)
                        Else
                            dec = 2
                        End If
                        If aumentar Then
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
            ' An exception ends the loop, so the columns after the one that failed keep their
            ' format.
            MsgBox("error en grid")
        End Try
    End Sub

    Public Shared Sub CopiarTodaGrillaActualAlPortapapeles()
        Dim activeGridView As DevExpress.XtraGrid.Views.Grid.GridView = ObtenerGridViewSeleccionada()
        If Not IsNothing(activeGridView) Then
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowDefaultWaitForm()
            ' CopyToClipboard copies the selected rows, so selecting all first copies the whole
            ' grid; the user's previous selection is replaced.
            activeGridView.SelectAll()
            activeGridView.CopyToClipboard()
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseDefaultWaitForm()
        End If
    End Sub

    ''' <summary>
    ''' Each grid page maps to one grid: gv1 here pairs with gc1 in ObtenerGridControlSeleccionada,
    ''' and gvR21 pairs with gcR21.
    ''' </summary>
    Private Shared Function ObtenerGridViewSeleccionada() As DevExpress.XtraGrid.Views.Grid.GridView
        Dim selectedTabPage As DevExpress.XtraTab.XtraTabPage = formularioPrincipal.XtraTabControl1.SelectedTabPage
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

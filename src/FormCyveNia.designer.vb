Partial Class FormCyveNia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private WithEvents siStatus As DevExpress.XtraBars.BarStaticItem
    Private WithEvents siInfo As DevExpress.XtraBars.BarStaticItem
    Private WithEvents RibbonPageCorre As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents iNew As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iClose As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iFind As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iSave As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iSaveAs As DevExpress.XtraBars.BarButtonItem
    Private WithEvents alignButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Private WithEvents iBoldFontStyle As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iItalicFontStyle As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iUnderlinedFontStyle As DevExpress.XtraBars.BarButtonItem
    Private WithEvents fontStyleButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Private WithEvents iLeftTextAlign As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iCenterTextAlign As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iRightTextAlign As DevExpress.XtraBars.BarButtonItem
    Private WithEvents rgbiSkins As DevExpress.XtraBars.RibbonGalleryBarItem
    Private WithEvents exitRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents iExit As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iHelp As DevExpress.XtraBars.BarButtonItem
    Private WithEvents iAbout As DevExpress.XtraBars.BarButtonItem
    Private WithEvents appMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Private WithEvents popupControlContainer1 As DevExpress.XtraBars.PopupControlContainer
    Private WithEvents someLabelControl2 As DevExpress.XtraEditors.LabelControl
    Private WithEvents someLabelControl1 As DevExpress.XtraEditors.LabelControl
    Private WithEvents popupControlContainer2 As DevExpress.XtraBars.PopupControlContainer
    Private WithEvents buttonEdit As DevExpress.XtraEditors.ButtonEdit
    Private WithEvents ribbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Private WithEvents ribbonImageCollection As DevExpress.Utils.ImageCollection
    Private WithEvents ribbonImageCollectionLarge As DevExpress.Utils.ImageCollection
    Private WithEvents layoutControl1 As DevExpress.XtraLayout.LayoutControl
    Private WithEvents layoutControlGroup As DevExpress.XtraLayout.LayoutControlGroup
    Private WithEvents splitterItem1 As DevExpress.XtraLayout.SplitterItem
    Friend WithEvents pvBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItemLeeArchivoSE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLeeTOT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItemIZZ As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItemBalanceMWtot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemArmaPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRunMARGOALL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageConsola As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RibbonPageGroupCORRE As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroupAnalisis As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonLeeTOT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonLeePlantillaPV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGuardarPlanntillaPV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabPageGV As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gc1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonRTOT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DsAux As CyveNia.ds
    Friend WithEvents RibbonPageGroupEditorDatos As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabPageDATOS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItemSAVEdocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents UndoItem1 As DevExpress.XtraRichEdit.UI.UndoItem
    Friend WithEvents RedoItem1 As DevExpress.XtraRichEdit.UI.RedoItem
    Friend WithEvents FileNewItem1 As DevExpress.XtraRichEdit.UI.FileNewItem
    Friend WithEvents FileOpenItem1 As DevExpress.XtraRichEdit.UI.FileOpenItem
    Friend WithEvents FileSaveItem1 As DevExpress.XtraRichEdit.UI.FileSaveItem
    Friend WithEvents FileSaveAsItem1 As DevExpress.XtraRichEdit.UI.FileSaveAsItem
    Friend WithEvents QuickPrintItem1 As DevExpress.XtraRichEdit.UI.QuickPrintItem
    Friend WithEvents PrintItem1 As DevExpress.XtraRichEdit.UI.PrintItem
    Friend WithEvents PrintPreviewItem1 As DevExpress.XtraRichEdit.UI.PrintPreviewItem
    Friend WithEvents TabEditTXT As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabEditCSV As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonCSVsave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonSaveTXT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroupResultados As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonBalance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents XtraTabPageAnalisisPorElemento As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RepositoryItemComboBoxIZZ As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBoxPE As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents RepositoryItemRichEditFontSizeEdit1 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit
    Friend WithEvents RepositoryItemSpreadsheetFontSizeEdit1 As DevExpress.XtraSpreadsheet.Design.RepositoryItemSpreadsheetFontSizeEdit
    Friend WithEvents RepositoryItemPopupGalleryEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit
    Friend WithEvents CreateBarBaseItem1 As DevExpress.XtraCharts.UI.CreateBarBaseItem
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateLineBaseItem1 As DevExpress.XtraCharts.UI.CreateLineBaseItem
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreatePieBaseItem1 As DevExpress.XtraCharts.UI.CreatePieBaseItem
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateRotatedBarBaseItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarBaseItem
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateAreaBaseItem1 As DevExpress.XtraCharts.UI.CreateAreaBaseItem
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateOtherSeriesTypesBaseItem1 As DevExpress.XtraCharts.UI.CreateOtherSeriesTypesBaseItem
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ChangePaletteGalleryBaseItem1 As DevExpress.XtraCharts.UI.ChangePaletteGalleryBaseItem
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ChangeAppearanceGalleryBaseItem1 As DevExpress.XtraCharts.UI.ChangeAppearanceGalleryBaseItem
    Friend WithEvents RunDesignerChartItem1 As DevExpress.XtraCharts.UI.RunDesignerChartItem
    Friend WithEvents SaveAsTemplateChartItem1 As DevExpress.XtraCharts.UI.SaveAsTemplateChartItem
    Friend WithEvents LoadTemplateChartItem1 As DevExpress.XtraCharts.UI.LoadTemplateChartItem
    Friend WithEvents PrintPreviewChartItem1 As DevExpress.XtraCharts.UI.PrintPreviewChartItem
    Friend WithEvents PrintChartItem1 As DevExpress.XtraCharts.UI.PrintChartItem
    Friend WithEvents CreateExportBaseItem1 As DevExpress.XtraCharts.UI.CreateExportBaseItem
    Friend WithEvents ExportToPDFChartItem1 As DevExpress.XtraCharts.UI.ExportToPDFChartItem
    Friend WithEvents ExportToHTMLChartItem1 As DevExpress.XtraCharts.UI.ExportToHTMLChartItem
    Friend WithEvents ExportToMHTChartItem1 As DevExpress.XtraCharts.UI.ExportToMHTChartItem
    Friend WithEvents ExportToXLSChartItem1 As DevExpress.XtraCharts.UI.ExportToXLSChartItem
    Friend WithEvents ExportToXLSXChartItem1 As DevExpress.XtraCharts.UI.ExportToXLSXChartItem
    Friend WithEvents ExportToRTFChartItem1 As DevExpress.XtraCharts.UI.ExportToRTFChartItem
    Friend WithEvents CreateExportToImageBaseItem1 As DevExpress.XtraCharts.UI.CreateExportToImageBaseItem
    Friend WithEvents ExportToBMPChartItem1 As DevExpress.XtraCharts.UI.ExportToBMPChartItem
    Friend WithEvents ExportToGIFChartItem1 As DevExpress.XtraCharts.UI.ExportToGIFChartItem
    Friend WithEvents ExportToJPEGChartItem1 As DevExpress.XtraCharts.UI.ExportToJPEGChartItem
    Friend WithEvents ExportToPNGChartItem1 As DevExpress.XtraCharts.UI.ExportToPNGChartItem
    Friend WithEvents ExportToTIFFChartItem1 As DevExpress.XtraCharts.UI.ExportToTIFFChartItem
    Friend WithEvents ChartBarController1 As DevExpress.XtraCharts.UI.ChartBarController
    Friend WithEvents BarButtonCierraTXT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRunGenDM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRunGenTH As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonLeeGenDM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGWhDM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGroupVerGenDMenPV As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents RibbonPageGroupGenDM As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabPageLog As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RichTextBoxLog As System.Windows.Forms.RichTextBox
    Friend WithEvents RibbonPageGroupGenTH As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonHID As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageAnalisis As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupPV As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonTOTxIZZ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabPagePrueba As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PivotGridControlGENTH As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents ExcelDataSourceGENTH As DevExpress.DataAccess.Excel.ExcelDataSource
    Friend WithEvents fieldCaso2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAnio2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIzz2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTipo2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId22 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId42 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldRCAL2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBanda1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSemana1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIndiceTemphi1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTemp1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTempUmbralMin1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTempUmbralMax1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactorTempMin1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldFactorTempMax1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldbeta1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDisp1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDispResul1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarButtonItemLeerGENTH As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemCheckedComboBoxPE As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Private WithEvents iOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents tl1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents pv1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents ch1 As DevExpress.XtraCharts.ChartControl
    Private WithEvents chartControl As DevExpress.XtraCharts.ChartControl
    Friend WithEvents XtraTabPagePV As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerAnalisis As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents TreeListAnalisis As DevExpress.XtraTreeList.TreeList
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents BarButtonCVP As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPE1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextPE As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarPE2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonExportaToXLS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageBalance As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupBalance As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageTER As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageDatos As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents RibbonMiniToolbar1 As DevExpress.XtraBars.Ribbon.RibbonMiniToolbar
    Friend WithEvents ApplicationMenu2 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents RibbonPageDM As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonRunAjugas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRunGenHY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRunGENEO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRunMargo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItemCorreIZZ As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonRunMARGOallIZZ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroupCorreIZZ As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageHID As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupHID As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents RibbonPageHelp As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents skinsRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents helpRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CyveNia As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlItemGraficoTermica1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ribbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents TreeListColumnNombre As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonGuardarPlantillaGV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageResultados As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupUtilsResultados As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonLeePlantillaResultados As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonImportarDatosCorrida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroupMargoUtils As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarAbrirVMdb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RUTINASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExcelDataSource1 As DevExpress.DataAccess.Excel.ExcelDataSource
    Friend WithEvents BarButtonBalanceMW0 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonBalance14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ChartRibbonPageCategory1 As DevExpress.XtraCharts.UI.ChartRibbonPageCategory
    Friend WithEvents CreateChartRibbonPage1 As DevExpress.XtraCharts.UI.CreateChartRibbonPage
    Friend WithEvents ChartTypeRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartTypeRibbonPageGroup
    Friend WithEvents ChartAppearanceRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartAppearanceRibbonPageGroup
    Friend WithEvents CreateChartOtherRibbonPage1 As DevExpress.XtraCharts.UI.CreateChartOtherRibbonPage
    Friend WithEvents ChartWizardRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartWizardRibbonPageGroup
    Friend WithEvents ChartTemplatesRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartTemplatesRibbonPageGroup
    Friend WithEvents ChartPrintExportRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartPrintExportRibbonPageGroup
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Private WithEvents pv As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents fieldCaso1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAnio1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBTipo As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldizz1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTipo1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBH1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldSE1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldX1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldX11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldX12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldX13 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldRCAL As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldUNI As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVAR As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAX As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonDatosBalance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents fieldPE As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarButtonVerResultados As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonCerrarVMdb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonVerAnalisis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gc1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonSaveSoloDatos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGuardarVMdb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonDatosTermicos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonDatosTermicosPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Ds As ds
    Friend WithEvents colCaso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIzz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRCAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBanda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSE52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonBalancePE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonAbrirVMdbPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGuardarVMdbPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents BarCheckModoPE As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckRunMargoFiles As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents fieldsPE As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarButtonDatosHidroPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonCalculaPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonVerPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonExportarDatosCorrida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageHerramientas As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonGeneraReporteR21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGuardaR21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarEditCaso As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RibbonPageGroupCaso As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RibbonPageGroupModo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItemModos As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemRadioGroupModos As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents BarEditItemTermica1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEditTermicas As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarEditItemTermica2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItemTermica3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents Termicas As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonCierraCSV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticUserDominio As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticUserName As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarEditCheckModoAnonimo As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarStaticVMdb As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XtraTabPageGV21 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcR21 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gcR21BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents gvR21 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBTipo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaso1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnio1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIzz1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAR1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNI1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRCAL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBanda1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarAbrirVMdb21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExportarGrillaResAExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Excel As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemDebug1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemDebug2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategoryDebug As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPageDebug As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupDebug As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonCorreMargoR21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageMargoR21 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroupMargoR21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroupResultadosR21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RadioGroupAnio As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents BarButtonCargarSimulaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroupModoAnalisis As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonMarcarComoBase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarCheckItemCasoBase As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarButtonItemCopiarGrillaAlPortapapeles As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAumentarDecimales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemDisminuirDecimales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroupGrillas As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabPageAnalisisR21 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl4 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Private WithEvents pvR21 As DevExpress.XtraPivotGrid.PivotGridControl
    Private WithEvents chR21 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents pvR21BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fieldCaso3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAnio3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldizz3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTipo3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId13 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId23 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVAR2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldUNI2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBH2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMES1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldX2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldsPE2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents XtraTabPageGraficosTermica As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ChartControlGraficoTermica3 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ChartControlGraficoTermica2 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ChartControlGraficoTermica1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemGraficoTermica2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemGraficoTermica3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitterItem2 As DevExpress.XtraLayout.SplitterItem
    Friend WithEvents SplitterItem3 As DevExpress.XtraLayout.SplitterItem
    Friend WithEvents XtraTabPageBeneficios As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl5 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Private WithEvents pvBeneficio As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents pvBeneficiosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents fieldCaso4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAnio4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldizz4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTipo4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId14 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId24 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldId34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVAR3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldUNI3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBH3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMES2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldX3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldsPE3 As DevExpress.XtraPivotGrid.PivotGridField
    Private WithEvents chBeneficio As DevExpress.XtraCharts.ChartControl
    Friend WithEvents XtraTabPageENS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl6 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Private WithEvents pvENS As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents pvENSBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents chENS As DevExpress.XtraCharts.ChartControl
    Friend WithEvents XtraTabPageGeneracion As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl7 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Private WithEvents pvGeneracion As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents pvGeneracionBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents chGeneracion As DevExpress.XtraCharts.ChartControl
    Friend WithEvents XtraTabPageConsumo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl8 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Private WithEvents pvConsumo As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents pvConsumoBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents chConsumo As DevExpress.XtraCharts.ChartControl
    Friend WithEvents BarButtonItemAbrirCasoBase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField5 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField8 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField9 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField10 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField11 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField12 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField13 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField14 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField15 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField16 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField17 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField18 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField19 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField20 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField21 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField22 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField23 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField24 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField25 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField26 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField27 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField28 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField29 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField30 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField31 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField32 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField33 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField34 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField35 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField36 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField37 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField38 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField39 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarButtonTempIzz5 As DevExpress.XtraBars.BarButtonItem

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim ChartTitle2 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim ChartTitle3 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Dim ChartTitle4 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Me.ribbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.siStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.siInfo = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticVMdb = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticUserDominio = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticUserName = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAbrirVMdb = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGuardarVMdb = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonSaveSoloDatos = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonCerrarVMdb = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonImportarDatosCorrida = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckRunMargoFiles = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonRunMARGOALL = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItemCorreIZZ = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonRunMARGOallIZZ = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonRunGenTH = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonRunGenHY = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonRunGENEO = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonRunAjugas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonRunMargo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAbrirCasoBase = New DevExpress.XtraBars.BarButtonItem()
        Me.BarAbrirVMdb21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGuardaR21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonExportarDatosCorrida = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonCorreMargoR21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGeneraReporteR21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditCaso = New DevExpress.XtraBars.BarEditItem()
        Me.BarCheckItemCasoBase = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonMarcarComoBase = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItemTermica1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItemTermica2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItemTermica3 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItemModos = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditCheckModoAnonimo = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonCargarSimulaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonTempIzz5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonRTOT = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonVerResultados = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLeerGENTH = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckModoPE = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonCalculaPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonVerPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonAbrirVMdbPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGuardarVMdbPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonLeePlantillaResultados = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGuardarPlantillaGV = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemCopiarGrillaAlPortapapeles = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemAumentarDecimales = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemDisminuirDecimales = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExportarGrillaResAExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItemIZZ = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonVerAnalisis = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonCVP = New DevExpress.XtraBars.BarButtonItem()
        Me.BarPE1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarPE2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonLeePlantillaPV = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGuardarPlanntillaPV = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonExportaToXLS = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonBalance = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonBalanceMW0 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonBalance14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonDatosBalance = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonBalancePE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonDatosTermicosPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonHID = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonDatosHidroPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonRunGenDM = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonLeeGenDM = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGWhDM = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonMWDM = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonSaveTXT = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonCierraTXT = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonCSVsave = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonCierraCSV = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLeeArchivoSE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemLeeTOT = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemBalanceMWtot = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemArmaPE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonDatosTermicos = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemSAVEdocument = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemDebug1 = New DevExpress.XtraBars.BarButtonItem()
        Me.iExit = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCorre = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupMargoUtils = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupEditorDatos = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupCORRE = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupCorreIZZ = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupGenTH = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageMargoR21 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupMargoR21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Termicas = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupResultadosR21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageHerramientas = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupCaso = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupModo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupModoAnalisis = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupPV = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupGrillas = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Excel = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageResultados = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupResultados = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroupUtilsResultados = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageAnalisis = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupAnalisis = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageBalance = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupBalance = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageTER = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageHID = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupHID = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageDM = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupGenDM = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageTxt = New DevExpress.XtraRichEdit.UI.HomeRibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageCSV = New DevExpress.XtraSpreadsheet.UI.HomeRibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageDebug = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroupDebug = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageHelp = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.exitRibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemComboBoxIZZ = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemComboBoxPE = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxPE = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemLookUpEditTermicas = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemRadioGroupModos = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemTextPE = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ribbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tip = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageConsola = New DevExpress.XtraTab.XtraTabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.XtraTabPageLog = New DevExpress.XtraTab.XtraTabPage()
        Me.RichTextBoxLog = New System.Windows.Forms.RichTextBox()
        Me.XtraTabPageGV = New DevExpress.XtraTab.XtraTabPage()
        Me.gc1 = New DevExpress.XtraGrid.GridControl()
        Me.gc1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds = New CyveNia.ds()
        Me.gv1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIzz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUNI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRCAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBanda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSE52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPageGV21 = New DevExpress.XtraTab.XtraTabPage()
        Me.gcR21 = New DevExpress.XtraGrid.GridControl()
        Me.gcR21BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvR21 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBTipo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaso1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnio1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIzz1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVAR1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUNI1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRCAL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBanda1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPagePV = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerAnalisis = New DevExpress.XtraEditors.SplitContainerControl()
        Me.TreeListAnalisis = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumnNombre = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.pv = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.pvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAux = New CyveNia.ds()
        Me.fieldBTipo = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTipo1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId31 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVAR = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldUNI = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAnio1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldCaso1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldizz1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldSE1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldBH1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldRCAL = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAX = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldsPE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldX1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldX11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldX12 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldPE = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldX13 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.chartControl = New DevExpress.XtraCharts.ChartControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.label = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BarPE = New DevExpress.XtraEditors.TextEdit()
        Me.RadioGroupAnio = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabPageAnalisisR21 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.pvR21 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.pvR21BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fieldCaso3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAnio3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldizz3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTipo3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId13 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId23 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId33 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVAR2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldUNI2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldBH2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMES1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldX2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldsPE2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.chR21 = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPageBeneficios = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl5 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.pvBeneficio = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.pvBeneficiosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.fieldCaso4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAnio4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldizz4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldTipo4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId14 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId24 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldId34 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVAR3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldUNI3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldBH3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMES2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldX3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldsPE3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.chBeneficio = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPageENS = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl6 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.pvENS = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.pvENSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField5 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField6 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField7 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField8 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField9 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField10 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField11 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField12 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField13 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.chENS = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPageGeneracion = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl7 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.pvGeneracion = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.pvGeneracionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PivotGridField14 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField15 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField16 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField17 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField18 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField19 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField20 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField21 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField22 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField23 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField24 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField25 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField26 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.chGeneracion = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPageConsumo = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl8 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.pvConsumo = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.pvConsumoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PivotGridField27 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField28 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField29 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField30 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField31 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField32 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField33 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField34 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField35 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField36 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField37 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField38 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField39 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.chConsumo = New DevExpress.XtraCharts.ChartControl()
        Me.TabEdit = New DevExpress.XtraTab.XtraTabControl()
        Me.TabEditTXT = New DevExpress.XtraTab.XtraTabPage()
        Me.RichEditControl1 = New DevExpress.XtraRichEdit.RichEditControl()
        Me.TabEditCSV = New DevExpress.XtraTab.XtraTabPage()
        Me.SpreadsheetControl1 = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBoxIZZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBoxPE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxPE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditTermicas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRadioGroupModos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextPE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcR21BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeListAnalisis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAux, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chartControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvR21BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvBeneficio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvBeneficiosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chBeneficio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvENS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvENSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chENS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvGeneracion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvGeneracionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chGeneracion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvConsumo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pvConsumoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chConsumo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        Me.SplitContainerControl3.SuspendLayout()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPageConsola.SuspendLayout()
        Me.XtraTabPageLog.SuspendLayout()
        Me.XtraTabPageGV.SuspendLayout()
        Me.XtraTabPageGV21.SuspendLayout()
        Me.XtraTabPagePV.SuspendLayout()
        Me.SplitContainerAnalisis.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.XtraTabPageAnalisisR21.SuspendLayout()
        Me.SplitContainerControl4.SuspendLayout()
        Me.PanelControl3.SuspendLayout()
        Me.XtraTabPageBeneficios.SuspendLayout()
        Me.SplitContainerControl5.SuspendLayout()
        Me.PanelControl4.SuspendLayout()
        Me.XtraTabPageENS.SuspendLayout()
        Me.SplitContainerControl6.SuspendLayout()
        Me.PanelControl5.SuspendLayout()
        Me.XtraTabPageGeneracion.SuspendLayout()
        Me.SplitContainerControl7.SuspendLayout()
        Me.PanelControl6.SuspendLayout()
        Me.XtraTabPageConsumo.SuspendLayout()
        Me.SplitContainerControl8.SuspendLayout()
        Me.PanelControl7.SuspendLayout()
        Me.TabEdit.SuspendLayout()
        Me.TabEditTXT.SuspendLayout()
        Me.TabEditCSV.SuspendLayout()
        Me.SuspendLayout()
        '
        'ribbonControl
        '
        Me.ribbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.siStatus, Me.siInfo, Me.BarStaticVMdb, Me.BarStaticUserDominio, Me.BarStaticUserName, Me.BarAbrirVMdb, Me.BarButtonGuardarVMdb, Me.BarButtonSaveSoloDatos, Me.BarButtonCerrarVMdb, Me.BarButtonImportarDatosCorrida, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarCheckRunMargoFiles, Me.BarButtonRunMARGOALL, Me.BarEditItemCorreIZZ, Me.BarButtonRunMARGOallIZZ, Me.BarButtonRunGenTH, Me.BarButtonRunGenHY, Me.BarButtonRunGENEO, Me.BarButtonRunAjugas, Me.BarButtonRunMargo, Me.BarButtonItemAbrirCasoBase, Me.BarAbrirVMdb21, Me.BarButtonGuardaR21, Me.BarButtonExportarDatosCorrida, Me.BarButtonCorreMargoR21, Me.BarButtonGeneraReporteR21, Me.BarEditCaso, Me.BarCheckItemCasoBase, Me.BarButtonMarcarComoBase, Me.BarEditItemTermica1, Me.BarEditItemTermica2, Me.BarEditItemTermica3, Me.BarEditItemModos, Me.BarEditCheckModoAnonimo, Me.BarButtonCargarSimulaciones, Me.BarButtonTempIzz5, Me.BarButtonRTOT, Me.BarButtonVerResultados, Me.BarButtonItemLeerGENTH, Me.BarCheckModoPE, Me.BarButtonCalculaPE, Me.BarButtonVerPE, Me.BarButtonAbrirVMdbPE, Me.BarButtonGuardarVMdbPE, Me.BarButtonLeePlantillaResultados, Me.BarButtonGuardarPlantillaGV, Me.BarButtonItemCopiarGrillaAlPortapapeles, Me.BarButtonItemAumentarDecimales, Me.BarButtonItemDisminuirDecimales, Me.BarButtonItemExportarGrillaResAExcel, Me.BarEditItemIZZ, Me.BarButtonVerAnalisis, Me.BarButtonItem8, Me.BarButtonCVP, Me.BarPE1, Me.BarPE2, Me.BarButtonLeePlantillaPV, Me.BarButtonGuardarPlanntillaPV, Me.BarButtonExportaToXLS, Me.BarButtonBalance, Me.BarButtonBalanceMW0, Me.BarButtonBalance14, Me.BarButtonDatosBalance, Me.BarButtonBalancePE, Me.BarButtonItem1, Me.BarButtonDatosTermicosPE, Me.BarButtonHID, Me.BarButtonDatosHidroPE, Me.BarButtonRunGenDM, Me.BarButtonLeeGenDM, Me.BarButtonGWhDM, Me.BarButtonMWDM, Me.BarButtonSaveTXT, Me.BarButtonCierraTXT, Me.BarButtonCSVsave, Me.BarButtonCierraCSV, Me.BarButtonItemLeeArchivoSE, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItemLeeTOT, Me.BarButtonItemBalanceMWtot, Me.BarButtonItemArmaPE, Me.BarButtonDatosTermicos, Me.BarButtonItemSAVEdocument, Me.BarButtonItemDebug1, Me.iExit})
        Me.ribbonControl.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl.MaxItemId = 89
        Me.ribbonControl.Name = "ribbonControl"
        Me.ribbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageCorre, Me.RibbonPageMargoR21, Me.RibbonPageHerramientas, Me.RibbonPageResultados, Me.RibbonPageAnalisis, Me.RibbonPageBalance, Me.RibbonPageTER, Me.RibbonPageHID, Me.RibbonPageDM, Me.RibbonPageTxt, Me.RibbonPageCSV, Me.RibbonPageDebug, Me.RibbonPageHelp})
        Me.ribbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBoxIZZ, Me.RepositoryItemComboBoxPE, Me.RepositoryItemCheckedComboBoxPE, Me.RepositoryItemTextEdit3, Me.RepositoryItemComboBox2, Me.RepositoryItemLookUpEditTermicas, Me.RepositoryItemRadioGroupModos, Me.RepositoryItemCheckEdit3, Me.RepositoryItemTextPE, Me.RepositoryItemTextEdit1})
        Me.ribbonControl.Size = New System.Drawing.Size(1280, 110)
        '
        'siStatus
        '
        Me.siStatus.Caption = "Listo"
        Me.siStatus.Hint = "Estado"
        Me.siStatus.Id = 1
        Me.siStatus.Name = "siStatus"
        '
        'siInfo
        '
        Me.siInfo.Caption = "Directorio de corrida"
        Me.siInfo.Hint = "Clic para elegir el directorio de trabajo"
        Me.siInfo.Id = 2
        Me.siInfo.Name = "siInfo"
        '
        'BarStaticVMdb
        '
        Me.BarStaticVMdb.Caption = "Sin base abierta"
        Me.BarStaticVMdb.Hint = "Base de datos abierta"
        Me.BarStaticVMdb.Id = 3
        Me.BarStaticVMdb.Name = "BarStaticVMdb"
        '
        'BarStaticUserDominio
        '
        Me.BarStaticUserDominio.Caption = "Dominio"
        Me.BarStaticUserDominio.Hint = "Dominio del usuario"
        Me.BarStaticUserDominio.Id = 4
        Me.BarStaticUserDominio.Name = "BarStaticUserDominio"
        '
        'BarStaticUserName
        '
        Me.BarStaticUserName.Caption = "Usuario"
        Me.BarStaticUserName.Hint = "Usuario"
        Me.BarStaticUserName.Id = 5
        Me.BarStaticUserName.Name = "BarStaticUserName"
        '
        'BarAbrirVMdb
        '
        Me.BarAbrirVMdb.Caption = "Abrir VMdb"
        Me.BarAbrirVMdb.Hint = "Abre una base de datos VMdb y exporta sus datos al directorio de corrida"
        Me.BarAbrirVMdb.Id = 6
        Me.BarAbrirVMdb.Name = "BarAbrirVMdb"
        '
        'BarButtonGuardarVMdb
        '
        Me.BarButtonGuardarVMdb.Caption = "Guardar VMdb"
        Me.BarButtonGuardarVMdb.Hint = "Guarda la base de datos con datos y resultados"
        Me.BarButtonGuardarVMdb.Id = 7
        Me.BarButtonGuardarVMdb.Name = "BarButtonGuardarVMdb"
        '
        'BarButtonSaveSoloDatos
        '
        Me.BarButtonSaveSoloDatos.Caption = "Guardar solo datos"
        Me.BarButtonSaveSoloDatos.Hint = "Guarda la base de datos sin resultados"
        Me.BarButtonSaveSoloDatos.Id = 8
        Me.BarButtonSaveSoloDatos.Name = "BarButtonSaveSoloDatos"
        '
        'BarButtonCerrarVMdb
        '
        Me.BarButtonCerrarVMdb.Caption = "Cerrar VMdb"
        Me.BarButtonCerrarVMdb.Hint = "Cierra la base de datos abierta"
        Me.BarButtonCerrarVMdb.Id = 9
        Me.BarButtonCerrarVMdb.Name = "BarButtonCerrarVMdb"
        '
        'BarButtonImportarDatosCorrida
        '
        Me.BarButtonImportarDatosCorrida.Caption = "Importar datos corrida"
        Me.BarButtonImportarDatosCorrida.Hint = "Importa los archivos de entrada MARGO de un directorio"
        Me.BarButtonImportarDatosCorrida.Id = 10
        Me.BarButtonImportarDatosCorrida.Name = "BarButtonImportarDatosCorrida"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Importar todos los archivos"
        Me.BarButtonItem5.Hint = "Importa todos los archivos de un directorio, sin filtro"
        Me.BarButtonItem5.Id = 11
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Ver pmargo"
        Me.BarButtonItem6.Hint = "Muestra el archivo pmargo en el editor TXT"
        Me.BarButtonItem6.Id = 12
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarCheckRunMargoFiles
        '
        Me.BarCheckRunMargoFiles.Caption = "Correr desde archivos"
        Me.BarCheckRunMargoFiles.Hint = "Corre MARGO sobre los archivos del directorio de corrida en lugar de la base abierta"
        Me.BarCheckRunMargoFiles.Id = 13
        Me.BarCheckRunMargoFiles.Name = "BarCheckRunMargoFiles"
        '
        'BarButtonRunMARGOALL
        '
        Me.BarButtonRunMARGOALL.Caption = "Correr MARGO"
        Me.BarButtonRunMARGOALL.Hint = "Corre MARGO para todos los escenarios y carga los resultados"
        Me.BarButtonRunMARGOALL.Id = 14
        Me.BarButtonRunMARGOALL.Name = "BarButtonRunMARGOALL"
        '
        'BarEditItemCorreIZZ
        '
        Me.BarEditItemCorreIZZ.Caption = "Escenario"
        Me.BarEditItemCorreIZZ.Edit = Me.RepositoryItemTextEdit3
        Me.BarEditItemCorreIZZ.EditValue = 1
        Me.BarEditItemCorreIZZ.EditWidth = 50
        Me.BarEditItemCorreIZZ.Hint = "Escenario (izz) a correr"
        Me.BarEditItemCorreIZZ.Id = 15
        Me.BarEditItemCorreIZZ.Name = "BarEditItemCorreIZZ"
        '
        'BarButtonRunMARGOallIZZ
        '
        Me.BarButtonRunMARGOallIZZ.Caption = "Correr escenario"
        Me.BarButtonRunMARGOallIZZ.Hint = "Corre MARGO para el escenario indicado"
        Me.BarButtonRunMARGOallIZZ.Id = 16
        Me.BarButtonRunMARGOallIZZ.Name = "BarButtonRunMARGOallIZZ"
        '
        'BarButtonRunGenTH
        '
        Me.BarButtonRunGenTH.Caption = "GENTH"
        Me.BarButtonRunGenTH.Hint = "Corre la rutina GENTH"
        Me.BarButtonRunGenTH.Id = 17
        Me.BarButtonRunGenTH.Name = "BarButtonRunGenTH"
        '
        'BarButtonRunGenHY
        '
        Me.BarButtonRunGenHY.Caption = "GENHY"
        Me.BarButtonRunGenHY.Hint = "Corre la rutina GENHY"
        Me.BarButtonRunGenHY.Id = 18
        Me.BarButtonRunGenHY.Name = "BarButtonRunGenHY"
        '
        'BarButtonRunGENEO
        '
        Me.BarButtonRunGENEO.Caption = "GENEO"
        Me.BarButtonRunGENEO.Hint = "Corre la rutina GENEO"
        Me.BarButtonRunGENEO.Id = 19
        Me.BarButtonRunGENEO.Name = "BarButtonRunGENEO"
        '
        'BarButtonRunAjugas
        '
        Me.BarButtonRunAjugas.Caption = "AJUGAS"
        Me.BarButtonRunAjugas.Hint = "Corre la rutina AJUGAS"
        Me.BarButtonRunAjugas.Id = 20
        Me.BarButtonRunAjugas.Name = "BarButtonRunAjugas"
        '
        'BarButtonRunMargo
        '
        Me.BarButtonRunMargo.Caption = "Rutina MARGO"
        Me.BarButtonRunMargo.Hint = "Corre la rutina MARGO y carga los resultados"
        Me.BarButtonRunMargo.Id = 21
        Me.BarButtonRunMargo.Name = "BarButtonRunMargo"
        '
        'BarButtonItemAbrirCasoBase
        '
        Me.BarButtonItemAbrirCasoBase.Caption = "Abrir caso base"
        Me.BarButtonItemAbrirCasoBase.Hint = "Abre el caso base C1.VMdb21 de xPlantillas"
        Me.BarButtonItemAbrirCasoBase.Id = 22
        Me.BarButtonItemAbrirCasoBase.Name = "BarButtonItemAbrirCasoBase"
        '
        'BarAbrirVMdb21
        '
        Me.BarAbrirVMdb21.Caption = "Abrir VMdb21"
        Me.BarAbrirVMdb21.Hint = "Abre una base de datos Resolución 21 (VMdb21)"
        Me.BarAbrirVMdb21.Id = 23
        Me.BarAbrirVMdb21.Name = "BarAbrirVMdb21"
        '
        'BarButtonGuardaR21
        '
        Me.BarButtonGuardaR21.Caption = "Guardar VMdb21"
        Me.BarButtonGuardaR21.Hint = "Guarda la base Resolución 21 abierta"
        Me.BarButtonGuardaR21.Id = 24
        Me.BarButtonGuardaR21.Name = "BarButtonGuardaR21"
        '
        'BarButtonExportarDatosCorrida
        '
        Me.BarButtonExportarDatosCorrida.Caption = "Exportar datos"
        Me.BarButtonExportarDatosCorrida.Hint = "Exporta los archivos de entrada a un directorio"
        Me.BarButtonExportarDatosCorrida.Id = 25
        Me.BarButtonExportarDatosCorrida.Name = "BarButtonExportarDatosCorrida"
        '
        'BarButtonCorreMargoR21
        '
        Me.BarButtonCorreMargoR21.Caption = "Correr MARGO R21"
        Me.BarButtonCorreMargoR21.Hint = "Corre MARGO y arma los resultados Res. 21"
        Me.BarButtonCorreMargoR21.Id = 26
        Me.BarButtonCorreMargoR21.Name = "BarButtonCorreMargoR21"
        '
        'BarButtonGeneraReporteR21
        '
        Me.BarButtonGeneraReporteR21.Caption = "Generar reporte R21"
        Me.BarButtonGeneraReporteR21.Hint = "Reemplaza los resultados detallados por los de Res. 21 y balance"
        Me.BarButtonGeneraReporteR21.Id = 27
        Me.BarButtonGeneraReporteR21.Name = "BarButtonGeneraReporteR21"
        '
        'BarEditCaso
        '
        Me.BarEditCaso.Caption = "Caso"
        Me.BarEditCaso.Edit = Me.RepositoryItemComboBox2
        Me.BarEditCaso.EditValue = 1
        Me.BarEditCaso.EditWidth = 50
        Me.BarEditCaso.Hint = "Número de caso a correr"
        Me.BarEditCaso.Id = 28
        Me.BarEditCaso.Name = "BarEditCaso"
        '
        'BarCheckItemCasoBase
        '
        Me.BarCheckItemCasoBase.Caption = "Caso base"
        Me.BarCheckItemCasoBase.Hint = "Corre como caso base (caso 1)"
        Me.BarCheckItemCasoBase.Id = 29
        Me.BarCheckItemCasoBase.Name = "BarCheckItemCasoBase"
        '
        'BarButtonMarcarComoBase
        '
        Me.BarButtonMarcarComoBase.Caption = "Marcar como base"
        Me.BarButtonMarcarComoBase.Hint = "Marca la base abierta como caso base"
        Me.BarButtonMarcarComoBase.Id = 30
        Me.BarButtonMarcarComoBase.Name = "BarButtonMarcarComoBase"
        '
        'BarEditItemTermica1
        '
        Me.BarEditItemTermica1.Caption = "Térmica 1"
        Me.BarEditItemTermica1.Edit = Me.RepositoryItemLookUpEditTermicas
        Me.BarEditItemTermica1.EditWidth = 100
        Me.BarEditItemTermica1.Hint = "Térmica para el reporte Res. 21"
        Me.BarEditItemTermica1.Id = 31
        Me.BarEditItemTermica1.Name = "BarEditItemTermica1"
        '
        'BarEditItemTermica2
        '
        Me.BarEditItemTermica2.Caption = "Térmica 2"
        Me.BarEditItemTermica2.Edit = Me.RepositoryItemLookUpEditTermicas
        Me.BarEditItemTermica2.EditWidth = 100
        Me.BarEditItemTermica2.Hint = "Térmica para el reporte Res. 21"
        Me.BarEditItemTermica2.Id = 32
        Me.BarEditItemTermica2.Name = "BarEditItemTermica2"
        '
        'BarEditItemTermica3
        '
        Me.BarEditItemTermica3.Caption = "Térmica 3"
        Me.BarEditItemTermica3.Edit = Me.RepositoryItemLookUpEditTermicas
        Me.BarEditItemTermica3.EditWidth = 100
        Me.BarEditItemTermica3.Hint = "Térmica para el reporte Res. 21"
        Me.BarEditItemTermica3.Id = 33
        Me.BarEditItemTermica3.Name = "BarEditItemTermica3"
        '
        'BarEditItemModos
        '
        Me.BarEditItemModos.Caption = "Modo"
        Me.BarEditItemModos.Edit = Me.RepositoryItemRadioGroupModos
        Me.BarEditItemModos.EditWidth = 170
        Me.BarEditItemModos.Hint = "Modo del programa"
        Me.BarEditItemModos.Id = 34
        Me.BarEditItemModos.Name = "BarEditItemModos"
        '
        'BarEditCheckModoAnonimo
        '
        Me.BarEditCheckModoAnonimo.Caption = "Modo anónimo"
        Me.BarEditCheckModoAnonimo.Edit = Me.RepositoryItemCheckEdit3
        Me.BarEditCheckModoAnonimo.EditWidth = 20
        Me.BarEditCheckModoAnonimo.Hint = "Ejecución en modo anónimo"
        Me.BarEditCheckModoAnonimo.Id = 35
        Me.BarEditCheckModoAnonimo.Name = "BarEditCheckModoAnonimo"
        '
        'BarButtonCargarSimulaciones
        '
        Me.BarButtonCargarSimulaciones.Caption = "Cargar simulaciones"
        Me.BarButtonCargarSimulaciones.Hint = "Compara un caso base con una alternativa (VMdb21)"
        Me.BarButtonCargarSimulaciones.Id = 36
        Me.BarButtonCargarSimulaciones.Name = "BarButtonCargarSimulaciones"
        '
        'BarButtonTempIzz5
        '
        Me.BarButtonTempIzz5.Caption = "Comparar con C1-5izz"
        Me.BarButtonTempIzz5.Hint = "Compara el caso base C1-5izz con una alternativa"
        Me.BarButtonTempIzz5.Id = 37
        Me.BarButtonTempIzz5.Name = "BarButtonTempIzz5"
        '
        'BarButtonRTOT
        '
        Me.BarButtonRTOT.Caption = "Leer resultados"
        Me.BarButtonRTOT.Hint = "Lee los resultados del directorio sin volver a correr"
        Me.BarButtonRTOT.Id = 38
        Me.BarButtonRTOT.Name = "BarButtonRTOT"
        '
        'BarButtonVerResultados
        '
        Me.BarButtonVerResultados.Caption = "Ver resultados"
        Me.BarButtonVerResultados.Hint = "Muestra la tabla RTOT en la grilla"
        Me.BarButtonVerResultados.Id = 39
        Me.BarButtonVerResultados.Name = "BarButtonVerResultados"
        '
        'BarButtonItemLeerGENTH
        '
        Me.BarButtonItemLeerGENTH.Caption = "Ver generación térmica"
        Me.BarButtonItemLeerGENTH.Hint = "Muestra RTOT con la plantilla gvGenTH"
        Me.BarButtonItemLeerGENTH.Id = 40
        Me.BarButtonItemLeerGENTH.Name = "BarButtonItemLeerGENTH"
        '
        'BarCheckModoPE
        '
        Me.BarCheckModoPE.Caption = "Modo PE"
        Me.BarCheckModoPE.Hint = "Trabaja con resultados por percentil"
        Me.BarCheckModoPE.Id = 41
        Me.BarCheckModoPE.Name = "BarCheckModoPE"
        '
        'BarButtonCalculaPE
        '
        Me.BarButtonCalculaPE.Caption = "Calcular PE"
        Me.BarButtonCalculaPE.Hint = "Calcula balances y térmicos por percentil"
        Me.BarButtonCalculaPE.Id = 42
        Me.BarButtonCalculaPE.Name = "BarButtonCalculaPE"
        '
        'BarButtonVerPE
        '
        Me.BarButtonVerPE.Caption = "Ver reporte PE"
        Me.BarButtonVerPE.Hint = "Muestra el reporte por percentil en la tabla dinámica"
        Me.BarButtonVerPE.Id = 43
        Me.BarButtonVerPE.Name = "BarButtonVerPE"
        '
        'BarButtonAbrirVMdbPE
        '
        Me.BarButtonAbrirVMdbPE.Caption = "Abrir VMdbPE"
        Me.BarButtonAbrirVMdbPE.Hint = "Abre una base de datos con resultados PE"
        Me.BarButtonAbrirVMdbPE.Id = 44
        Me.BarButtonAbrirVMdbPE.Name = "BarButtonAbrirVMdbPE"
        '
        'BarButtonGuardarVMdbPE
        '
        Me.BarButtonGuardarVMdbPE.Caption = "Guardar VMdbPE"
        Me.BarButtonGuardarVMdbPE.Hint = "Guarda la base de datos en PE"
        Me.BarButtonGuardarVMdbPE.Id = 45
        Me.BarButtonGuardarVMdbPE.Name = "BarButtonGuardarVMdbPE"
        '
        'BarButtonLeePlantillaResultados
        '
        Me.BarButtonLeePlantillaResultados.Caption = "Leer plantilla"
        Me.BarButtonLeePlantillaResultados.Hint = "Aplica una plantilla a la grilla de resultados"
        Me.BarButtonLeePlantillaResultados.Id = 46
        Me.BarButtonLeePlantillaResultados.Name = "BarButtonLeePlantillaResultados"
        '
        'BarButtonGuardarPlantillaGV
        '
        Me.BarButtonGuardarPlantillaGV.Caption = "Guardar plantilla"
        Me.BarButtonGuardarPlantillaGV.Hint = "Guarda la plantilla de la grilla de resultados"
        Me.BarButtonGuardarPlantillaGV.Id = 47
        Me.BarButtonGuardarPlantillaGV.Name = "BarButtonGuardarPlantillaGV"
        '
        'BarButtonItemCopiarGrillaAlPortapapeles
        '
        Me.BarButtonItemCopiarGrillaAlPortapapeles.Caption = "Copiar grilla"
        Me.BarButtonItemCopiarGrillaAlPortapapeles.Hint = "Copia la grilla al portapapeles"
        Me.BarButtonItemCopiarGrillaAlPortapapeles.Id = 48
        Me.BarButtonItemCopiarGrillaAlPortapapeles.Name = "BarButtonItemCopiarGrillaAlPortapapeles"
        '
        'BarButtonItemAumentarDecimales
        '
        Me.BarButtonItemAumentarDecimales.Caption = "Aumentar decimales"
        Me.BarButtonItemAumentarDecimales.Hint = "Aumenta los decimales de la grilla"
        Me.BarButtonItemAumentarDecimales.Id = 49
        Me.BarButtonItemAumentarDecimales.Name = "BarButtonItemAumentarDecimales"
        '
        'BarButtonItemDisminuirDecimales
        '
        Me.BarButtonItemDisminuirDecimales.Caption = "Disminuir decimales"
        Me.BarButtonItemDisminuirDecimales.Hint = "Disminuye los decimales de la grilla"
        Me.BarButtonItemDisminuirDecimales.Id = 50
        Me.BarButtonItemDisminuirDecimales.Name = "BarButtonItemDisminuirDecimales"
        '
        'BarButtonItemExportarGrillaResAExcel
        '
        Me.BarButtonItemExportarGrillaResAExcel.Caption = "Exportar grilla"
        Me.BarButtonItemExportarGrillaResAExcel.Hint = "Exporta la grilla a Excel (xlsx)"
        Me.BarButtonItemExportarGrillaResAExcel.Id = 51
        Me.BarButtonItemExportarGrillaResAExcel.Name = "BarButtonItemExportarGrillaResAExcel"
        '
        'BarEditItemIZZ
        '
        Me.BarEditItemIZZ.Caption = "Escenario"
        Me.BarEditItemIZZ.Edit = Me.RepositoryItemComboBoxIZZ
        Me.BarEditItemIZZ.EditWidth = 60
        Me.BarEditItemIZZ.Hint = "Escenario (izz) a ver en la tabla dinámica"
        Me.BarEditItemIZZ.Id = 52
        Me.BarEditItemIZZ.Name = "BarEditItemIZZ"
        '
        'BarButtonVerAnalisis
        '
        Me.BarButtonVerAnalisis.Caption = "Ver análisis"
        Me.BarButtonVerAnalisis.Hint = "Muestra la tabla dinámica con la plantilla de análisis"
        Me.BarButtonVerAnalisis.Id = 53
        Me.BarButtonVerAnalisis.Name = "BarButtonVerAnalisis"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Análisis general"
        Me.BarButtonItem8.Hint = "Vista general de balances"
        Me.BarButtonItem8.Id = 54
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonCVP
        '
        Me.BarButtonCVP.Caption = "CVP"
        Me.BarButtonCVP.Hint = "Vista de costos variables de producción"
        Me.BarButtonCVP.Id = 55
        Me.BarButtonCVP.Name = "BarButtonCVP"
        '
        'BarPE1
        '
        Me.BarPE1.Caption = "PE1"
        Me.BarPE1.Edit = Me.RepositoryItemTextPE
        Me.BarPE1.EditWidth = 40
        Me.BarPE1.Hint = "Primer percentil (%)"
        Me.BarPE1.Id = 56
        Me.BarPE1.Name = "BarPE1"
        '
        'BarPE2
        '
        Me.BarPE2.Caption = "PE2"
        Me.BarPE2.Edit = Me.RepositoryItemTextEdit1
        Me.BarPE2.EditWidth = 40
        Me.BarPE2.Hint = "Segundo percentil (%)"
        Me.BarPE2.Id = 57
        Me.BarPE2.Name = "BarPE2"
        '
        'BarButtonLeePlantillaPV
        '
        Me.BarButtonLeePlantillaPV.Caption = "Leer plantilla"
        Me.BarButtonLeePlantillaPV.Hint = "Aplica una plantilla a la tabla dinámica"
        Me.BarButtonLeePlantillaPV.Id = 58
        Me.BarButtonLeePlantillaPV.Name = "BarButtonLeePlantillaPV"
        '
        'BarButtonGuardarPlanntillaPV
        '
        Me.BarButtonGuardarPlanntillaPV.Caption = "Guardar plantilla"
        Me.BarButtonGuardarPlanntillaPV.Hint = "Guarda la plantilla de la tabla dinámica"
        Me.BarButtonGuardarPlanntillaPV.Id = 59
        Me.BarButtonGuardarPlanntillaPV.Name = "BarButtonGuardarPlanntillaPV"
        '
        'BarButtonExportaToXLS
        '
        Me.BarButtonExportaToXLS.Caption = "Exportar a Excel"
        Me.BarButtonExportaToXLS.Hint = "Exporta la tabla dinámica a Excel (xlsx)"
        Me.BarButtonExportaToXLS.Id = 60
        Me.BarButtonExportaToXLS.Name = "BarButtonExportaToXLS"
        '
        'BarButtonBalance
        '
        Me.BarButtonBalance.Caption = "Balance GWh"
        Me.BarButtonBalance.Hint = "Balance de energía en GWh"
        Me.BarButtonBalance.Id = 61
        Me.BarButtonBalance.Name = "BarButtonBalance"
        '
        'BarButtonBalanceMW0
        '
        Me.BarButtonBalanceMW0.Caption = "Balance MW medios"
        Me.BarButtonBalanceMW0.Hint = "Balance de potencia media"
        Me.BarButtonBalanceMW0.Id = 62
        Me.BarButtonBalanceMW0.Name = "BarButtonBalanceMW0"
        '
        'BarButtonBalance14
        '
        Me.BarButtonBalance14.Caption = "Balance MW x bh"
        Me.BarButtonBalance14.Hint = "Balance de potencia por banda horaria"
        Me.BarButtonBalance14.Id = 63
        Me.BarButtonBalance14.Name = "BarButtonBalance14"
        '
        'BarButtonDatosBalance
        '
        Me.BarButtonDatosBalance.Caption = "Tabla de balances"
        Me.BarButtonDatosBalance.Hint = "Muestra los balances en la grilla"
        Me.BarButtonDatosBalance.Id = 64
        Me.BarButtonDatosBalance.Name = "BarButtonDatosBalance"
        '
        'BarButtonBalancePE
        '
        Me.BarButtonBalancePE.Caption = "Balance por PE"
        Me.BarButtonBalancePE.Hint = "Balances por percentil en la grilla"
        Me.BarButtonBalancePE.Id = 65
        Me.BarButtonBalancePE.Name = "BarButtonBalancePE"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "TER DSUDCC"
        Me.BarButtonItem1.Hint = "Vista de térmicas DSUDCC"
        Me.BarButtonItem1.Id = 66
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonDatosTermicosPE
        '
        Me.BarButtonDatosTermicosPE.Caption = "Térmicos por PE"
        Me.BarButtonDatosTermicosPE.Hint = "Reporte de térmicos por percentil"
        Me.BarButtonDatosTermicosPE.Id = 67
        Me.BarButtonDatosTermicosPE.Name = "BarButtonDatosTermicosPE"
        '
        'BarButtonHID
        '
        Me.BarButtonHID.Caption = "Hidro PE"
        Me.BarButtonHID.Hint = "Vista de hidráulicas por percentil"
        Me.BarButtonHID.Id = 68
        Me.BarButtonHID.Name = "BarButtonHID"
        '
        'BarButtonDatosHidroPE
        '
        Me.BarButtonDatosHidroPE.Caption = "Hidráulicos por PE"
        Me.BarButtonDatosHidroPE.Hint = "Reporte de hidráulicos por percentil"
        Me.BarButtonDatosHidroPE.Id = 69
        Me.BarButtonDatosHidroPE.Name = "BarButtonDatosHidroPE"
        '
        'BarButtonRunGenDM
        '
        Me.BarButtonRunGenDM.Caption = "Correr GENDM"
        Me.BarButtonRunGenDM.Hint = "Corre la rutina de demanda GENDM"
        Me.BarButtonRunGenDM.Id = 70
        Me.BarButtonRunGenDM.Name = "BarButtonRunGenDM"
        '
        'BarButtonLeeGenDM
        '
        Me.BarButtonLeeGenDM.Caption = "Leer GENDM"
        Me.BarButtonLeeGenDM.Enabled = False
        Me.BarButtonLeeGenDM.Hint = "Lee los resultados de GENDM"
        Me.BarButtonLeeGenDM.Id = 71
        Me.BarButtonLeeGenDM.Name = "BarButtonLeeGenDM"
        '
        'BarButtonGWhDM
        '
        Me.BarButtonGWhDM.Caption = "Demanda GWh"
        Me.BarButtonGWhDM.Enabled = False
        Me.BarButtonGWhDM.Hint = "Vista de demanda en GWh"
        Me.BarButtonGWhDM.Id = 72
        Me.BarButtonGWhDM.Name = "BarButtonGWhDM"
        '
        'BarButtonMWDM
        '
        Me.BarButtonMWDM.Caption = "Demanda MW"
        Me.BarButtonMWDM.Enabled = False
        Me.BarButtonMWDM.Hint = "Vista de demanda en MW"
        Me.BarButtonMWDM.Id = 73
        Me.BarButtonMWDM.Name = "BarButtonMWDM"
        '
        'BarButtonSaveTXT
        '
        Me.BarButtonSaveTXT.Caption = "Guardar TXT"
        Me.BarButtonSaveTXT.Hint = "Guarda el archivo TXT abierto"
        Me.BarButtonSaveTXT.Id = 74
        Me.BarButtonSaveTXT.Name = "BarButtonSaveTXT"
        '
        'BarButtonCierraTXT
        '
        Me.BarButtonCierraTXT.Caption = "Cerrar TXT"
        Me.BarButtonCierraTXT.Hint = "Cierra el archivo TXT abierto"
        Me.BarButtonCierraTXT.Id = 75
        Me.BarButtonCierraTXT.Name = "BarButtonCierraTXT"
        '
        'BarButtonCSVsave
        '
        Me.BarButtonCSVsave.Caption = "Guardar CSV"
        Me.BarButtonCSVsave.Hint = "Guarda el archivo CSV abierto"
        Me.BarButtonCSVsave.Id = 76
        Me.BarButtonCSVsave.Name = "BarButtonCSVsave"
        '
        'BarButtonCierraCSV
        '
        Me.BarButtonCierraCSV.Caption = "Cerrar CSV"
        Me.BarButtonCierraCSV.Hint = "Cierra el archivo CSV abierto"
        Me.BarButtonCierraCSV.Id = 77
        Me.BarButtonCierraCSV.Name = "BarButtonCierraCSV"
        '
        'BarButtonItemLeeArchivoSE
        '
        Me.BarButtonItemLeeArchivoSE.Caption = "Leer archivo SE"
        Me.BarButtonItemLeeArchivoSE.Hint = "Prueba de lectura de C001_2016rSE.csv"
        Me.BarButtonItemLeeArchivoSE.Id = 78
        Me.BarButtonItemLeeArchivoSE.Name = "BarButtonItemLeeArchivoSE"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Prueba 2"
        Me.BarButtonItem2.Hint = "Prueba"
        Me.BarButtonItem2.Id = 79
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Prueba 3"
        Me.BarButtonItem3.Hint = "Prueba"
        Me.BarButtonItem3.Id = 80
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Prueba 4"
        Me.BarButtonItem4.Hint = "Prueba"
        Me.BarButtonItem4.Id = 81
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItemLeeTOT
        '
        Me.BarButtonItemLeeTOT.Caption = "Leer TOT"
        Me.BarButtonItemLeeTOT.Hint = "Prueba"
        Me.BarButtonItemLeeTOT.Id = 82
        Me.BarButtonItemLeeTOT.Name = "BarButtonItemLeeTOT"
        '
        'BarButtonItemBalanceMWtot
        '
        Me.BarButtonItemBalanceMWtot.Caption = "Balance MW tot"
        Me.BarButtonItemBalanceMWtot.Hint = "Prueba"
        Me.BarButtonItemBalanceMWtot.Id = 83
        Me.BarButtonItemBalanceMWtot.Name = "BarButtonItemBalanceMWtot"
        '
        'BarButtonItemArmaPE
        '
        Me.BarButtonItemArmaPE.Caption = "Armar PE"
        Me.BarButtonItemArmaPE.Hint = "Prueba"
        Me.BarButtonItemArmaPE.Id = 84
        Me.BarButtonItemArmaPE.Name = "BarButtonItemArmaPE"
        '
        'BarButtonDatosTermicos
        '
        Me.BarButtonDatosTermicos.Caption = "Datos térmicos"
        Me.BarButtonDatosTermicos.Hint = "Prueba"
        Me.BarButtonDatosTermicos.Id = 85
        Me.BarButtonDatosTermicos.Name = "BarButtonDatosTermicos"
        '
        'BarButtonItemSAVEdocument
        '
        Me.BarButtonItemSAVEdocument.Caption = "Guardar documento"
        Me.BarButtonItemSAVEdocument.Hint = "Prueba"
        Me.BarButtonItemSAVEdocument.Id = 86
        Me.BarButtonItemSAVEdocument.Name = "BarButtonItemSAVEdocument"
        '
        'BarButtonItemDebug1
        '
        Me.BarButtonItemDebug1.Caption = "Debug 1"
        Me.BarButtonItemDebug1.Hint = "Prueba"
        Me.BarButtonItemDebug1.Id = 87
        Me.BarButtonItemDebug1.Name = "BarButtonItemDebug1"
        '
        'iExit
        '
        Me.iExit.Caption = "Salir"
        Me.iExit.Hint = "Cierra CyveNia"
        Me.iExit.Id = 88
        Me.iExit.Name = "iExit"
        '
        'RepositoryItemComboBoxIZZ
        '
        Me.RepositoryItemComboBoxIZZ.AutoHeight = False
        Me.RepositoryItemComboBoxIZZ.Name = "RepositoryItemComboBoxIZZ"
        '
        'RepositoryItemComboBoxPE
        '
        Me.RepositoryItemComboBoxPE.AutoHeight = False
        Me.RepositoryItemComboBoxPE.Name = "RepositoryItemComboBoxPE"
        '
        'RepositoryItemCheckedComboBoxPE
        '
        Me.RepositoryItemCheckedComboBoxPE.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxPE.Name = "RepositoryItemCheckedComboBoxPE"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {1, 2})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'RepositoryItemLookUpEditTermicas
        '
        Me.RepositoryItemLookUpEditTermicas.AutoHeight = False
        Me.RepositoryItemLookUpEditTermicas.Name = "RepositoryItemLookUpEditTermicas"
        Me.RepositoryItemLookUpEditTermicas.NullText = ""
        '
        'RepositoryItemRadioGroupModos
        '
        Me.RepositoryItemRadioGroupModos.AutoHeight = False
        Me.RepositoryItemRadioGroupModos.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("simulacion", "Simulación"), New DevExpress.XtraEditors.Controls.RadioGroupItem("analisis", "Análisis")})
        Me.RepositoryItemRadioGroupModos.Name = "RepositoryItemRadioGroupModos"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Caption = ""
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RepositoryItemTextPE
        '
        Me.RepositoryItemTextPE.AutoHeight = False
        Me.RepositoryItemTextPE.Name = "RepositoryItemTextPE"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RibbonPageCorre
        '
        Me.RibbonPageCorre.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupMargoUtils, Me.RibbonPageGroupEditorDatos, Me.RibbonPageGroupCORRE, Me.RibbonPageGroupCorreIZZ, Me.RibbonPageGroupGenTH})
        Me.RibbonPageCorre.Name = "RibbonPageCorre"
        Me.RibbonPageCorre.Text = "Correr"
        '
        'RibbonPageGroupMargoUtils
        '
        Me.RibbonPageGroupMargoUtils.ItemLinks.Add(Me.BarAbrirVMdb)
        Me.RibbonPageGroupMargoUtils.ItemLinks.Add(Me.BarButtonGuardarVMdb)
        Me.RibbonPageGroupMargoUtils.ItemLinks.Add(Me.BarButtonSaveSoloDatos)
        Me.RibbonPageGroupMargoUtils.ItemLinks.Add(Me.BarButtonCerrarVMdb)
        Me.RibbonPageGroupMargoUtils.Name = "RibbonPageGroupMargoUtils"
        Me.RibbonPageGroupMargoUtils.Text = "Base VMdb"
        '
        'RibbonPageGroupEditorDatos
        '
        Me.RibbonPageGroupEditorDatos.ItemLinks.Add(Me.BarButtonImportarDatosCorrida)
        Me.RibbonPageGroupEditorDatos.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroupEditorDatos.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroupEditorDatos.Name = "RibbonPageGroupEditorDatos"
        Me.RibbonPageGroupEditorDatos.Text = "Datos de corrida"
        '
        'RibbonPageGroupCORRE
        '
        Me.RibbonPageGroupCORRE.ItemLinks.Add(Me.BarCheckRunMargoFiles)
        Me.RibbonPageGroupCORRE.ItemLinks.Add(Me.BarButtonRunMARGOALL)
        Me.RibbonPageGroupCORRE.ItemLinks.Add(Me.BarButtonRTOT)
        Me.RibbonPageGroupCORRE.Name = "RibbonPageGroupCORRE"
        Me.RibbonPageGroupCORRE.Text = "Correr MARGO"
        '
        'RibbonPageGroupCorreIZZ
        '
        Me.RibbonPageGroupCorreIZZ.ItemLinks.Add(Me.BarEditItemCorreIZZ)
        Me.RibbonPageGroupCorreIZZ.ItemLinks.Add(Me.BarButtonRunMARGOallIZZ)
        Me.RibbonPageGroupCorreIZZ.Name = "RibbonPageGroupCorreIZZ"
        Me.RibbonPageGroupCorreIZZ.Text = "Correr escenario"
        '
        'RibbonPageGroupGenTH
        '
        Me.RibbonPageGroupGenTH.ItemLinks.Add(Me.BarButtonRunGenTH)
        Me.RibbonPageGroupGenTH.ItemLinks.Add(Me.BarButtonRunGenHY)
        Me.RibbonPageGroupGenTH.ItemLinks.Add(Me.BarButtonRunGENEO)
        Me.RibbonPageGroupGenTH.ItemLinks.Add(Me.BarButtonRunAjugas)
        Me.RibbonPageGroupGenTH.ItemLinks.Add(Me.BarButtonRunMargo)
        Me.RibbonPageGroupGenTH.Name = "RibbonPageGroupGenTH"
        Me.RibbonPageGroupGenTH.Text = "Rutinas"
        '
        'RibbonPageMargoR21
        '
        Me.RibbonPageMargoR21.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupMargoR21, Me.Termicas})
        Me.RibbonPageMargoR21.Name = "RibbonPageMargoR21"
        Me.RibbonPageMargoR21.Text = "Res. 21"
        '
        'RibbonPageGroupMargoR21
        '
        Me.RibbonPageGroupMargoR21.ItemLinks.Add(Me.BarButtonItemAbrirCasoBase)
        Me.RibbonPageGroupMargoR21.ItemLinks.Add(Me.BarAbrirVMdb21)
        Me.RibbonPageGroupMargoR21.ItemLinks.Add(Me.BarButtonGuardaR21)
        Me.RibbonPageGroupMargoR21.ItemLinks.Add(Me.BarButtonExportarDatosCorrida)
        Me.RibbonPageGroupMargoR21.ItemLinks.Add(Me.BarButtonCorreMargoR21)
        Me.RibbonPageGroupMargoR21.Name = "RibbonPageGroupMargoR21"
        Me.RibbonPageGroupMargoR21.Text = "Base Res. 21"
        '
        'Termicas
        '
        Me.Termicas.ItemLinks.Add(Me.BarEditItemTermica1)
        Me.Termicas.ItemLinks.Add(Me.BarEditItemTermica2)
        Me.Termicas.ItemLinks.Add(Me.BarEditItemTermica3)
        Me.Termicas.Name = "Termicas"
        Me.Termicas.Text = "Térmicas Res. 21"
        '
        'RibbonPageGroupResultadosR21
        '
        Me.RibbonPageGroupResultadosR21.ItemLinks.Add(Me.BarButtonGeneraReporteR21)
        Me.RibbonPageGroupResultadosR21.Name = "RibbonPageGroupResultadosR21"
        Me.RibbonPageGroupResultadosR21.Text = "Resultados Res. 21"
        '
        'RibbonPageHerramientas
        '
        Me.RibbonPageHerramientas.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupCaso, Me.RibbonPageGroupModo, Me.RibbonPageGroupModoAnalisis, Me.RibbonPageGroupPV, Me.RibbonPageGroupGrillas, Me.Excel})
        Me.RibbonPageHerramientas.Name = "RibbonPageHerramientas"
        Me.RibbonPageHerramientas.Text = "Herramientas"
        '
        'RibbonPageGroupCaso
        '
        Me.RibbonPageGroupCaso.ItemLinks.Add(Me.BarEditCaso)
        Me.RibbonPageGroupCaso.ItemLinks.Add(Me.BarCheckItemCasoBase)
        Me.RibbonPageGroupCaso.ItemLinks.Add(Me.BarButtonMarcarComoBase)
        Me.RibbonPageGroupCaso.Name = "RibbonPageGroupCaso"
        Me.RibbonPageGroupCaso.Text = "Caso"
        '
        'RibbonPageGroupModo
        '
        Me.RibbonPageGroupModo.ItemLinks.Add(Me.BarEditItemModos)
        Me.RibbonPageGroupModo.ItemLinks.Add(Me.BarEditCheckModoAnonimo)
        Me.RibbonPageGroupModo.Name = "RibbonPageGroupModo"
        Me.RibbonPageGroupModo.Text = "Modo"
        '
        'RibbonPageGroupModoAnalisis
        '
        Me.RibbonPageGroupModoAnalisis.ItemLinks.Add(Me.BarButtonCargarSimulaciones)
        Me.RibbonPageGroupModoAnalisis.ItemLinks.Add(Me.BarButtonTempIzz5)
        Me.RibbonPageGroupModoAnalisis.Name = "RibbonPageGroupModoAnalisis"
        Me.RibbonPageGroupModoAnalisis.Text = "Análisis de alternativas"
        '
        'RibbonPageGroupPV
        '
        Me.RibbonPageGroupPV.ItemLinks.Add(Me.BarPE1)
        Me.RibbonPageGroupPV.ItemLinks.Add(Me.BarPE2)
        Me.RibbonPageGroupPV.ItemLinks.Add(Me.BarButtonLeePlantillaPV)
        Me.RibbonPageGroupPV.ItemLinks.Add(Me.BarButtonGuardarPlanntillaPV)
        Me.RibbonPageGroupPV.ItemLinks.Add(Me.BarButtonExportaToXLS)
        Me.RibbonPageGroupPV.Name = "RibbonPageGroupPV"
        Me.RibbonPageGroupPV.Text = "Tabla dinámica"
        '
        'RibbonPageGroupGrillas
        '
        Me.RibbonPageGroupGrillas.ItemLinks.Add(Me.BarButtonItemCopiarGrillaAlPortapapeles)
        Me.RibbonPageGroupGrillas.ItemLinks.Add(Me.BarButtonItemAumentarDecimales)
        Me.RibbonPageGroupGrillas.ItemLinks.Add(Me.BarButtonItemDisminuirDecimales)
        Me.RibbonPageGroupGrillas.Name = "RibbonPageGroupGrillas"
        Me.RibbonPageGroupGrillas.Text = "Grillas"
        '
        'Excel
        '
        Me.Excel.ItemLinks.Add(Me.BarButtonItemExportarGrillaResAExcel)
        Me.Excel.Name = "Excel"
        Me.Excel.Text = "Excel"
        '
        'RibbonPageResultados
        '
        Me.RibbonPageResultados.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupResultados, Me.RibbonPageGroup4, Me.RibbonPageGroupUtilsResultados, Me.RibbonPageGroupResultadosR21})
        Me.RibbonPageResultados.Name = "RibbonPageResultados"
        Me.RibbonPageResultados.Text = "Resultados"
        '
        'RibbonPageGroupResultados
        '
        Me.RibbonPageGroupResultados.ItemLinks.Add(Me.BarButtonVerResultados)
        Me.RibbonPageGroupResultados.ItemLinks.Add(Me.BarButtonItemLeerGENTH)
        Me.RibbonPageGroupResultados.Name = "RibbonPageGroupResultados"
        Me.RibbonPageGroupResultados.Text = "Resultados"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarCheckModoPE)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonCalculaPE)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonVerPE)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonAbrirVMdbPE)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonGuardarVMdbPE)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Resultados PE"
        '
        'RibbonPageGroupUtilsResultados
        '
        Me.RibbonPageGroupUtilsResultados.ItemLinks.Add(Me.BarButtonLeePlantillaResultados)
        Me.RibbonPageGroupUtilsResultados.ItemLinks.Add(Me.BarButtonGuardarPlantillaGV)
        Me.RibbonPageGroupUtilsResultados.Name = "RibbonPageGroupUtilsResultados"
        Me.RibbonPageGroupUtilsResultados.Text = "Plantillas grilla"
        '
        'RibbonPageAnalisis
        '
        Me.RibbonPageAnalisis.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupAnalisis})
        Me.RibbonPageAnalisis.Name = "RibbonPageAnalisis"
        Me.RibbonPageAnalisis.Text = "Análisis"
        '
        'RibbonPageGroupAnalisis
        '
        Me.RibbonPageGroupAnalisis.ItemLinks.Add(Me.BarEditItemIZZ)
        Me.RibbonPageGroupAnalisis.ItemLinks.Add(Me.BarButtonVerAnalisis)
        Me.RibbonPageGroupAnalisis.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroupAnalisis.ItemLinks.Add(Me.BarButtonCVP)
        Me.RibbonPageGroupAnalisis.Name = "RibbonPageGroupAnalisis"
        Me.RibbonPageGroupAnalisis.Text = "Análisis"
        '
        'RibbonPageBalance
        '
        Me.RibbonPageBalance.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupBalance})
        Me.RibbonPageBalance.Name = "RibbonPageBalance"
        Me.RibbonPageBalance.Text = "Balance"
        '
        'RibbonPageGroupBalance
        '
        Me.RibbonPageGroupBalance.ItemLinks.Add(Me.BarButtonBalance)
        Me.RibbonPageGroupBalance.ItemLinks.Add(Me.BarButtonBalanceMW0)
        Me.RibbonPageGroupBalance.ItemLinks.Add(Me.BarButtonBalance14)
        Me.RibbonPageGroupBalance.ItemLinks.Add(Me.BarButtonDatosBalance)
        Me.RibbonPageGroupBalance.ItemLinks.Add(Me.BarButtonBalancePE)
        Me.RibbonPageGroupBalance.Name = "RibbonPageGroupBalance"
        Me.RibbonPageGroupBalance.Text = "Balance"
        '
        'RibbonPageTER
        '
        Me.RibbonPageTER.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPageTER.Name = "RibbonPageTER"
        Me.RibbonPageTER.Text = "Térmicas"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonDatosTermicosPE)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Térmicas"
        '
        'RibbonPageHID
        '
        Me.RibbonPageHID.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupHID})
        Me.RibbonPageHID.Name = "RibbonPageHID"
        Me.RibbonPageHID.Text = "Hidráulicas"
        '
        'RibbonPageGroupHID
        '
        Me.RibbonPageGroupHID.ItemLinks.Add(Me.BarButtonHID)
        Me.RibbonPageGroupHID.ItemLinks.Add(Me.BarButtonDatosHidroPE)
        Me.RibbonPageGroupHID.Name = "RibbonPageGroupHID"
        Me.RibbonPageGroupHID.Text = "Hidráulicas"
        '
        'RibbonPageDM
        '
        Me.RibbonPageDM.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupGenDM})
        Me.RibbonPageDM.Name = "RibbonPageDM"
        Me.RibbonPageDM.Text = "Demanda"
        '
        'RibbonPageGroupGenDM
        '
        Me.RibbonPageGroupGenDM.ItemLinks.Add(Me.BarButtonRunGenDM)
        Me.RibbonPageGroupGenDM.ItemLinks.Add(Me.BarButtonLeeGenDM)
        Me.RibbonPageGroupGenDM.ItemLinks.Add(Me.BarButtonGWhDM)
        Me.RibbonPageGroupGenDM.ItemLinks.Add(Me.BarButtonMWDM)
        Me.RibbonPageGroupGenDM.Name = "RibbonPageGroupGenDM"
        Me.RibbonPageGroupGenDM.Text = "Demanda GENDM"
        '
        'RibbonPageTxt
        '
        Me.RibbonPageTxt.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPageTxt.Name = "RibbonPageTxt"
        Me.RibbonPageTxt.Text = "Editor TXT"
        Me.RibbonPageTxt.Visible = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonSaveTXT)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonCierraTXT)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Archivo TXT"
        '
        'RibbonPageCSV
        '
        Me.RibbonPageCSV.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPageCSV.Name = "RibbonPageCSV"
        Me.RibbonPageCSV.Text = "Editor CSV"
        Me.RibbonPageCSV.Visible = False
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonCSVsave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonCierraCSV)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Archivo CSV"
        '
        'RibbonPageDebug
        '
        Me.RibbonPageDebug.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroupDebug})
        Me.RibbonPageDebug.Name = "RibbonPageDebug"
        Me.RibbonPageDebug.Text = "Pruebas"
        '
        'RibbonPageGroupDebug
        '
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItemLeeArchivoSE)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItemLeeTOT)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItemBalanceMWtot)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItemArmaPE)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonDatosTermicos)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItemSAVEdocument)
        Me.RibbonPageGroupDebug.ItemLinks.Add(Me.BarButtonItemDebug1)
        Me.RibbonPageGroupDebug.Name = "RibbonPageGroupDebug"
        Me.RibbonPageGroupDebug.Text = "Pruebas"
        '
        'RibbonPageHelp
        '
        Me.RibbonPageHelp.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.exitRibbonPageGroup})
        Me.RibbonPageHelp.Name = "RibbonPageHelp"
        Me.RibbonPageHelp.Text = "Aplicación"
        '
        'exitRibbonPageGroup
        '
        Me.exitRibbonPageGroup.ItemLinks.Add(Me.iExit)
        Me.exitRibbonPageGroup.Name = "exitRibbonPageGroup"
        Me.exitRibbonPageGroup.Text = "Salir"
        '
        'ribbonStatusBar
        '
        Me.ribbonStatusBar.ItemLinks.Add(Me.siInfo)
        Me.ribbonStatusBar.ItemLinks.Add(Me.siStatus)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticVMdb)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticUserDominio)
        Me.ribbonStatusBar.ItemLinks.Add(Me.BarStaticUserName)
        Me.ribbonStatusBar.Location = New System.Drawing.Point(0, 774)
        Me.ribbonStatusBar.Name = "ribbonStatusBar"
        Me.ribbonStatusBar.Ribbon = Me.ribbonControl
        Me.ribbonStatusBar.Size = New System.Drawing.Size(1280, 26)
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 110)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.TreeList1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.SplitContainerControl3)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1280, 664)
        Me.SplitContainerControl2.SplitterPosition = 240
        Me.SplitContainerControl2.TabIndex = 1
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'TreeList1
        '
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1, Me.tip})
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Location = New System.Drawing.Point(0, 0)
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.BeginUnboundLoad()
        Me.TreeList1.AppendNode(New Object() {"Datos editables Res. 21", Nothing}, -1)
        Me.TreeList1.AppendNode(New Object() {"terpal", "TXT"}, 0)
        Me.TreeList1.AppendNode(New Object() {"mantter", "TXT"}, 0)
        Me.TreeList1.AppendNode(New Object() {"combus", "TXT"}, 0)
        Me.TreeList1.AppendNode(New Object() {"combdisp", "TXT"}, 0)
        Me.TreeList1.AppendNode(New Object() {"demanda", "TXT"}, 0)
        Me.TreeList1.AppendNode(New Object() {"demsem", "TXT"}, 0)
        Me.TreeList1.AppendNode(New Object() {"falla", "TXT"}, 0)
        Me.TreeList1.EndUnboundLoad()
        Me.TreeList1.Size = New System.Drawing.Size(240, 664)
        Me.TreeList1.TabIndex = 0
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "Archivo"
        Me.TreeListColumn1.FieldName = "Archivo"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.Visible = True
        Me.TreeListColumn1.VisibleIndex = 0
        '
        'tip
        '
        Me.tip.Caption = "Tipo"
        Me.tip.FieldName = "Tipo"
        Me.tip.Name = "tip"
        Me.tip.Visible = True
        Me.tip.VisibleIndex = 1
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.TabEdit)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(1035, 664)
        Me.SplitContainerControl3.SplitterPosition = 440
        Me.SplitContainerControl3.TabIndex = 0
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageConsola
        Me.XtraTabControl1.Size = New System.Drawing.Size(1035, 440)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageConsola, Me.XtraTabPageLog, Me.XtraTabPageGV, Me.XtraTabPageGV21, Me.XtraTabPagePV, Me.XtraTabPageAnalisisR21, Me.XtraTabPageBeneficios, Me.XtraTabPageENS, Me.XtraTabPageGeneracion, Me.XtraTabPageConsumo})
        '
        'XtraTabPageConsola
        '
        Me.XtraTabPageConsola.Controls.Add(Me.RichTextBox1)
        Me.XtraTabPageConsola.Name = "XtraTabPageConsola"
        Me.XtraTabPageConsola.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageConsola.Text = "Consola"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(1029, 412)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'XtraTabPageLog
        '
        Me.XtraTabPageLog.Controls.Add(Me.RichTextBoxLog)
        Me.XtraTabPageLog.Name = "XtraTabPageLog"
        Me.XtraTabPageLog.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageLog.Text = "Log"
        '
        'RichTextBoxLog
        '
        Me.RichTextBoxLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxLog.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.RichTextBoxLog.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBoxLog.Name = "RichTextBoxLog"
        Me.RichTextBoxLog.Size = New System.Drawing.Size(1029, 412)
        Me.RichTextBoxLog.TabIndex = 0
        Me.RichTextBoxLog.Text = ""
        '
        'XtraTabPageGV
        '
        Me.XtraTabPageGV.Controls.Add(Me.gc1)
        Me.XtraTabPageGV.Name = "XtraTabPageGV"
        Me.XtraTabPageGV.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageGV.Text = "Resultados"
        '
        'gc1
        '
        Me.gc1.DataSource = Me.gc1BindingSource
        Me.gc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gc1.Location = New System.Drawing.Point(0, 0)
        Me.gc1.MainView = Me.gv1
        Me.gc1.Name = "gc1"
        Me.gc1.Size = New System.Drawing.Size(1029, 412)
        Me.gc1.TabIndex = 0
        Me.gc1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv1})
        '
        'gc1BindingSource
        '
        Me.gc1BindingSource.DataMember = "RTOT"
        Me.gc1BindingSource.DataSource = Me.Ds
        '
        'gv1
        '
        Me.gv1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBTipo, Me.colCaso, Me.colAnio, Me.colIzz, Me.colTipo, Me.colId1, Me.colId2, Me.colId3, Me.colVAR, Me.colUNI, Me.colRCAL, Me.colBanda, Me.colSE01, Me.colSE02, Me.colSE03, Me.colSE04, Me.colSE05, Me.colSE06, Me.colSE07, Me.colSE08, Me.colSE09, Me.colSE10, Me.colSE11, Me.colSE12, Me.colSE13, Me.colSE14, Me.colSE15, Me.colSE16, Me.colSE17, Me.colSE18, Me.colSE19, Me.colSE20, Me.colSE21, Me.colSE22, Me.colSE23, Me.colSE24, Me.colSE25, Me.colSE26, Me.colSE27, Me.colSE28, Me.colSE29, Me.colSE30, Me.colSE31, Me.colSE32, Me.colSE33, Me.colSE34, Me.colSE35, Me.colSE36, Me.colSE37, Me.colSE38, Me.colSE39, Me.colSE40, Me.colSE41, Me.colSE42, Me.colSE43, Me.colSE44, Me.colSE45, Me.colSE46, Me.colSE47, Me.colSE48, Me.colSE49, Me.colSE50, Me.colSE51, Me.colSE52, Me.colPE})
        Me.gv1.GridControl = Me.gc1
        Me.gv1.Name = "gv1"
        '
        'colBTipo
        '
        Me.colBTipo.Caption = "BTipo"
        Me.colBTipo.FieldName = "BTipo"
        Me.colBTipo.Name = "colBTipo"
        Me.colBTipo.Visible = True
        Me.colBTipo.VisibleIndex = 0
        '
        'colCaso
        '
        Me.colCaso.Caption = "Caso"
        Me.colCaso.FieldName = "Caso"
        Me.colCaso.Name = "colCaso"
        Me.colCaso.Visible = True
        Me.colCaso.VisibleIndex = 1
        '
        'colAnio
        '
        Me.colAnio.Caption = "Año"
        Me.colAnio.FieldName = "Anio"
        Me.colAnio.Name = "colAnio"
        Me.colAnio.Visible = True
        Me.colAnio.VisibleIndex = 2
        '
        'colIzz
        '
        Me.colIzz.Caption = "Izz"
        Me.colIzz.FieldName = "Izz"
        Me.colIzz.Name = "colIzz"
        Me.colIzz.Visible = True
        Me.colIzz.VisibleIndex = 3
        '
        'colTipo
        '
        Me.colTipo.Caption = "Tipo"
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 4
        '
        'colId1
        '
        Me.colId1.Caption = "Id1"
        Me.colId1.FieldName = "Id1"
        Me.colId1.Name = "colId1"
        Me.colId1.Visible = True
        Me.colId1.VisibleIndex = 5
        '
        'colId2
        '
        Me.colId2.Caption = "Id2"
        Me.colId2.FieldName = "Id2"
        Me.colId2.Name = "colId2"
        Me.colId2.Visible = True
        Me.colId2.VisibleIndex = 6
        '
        'colId3
        '
        Me.colId3.Caption = "Id3"
        Me.colId3.FieldName = "Id3"
        Me.colId3.Name = "colId3"
        Me.colId3.Visible = True
        Me.colId3.VisibleIndex = 7
        '
        'colVAR
        '
        Me.colVAR.Caption = "VAR"
        Me.colVAR.FieldName = "VAR"
        Me.colVAR.Name = "colVAR"
        Me.colVAR.Visible = True
        Me.colVAR.VisibleIndex = 8
        '
        'colUNI
        '
        Me.colUNI.Caption = "UNI"
        Me.colUNI.FieldName = "UNI"
        Me.colUNI.Name = "colUNI"
        Me.colUNI.Visible = True
        Me.colUNI.VisibleIndex = 9
        '
        'colRCAL
        '
        Me.colRCAL.Caption = "RCAL"
        Me.colRCAL.FieldName = "RCAL"
        Me.colRCAL.Name = "colRCAL"
        Me.colRCAL.Visible = True
        Me.colRCAL.VisibleIndex = 10
        '
        'colBanda
        '
        Me.colBanda.Caption = "Banda"
        Me.colBanda.FieldName = "Banda"
        Me.colBanda.Name = "colBanda"
        Me.colBanda.Visible = True
        Me.colBanda.VisibleIndex = 11
        '
        'colSE01
        '
        Me.colSE01.Caption = "SE01"
        Me.colSE01.DisplayFormat.FormatString = "n2"
        Me.colSE01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE01.FieldName = "SE01"
        Me.colSE01.Name = "colSE01"
        Me.colSE01.Visible = True
        Me.colSE01.VisibleIndex = 12
        '
        'colSE02
        '
        Me.colSE02.Caption = "SE02"
        Me.colSE02.DisplayFormat.FormatString = "n2"
        Me.colSE02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE02.FieldName = "SE02"
        Me.colSE02.Name = "colSE02"
        Me.colSE02.Visible = True
        Me.colSE02.VisibleIndex = 13
        '
        'colSE03
        '
        Me.colSE03.Caption = "SE03"
        Me.colSE03.DisplayFormat.FormatString = "n2"
        Me.colSE03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE03.FieldName = "SE03"
        Me.colSE03.Name = "colSE03"
        Me.colSE03.Visible = True
        Me.colSE03.VisibleIndex = 14
        '
        'colSE04
        '
        Me.colSE04.Caption = "SE04"
        Me.colSE04.DisplayFormat.FormatString = "n2"
        Me.colSE04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE04.FieldName = "SE04"
        Me.colSE04.Name = "colSE04"
        Me.colSE04.Visible = True
        Me.colSE04.VisibleIndex = 15
        '
        'colSE05
        '
        Me.colSE05.Caption = "SE05"
        Me.colSE05.DisplayFormat.FormatString = "n2"
        Me.colSE05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE05.FieldName = "SE05"
        Me.colSE05.Name = "colSE05"
        Me.colSE05.Visible = True
        Me.colSE05.VisibleIndex = 16
        '
        'colSE06
        '
        Me.colSE06.Caption = "SE06"
        Me.colSE06.DisplayFormat.FormatString = "n2"
        Me.colSE06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE06.FieldName = "SE06"
        Me.colSE06.Name = "colSE06"
        Me.colSE06.Visible = True
        Me.colSE06.VisibleIndex = 17
        '
        'colSE07
        '
        Me.colSE07.Caption = "SE07"
        Me.colSE07.DisplayFormat.FormatString = "n2"
        Me.colSE07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE07.FieldName = "SE07"
        Me.colSE07.Name = "colSE07"
        Me.colSE07.Visible = True
        Me.colSE07.VisibleIndex = 18
        '
        'colSE08
        '
        Me.colSE08.Caption = "SE08"
        Me.colSE08.DisplayFormat.FormatString = "n2"
        Me.colSE08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE08.FieldName = "SE08"
        Me.colSE08.Name = "colSE08"
        Me.colSE08.Visible = True
        Me.colSE08.VisibleIndex = 19
        '
        'colSE09
        '
        Me.colSE09.Caption = "SE09"
        Me.colSE09.DisplayFormat.FormatString = "n2"
        Me.colSE09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE09.FieldName = "SE09"
        Me.colSE09.Name = "colSE09"
        Me.colSE09.Visible = True
        Me.colSE09.VisibleIndex = 20
        '
        'colSE10
        '
        Me.colSE10.Caption = "SE10"
        Me.colSE10.DisplayFormat.FormatString = "n2"
        Me.colSE10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE10.FieldName = "SE10"
        Me.colSE10.Name = "colSE10"
        Me.colSE10.Visible = True
        Me.colSE10.VisibleIndex = 21
        '
        'colSE11
        '
        Me.colSE11.Caption = "SE11"
        Me.colSE11.DisplayFormat.FormatString = "n2"
        Me.colSE11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE11.FieldName = "SE11"
        Me.colSE11.Name = "colSE11"
        Me.colSE11.Visible = True
        Me.colSE11.VisibleIndex = 22
        '
        'colSE12
        '
        Me.colSE12.Caption = "SE12"
        Me.colSE12.DisplayFormat.FormatString = "n2"
        Me.colSE12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE12.FieldName = "SE12"
        Me.colSE12.Name = "colSE12"
        Me.colSE12.Visible = True
        Me.colSE12.VisibleIndex = 23
        '
        'colSE13
        '
        Me.colSE13.Caption = "SE13"
        Me.colSE13.DisplayFormat.FormatString = "n2"
        Me.colSE13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE13.FieldName = "SE13"
        Me.colSE13.Name = "colSE13"
        Me.colSE13.Visible = True
        Me.colSE13.VisibleIndex = 24
        '
        'colSE14
        '
        Me.colSE14.Caption = "SE14"
        Me.colSE14.DisplayFormat.FormatString = "n2"
        Me.colSE14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE14.FieldName = "SE14"
        Me.colSE14.Name = "colSE14"
        Me.colSE14.Visible = True
        Me.colSE14.VisibleIndex = 25
        '
        'colSE15
        '
        Me.colSE15.Caption = "SE15"
        Me.colSE15.DisplayFormat.FormatString = "n2"
        Me.colSE15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE15.FieldName = "SE15"
        Me.colSE15.Name = "colSE15"
        Me.colSE15.Visible = True
        Me.colSE15.VisibleIndex = 26
        '
        'colSE16
        '
        Me.colSE16.Caption = "SE16"
        Me.colSE16.DisplayFormat.FormatString = "n2"
        Me.colSE16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE16.FieldName = "SE16"
        Me.colSE16.Name = "colSE16"
        Me.colSE16.Visible = True
        Me.colSE16.VisibleIndex = 27
        '
        'colSE17
        '
        Me.colSE17.Caption = "SE17"
        Me.colSE17.DisplayFormat.FormatString = "n2"
        Me.colSE17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE17.FieldName = "SE17"
        Me.colSE17.Name = "colSE17"
        Me.colSE17.Visible = True
        Me.colSE17.VisibleIndex = 28
        '
        'colSE18
        '
        Me.colSE18.Caption = "SE18"
        Me.colSE18.DisplayFormat.FormatString = "n2"
        Me.colSE18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE18.FieldName = "SE18"
        Me.colSE18.Name = "colSE18"
        Me.colSE18.Visible = True
        Me.colSE18.VisibleIndex = 29
        '
        'colSE19
        '
        Me.colSE19.Caption = "SE19"
        Me.colSE19.DisplayFormat.FormatString = "n2"
        Me.colSE19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE19.FieldName = "SE19"
        Me.colSE19.Name = "colSE19"
        Me.colSE19.Visible = True
        Me.colSE19.VisibleIndex = 30
        '
        'colSE20
        '
        Me.colSE20.Caption = "SE20"
        Me.colSE20.DisplayFormat.FormatString = "n2"
        Me.colSE20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE20.FieldName = "SE20"
        Me.colSE20.Name = "colSE20"
        Me.colSE20.Visible = True
        Me.colSE20.VisibleIndex = 31
        '
        'colSE21
        '
        Me.colSE21.Caption = "SE21"
        Me.colSE21.DisplayFormat.FormatString = "n2"
        Me.colSE21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE21.FieldName = "SE21"
        Me.colSE21.Name = "colSE21"
        Me.colSE21.Visible = True
        Me.colSE21.VisibleIndex = 32
        '
        'colSE22
        '
        Me.colSE22.Caption = "SE22"
        Me.colSE22.DisplayFormat.FormatString = "n2"
        Me.colSE22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE22.FieldName = "SE22"
        Me.colSE22.Name = "colSE22"
        Me.colSE22.Visible = True
        Me.colSE22.VisibleIndex = 33
        '
        'colSE23
        '
        Me.colSE23.Caption = "SE23"
        Me.colSE23.DisplayFormat.FormatString = "n2"
        Me.colSE23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE23.FieldName = "SE23"
        Me.colSE23.Name = "colSE23"
        Me.colSE23.Visible = True
        Me.colSE23.VisibleIndex = 34
        '
        'colSE24
        '
        Me.colSE24.Caption = "SE24"
        Me.colSE24.DisplayFormat.FormatString = "n2"
        Me.colSE24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE24.FieldName = "SE24"
        Me.colSE24.Name = "colSE24"
        Me.colSE24.Visible = True
        Me.colSE24.VisibleIndex = 35
        '
        'colSE25
        '
        Me.colSE25.Caption = "SE25"
        Me.colSE25.DisplayFormat.FormatString = "n2"
        Me.colSE25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE25.FieldName = "SE25"
        Me.colSE25.Name = "colSE25"
        Me.colSE25.Visible = True
        Me.colSE25.VisibleIndex = 36
        '
        'colSE26
        '
        Me.colSE26.Caption = "SE26"
        Me.colSE26.DisplayFormat.FormatString = "n2"
        Me.colSE26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE26.FieldName = "SE26"
        Me.colSE26.Name = "colSE26"
        Me.colSE26.Visible = True
        Me.colSE26.VisibleIndex = 37
        '
        'colSE27
        '
        Me.colSE27.Caption = "SE27"
        Me.colSE27.DisplayFormat.FormatString = "n2"
        Me.colSE27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE27.FieldName = "SE27"
        Me.colSE27.Name = "colSE27"
        Me.colSE27.Visible = True
        Me.colSE27.VisibleIndex = 38
        '
        'colSE28
        '
        Me.colSE28.Caption = "SE28"
        Me.colSE28.DisplayFormat.FormatString = "n2"
        Me.colSE28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE28.FieldName = "SE28"
        Me.colSE28.Name = "colSE28"
        Me.colSE28.Visible = True
        Me.colSE28.VisibleIndex = 39
        '
        'colSE29
        '
        Me.colSE29.Caption = "SE29"
        Me.colSE29.DisplayFormat.FormatString = "n2"
        Me.colSE29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE29.FieldName = "SE29"
        Me.colSE29.Name = "colSE29"
        Me.colSE29.Visible = True
        Me.colSE29.VisibleIndex = 40
        '
        'colSE30
        '
        Me.colSE30.Caption = "SE30"
        Me.colSE30.DisplayFormat.FormatString = "n2"
        Me.colSE30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE30.FieldName = "SE30"
        Me.colSE30.Name = "colSE30"
        Me.colSE30.Visible = True
        Me.colSE30.VisibleIndex = 41
        '
        'colSE31
        '
        Me.colSE31.Caption = "SE31"
        Me.colSE31.DisplayFormat.FormatString = "n2"
        Me.colSE31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE31.FieldName = "SE31"
        Me.colSE31.Name = "colSE31"
        Me.colSE31.Visible = True
        Me.colSE31.VisibleIndex = 42
        '
        'colSE32
        '
        Me.colSE32.Caption = "SE32"
        Me.colSE32.DisplayFormat.FormatString = "n2"
        Me.colSE32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE32.FieldName = "SE32"
        Me.colSE32.Name = "colSE32"
        Me.colSE32.Visible = True
        Me.colSE32.VisibleIndex = 43
        '
        'colSE33
        '
        Me.colSE33.Caption = "SE33"
        Me.colSE33.DisplayFormat.FormatString = "n2"
        Me.colSE33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE33.FieldName = "SE33"
        Me.colSE33.Name = "colSE33"
        Me.colSE33.Visible = True
        Me.colSE33.VisibleIndex = 44
        '
        'colSE34
        '
        Me.colSE34.Caption = "SE34"
        Me.colSE34.DisplayFormat.FormatString = "n2"
        Me.colSE34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE34.FieldName = "SE34"
        Me.colSE34.Name = "colSE34"
        Me.colSE34.Visible = True
        Me.colSE34.VisibleIndex = 45
        '
        'colSE35
        '
        Me.colSE35.Caption = "SE35"
        Me.colSE35.DisplayFormat.FormatString = "n2"
        Me.colSE35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE35.FieldName = "SE35"
        Me.colSE35.Name = "colSE35"
        Me.colSE35.Visible = True
        Me.colSE35.VisibleIndex = 46
        '
        'colSE36
        '
        Me.colSE36.Caption = "SE36"
        Me.colSE36.DisplayFormat.FormatString = "n2"
        Me.colSE36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE36.FieldName = "SE36"
        Me.colSE36.Name = "colSE36"
        Me.colSE36.Visible = True
        Me.colSE36.VisibleIndex = 47
        '
        'colSE37
        '
        Me.colSE37.Caption = "SE37"
        Me.colSE37.DisplayFormat.FormatString = "n2"
        Me.colSE37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE37.FieldName = "SE37"
        Me.colSE37.Name = "colSE37"
        Me.colSE37.Visible = True
        Me.colSE37.VisibleIndex = 48
        '
        'colSE38
        '
        Me.colSE38.Caption = "SE38"
        Me.colSE38.DisplayFormat.FormatString = "n2"
        Me.colSE38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE38.FieldName = "SE38"
        Me.colSE38.Name = "colSE38"
        Me.colSE38.Visible = True
        Me.colSE38.VisibleIndex = 49
        '
        'colSE39
        '
        Me.colSE39.Caption = "SE39"
        Me.colSE39.DisplayFormat.FormatString = "n2"
        Me.colSE39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE39.FieldName = "SE39"
        Me.colSE39.Name = "colSE39"
        Me.colSE39.Visible = True
        Me.colSE39.VisibleIndex = 50
        '
        'colSE40
        '
        Me.colSE40.Caption = "SE40"
        Me.colSE40.DisplayFormat.FormatString = "n2"
        Me.colSE40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE40.FieldName = "SE40"
        Me.colSE40.Name = "colSE40"
        Me.colSE40.Visible = True
        Me.colSE40.VisibleIndex = 51
        '
        'colSE41
        '
        Me.colSE41.Caption = "SE41"
        Me.colSE41.DisplayFormat.FormatString = "n2"
        Me.colSE41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE41.FieldName = "SE41"
        Me.colSE41.Name = "colSE41"
        Me.colSE41.Visible = True
        Me.colSE41.VisibleIndex = 52
        '
        'colSE42
        '
        Me.colSE42.Caption = "SE42"
        Me.colSE42.DisplayFormat.FormatString = "n2"
        Me.colSE42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE42.FieldName = "SE42"
        Me.colSE42.Name = "colSE42"
        Me.colSE42.Visible = True
        Me.colSE42.VisibleIndex = 53
        '
        'colSE43
        '
        Me.colSE43.Caption = "SE43"
        Me.colSE43.DisplayFormat.FormatString = "n2"
        Me.colSE43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE43.FieldName = "SE43"
        Me.colSE43.Name = "colSE43"
        Me.colSE43.Visible = True
        Me.colSE43.VisibleIndex = 54
        '
        'colSE44
        '
        Me.colSE44.Caption = "SE44"
        Me.colSE44.DisplayFormat.FormatString = "n2"
        Me.colSE44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE44.FieldName = "SE44"
        Me.colSE44.Name = "colSE44"
        Me.colSE44.Visible = True
        Me.colSE44.VisibleIndex = 55
        '
        'colSE45
        '
        Me.colSE45.Caption = "SE45"
        Me.colSE45.DisplayFormat.FormatString = "n2"
        Me.colSE45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE45.FieldName = "SE45"
        Me.colSE45.Name = "colSE45"
        Me.colSE45.Visible = True
        Me.colSE45.VisibleIndex = 56
        '
        'colSE46
        '
        Me.colSE46.Caption = "SE46"
        Me.colSE46.DisplayFormat.FormatString = "n2"
        Me.colSE46.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE46.FieldName = "SE46"
        Me.colSE46.Name = "colSE46"
        Me.colSE46.Visible = True
        Me.colSE46.VisibleIndex = 57
        '
        'colSE47
        '
        Me.colSE47.Caption = "SE47"
        Me.colSE47.DisplayFormat.FormatString = "n2"
        Me.colSE47.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE47.FieldName = "SE47"
        Me.colSE47.Name = "colSE47"
        Me.colSE47.Visible = True
        Me.colSE47.VisibleIndex = 58
        '
        'colSE48
        '
        Me.colSE48.Caption = "SE48"
        Me.colSE48.DisplayFormat.FormatString = "n2"
        Me.colSE48.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE48.FieldName = "SE48"
        Me.colSE48.Name = "colSE48"
        Me.colSE48.Visible = True
        Me.colSE48.VisibleIndex = 59
        '
        'colSE49
        '
        Me.colSE49.Caption = "SE49"
        Me.colSE49.DisplayFormat.FormatString = "n2"
        Me.colSE49.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE49.FieldName = "SE49"
        Me.colSE49.Name = "colSE49"
        Me.colSE49.Visible = True
        Me.colSE49.VisibleIndex = 60
        '
        'colSE50
        '
        Me.colSE50.Caption = "SE50"
        Me.colSE50.DisplayFormat.FormatString = "n2"
        Me.colSE50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE50.FieldName = "SE50"
        Me.colSE50.Name = "colSE50"
        Me.colSE50.Visible = True
        Me.colSE50.VisibleIndex = 61
        '
        'colSE51
        '
        Me.colSE51.Caption = "SE51"
        Me.colSE51.DisplayFormat.FormatString = "n2"
        Me.colSE51.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE51.FieldName = "SE51"
        Me.colSE51.Name = "colSE51"
        Me.colSE51.Visible = True
        Me.colSE51.VisibleIndex = 62
        '
        'colSE52
        '
        Me.colSE52.Caption = "SE52"
        Me.colSE52.DisplayFormat.FormatString = "n2"
        Me.colSE52.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSE52.FieldName = "SE52"
        Me.colSE52.Name = "colSE52"
        Me.colSE52.Visible = True
        Me.colSE52.VisibleIndex = 63
        '
        'colPE
        '
        Me.colPE.Caption = "PE"
        Me.colPE.DisplayFormat.FormatString = "n2"
        Me.colPE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPE.FieldName = "PE"
        Me.colPE.Name = "colPE"
        Me.colPE.Visible = True
        Me.colPE.VisibleIndex = 64
        '
        'Ds
        '
        Me.Ds.DataSetName = "ds"
        Me.Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XtraTabPageGV21
        '
        Me.XtraTabPageGV21.Controls.Add(Me.gcR21)
        Me.XtraTabPageGV21.Name = "XtraTabPageGV21"
        Me.XtraTabPageGV21.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageGV21.Text = "Resultados R21"
        '
        'gcR21
        '
        Me.gcR21.DataSource = Me.gcR21BindingSource
        Me.gcR21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcR21.Location = New System.Drawing.Point(0, 0)
        Me.gcR21.MainView = Me.gvR21
        Me.gcR21.Name = "gcR21"
        Me.gcR21.Size = New System.Drawing.Size(1029, 412)
        Me.gcR21.TabIndex = 0
        Me.gcR21.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvR21})
        '
        'gcR21BindingSource
        '
        Me.gcR21BindingSource.DataMember = "RTOTR21"
        Me.gcR21BindingSource.DataSource = Me.Ds
        '
        'gvR21
        '
        Me.gvR21.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBTipo1, Me.colCaso1, Me.colAnio1, Me.colIzz1, Me.colTipo1, Me.colId11, Me.colId21, Me.colId31, Me.colVAR1, Me.colUNI1, Me.colRCAL1, Me.colBanda1, Me.colM01, Me.colM02, Me.colM03, Me.colM04, Me.colM05, Me.colM06, Me.colM07, Me.colM08, Me.colM09, Me.colM10, Me.colM11, Me.colM12, Me.colPE1})
        Me.gvR21.GridControl = Me.gcR21
        Me.gvR21.Name = "gvR21"
        '
        'colBTipo1
        '
        Me.colBTipo1.Caption = "BTipo"
        Me.colBTipo1.FieldName = "BTipo"
        Me.colBTipo1.Name = "colBTipo1"
        Me.colBTipo1.Visible = True
        Me.colBTipo1.VisibleIndex = 0
        '
        'colCaso1
        '
        Me.colCaso1.Caption = "Caso"
        Me.colCaso1.FieldName = "Caso"
        Me.colCaso1.Name = "colCaso1"
        Me.colCaso1.Visible = True
        Me.colCaso1.VisibleIndex = 1
        '
        'colAnio1
        '
        Me.colAnio1.Caption = "Año"
        Me.colAnio1.FieldName = "Anio"
        Me.colAnio1.Name = "colAnio1"
        Me.colAnio1.Visible = True
        Me.colAnio1.VisibleIndex = 2
        '
        'colIzz1
        '
        Me.colIzz1.Caption = "Izz"
        Me.colIzz1.FieldName = "Izz"
        Me.colIzz1.Name = "colIzz1"
        Me.colIzz1.Visible = True
        Me.colIzz1.VisibleIndex = 3
        '
        'colTipo1
        '
        Me.colTipo1.Caption = "Tipo"
        Me.colTipo1.FieldName = "Tipo"
        Me.colTipo1.Name = "colTipo1"
        Me.colTipo1.Visible = True
        Me.colTipo1.VisibleIndex = 4
        '
        'colId11
        '
        Me.colId11.Caption = "Id1"
        Me.colId11.FieldName = "Id1"
        Me.colId11.Name = "colId11"
        Me.colId11.Visible = True
        Me.colId11.VisibleIndex = 5
        '
        'colId21
        '
        Me.colId21.Caption = "Id2"
        Me.colId21.FieldName = "Id2"
        Me.colId21.Name = "colId21"
        Me.colId21.Visible = True
        Me.colId21.VisibleIndex = 6
        '
        'colId31
        '
        Me.colId31.Caption = "Id3"
        Me.colId31.FieldName = "Id3"
        Me.colId31.Name = "colId31"
        Me.colId31.Visible = True
        Me.colId31.VisibleIndex = 7
        '
        'colVAR1
        '
        Me.colVAR1.Caption = "VAR"
        Me.colVAR1.FieldName = "VAR"
        Me.colVAR1.Name = "colVAR1"
        Me.colVAR1.Visible = True
        Me.colVAR1.VisibleIndex = 8
        '
        'colUNI1
        '
        Me.colUNI1.Caption = "UNI"
        Me.colUNI1.FieldName = "UNI"
        Me.colUNI1.Name = "colUNI1"
        Me.colUNI1.Visible = True
        Me.colUNI1.VisibleIndex = 9
        '
        'colRCAL1
        '
        Me.colRCAL1.Caption = "RCAL"
        Me.colRCAL1.FieldName = "RCAL"
        Me.colRCAL1.Name = "colRCAL1"
        Me.colRCAL1.Visible = True
        Me.colRCAL1.VisibleIndex = 10
        '
        'colBanda1
        '
        Me.colBanda1.Caption = "Banda"
        Me.colBanda1.FieldName = "Banda"
        Me.colBanda1.Name = "colBanda1"
        Me.colBanda1.Visible = True
        Me.colBanda1.VisibleIndex = 11
        '
        'colM01
        '
        Me.colM01.Caption = "M01"
        Me.colM01.DisplayFormat.FormatString = "n2"
        Me.colM01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM01.FieldName = "M01"
        Me.colM01.Name = "colM01"
        Me.colM01.Visible = True
        Me.colM01.VisibleIndex = 12
        '
        'colM02
        '
        Me.colM02.Caption = "M02"
        Me.colM02.DisplayFormat.FormatString = "n2"
        Me.colM02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM02.FieldName = "M02"
        Me.colM02.Name = "colM02"
        Me.colM02.Visible = True
        Me.colM02.VisibleIndex = 13
        '
        'colM03
        '
        Me.colM03.Caption = "M03"
        Me.colM03.DisplayFormat.FormatString = "n2"
        Me.colM03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM03.FieldName = "M03"
        Me.colM03.Name = "colM03"
        Me.colM03.Visible = True
        Me.colM03.VisibleIndex = 14
        '
        'colM04
        '
        Me.colM04.Caption = "M04"
        Me.colM04.DisplayFormat.FormatString = "n2"
        Me.colM04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM04.FieldName = "M04"
        Me.colM04.Name = "colM04"
        Me.colM04.Visible = True
        Me.colM04.VisibleIndex = 15
        '
        'colM05
        '
        Me.colM05.Caption = "M05"
        Me.colM05.DisplayFormat.FormatString = "n2"
        Me.colM05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM05.FieldName = "M05"
        Me.colM05.Name = "colM05"
        Me.colM05.Visible = True
        Me.colM05.VisibleIndex = 16
        '
        'colM06
        '
        Me.colM06.Caption = "M06"
        Me.colM06.DisplayFormat.FormatString = "n2"
        Me.colM06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM06.FieldName = "M06"
        Me.colM06.Name = "colM06"
        Me.colM06.Visible = True
        Me.colM06.VisibleIndex = 17
        '
        'colM07
        '
        Me.colM07.Caption = "M07"
        Me.colM07.DisplayFormat.FormatString = "n2"
        Me.colM07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM07.FieldName = "M07"
        Me.colM07.Name = "colM07"
        Me.colM07.Visible = True
        Me.colM07.VisibleIndex = 18
        '
        'colM08
        '
        Me.colM08.Caption = "M08"
        Me.colM08.DisplayFormat.FormatString = "n2"
        Me.colM08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM08.FieldName = "M08"
        Me.colM08.Name = "colM08"
        Me.colM08.Visible = True
        Me.colM08.VisibleIndex = 19
        '
        'colM09
        '
        Me.colM09.Caption = "M09"
        Me.colM09.DisplayFormat.FormatString = "n2"
        Me.colM09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM09.FieldName = "M09"
        Me.colM09.Name = "colM09"
        Me.colM09.Visible = True
        Me.colM09.VisibleIndex = 20
        '
        'colM10
        '
        Me.colM10.Caption = "M10"
        Me.colM10.DisplayFormat.FormatString = "n2"
        Me.colM10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM10.FieldName = "M10"
        Me.colM10.Name = "colM10"
        Me.colM10.Visible = True
        Me.colM10.VisibleIndex = 21
        '
        'colM11
        '
        Me.colM11.Caption = "M11"
        Me.colM11.DisplayFormat.FormatString = "n2"
        Me.colM11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM11.FieldName = "M11"
        Me.colM11.Name = "colM11"
        Me.colM11.Visible = True
        Me.colM11.VisibleIndex = 22
        '
        'colM12
        '
        Me.colM12.Caption = "M12"
        Me.colM12.DisplayFormat.FormatString = "n2"
        Me.colM12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM12.FieldName = "M12"
        Me.colM12.Name = "colM12"
        Me.colM12.Visible = True
        Me.colM12.VisibleIndex = 23
        '
        'colPE1
        '
        Me.colPE1.Caption = "PE"
        Me.colPE1.DisplayFormat.FormatString = "n2"
        Me.colPE1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPE1.FieldName = "PE"
        Me.colPE1.Name = "colPE1"
        Me.colPE1.Visible = True
        Me.colPE1.VisibleIndex = 24
        '
        'XtraTabPagePV
        '
        Me.XtraTabPagePV.Controls.Add(Me.SplitContainerAnalisis)
        Me.XtraTabPagePV.Controls.Add(Me.PanelControl1)
        Me.XtraTabPagePV.Name = "XtraTabPagePV"
        Me.XtraTabPagePV.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPagePV.Text = "Tabla dinámica"
        '
        'SplitContainerAnalisis
        '
        Me.SplitContainerAnalisis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerAnalisis.Location = New System.Drawing.Point(0, 32)
        Me.SplitContainerAnalisis.Name = "SplitContainerAnalisis"
        Me.SplitContainerAnalisis.Panel1.Controls.Add(Me.TreeListAnalisis)
        Me.SplitContainerAnalisis.Panel1.Text = "Panel1"
        Me.SplitContainerAnalisis.Panel2.Controls.Add(Me.SplitContainerControl1)
        Me.SplitContainerAnalisis.Panel2.Text = "Panel2"
        Me.SplitContainerAnalisis.Size = New System.Drawing.Size(1029, 380)
        Me.SplitContainerAnalisis.SplitterPosition = 220
        Me.SplitContainerAnalisis.TabIndex = 1
        Me.SplitContainerAnalisis.Text = "SplitContainerAnalisis"
        '
        'TreeListAnalisis
        '
        Me.TreeListAnalisis.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumnNombre})
        Me.TreeListAnalisis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeListAnalisis.Location = New System.Drawing.Point(0, 0)
        Me.TreeListAnalisis.Name = "TreeListAnalisis"
        Me.TreeListAnalisis.Size = New System.Drawing.Size(220, 380)
        Me.TreeListAnalisis.TabIndex = 0
        '
        'TreeListColumnNombre
        '
        Me.TreeListColumnNombre.Caption = "Elemento"
        Me.TreeListColumnNombre.FieldName = "nombre"
        Me.TreeListColumnNombre.Name = "TreeListColumnNombre"
        Me.TreeListColumnNombre.Visible = True
        Me.TreeListColumnNombre.VisibleIndex = 0
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.pv)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.chartControl)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(804, 380)
        Me.SplitContainerControl1.SplitterPosition = 220
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'pv
        '
        Me.pv.DataSource = Me.pvBindingSource
        Me.pv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pv.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldBTipo, Me.fieldTipo1, Me.fieldId11, Me.fieldId21, Me.fieldId31, Me.fieldVAR, Me.fieldUNI, Me.fieldAnio1, Me.fieldCaso1, Me.fieldizz1, Me.fieldSE1, Me.fieldBH1, Me.fieldRCAL, Me.fieldAX, Me.fieldsPE, Me.fieldX1, Me.fieldX11, Me.fieldX12, Me.fieldPE, Me.fieldX13})
        Me.pv.Location = New System.Drawing.Point(0, 0)
        Me.pv.Name = "pv"
        Me.pv.Size = New System.Drawing.Size(804, 220)
        Me.pv.TabIndex = 0
        '
        'pvBindingSource
        '
        Me.pvBindingSource.DataMember = "IdBH"
        Me.pvBindingSource.DataSource = Me.DsAux
        '
        'fieldBTipo
        '
        Me.fieldBTipo.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldBTipo.AreaIndex = 0
        Me.fieldBTipo.Caption = "BTipo"
        Me.fieldBTipo.FieldName = "BTipo"
        Me.fieldBTipo.Name = "fieldBTipo"
        '
        'fieldTipo1
        '
        Me.fieldTipo1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTipo1.AreaIndex = 1
        Me.fieldTipo1.Caption = "Tipo"
        Me.fieldTipo1.FieldName = "Tipo"
        Me.fieldTipo1.Name = "fieldTipo1"
        '
        'fieldId11
        '
        Me.fieldId11.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldId11.AreaIndex = 2
        Me.fieldId11.Caption = "Id1"
        Me.fieldId11.FieldName = "Id1"
        Me.fieldId11.Name = "fieldId11"
        '
        'fieldId21
        '
        Me.fieldId21.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldId21.AreaIndex = 3
        Me.fieldId21.Caption = "Id2"
        Me.fieldId21.FieldName = "Id2"
        Me.fieldId21.Name = "fieldId21"
        '
        'fieldId31
        '
        Me.fieldId31.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldId31.AreaIndex = 4
        Me.fieldId31.Caption = "Id3"
        Me.fieldId31.FieldName = "Id3"
        Me.fieldId31.Name = "fieldId31"
        '
        'fieldVAR
        '
        Me.fieldVAR.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldVAR.AreaIndex = 5
        Me.fieldVAR.Caption = "VAR"
        Me.fieldVAR.FieldName = "VAR"
        Me.fieldVAR.Name = "fieldVAR"
        '
        'fieldUNI
        '
        Me.fieldUNI.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldUNI.AreaIndex = 6
        Me.fieldUNI.Caption = "UNI"
        Me.fieldUNI.FieldName = "UNI"
        Me.fieldUNI.Name = "fieldUNI"
        '
        'fieldAnio1
        '
        Me.fieldAnio1.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldAnio1.AreaIndex = 0
        Me.fieldAnio1.Caption = "Año"
        Me.fieldAnio1.FieldName = "Anio"
        Me.fieldAnio1.Name = "fieldAnio1"
        '
        'fieldCaso1
        '
        Me.fieldCaso1.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldCaso1.AreaIndex = 0
        Me.fieldCaso1.Caption = "Caso"
        Me.fieldCaso1.FieldName = "Caso"
        Me.fieldCaso1.Name = "fieldCaso1"
        '
        'fieldizz1
        '
        Me.fieldizz1.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldizz1.AreaIndex = 1
        Me.fieldizz1.Caption = "Izz"
        Me.fieldizz1.FieldName = "izz"
        Me.fieldizz1.Name = "fieldizz1"
        '
        'fieldSE1
        '
        Me.fieldSE1.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldSE1.AreaIndex = 2
        Me.fieldSE1.Caption = "Semana"
        Me.fieldSE1.FieldName = "SE"
        Me.fieldSE1.Name = "fieldSE1"
        '
        'fieldBH1
        '
        Me.fieldBH1.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldBH1.AreaIndex = 3
        Me.fieldBH1.Caption = "Hora"
        Me.fieldBH1.FieldName = "BH"
        Me.fieldBH1.Name = "fieldBH1"
        '
        'fieldRCAL
        '
        Me.fieldRCAL.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldRCAL.AreaIndex = 4
        Me.fieldRCAL.Caption = "RCAL"
        Me.fieldRCAL.FieldName = "RCAL"
        Me.fieldRCAL.Name = "fieldRCAL"
        '
        'fieldAX
        '
        Me.fieldAX.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldAX.AreaIndex = 5
        Me.fieldAX.Caption = "AX"
        Me.fieldAX.FieldName = "AX"
        Me.fieldAX.Name = "fieldAX"
        '
        'fieldsPE
        '
        Me.fieldsPE.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldsPE.AreaIndex = 6
        Me.fieldsPE.Caption = "sPE"
        Me.fieldsPE.FieldName = "sPE"
        Me.fieldsPE.Name = "fieldsPE"
        '
        'fieldX1
        '
        Me.fieldX1.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldX1.AreaIndex = 0
        Me.fieldX1.Caption = "X"
        Me.fieldX1.CellFormat.FormatString = "n2"
        Me.fieldX1.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldX1.FieldName = "X"
        Me.fieldX1.Name = "fieldX1"
        '
        'fieldX11
        '
        Me.fieldX11.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldX11.AreaIndex = 1
        Me.fieldX11.Caption = "15%"
        Me.fieldX11.CellFormat.FormatString = "n2"
        Me.fieldX11.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldX11.FieldName = "X"
        Me.fieldX11.Name = "fieldX11"
        Me.fieldX11.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldX12
        '
        Me.fieldX12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldX12.AreaIndex = 2
        Me.fieldX12.Caption = "85%"
        Me.fieldX12.CellFormat.FormatString = "n2"
        Me.fieldX12.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldX12.FieldName = "X"
        Me.fieldX12.Name = "fieldX12"
        Me.fieldX12.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldPE
        '
        Me.fieldPE.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldPE.AreaIndex = 3
        Me.fieldPE.Caption = "50%"
        Me.fieldPE.CellFormat.FormatString = "n2"
        Me.fieldPE.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldPE.FieldName = "X"
        Me.fieldPE.Name = "fieldPE"
        Me.fieldPE.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
        '
        'fieldX13
        '
        Me.fieldX13.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldX13.AreaIndex = 4
        Me.fieldX13.Caption = "Promedio"
        Me.fieldX13.CellFormat.FormatString = "n2"
        Me.fieldX13.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldX13.FieldName = "X"
        Me.fieldX13.Name = "fieldX13"
        Me.fieldX13.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Average
        Me.fieldX13.Visible = False
        '
        'DsAux
        '
        Me.DsAux.DataSetName = "ds"
        Me.DsAux.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'chartControl
        '
        Me.chartControl.DataSource = Me.pv
        Me.chartControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chartControl.Location = New System.Drawing.Point(0, 0)
        Me.chartControl.Name = "chartControl"
        Me.chartControl.SeriesDataMember = "Series"
        Me.chartControl.Size = New System.Drawing.Size(804, 155)
        Me.chartControl.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.RadioGroupAnio)
        Me.PanelControl1.Controls.Add(Me.BarPE)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.label)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1029, 32)
        Me.PanelControl1.TabIndex = 0
        '
        'label
        '
        Me.label.Location = New System.Drawing.Point(8, 9)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(260, 13)
        Me.label.TabIndex = 0
        Me.label.Text = "Vista : "
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(280, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Percentil:"
        '
        'BarPE
        '
        Me.BarPE.EditValue = 50
        Me.BarPE.Location = New System.Drawing.Point(336, 5)
        Me.BarPE.Name = "BarPE"
        Me.BarPE.Size = New System.Drawing.Size(50, 20)
        Me.BarPE.TabIndex = 2
        '
        'RadioGroupAnio
        '
        Me.RadioGroupAnio.EditValue = 0
        Me.RadioGroupAnio.Location = New System.Drawing.Point(400, 2)
        Me.RadioGroupAnio.Name = "RadioGroupAnio"
        Me.RadioGroupAnio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Todos"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2017, "2017"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2018, "2018")})
        Me.RadioGroupAnio.Size = New System.Drawing.Size(240, 28)
        Me.RadioGroupAnio.TabIndex = 3
        '
        'XtraTabPageAnalisisR21
        '
        Me.XtraTabPageAnalisisR21.Controls.Add(Me.SplitContainerControl4)
        Me.XtraTabPageAnalisisR21.Name = "XtraTabPageAnalisisR21"
        Me.XtraTabPageAnalisisR21.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageAnalisisR21.Text = "Análisis R21"
        '
        'SplitContainerControl4
        '
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Horizontal = False
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.PanelControl3)
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.chR21)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(1029, 412)
        Me.SplitContainerControl4.SplitterPosition = 200
        Me.SplitContainerControl4.TabIndex = 0
        Me.SplitContainerControl4.Text = "SplitContainerControl4"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.pvR21)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1029, 200)
        Me.PanelControl3.TabIndex = 0
        '
        'pvR21
        '
        Me.pvR21.DataSource = Me.pvR21BindingSource
        Me.pvR21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pvR21.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldCaso3, Me.fieldAnio3, Me.fieldizz3, Me.fieldTipo3, Me.fieldId13, Me.fieldId23, Me.fieldId33, Me.fieldVAR2, Me.fieldUNI2, Me.fieldBH2, Me.fieldMES1, Me.fieldX2, Me.fieldsPE2})
        Me.pvR21.Location = New System.Drawing.Point(0, 0)
        Me.pvR21.Name = "pvR21"
        Me.pvR21.Prefilter.CriteriaString = "[fieldBH2] = 0"
        Me.pvR21.Size = New System.Drawing.Size(1029, 200)
        Me.pvR21.TabIndex = 0
        '
        'pvR21BindingSource
        '
        Me.pvR21BindingSource.DataMember = "IdBhR21"
        Me.pvR21BindingSource.DataSource = Me.DsAux
        '
        'fieldCaso3
        '
        Me.fieldCaso3.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldCaso3.AreaIndex = 0
        Me.fieldCaso3.Caption = "Caso"
        Me.fieldCaso3.FieldName = "Caso"
        Me.fieldCaso3.Name = "fieldCaso3"
        '
        'fieldAnio3
        '
        Me.fieldAnio3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldAnio3.AreaIndex = 6
        Me.fieldAnio3.Caption = "Año"
        Me.fieldAnio3.FieldName = "Anio"
        Me.fieldAnio3.Name = "fieldAnio3"
        '
        'fieldizz3
        '
        Me.fieldizz3.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldizz3.AreaIndex = 1
        Me.fieldizz3.Caption = "Izz"
        Me.fieldizz3.FieldName = "izz"
        Me.fieldizz3.Name = "fieldizz3"
        '
        'fieldTipo3
        '
        Me.fieldTipo3.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldTipo3.AreaIndex = 0
        Me.fieldTipo3.Caption = "Tipo"
        Me.fieldTipo3.FieldName = "Tipo"
        Me.fieldTipo3.Name = "fieldTipo3"
        '
        'fieldId13
        '
        Me.fieldId13.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldId13.AreaIndex = 1
        Me.fieldId13.Caption = "Id1"
        Me.fieldId13.FieldName = "Id1"
        Me.fieldId13.Name = "fieldId13"
        '
        'fieldId23
        '
        Me.fieldId23.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldId23.AreaIndex = 2
        Me.fieldId23.Caption = "Id2"
        Me.fieldId23.FieldName = "Id2"
        Me.fieldId23.Name = "fieldId23"
        '
        'fieldId33
        '
        Me.fieldId33.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldId33.AreaIndex = 3
        Me.fieldId33.Caption = "Id3"
        Me.fieldId33.FieldName = "Id3"
        Me.fieldId33.Name = "fieldId33"
        '
        'fieldVAR2
        '
        Me.fieldVAR2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldVAR2.AreaIndex = 4
        Me.fieldVAR2.Caption = "VAR"
        Me.fieldVAR2.FieldName = "VAR"
        Me.fieldVAR2.Name = "fieldVAR2"
        '
        'fieldUNI2
        '
        Me.fieldUNI2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldUNI2.AreaIndex = 5
        Me.fieldUNI2.Caption = "UNI"
        Me.fieldUNI2.FieldName = "UNI"
        Me.fieldUNI2.Name = "fieldUNI2"
        '
        'fieldBH2
        '
        Me.fieldBH2.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldBH2.AreaIndex = 2
        Me.fieldBH2.Caption = "Hora"
        Me.fieldBH2.FieldName = "BH"
        Me.fieldBH2.Name = "fieldBH2"
        '
        'fieldMES1
        '
        Me.fieldMES1.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldMES1.AreaIndex = 7
        Me.fieldMES1.Caption = "Mes"
        Me.fieldMES1.FieldName = "MES"
        Me.fieldMES1.Name = "fieldMES1"
        '
        'fieldX2
        '
        Me.fieldX2.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldX2.AreaIndex = 0
        Me.fieldX2.Caption = "X"
        Me.fieldX2.CellFormat.FormatString = "n2"
        Me.fieldX2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldX2.FieldName = "X"
        Me.fieldX2.Name = "fieldX2"
        '
        'fieldsPE2
        '
        Me.fieldsPE2.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldsPE2.AreaIndex = 0
        Me.fieldsPE2.Caption = "sPE"
        Me.fieldsPE2.FieldName = "sPE"
        Me.fieldsPE2.Name = "fieldsPE2"
        '
        'chR21
        '
        Me.chR21.DataSource = Me.pvR21
        Me.chR21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chR21.Location = New System.Drawing.Point(0, 0)
        Me.chR21.Name = "chR21"
        Me.chR21.SeriesDataMember = "Series"
        Me.chR21.Size = New System.Drawing.Size(1029, 207)
        Me.chR21.TabIndex = 0
        '
        'XtraTabPageBeneficios
        '
        Me.XtraTabPageBeneficios.Controls.Add(Me.SplitContainerControl5)
        Me.XtraTabPageBeneficios.Name = "XtraTabPageBeneficios"
        Me.XtraTabPageBeneficios.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageBeneficios.Text = "Beneficios"
        '
        'SplitContainerControl5
        '
        Me.SplitContainerControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl5.Horizontal = False
        Me.SplitContainerControl5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl5.Name = "SplitContainerControl5"
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.PanelControl4)
        Me.SplitContainerControl5.Panel1.Text = "Panel1"
        Me.SplitContainerControl5.Panel2.Controls.Add(Me.chBeneficio)
        Me.SplitContainerControl5.Panel2.Text = "Panel2"
        Me.SplitContainerControl5.Size = New System.Drawing.Size(1029, 412)
        Me.SplitContainerControl5.SplitterPosition = 200
        Me.SplitContainerControl5.TabIndex = 0
        Me.SplitContainerControl5.Text = "SplitContainerControl5"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.pvBeneficio)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1029, 200)
        Me.PanelControl4.TabIndex = 0
        '
        'pvBeneficio
        '
        Me.pvBeneficio.DataSource = Me.pvBeneficiosBindingSource
        Me.pvBeneficio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pvBeneficio.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldCaso4, Me.fieldAnio4, Me.fieldizz4, Me.fieldTipo4, Me.fieldId14, Me.fieldId24, Me.fieldId34, Me.fieldVAR3, Me.fieldUNI3, Me.fieldBH3, Me.fieldMES2, Me.fieldX3, Me.fieldsPE3})
        Me.pvBeneficio.Location = New System.Drawing.Point(0, 0)
        Me.pvBeneficio.Name = "pvBeneficio"
        Me.pvBeneficio.Prefilter.CriteriaString = "[fieldTipo4] = 'Beneficio' And [fieldBH3] = 0"
        Me.pvBeneficio.Size = New System.Drawing.Size(1029, 200)
        Me.pvBeneficio.TabIndex = 0
        '
        'pvBeneficiosBindingSource
        '
        Me.pvBeneficiosBindingSource.DataMember = "IdBhR21"
        Me.pvBeneficiosBindingSource.DataSource = Me.DsAux
        '
        'fieldCaso4
        '
        Me.fieldCaso4.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldCaso4.AreaIndex = 0
        Me.fieldCaso4.Caption = "Caso"
        Me.fieldCaso4.FieldName = "Caso"
        Me.fieldCaso4.Name = "fieldCaso4"
        '
        'fieldAnio4
        '
        Me.fieldAnio4.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldAnio4.AreaIndex = 0
        Me.fieldAnio4.Caption = "Año"
        Me.fieldAnio4.FieldName = "Anio"
        Me.fieldAnio4.Name = "fieldAnio4"
        '
        'fieldizz4
        '
        Me.fieldizz4.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldizz4.AreaIndex = 1
        Me.fieldizz4.Caption = "Izz"
        Me.fieldizz4.FieldName = "izz"
        Me.fieldizz4.Name = "fieldizz4"
        '
        'fieldTipo4
        '
        Me.fieldTipo4.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldTipo4.AreaIndex = 2
        Me.fieldTipo4.Caption = "Tipo"
        Me.fieldTipo4.FieldName = "Tipo"
        Me.fieldTipo4.Name = "fieldTipo4"
        '
        'fieldId14
        '
        Me.fieldId14.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldId14.AreaIndex = 3
        Me.fieldId14.Caption = "Id1"
        Me.fieldId14.FieldName = "Id1"
        Me.fieldId14.Name = "fieldId14"
        '
        'fieldId24
        '
        Me.fieldId24.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldId24.AreaIndex = 4
        Me.fieldId24.Caption = "Id2"
        Me.fieldId24.FieldName = "Id2"
        Me.fieldId24.Name = "fieldId24"
        '
        'fieldId34
        '
        Me.fieldId34.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldId34.AreaIndex = 5
        Me.fieldId34.Caption = "Id3"
        Me.fieldId34.FieldName = "Id3"
        Me.fieldId34.Name = "fieldId34"
        '
        'fieldVAR3
        '
        Me.fieldVAR3.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldVAR3.AreaIndex = 6
        Me.fieldVAR3.Caption = "VAR"
        Me.fieldVAR3.FieldName = "VAR"
        Me.fieldVAR3.Name = "fieldVAR3"
        '
        'fieldUNI3
        '
        Me.fieldUNI3.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldUNI3.AreaIndex = 7
        Me.fieldUNI3.Caption = "UNI"
        Me.fieldUNI3.FieldName = "UNI"
        Me.fieldUNI3.Name = "fieldUNI3"
        '
        'fieldBH3
        '
        Me.fieldBH3.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.fieldBH3.AreaIndex = 8
        Me.fieldBH3.Caption = "Hora"
        Me.fieldBH3.FieldName = "BH"
        Me.fieldBH3.Name = "fieldBH3"
        '
        'fieldMES2
        '
        Me.fieldMES2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldMES2.AreaIndex = 1
        Me.fieldMES2.Caption = "Mes"
        Me.fieldMES2.FieldName = "MES"
        Me.fieldMES2.Name = "fieldMES2"
        '
        'fieldX3
        '
        Me.fieldX3.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldX3.AreaIndex = 0
        Me.fieldX3.Caption = "X"
        Me.fieldX3.CellFormat.FormatString = "n2"
        Me.fieldX3.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldX3.FieldName = "X"
        Me.fieldX3.Name = "fieldX3"
        '
        'fieldsPE3
        '
        Me.fieldsPE3.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldsPE3.AreaIndex = 0
        Me.fieldsPE3.Caption = "sPE"
        Me.fieldsPE3.FieldName = "sPE"
        Me.fieldsPE3.Name = "fieldsPE3"
        '
        'chBeneficio
        '
        Me.chBeneficio.DataSource = Me.pvBeneficio
        Me.chBeneficio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chBeneficio.Location = New System.Drawing.Point(0, 0)
        Me.chBeneficio.Name = "chBeneficio"
        Me.chBeneficio.SeriesDataMember = "Series"
        Me.chBeneficio.Size = New System.Drawing.Size(1029, 207)
        Me.chBeneficio.TabIndex = 0
        ChartTitle1.Text = "Beneficios"
        Me.chBeneficio.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        'XtraTabPageENS
        '
        Me.XtraTabPageENS.Controls.Add(Me.SplitContainerControl6)
        Me.XtraTabPageENS.Name = "XtraTabPageENS"
        Me.XtraTabPageENS.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageENS.Text = "ENS"
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl6.Horizontal = False
        Me.SplitContainerControl6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.PanelControl5)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.chENS)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(1029, 412)
        Me.SplitContainerControl6.SplitterPosition = 200
        Me.SplitContainerControl6.TabIndex = 0
        Me.SplitContainerControl6.Text = "SplitContainerControl6"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.pvENS)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1029, 200)
        Me.PanelControl5.TabIndex = 0
        '
        'pvENS
        '
        Me.pvENS.DataSource = Me.pvENSBindingSource
        Me.pvENS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pvENS.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField2, Me.PivotGridField3, Me.PivotGridField4, Me.PivotGridField5, Me.PivotGridField6, Me.PivotGridField7, Me.PivotGridField8, Me.PivotGridField9, Me.PivotGridField10, Me.PivotGridField11, Me.PivotGridField12, Me.PivotGridField13})
        Me.pvENS.Location = New System.Drawing.Point(0, 0)
        Me.pvENS.Name = "pvENS"
        Me.pvENS.Prefilter.CriteriaString = "[PivotGridField4] = 'ENS' And [PivotGridField10] = 0"
        Me.pvENS.Size = New System.Drawing.Size(1029, 200)
        Me.pvENS.TabIndex = 0
        '
        'pvENSBindingSource
        '
        Me.pvENSBindingSource.DataMember = "IdBhR21"
        Me.pvENSBindingSource.DataSource = Me.DsAux
        '
        'PivotGridField1
        '
        Me.PivotGridField1.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Caption = "Caso"
        Me.PivotGridField1.FieldName = "Caso"
        Me.PivotGridField1.Name = "PivotGridField1"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField2.AreaIndex = 0
        Me.PivotGridField2.Caption = "Año"
        Me.PivotGridField2.FieldName = "Anio"
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'PivotGridField3
        '
        Me.PivotGridField3.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField3.AreaIndex = 1
        Me.PivotGridField3.Caption = "Izz"
        Me.PivotGridField3.FieldName = "izz"
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'PivotGridField4
        '
        Me.PivotGridField4.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField4.AreaIndex = 2
        Me.PivotGridField4.Caption = "Tipo"
        Me.PivotGridField4.FieldName = "Tipo"
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'PivotGridField5
        '
        Me.PivotGridField5.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField5.AreaIndex = 3
        Me.PivotGridField5.Caption = "Id1"
        Me.PivotGridField5.FieldName = "Id1"
        Me.PivotGridField5.Name = "PivotGridField5"
        '
        'PivotGridField6
        '
        Me.PivotGridField6.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField6.AreaIndex = 4
        Me.PivotGridField6.Caption = "Id2"
        Me.PivotGridField6.FieldName = "Id2"
        Me.PivotGridField6.Name = "PivotGridField6"
        '
        'PivotGridField7
        '
        Me.PivotGridField7.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField7.AreaIndex = 5
        Me.PivotGridField7.Caption = "Id3"
        Me.PivotGridField7.FieldName = "Id3"
        Me.PivotGridField7.Name = "PivotGridField7"
        '
        'PivotGridField8
        '
        Me.PivotGridField8.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField8.AreaIndex = 6
        Me.PivotGridField8.Caption = "VAR"
        Me.PivotGridField8.FieldName = "VAR"
        Me.PivotGridField8.Name = "PivotGridField8"
        '
        'PivotGridField9
        '
        Me.PivotGridField9.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField9.AreaIndex = 7
        Me.PivotGridField9.Caption = "UNI"
        Me.PivotGridField9.FieldName = "UNI"
        Me.PivotGridField9.Name = "PivotGridField9"
        '
        'PivotGridField10
        '
        Me.PivotGridField10.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField10.AreaIndex = 8
        Me.PivotGridField10.Caption = "Hora"
        Me.PivotGridField10.FieldName = "BH"
        Me.PivotGridField10.Name = "PivotGridField10"
        '
        'PivotGridField11
        '
        Me.PivotGridField11.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField11.AreaIndex = 1
        Me.PivotGridField11.Caption = "Mes"
        Me.PivotGridField11.FieldName = "MES"
        Me.PivotGridField11.Name = "PivotGridField11"
        '
        'PivotGridField12
        '
        Me.PivotGridField12.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField12.AreaIndex = 0
        Me.PivotGridField12.Caption = "X"
        Me.PivotGridField12.CellFormat.FormatString = "n2"
        Me.PivotGridField12.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField12.FieldName = "X"
        Me.PivotGridField12.Name = "PivotGridField12"
        '
        'PivotGridField13
        '
        Me.PivotGridField13.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField13.AreaIndex = 0
        Me.PivotGridField13.Caption = "sPE"
        Me.PivotGridField13.FieldName = "sPE"
        Me.PivotGridField13.Name = "PivotGridField13"
        '
        'chENS
        '
        Me.chENS.DataSource = Me.pvENS
        Me.chENS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chENS.Location = New System.Drawing.Point(0, 0)
        Me.chENS.Name = "chENS"
        Me.chENS.SeriesDataMember = "Series"
        Me.chENS.Size = New System.Drawing.Size(1029, 207)
        Me.chENS.TabIndex = 0
        ChartTitle2.Text = "Energía no suministrada"
        Me.chENS.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle2})
        '
        'XtraTabPageGeneracion
        '
        Me.XtraTabPageGeneracion.Controls.Add(Me.SplitContainerControl7)
        Me.XtraTabPageGeneracion.Name = "XtraTabPageGeneracion"
        Me.XtraTabPageGeneracion.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageGeneracion.Text = "Generación"
        '
        'SplitContainerControl7
        '
        Me.SplitContainerControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl7.Horizontal = False
        Me.SplitContainerControl7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl7.Name = "SplitContainerControl7"
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.PanelControl6)
        Me.SplitContainerControl7.Panel1.Text = "Panel1"
        Me.SplitContainerControl7.Panel2.Controls.Add(Me.chGeneracion)
        Me.SplitContainerControl7.Panel2.Text = "Panel2"
        Me.SplitContainerControl7.Size = New System.Drawing.Size(1029, 412)
        Me.SplitContainerControl7.SplitterPosition = 200
        Me.SplitContainerControl7.TabIndex = 0
        Me.SplitContainerControl7.Text = "SplitContainerControl7"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.pvGeneracion)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(1029, 200)
        Me.PanelControl6.TabIndex = 0
        '
        'pvGeneracion
        '
        Me.pvGeneracion.DataSource = Me.pvGeneracionBindingSource
        Me.pvGeneracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pvGeneracion.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField14, Me.PivotGridField15, Me.PivotGridField16, Me.PivotGridField17, Me.PivotGridField18, Me.PivotGridField19, Me.PivotGridField20, Me.PivotGridField21, Me.PivotGridField22, Me.PivotGridField23, Me.PivotGridField24, Me.PivotGridField25, Me.PivotGridField26})
        Me.pvGeneracion.Location = New System.Drawing.Point(0, 0)
        Me.pvGeneracion.Name = "pvGeneracion"
        Me.pvGeneracion.Prefilter.CriteriaString = "[PivotGridField21] = 'ENERGIA'"
        Me.pvGeneracion.Size = New System.Drawing.Size(1029, 200)
        Me.pvGeneracion.TabIndex = 0
        '
        'pvGeneracionBindingSource
        '
        Me.pvGeneracionBindingSource.DataMember = "IdBhR21"
        Me.pvGeneracionBindingSource.DataSource = Me.DsAux
        '
        'PivotGridField14
        '
        Me.PivotGridField14.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField14.AreaIndex = 0
        Me.PivotGridField14.Caption = "Caso"
        Me.PivotGridField14.FieldName = "Caso"
        Me.PivotGridField14.Name = "PivotGridField14"
        '
        'PivotGridField15
        '
        Me.PivotGridField15.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField15.AreaIndex = 1
        Me.PivotGridField15.Caption = "Año"
        Me.PivotGridField15.FieldName = "Anio"
        Me.PivotGridField15.Name = "PivotGridField15"
        '
        'PivotGridField16
        '
        Me.PivotGridField16.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField16.AreaIndex = 1
        Me.PivotGridField16.Caption = "Izz"
        Me.PivotGridField16.FieldName = "izz"
        Me.PivotGridField16.Name = "PivotGridField16"
        '
        'PivotGridField17
        '
        Me.PivotGridField17.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField17.AreaIndex = 2
        Me.PivotGridField17.Caption = "Tipo"
        Me.PivotGridField17.FieldName = "Tipo"
        Me.PivotGridField17.Name = "PivotGridField17"
        '
        'PivotGridField18
        '
        Me.PivotGridField18.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField18.AreaIndex = 0
        Me.PivotGridField18.Caption = "Id1"
        Me.PivotGridField18.FieldName = "Id1"
        Me.PivotGridField18.Name = "PivotGridField18"
        '
        'PivotGridField19
        '
        Me.PivotGridField19.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField19.AreaIndex = 3
        Me.PivotGridField19.Caption = "Id2"
        Me.PivotGridField19.FieldName = "Id2"
        Me.PivotGridField19.Name = "PivotGridField19"
        '
        'PivotGridField20
        '
        Me.PivotGridField20.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField20.AreaIndex = 4
        Me.PivotGridField20.Caption = "Id3"
        Me.PivotGridField20.FieldName = "Id3"
        Me.PivotGridField20.Name = "PivotGridField20"
        '
        'PivotGridField21
        '
        Me.PivotGridField21.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField21.AreaIndex = 5
        Me.PivotGridField21.Caption = "VAR"
        Me.PivotGridField21.FieldName = "VAR"
        Me.PivotGridField21.Name = "PivotGridField21"
        '
        'PivotGridField22
        '
        Me.PivotGridField22.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField22.AreaIndex = 6
        Me.PivotGridField22.Caption = "UNI"
        Me.PivotGridField22.FieldName = "UNI"
        Me.PivotGridField22.Name = "PivotGridField22"
        '
        'PivotGridField23
        '
        Me.PivotGridField23.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField23.AreaIndex = 7
        Me.PivotGridField23.Caption = "Hora"
        Me.PivotGridField23.FieldName = "BH"
        Me.PivotGridField23.Name = "PivotGridField23"
        '
        'PivotGridField24
        '
        Me.PivotGridField24.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField24.AreaIndex = 2
        Me.PivotGridField24.Caption = "Mes"
        Me.PivotGridField24.FieldName = "MES"
        Me.PivotGridField24.Name = "PivotGridField24"
        '
        'PivotGridField25
        '
        Me.PivotGridField25.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField25.AreaIndex = 0
        Me.PivotGridField25.Caption = "X"
        Me.PivotGridField25.CellFormat.FormatString = "n2"
        Me.PivotGridField25.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField25.FieldName = "X"
        Me.PivotGridField25.Name = "PivotGridField25"
        '
        'PivotGridField26
        '
        Me.PivotGridField26.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField26.AreaIndex = 0
        Me.PivotGridField26.Caption = "sPE"
        Me.PivotGridField26.FieldName = "sPE"
        Me.PivotGridField26.Name = "PivotGridField26"
        '
        'chGeneracion
        '
        Me.chGeneracion.DataSource = Me.pvGeneracion
        Me.chGeneracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chGeneracion.Location = New System.Drawing.Point(0, 0)
        Me.chGeneracion.Name = "chGeneracion"
        Me.chGeneracion.SeriesDataMember = "Series"
        Me.chGeneracion.Size = New System.Drawing.Size(1029, 207)
        Me.chGeneracion.TabIndex = 0
        ChartTitle3.Text = "Generación térmica"
        Me.chGeneracion.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle3})
        '
        'XtraTabPageConsumo
        '
        Me.XtraTabPageConsumo.Controls.Add(Me.SplitContainerControl8)
        Me.XtraTabPageConsumo.Name = "XtraTabPageConsumo"
        Me.XtraTabPageConsumo.Size = New System.Drawing.Size(1029, 412)
        Me.XtraTabPageConsumo.Text = "Consumo"
        '
        'SplitContainerControl8
        '
        Me.SplitContainerControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl8.Horizontal = False
        Me.SplitContainerControl8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl8.Name = "SplitContainerControl8"
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.PanelControl7)
        Me.SplitContainerControl8.Panel1.Text = "Panel1"
        Me.SplitContainerControl8.Panel2.Controls.Add(Me.chConsumo)
        Me.SplitContainerControl8.Panel2.Text = "Panel2"
        Me.SplitContainerControl8.Size = New System.Drawing.Size(1029, 412)
        Me.SplitContainerControl8.SplitterPosition = 200
        Me.SplitContainerControl8.TabIndex = 0
        Me.SplitContainerControl8.Text = "SplitContainerControl8"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.pvConsumo)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl7.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(1029, 200)
        Me.PanelControl7.TabIndex = 0
        '
        'pvConsumo
        '
        Me.pvConsumo.DataSource = Me.pvConsumoBindingSource
        Me.pvConsumo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pvConsumo.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField27, Me.PivotGridField28, Me.PivotGridField29, Me.PivotGridField30, Me.PivotGridField31, Me.PivotGridField32, Me.PivotGridField33, Me.PivotGridField34, Me.PivotGridField35, Me.PivotGridField36, Me.PivotGridField37, Me.PivotGridField38, Me.PivotGridField39})
        Me.pvConsumo.Location = New System.Drawing.Point(0, 0)
        Me.pvConsumo.Name = "pvConsumo"
        Me.pvConsumo.Prefilter.CriteriaString = "[PivotGridField34] = 'VolCoCup'"
        Me.pvConsumo.Size = New System.Drawing.Size(1029, 200)
        Me.pvConsumo.TabIndex = 0
        '
        'pvConsumoBindingSource
        '
        Me.pvConsumoBindingSource.DataMember = "IdBhR21"
        Me.pvConsumoBindingSource.DataSource = Me.DsAux
        '
        'PivotGridField27
        '
        Me.PivotGridField27.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField27.AreaIndex = 0
        Me.PivotGridField27.Caption = "Caso"
        Me.PivotGridField27.FieldName = "Caso"
        Me.PivotGridField27.Name = "PivotGridField27"
        '
        'PivotGridField28
        '
        Me.PivotGridField28.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField28.AreaIndex = 1
        Me.PivotGridField28.Caption = "Año"
        Me.PivotGridField28.FieldName = "Anio"
        Me.PivotGridField28.Name = "PivotGridField28"
        '
        'PivotGridField29
        '
        Me.PivotGridField29.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField29.AreaIndex = 1
        Me.PivotGridField29.Caption = "Izz"
        Me.PivotGridField29.FieldName = "izz"
        Me.PivotGridField29.Name = "PivotGridField29"
        '
        'PivotGridField30
        '
        Me.PivotGridField30.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField30.AreaIndex = 2
        Me.PivotGridField30.Caption = "Tipo"
        Me.PivotGridField30.FieldName = "Tipo"
        Me.PivotGridField30.Name = "PivotGridField30"
        '
        'PivotGridField31
        '
        Me.PivotGridField31.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField31.AreaIndex = 0
        Me.PivotGridField31.Caption = "Id1"
        Me.PivotGridField31.FieldName = "Id1"
        Me.PivotGridField31.Name = "PivotGridField31"
        '
        'PivotGridField32
        '
        Me.PivotGridField32.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField32.AreaIndex = 3
        Me.PivotGridField32.Caption = "Id2"
        Me.PivotGridField32.FieldName = "Id2"
        Me.PivotGridField32.Name = "PivotGridField32"
        '
        'PivotGridField33
        '
        Me.PivotGridField33.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField33.AreaIndex = 4
        Me.PivotGridField33.Caption = "Id3"
        Me.PivotGridField33.FieldName = "Id3"
        Me.PivotGridField33.Name = "PivotGridField33"
        '
        'PivotGridField34
        '
        Me.PivotGridField34.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField34.AreaIndex = 5
        Me.PivotGridField34.Caption = "VAR"
        Me.PivotGridField34.FieldName = "VAR"
        Me.PivotGridField34.Name = "PivotGridField34"
        '
        'PivotGridField35
        '
        Me.PivotGridField35.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField35.AreaIndex = 6
        Me.PivotGridField35.Caption = "UNI"
        Me.PivotGridField35.FieldName = "UNI"
        Me.PivotGridField35.Name = "PivotGridField35"
        '
        'PivotGridField36
        '
        Me.PivotGridField36.Area = DevExpress.XtraPivotGrid.PivotArea.FilterArea
        Me.PivotGridField36.AreaIndex = 7
        Me.PivotGridField36.Caption = "Hora"
        Me.PivotGridField36.FieldName = "BH"
        Me.PivotGridField36.Name = "PivotGridField36"
        '
        'PivotGridField37
        '
        Me.PivotGridField37.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.PivotGridField37.AreaIndex = 2
        Me.PivotGridField37.Caption = "Mes"
        Me.PivotGridField37.FieldName = "MES"
        Me.PivotGridField37.Name = "PivotGridField37"
        '
        'PivotGridField38
        '
        Me.PivotGridField38.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.PivotGridField38.AreaIndex = 0
        Me.PivotGridField38.Caption = "X"
        Me.PivotGridField38.CellFormat.FormatString = "n2"
        Me.PivotGridField38.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PivotGridField38.FieldName = "X"
        Me.PivotGridField38.Name = "PivotGridField38"
        '
        'PivotGridField39
        '
        Me.PivotGridField39.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.PivotGridField39.AreaIndex = 0
        Me.PivotGridField39.Caption = "sPE"
        Me.PivotGridField39.FieldName = "sPE"
        Me.PivotGridField39.Name = "PivotGridField39"
        '
        'chConsumo
        '
        Me.chConsumo.DataSource = Me.pvConsumo
        Me.chConsumo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chConsumo.Location = New System.Drawing.Point(0, 0)
        Me.chConsumo.Name = "chConsumo"
        Me.chConsumo.SeriesDataMember = "Series"
        Me.chConsumo.Size = New System.Drawing.Size(1029, 207)
        Me.chConsumo.TabIndex = 0
        ChartTitle4.Text = "Consumo de combustibles"
        Me.chConsumo.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle4})
        '
        'TabEdit
        '
        Me.TabEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabEdit.Location = New System.Drawing.Point(0, 0)
        Me.TabEdit.Name = "TabEdit"
        Me.TabEdit.SelectedTabPage = Me.TabEditTXT
        Me.TabEdit.Size = New System.Drawing.Size(1035, 219)
        Me.TabEdit.TabIndex = 0
        Me.TabEdit.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabEditTXT, Me.TabEditCSV})
        '
        'TabEditTXT
        '
        Me.TabEditTXT.Controls.Add(Me.RichEditControl1)
        Me.TabEditTXT.Name = "TabEditTXT"
        Me.TabEditTXT.Size = New System.Drawing.Size(1029, 191)
        Me.TabEditTXT.Text = "-----"
        '
        'RichEditControl1
        '
        Me.RichEditControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichEditControl1.Location = New System.Drawing.Point(0, 0)
        Me.RichEditControl1.Name = "RichEditControl1"
        Me.RichEditControl1.Size = New System.Drawing.Size(1029, 191)
        Me.RichEditControl1.TabIndex = 0
        '
        'TabEditCSV
        '
        Me.TabEditCSV.Controls.Add(Me.SpreadsheetControl1)
        Me.TabEditCSV.Name = "TabEditCSV"
        Me.TabEditCSV.Size = New System.Drawing.Size(1029, 191)
        Me.TabEditCSV.Text = "-----"
        '
        'SpreadsheetControl1
        '
        Me.SpreadsheetControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpreadsheetControl1.Location = New System.Drawing.Point(0, 0)
        Me.SpreadsheetControl1.Name = "SpreadsheetControl1"
        Me.SpreadsheetControl1.Size = New System.Drawing.Size(1029, 191)
        Me.SpreadsheetControl1.TabIndex = 0
        '
        'FormCyveNia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 800)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.ribbonStatusBar)
        Me.Controls.Add(Me.ribbonControl)
        Me.Name = "FormCyveNia"
        Me.Ribbon = Me.ribbonControl
        Me.StatusBar = Me.ribbonStatusBar
        Me.Text = "CyveNia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ribbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBoxIZZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBoxPE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxPE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditTermicas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRadioGroupModos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextPE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcR21BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeListAnalisis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAux, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chartControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvR21BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvBeneficio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvBeneficiosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chBeneficio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvENS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvENSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chENS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvGeneracion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvGeneracionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chGeneracion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvConsumo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pvConsumoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chConsumo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        Me.SplitContainerControl3.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPageConsola.ResumeLayout(False)
        Me.XtraTabPageLog.ResumeLayout(False)
        Me.XtraTabPageGV.ResumeLayout(False)
        Me.XtraTabPageGV21.ResumeLayout(False)
        Me.XtraTabPagePV.ResumeLayout(False)
        Me.SplitContainerAnalisis.ResumeLayout(False)
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.XtraTabPageAnalisisR21.ResumeLayout(False)
        Me.SplitContainerControl4.ResumeLayout(False)
        Me.PanelControl3.ResumeLayout(False)
        Me.XtraTabPageBeneficios.ResumeLayout(False)
        Me.SplitContainerControl5.ResumeLayout(False)
        Me.PanelControl4.ResumeLayout(False)
        Me.XtraTabPageENS.ResumeLayout(False)
        Me.SplitContainerControl6.ResumeLayout(False)
        Me.PanelControl5.ResumeLayout(False)
        Me.XtraTabPageGeneracion.ResumeLayout(False)
        Me.SplitContainerControl7.ResumeLayout(False)
        Me.PanelControl6.ResumeLayout(False)
        Me.XtraTabPageConsumo.ResumeLayout(False)
        Me.SplitContainerControl8.ResumeLayout(False)
        Me.PanelControl7.ResumeLayout(False)
        Me.TabEdit.ResumeLayout(False)
        Me.TabEditTXT.ResumeLayout(False)
        Me.TabEditCSV.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

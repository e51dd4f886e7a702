''' <summary>
''' A dialog that collects a base and an alternative simulation file path and shows the cost values
''' read-only. The constructor resolves the base path; in anonymous mode it limits it to one of two
''' fixed files under config.xPlanDir and disables the base browse button. Each browse button writes
''' the chosen file name into its label. The accept button reads both labels back into casobase and
''' alternativo and closes the form.
''' </summary>
Public Class CargarSimulacionesVMdb21
    Public config As config
    Public casobase As String
    Public alternativo As String
    Public costo As costo
    Public ModoAnonimo As Boolean

    Public Sub New(ByRef config As config, ByRef c1 As String, ByRef c2 As String, ByRef MyCosto As costo, ByVal MyModoAnonimo As Boolean)
        InitializeComponent()

        Me.config = config
        costo = MyCosto
        casobase = c1
        ModoAnonimo = MyModoAnonimo

        ' In anonymous mode, any c1 other than exactly "C1-5izz.VMdb21" falls back to "C1.VMdb21"
        ' under xPlanDir, so c1 = "X.VMdb21" yields xPlanDir & "C1.VMdb21".
        If ModoAnonimo Then
            If c1 = "C1-5izz.VMdb21" Then
                casobase = config.xPlanDir & "C1-5izz.VMdb21"
            Else
                casobase = config.xPlanDir & "C1.VMdb21"
            End If

            ButtonC1.Enabled = False
        Else
            ' Outside anonymous mode, c1 is kept as given, except that the bare name
            ' "C1-5izz.VMdb21" gets the xPlanDir prefix.
            casobase = c1
            If c1 = "C1-5izz.VMdb21" Then casobase = config.xPlanDir & "C1-5izz.VMdb21"
        End If

        alternativo = c2

        ' In anonymous mode the label shows only the file name, and the accept handler compares
        ' against this exact text. Otherwise it shows the path the accept handler takes.
        If Not ModoAnonimo Then
            LabelControl1.Text = casobase
        ElseIf c1 = "C1-5izz.VMdb21" Then
            LabelControl1.Text = "C1-5izz.VMdb21"
        Else
            LabelControl1.Text = "C1.VMdb21"
        End If
        LabelControl2.Text = c2

        ' The cost boxes are filled from costo and then made read-only, so this dialog never edits
        ' the costs.
        TextEditCostoFalla.Enabled = True
        TextEditCostoCarbon.Enabled = True
        TextEditCostoFuelOil.Enabled = True
        TextEditCostoGasOil.Enabled = True
        TextEditCostoGas.Enabled = True

        TextEditCostoFalla.Text = CStr(Me.costo.Falla)
        TextEditCostoCarbon.Text = CStr(Me.costo.Carbon)
        TextEditCostoFuelOil.Text = CStr(Me.costo.FuelOil)
        TextEditCostoGasOil.Text = CStr(Me.costo.GasOil)
        TextEditCostoGas.Text = CStr(Me.costo.Gas)


        TextEditCostoFalla.Properties.ReadOnly = True
        TextEditCostoCarbon.Properties.ReadOnly = True
        TextEditCostoFuelOil.Properties.ReadOnly = True
        TextEditCostoGasOil.Properties.ReadOnly = True
        TextEditCostoGas.Properties.ReadOnly = True
    End Sub
    ''' <summary>
    ''' Only the label changes here; casobase is not updated until the accept handler runs.
    ''' </summary>
    Private Sub ButtonC1_Click(sender As Object, e As EventArgs) Handles ButtonC1.Click
        Dim dialogo As Windows.Forms.OpenFileDialog = FuncionesGenerales.CrearOpenFileDialogVMdb21(config)

        Dim Resultado As DialogResult = dialogo.ShowDialog()

        If Resultado.Equals(DialogResult.OK) Then
            LabelControl1.Text = dialogo.FileName
        End If
    End Sub

    Private Sub ButtonC2_Click(sender As Object, e As EventArgs) Handles ButtonC2.Click
        Dim dialogo As Windows.Forms.OpenFileDialog = FuncionesGenerales.CrearOpenFileDialogVMdb21(config)
        Dim Resultado As DialogResult = dialogo.ShowDialog()

        If Resultado.Equals(DialogResult.OK) Then
            LabelControl2.Text = dialogo.FileName
        End If
    End Sub

    ''' <summary>
    ''' Anonymous mode rebuilds the path from the fixed names, so only an exact label match selects
    ''' "C1-5izz.VMdb21". Closing the form any other way leaves the fields as the constructor set
    ''' them.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If ModoAnonimo Then
            casobase = config.xPlanDir & "C1.VMdb21"
            If LabelControl1.Text = "C1-5izz.VMdb21" Then casobase = config.xPlanDir & "C1-5izz.VMdb21"
        Else
            casobase = LabelControl1.Text
        End If

        alternativo = LabelControl2.Text
        Me.Close()
    End Sub
End Class

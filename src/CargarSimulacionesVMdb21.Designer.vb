<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CargarSimulacionesVMdb21
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonC1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonC2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEditCostoFalla = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditCostoGas = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditCostoCarbon = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditCostoFuelOil = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditCostoGasOil = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TextEditCostoFalla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditCostoGas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditCostoCarbon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditCostoFuelOil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditCostoGasOil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonC1
        '
        Me.ButtonC1.Location = New System.Drawing.Point(12, 12)
        Me.ButtonC1.Name = "ButtonC1"
        Me.ButtonC1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonC1.TabIndex = 0
        Me.ButtonC1.Text = "Caso Base"
        '
        'ButtonC2
        '
        Me.ButtonC2.Location = New System.Drawing.Point(12, 49)
        Me.ButtonC2.Name = "ButtonC2"
        Me.ButtonC2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonC2.TabIndex = 1
        Me.ButtonC2.Text = "Alternativa"
        '
        'LabelControl1
        '
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.LabelControl1.Location = New System.Drawing.Point(93, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(460, 23)
        Me.LabelControl1.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.LabelControl2.Location = New System.Drawing.Point(93, 49)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(460, 23)
        Me.LabelControl2.TabIndex = 3
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(467, 194)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.Text = "Aceptar"
        '
        'TextEditCostoFalla
        '
        Me.TextEditCostoFalla.EditValue = "-1500"
        Me.TextEditCostoFalla.Location = New System.Drawing.Point(222, 87)
        Me.TextEditCostoFalla.Name = "TextEditCostoFalla"
        Me.TextEditCostoFalla.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextEditCostoFalla.Properties.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.TextEditCostoFalla.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditCostoFalla.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditCostoFalla.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEditCostoFalla.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.TextEditCostoFalla.Properties.DisplayFormat.FormatString = "n2"
        Me.TextEditCostoFalla.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoFalla.Properties.EditFormat.FormatString = "n2"
        Me.TextEditCostoFalla.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoFalla.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditCostoFalla.Size = New System.Drawing.Size(60, 22)
        Me.TextEditCostoFalla.TabIndex = 5
        '
        'TextEditCostoGas
        '
        Me.TextEditCostoGas.EditValue = "-5.2"
        Me.TextEditCostoGas.Location = New System.Drawing.Point(222, 114)
        Me.TextEditCostoGas.Name = "TextEditCostoGas"
        Me.TextEditCostoGas.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextEditCostoGas.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditCostoGas.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditCostoGas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEditCostoGas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.TextEditCostoGas.Properties.DisplayFormat.FormatString = "n2"
        Me.TextEditCostoGas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoGas.Properties.EditFormat.FormatString = "n2"
        Me.TextEditCostoGas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoGas.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditCostoGas.Size = New System.Drawing.Size(60, 22)
        Me.TextEditCostoGas.TabIndex = 6
        '
        'TextEditCostoCarbon
        '
        Me.TextEditCostoCarbon.EditValue = "-120"
        Me.TextEditCostoCarbon.Location = New System.Drawing.Point(222, 141)
        Me.TextEditCostoCarbon.Name = "TextEditCostoCarbon"
        Me.TextEditCostoCarbon.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextEditCostoCarbon.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditCostoCarbon.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditCostoCarbon.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEditCostoCarbon.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.TextEditCostoCarbon.Properties.DisplayFormat.FormatString = "n2"
        Me.TextEditCostoCarbon.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoCarbon.Properties.EditFormat.FormatString = "n2"
        Me.TextEditCostoCarbon.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoCarbon.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditCostoCarbon.Size = New System.Drawing.Size(60, 22)
        Me.TextEditCostoCarbon.TabIndex = 7
        '
        'TextEditCostoFuelOil
        '
        Me.TextEditCostoFuelOil.EditValue = "-250"
        Me.TextEditCostoFuelOil.Location = New System.Drawing.Point(222, 168)
        Me.TextEditCostoFuelOil.Name = "TextEditCostoFuelOil"
        Me.TextEditCostoFuelOil.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextEditCostoFuelOil.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditCostoFuelOil.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditCostoFuelOil.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEditCostoFuelOil.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.TextEditCostoFuelOil.Properties.DisplayFormat.FormatString = "n2"
        Me.TextEditCostoFuelOil.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoFuelOil.Properties.EditFormat.FormatString = "n2"
        Me.TextEditCostoFuelOil.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoFuelOil.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditCostoFuelOil.Size = New System.Drawing.Size(60, 22)
        Me.TextEditCostoFuelOil.TabIndex = 8
        '
        'TextEditCostoGasOil
        '
        Me.TextEditCostoGasOil.EditValue = "-300"
        Me.TextEditCostoGasOil.Location = New System.Drawing.Point(222, 195)
        Me.TextEditCostoGasOil.Name = "TextEditCostoGasOil"
        Me.TextEditCostoGasOil.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextEditCostoGasOil.Properties.Appearance.Options.UseBackColor = True
        Me.TextEditCostoGasOil.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEditCostoGasOil.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEditCostoGasOil.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.TextEditCostoGasOil.Properties.DisplayFormat.FormatString = "n2"
        Me.TextEditCostoGasOil.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoGasOil.Properties.EditFormat.FormatString = "n2"
        Me.TextEditCostoGasOil.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEditCostoGasOil.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEditCostoGasOil.Size = New System.Drawing.Size(60, 22)
        Me.TextEditCostoGasOil.TabIndex = 9
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(94, 90)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(111, 13)
        Me.LabelControl3.TabIndex = 10
        Me.LabelControl3.Text = "Costo Falla [U$S/MWh]"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(94, 117)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(110, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "Costo Gas [U$S/MBTU]"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(94, 144)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "Costo Carbón [U$S/ton]"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(94, 171)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "Costo Fuel Oil [U$S/ton]"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(94, 200)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Costo Gas Oil [U$S/m3]"
        '
        'CargarSimulacionesVMdb21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 239)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.TextEditCostoGasOil)
        Me.Controls.Add(Me.TextEditCostoFuelOil)
        Me.Controls.Add(Me.TextEditCostoCarbon)
        Me.Controls.Add(Me.TextEditCostoGas)
        Me.Controls.Add(Me.TextEditCostoFalla)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ButtonC2)
        Me.Controls.Add(Me.ButtonC1)
        Me.Name = "CargarSimulacionesVMdb21"
        Me.Text = "Cargar Simulaciones a Analizar [*.VMdb21]"
        CType(Me.TextEditCostoFalla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditCostoGas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditCostoCarbon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditCostoFuelOil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditCostoGasOil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonC1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonC2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEditCostoFalla As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditCostoGas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditCostoCarbon As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditCostoFuelOil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditCostoGasOil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl

End Class

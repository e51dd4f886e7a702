Option Strict Off
Option Explicit On

Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As New ds()
        Dim type As New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As New Global.System.IO.MemoryStream()
            Dim s2 As New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Function TieneResultados() As Boolean
        If RTOT.Count > 0 Then
            TieneResultados = True
        Else
            TieneResultados = False
        End If
    End Function

    Private Property conCambios As Boolean
    Public Property ResultadosR21 As Boolean
        Get
            Return _ResultadosR21
        End Get
        Set(value As Boolean)
            _ResultadosR21 = value
        End Set
    End Property
    Dim _ResultadosR21 As Boolean
    Public Property CasoBase As Integer
    Public Function NumeroCasos() As Integer()
        Dim query = (From c In RTOT Select c.Caso).Distinct
        Dim numero As Integer = query.Count
        Dim lista(numero - 1) As Integer
        Dim pos As Integer = 0
        For Each c As Byte In query
            lista(pos) = c
            pos += 1
        Next
        Return lista
    End Function
    Public Function GuardadaComoBase() As Boolean
        Dim fila As ds.PARAMRow = PARAM.FindByparam("CASOBASE")
        GuardadaComoBase = False
        If Not (IsNothing(fila)) Then
            If fila.val_num = 1 Then
                GuardadaComoBase = True
                CasoBase = 1
            End If
        End If
    End Function
    Public Sub HacerBase()
        Me.PARAM.BeginLoadData()
        Dim listaCasos As Integer() = NumeroCasos()
        If listaCasos.Count = 1 AndAlso listaCasos(0) = 1 Then
            Dim fila As ds.PARAMRow = PARAM.FindByparam("CASOBASE")
            If IsNothing(fila) Then
                fila = PARAM.NewPARAMRow
                With fila
                    .param = "CASOBASE"
                    .val_num = 1
                    CasoBase = 1
                    PARAM.AddPARAMRow(fila)
                End With
            Else
                fila.val_num = 1
                CasoBase = 1
            End If
        End If
        Me.PARAM.EndLoadData()
    End Sub
    Public Sub RTOTtoRTOTr21(ByRef rtot As ds.RTOTDataTable, ByRef rtot21 As ds.RTOTR21DataTable, ByRef SEMEs As AdministradorArchivos.semmes)
        For Each fila As ds.RTOTRow In rtot.Rows
            Dim newfila As ds.RTOTR21Row = rtot21.NewRTOTR21Row
            newfila.BTipo = fila.BTipo
            newfila.Caso = fila.Caso
            newfila.Anio = fila.Anio
            newfila.Izz = fila.Izz
            newfila.Tipo = fila.Tipo
            newfila.Id1 = fila.Id1
            newfila.Id2 = fila.Id2
            newfila.Id3 = fila.Id3
            newfila.VAR = fila.VAR
            newfila.UNI = fila.UNI
            newfila.RCAL = fila.RCAL
            newfila.Banda = fila.Banda
            For s As Integer = 1 To 52
                Dim listMES As List(Of Object) = SEMEs.SemMes(s)
                For i As Integer = 0 To listMES.Count - 1
                    Dim mes As Integer = listMES(i).mes
                    Dim coeficiente As Single = listMES(i).coef
                    Dim nombreMES As String = FuncionesGenerales.NombreMes(mes)
                    Dim nombreSEMANA As String = FuncionesGenerales.NombreSE(s)
                    newfila(nombreMES) += fila(nombreSEMANA) * coeficiente
                Next
            Next
            Select Case newfila.UNI
                Case "$/MWh", "MW" 'Distinguir: Dividir por número de semanas del mes.
                    For mes As Integer = 1 To 12
                        Dim nombreMES As String = FuncionesGenerales.NombreMes(mes)
                        If SEMEs.SumSMES(mes, 0) = 0 Then
                            DevExpress.XtraEditors.XtraMessageBox.Show("Error en coeficiente SEMMES")
                        Else
                            newfila(nombreMES) /= SEMEs.SumSMES(mes, 0)
                        End If
                    Next
            End Select
            rtot21.AddRTOTR21Row(newfila)
        Next
    End Sub
    Friend Sub MarcarConCambios()
        conCambios = True
    End Sub
    Friend Sub DesmarcarConCambios()
        conCambios = False
    End Sub
    Friend Function TieneCambios() As Boolean
        Return conCambios
    End Function
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IdBHDataTable
        Inherits Global.System.Data.TypedTableBase(Of IdBHRow)
        
        Private columnCaso As Global.System.Data.DataColumn
        
        Private columnAnio As Global.System.Data.DataColumn
        
        Private columnizz As Global.System.Data.DataColumn
        
        Private columnBtipo As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnId1 As Global.System.Data.DataColumn
        
        Private columnId2 As Global.System.Data.DataColumn
        
        Private columnId3 As Global.System.Data.DataColumn
        
        Private columnVAR As Global.System.Data.DataColumn
        
        Private columnUNI As Global.System.Data.DataColumn
        
        Private columnRcal As Global.System.Data.DataColumn
        
        Private columnAX As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnSE As Global.System.Data.DataColumn
        
        Private columnX As Global.System.Data.DataColumn
        
        Private columnsPE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IdBH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property izzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnizz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BtipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnId1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnId2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnId3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RcalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IdBHRow
            Get
                Return CType(Me.Rows(index),IdBHRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBHRowChanging As IdBHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBHRowChanged As IdBHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBHRowDeleting As IdBHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBHRowDeleted As IdBHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddIdBHRow(ByVal row As IdBHRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddIdBHRow( _
                    ByVal Caso As Integer,  _
                    ByVal Anio As Integer,  _
                    ByVal izz As Integer,  _
                    ByVal Btipo As String,  _
                    ByVal Tipo As String,  _
                    ByVal Id1 As String,  _
                    ByVal Id2 As String,  _
                    ByVal Id3 As String,  _
                    ByVal VAR As String,  _
                    ByVal UNI As String,  _
                    ByVal Rcal As String,  _
                    ByVal AX As String,  _
                    ByVal BH As Short,  _
                    ByVal SE As Short,  _
                    ByVal X As Single,  _
                    ByVal sPE As Short) As IdBHRow
            Dim rowIdBHRow As IdBHRow = CType(Me.NewRow,IdBHRow)
            Dim columnValuesArray() As Object = New Object() {Caso, Anio, izz, Btipo, Tipo, Id1, Id2, Id3, VAR, UNI, Rcal, AX, BH, SE, X, sPE}
            rowIdBHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIdBHRow)
            Return rowIdBHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IdBHDataTable = CType(MyBase.Clone,IdBHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IdBHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCaso = MyBase.Columns("Caso")
            Me.columnAnio = MyBase.Columns("Anio")
            Me.columnizz = MyBase.Columns("izz")
            Me.columnBtipo = MyBase.Columns("BTipo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnId1 = MyBase.Columns("Id1")
            Me.columnId2 = MyBase.Columns("Id2")
            Me.columnId3 = MyBase.Columns("Id3")
            Me.columnVAR = MyBase.Columns("VAR")
            Me.columnUNI = MyBase.Columns("UNI")
            Me.columnRcal = MyBase.Columns("RCAL")
            Me.columnAX = MyBase.Columns("AX")
            Me.columnBH = MyBase.Columns("BH")
            Me.columnSE = MyBase.Columns("SE")
            Me.columnX = MyBase.Columns("X")
            Me.columnsPE = MyBase.Columns("sPE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCaso = New Global.System.Data.DataColumn("Caso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaso)
            Me.columnAnio = New Global.System.Data.DataColumn("Anio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnio)
            Me.columnizz = New Global.System.Data.DataColumn("izz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnizz)
            Me.columnBtipo = New Global.System.Data.DataColumn("BTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBtipo.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Btipo")
            Me.columnBtipo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "BtipoColumn")
            Me.columnBtipo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnBtipo")
            Me.columnBtipo.ExtendedProperties.Add("Generator_UserColumnName", "BTipo")
            MyBase.Columns.Add(Me.columnBtipo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnId1 = New Global.System.Data.DataColumn("Id1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId1)
            Me.columnId2 = New Global.System.Data.DataColumn("Id2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId2)
            Me.columnId3 = New Global.System.Data.DataColumn("Id3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId3)
            Me.columnVAR = New Global.System.Data.DataColumn("VAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAR)
            Me.columnUNI = New Global.System.Data.DataColumn("UNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNI)
            Me.columnRcal = New Global.System.Data.DataColumn("RCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnRcal.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Rcal")
            Me.columnRcal.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "RcalColumn")
            Me.columnRcal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnRcal")
            Me.columnRcal.ExtendedProperties.Add("Generator_UserColumnName", "RCAL")
            MyBase.Columns.Add(Me.columnRcal)
            Me.columnAX = New Global.System.Data.DataColumn("AX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAX)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnSE = New Global.System.Data.DataColumn("SE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE)
            Me.columnX = New Global.System.Data.DataColumn("X", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX)
            Me.columnsPE = New Global.System.Data.DataColumn("sPE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsPE)
            Me.columnId1.AllowDBNull = false
            Me.columnId2.AllowDBNull = false
            Me.columnId3.AllowDBNull = false
            Me.columnVAR.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewIdBHRow() As IdBHRow
            Return CType(Me.NewRow,IdBHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IdBHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IdBHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IdBHRowChangedEvent) Is Nothing) Then
                RaiseEvent IdBHRowChanged(Me, New IdBHRowChangeEvent(CType(e.Row,IdBHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IdBHRowChangingEvent) Is Nothing) Then
                RaiseEvent IdBHRowChanging(Me, New IdBHRowChangeEvent(CType(e.Row,IdBHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IdBHRowDeletedEvent) Is Nothing) Then
                RaiseEvent IdBHRowDeleted(Me, New IdBHRowChangeEvent(CType(e.Row,IdBHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IdBHRowDeletingEvent) Is Nothing) Then
                RaiseEvent IdBHRowDeleting(Me, New IdBHRowChangeEvent(CType(e.Row,IdBHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveIdBHRow(ByVal row As IdBHRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

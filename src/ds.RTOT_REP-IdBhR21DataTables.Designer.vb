Option Strict Off
Option Explicit On

Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RTOT_REPDataTable
        Inherits Global.System.Data.TypedTableBase(Of RTOT_REPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBTipo = New Global.System.Data.DataColumn("BTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTipo)
            Me.columnCaso = New Global.System.Data.DataColumn("Caso", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaso)
            Me.columnAnio = New Global.System.Data.DataColumn("Anio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnio)
            Me.columnIzz = New Global.System.Data.DataColumn("Izz", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzz)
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
            Me.columnRCAL = New Global.System.Data.DataColumn("RCAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCAL)
            Me.columnBanda = New Global.System.Data.DataColumn("Banda", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanda)
            Me.columnSE01 = New Global.System.Data.DataColumn("SE01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE01)
            Me.columnSE02 = New Global.System.Data.DataColumn("SE02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE02)
            Me.columnSE03 = New Global.System.Data.DataColumn("SE03", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE03)
            Me.columnSE04 = New Global.System.Data.DataColumn("SE04", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE04)
            Me.columnSE05 = New Global.System.Data.DataColumn("SE05", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE05)
            Me.columnSE06 = New Global.System.Data.DataColumn("SE06", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE06)
            Me.columnSE07 = New Global.System.Data.DataColumn("SE07", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE07)
            Me.columnSE08 = New Global.System.Data.DataColumn("SE08", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE08)
            Me.columnSE09 = New Global.System.Data.DataColumn("SE09", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE09)
            Me.columnSE10 = New Global.System.Data.DataColumn("SE10", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE10)
            Me.columnSE11 = New Global.System.Data.DataColumn("SE11", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE11)
            Me.columnSE12 = New Global.System.Data.DataColumn("SE12", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE12)
            Me.columnSE13 = New Global.System.Data.DataColumn("SE13", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE13)
            Me.columnSE14 = New Global.System.Data.DataColumn("SE14", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE14)
            Me.columnSE15 = New Global.System.Data.DataColumn("SE15", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE15)
            Me.columnSE16 = New Global.System.Data.DataColumn("SE16", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE16)
            Me.columnSE17 = New Global.System.Data.DataColumn("SE17", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE17)
            Me.columnSE18 = New Global.System.Data.DataColumn("SE18", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE18)
            Me.columnSE19 = New Global.System.Data.DataColumn("SE19", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE19)
            Me.columnSE20 = New Global.System.Data.DataColumn("SE20", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE20)
            Me.columnSE21 = New Global.System.Data.DataColumn("SE21", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE21)
            Me.columnSE22 = New Global.System.Data.DataColumn("SE22", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE22)
            Me.columnSE23 = New Global.System.Data.DataColumn("SE23", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE23)
            Me.columnSE24 = New Global.System.Data.DataColumn("SE24", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE24)
            Me.columnSE25 = New Global.System.Data.DataColumn("SE25", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE25)
            Me.columnSE26 = New Global.System.Data.DataColumn("SE26", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE26)
            Me.columnSE27 = New Global.System.Data.DataColumn("SE27", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE27)
            Me.columnSE28 = New Global.System.Data.DataColumn("SE28", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE28)
            Me.columnSE29 = New Global.System.Data.DataColumn("SE29", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE29)
            Me.columnSE30 = New Global.System.Data.DataColumn("SE30", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE30)
            Me.columnSE31 = New Global.System.Data.DataColumn("SE31", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE31)
            Me.columnSE32 = New Global.System.Data.DataColumn("SE32", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE32)
            Me.columnSE33 = New Global.System.Data.DataColumn("SE33", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE33)
            Me.columnSE34 = New Global.System.Data.DataColumn("SE34", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE34)
            Me.columnSE35 = New Global.System.Data.DataColumn("SE35", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE35)
            Me.columnSE36 = New Global.System.Data.DataColumn("SE36", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE36)
            Me.columnSE37 = New Global.System.Data.DataColumn("SE37", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE37)
            Me.columnSE38 = New Global.System.Data.DataColumn("SE38", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE38)
            Me.columnSE39 = New Global.System.Data.DataColumn("SE39", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE39)
            Me.columnSE40 = New Global.System.Data.DataColumn("SE40", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE40)
            Me.columnSE41 = New Global.System.Data.DataColumn("SE41", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE41)
            Me.columnSE42 = New Global.System.Data.DataColumn("SE42", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE42)
            Me.columnSE43 = New Global.System.Data.DataColumn("SE43", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE43)
            Me.columnSE44 = New Global.System.Data.DataColumn("SE44", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE44)
            Me.columnSE45 = New Global.System.Data.DataColumn("SE45", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE45)
            Me.columnSE46 = New Global.System.Data.DataColumn("SE46", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE46)
            Me.columnSE47 = New Global.System.Data.DataColumn("SE47", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE47)
            Me.columnSE48 = New Global.System.Data.DataColumn("SE48", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE48)
            Me.columnSE49 = New Global.System.Data.DataColumn("SE49", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE49)
            Me.columnSE50 = New Global.System.Data.DataColumn("SE50", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE50)
            Me.columnSE51 = New Global.System.Data.DataColumn("SE51", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE51)
            Me.columnSE52 = New Global.System.Data.DataColumn("SE52", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSE52)
            Me.columnPE = New Global.System.Data.DataColumn("PE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPE)
            Me.columnBTipo.DefaultValue = CType("---", String)
            Me.columnCaso.AllowDBNull = false
            Me.columnAnio.AllowDBNull = false
            Me.columnIzz.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnTipo.MaxLength = 255
            Me.columnId1.AllowDBNull = false
            Me.columnId1.MaxLength = 255
            Me.columnId2.AllowDBNull = false
            Me.columnId2.MaxLength = 255
            Me.columnId3.AllowDBNull = false
            Me.columnId3.MaxLength = 255
            Me.columnVAR.AllowDBNull = false
            Me.columnVAR.MaxLength = 255
            Me.columnUNI.AllowDBNull = false
            Me.columnUNI.MaxLength = 255
            Me.columnRCAL.AllowDBNull = false
            Me.columnRCAL.MaxLength = 255
            Me.columnBanda.AllowDBNull = false
            Me.columnSE01.DefaultValue = CType(0,Single)
            Me.columnSE02.DefaultValue = CType(0,Single)
            Me.columnSE03.DefaultValue = CType(0,Single)
            Me.columnSE04.DefaultValue = CType(0,Single)
            Me.columnSE05.DefaultValue = CType(0,Single)
            Me.columnSE06.DefaultValue = CType(0,Single)
            Me.columnSE07.DefaultValue = CType(0,Single)
            Me.columnSE08.DefaultValue = CType(0,Single)
            Me.columnSE09.DefaultValue = CType(0,Single)
            Me.columnSE10.DefaultValue = CType(0,Single)
            Me.columnSE11.DefaultValue = CType(0,Single)
            Me.columnSE12.DefaultValue = CType(0,Single)
            Me.columnSE13.DefaultValue = CType(0,Single)
            Me.columnSE14.DefaultValue = CType(0,Single)
            Me.columnSE15.DefaultValue = CType(0,Single)
            Me.columnSE16.DefaultValue = CType(0,Single)
            Me.columnSE17.DefaultValue = CType(0,Single)
            Me.columnSE18.DefaultValue = CType(0,Single)
            Me.columnSE19.DefaultValue = CType(0,Single)
            Me.columnSE20.DefaultValue = CType(0,Single)
            Me.columnSE21.DefaultValue = CType(0,Single)
            Me.columnSE22.DefaultValue = CType(0,Single)
            Me.columnSE23.DefaultValue = CType(0,Single)
            Me.columnSE24.DefaultValue = CType(0,Single)
            Me.columnSE25.DefaultValue = CType(0,Single)
            Me.columnSE26.DefaultValue = CType(0,Single)
            Me.columnSE27.DefaultValue = CType(0,Single)
            Me.columnSE28.DefaultValue = CType(0,Single)
            Me.columnSE29.DefaultValue = CType(0,Single)
            Me.columnSE30.DefaultValue = CType(0,Single)
            Me.columnSE31.DefaultValue = CType(0,Single)
            Me.columnSE32.DefaultValue = CType(0,Single)
            Me.columnSE33.DefaultValue = CType(0,Single)
            Me.columnSE34.DefaultValue = CType(0,Single)
            Me.columnSE35.DefaultValue = CType(0,Single)
            Me.columnSE36.DefaultValue = CType(0,Single)
            Me.columnSE37.DefaultValue = CType(0,Single)
            Me.columnSE38.DefaultValue = CType(0,Single)
            Me.columnSE39.DefaultValue = CType(0,Single)
            Me.columnSE40.DefaultValue = CType(0,Single)
            Me.columnSE41.DefaultValue = CType(0,Single)
            Me.columnSE42.DefaultValue = CType(0,Single)
            Me.columnSE43.DefaultValue = CType(0,Single)
            Me.columnSE44.DefaultValue = CType(0,Single)
            Me.columnSE45.DefaultValue = CType(0,Single)
            Me.columnSE46.DefaultValue = CType(0,Single)
            Me.columnSE47.DefaultValue = CType(0,Single)
            Me.columnSE48.DefaultValue = CType(0,Single)
            Me.columnSE49.DefaultValue = CType(0,Single)
            Me.columnSE50.DefaultValue = CType(0,Single)
            Me.columnSE51.DefaultValue = CType(0,Single)
            Me.columnSE52.DefaultValue = CType(0,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRTOT_REPRow() As RTOT_REPRow
            Return CType(Me.NewRow,RTOT_REPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RTOT_REPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RTOT_REPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RTOT_REPRowChangedEvent) Is Nothing) Then
                RaiseEvent RTOT_REPRowChanged(Me, New RTOT_REPRowChangeEvent(CType(e.Row,RTOT_REPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RTOT_REPRowChangingEvent) Is Nothing) Then
                RaiseEvent RTOT_REPRowChanging(Me, New RTOT_REPRowChangeEvent(CType(e.Row,RTOT_REPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RTOT_REPRowDeletedEvent) Is Nothing) Then
                RaiseEvent RTOT_REPRowDeleted(Me, New RTOT_REPRowChangeEvent(CType(e.Row,RTOT_REPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RTOT_REPRowDeletingEvent) Is Nothing) Then
                RaiseEvent RTOT_REPRowDeleting(Me, New RTOT_REPRowChangeEvent(CType(e.Row,RTOT_REPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRTOT_REPRow(ByVal row As RTOT_REPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ds = New ds()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RTOT_REPDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IdBhR21DataTable
        Inherits Global.System.Data.TypedTableBase(Of IdBhR21Row)
        
        Private columnCaso As Global.System.Data.DataColumn
        
        Private columnAnio As Global.System.Data.DataColumn
        
        Private columnizz As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnId1 As Global.System.Data.DataColumn
        
        Private columnId2 As Global.System.Data.DataColumn
        
        Private columnId3 As Global.System.Data.DataColumn
        
        Private columnVAR As Global.System.Data.DataColumn
        
        Private columnUNI As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnMES As Global.System.Data.DataColumn
        
        Private columnX As Global.System.Data.DataColumn
        
        Private columnsPE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IdBhR21"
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
        Public ReadOnly Property BHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMES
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IdBhR21Row
            Get
                Return CType(Me.Rows(index),IdBhR21Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBhR21RowChanging As IdBhR21RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBhR21RowChanged As IdBhR21RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBhR21RowDeleting As IdBhR21RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IdBhR21RowDeleted As IdBhR21RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddIdBhR21Row(ByVal row As IdBhR21Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class

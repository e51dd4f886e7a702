Option Strict Off
Option Explicit On

Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RTOTDataTable
        Inherits Global.System.Data.TypedTableBase(Of RTOTRow)
        
        Private columnBTipo As Global.System.Data.DataColumn
        
        Private columnCaso As Global.System.Data.DataColumn
        
        Private columnAnio As Global.System.Data.DataColumn
        
        Private columnIzz As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnId1 As Global.System.Data.DataColumn
        
        Private columnId2 As Global.System.Data.DataColumn
        
        Private columnId3 As Global.System.Data.DataColumn
        
        Private columnVAR As Global.System.Data.DataColumn
        
        Private columnUNI As Global.System.Data.DataColumn
        
        Private columnRCAL As Global.System.Data.DataColumn
        
        Private columnBanda As Global.System.Data.DataColumn
        
        Private columnSE01 As Global.System.Data.DataColumn
        
        Private columnSE02 As Global.System.Data.DataColumn
        
        Private columnSE03 As Global.System.Data.DataColumn
        
        Private columnSE04 As Global.System.Data.DataColumn
        
        Private columnSE05 As Global.System.Data.DataColumn
        
        Private columnSE06 As Global.System.Data.DataColumn
        
        Private columnSE07 As Global.System.Data.DataColumn
        
        Private columnSE08 As Global.System.Data.DataColumn
        
        Private columnSE09 As Global.System.Data.DataColumn
        
        Private columnSE10 As Global.System.Data.DataColumn
        
        Private columnSE11 As Global.System.Data.DataColumn
        
        Private columnSE12 As Global.System.Data.DataColumn
        
        Private columnSE13 As Global.System.Data.DataColumn
        
        Private columnSE14 As Global.System.Data.DataColumn
        
        Private columnSE15 As Global.System.Data.DataColumn
        
        Private columnSE16 As Global.System.Data.DataColumn
        
        Private columnSE17 As Global.System.Data.DataColumn
        
        Private columnSE18 As Global.System.Data.DataColumn
        
        Private columnSE19 As Global.System.Data.DataColumn
        
        Private columnSE20 As Global.System.Data.DataColumn
        
        Private columnSE21 As Global.System.Data.DataColumn
        
        Private columnSE22 As Global.System.Data.DataColumn
        
        Private columnSE23 As Global.System.Data.DataColumn
        
        Private columnSE24 As Global.System.Data.DataColumn
        
        Private columnSE25 As Global.System.Data.DataColumn
        
        Private columnSE26 As Global.System.Data.DataColumn
        
        Private columnSE27 As Global.System.Data.DataColumn
        
        Private columnSE28 As Global.System.Data.DataColumn
        
        Private columnSE29 As Global.System.Data.DataColumn
        
        Private columnSE30 As Global.System.Data.DataColumn
        
        Private columnSE31 As Global.System.Data.DataColumn
        
        Private columnSE32 As Global.System.Data.DataColumn
        
        Private columnSE33 As Global.System.Data.DataColumn
        
        Private columnSE34 As Global.System.Data.DataColumn
        
        Private columnSE35 As Global.System.Data.DataColumn
        
        Private columnSE36 As Global.System.Data.DataColumn
        
        Private columnSE37 As Global.System.Data.DataColumn
        
        Private columnSE38 As Global.System.Data.DataColumn
        
        Private columnSE39 As Global.System.Data.DataColumn
        
        Private columnSE40 As Global.System.Data.DataColumn
        
        Private columnSE41 As Global.System.Data.DataColumn
        
        Private columnSE42 As Global.System.Data.DataColumn
        
        Private columnSE43 As Global.System.Data.DataColumn
        
        Private columnSE44 As Global.System.Data.DataColumn
        
        Private columnSE45 As Global.System.Data.DataColumn
        
        Private columnSE46 As Global.System.Data.DataColumn
        
        Private columnSE47 As Global.System.Data.DataColumn
        
        Private columnSE48 As Global.System.Data.DataColumn
        
        Private columnSE49 As Global.System.Data.DataColumn
        
        Private columnSE50 As Global.System.Data.DataColumn
        
        Private columnSE51 As Global.System.Data.DataColumn
        
        Private columnSE52 As Global.System.Data.DataColumn
        
        Private columnPE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RTOT"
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
        Public ReadOnly Property BTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTipo
            End Get
        End Property
        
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
        Public ReadOnly Property IzzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzz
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
        Public ReadOnly Property RCALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SE52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RTOTRow
            Get
                Return CType(Me.Rows(index),RTOTRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOTRowChanging As RTOTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOTRowChanged As RTOTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOTRowDeleting As RTOTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOTRowDeleted As RTOTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRTOTRow(ByVal row As RTOTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRTOTRow(ByVal BTipo As String, ByVal Caso As Byte, ByVal Anio As Short, ByVal Izz As Short, ByVal Tipo As String, ByVal Id1 As String, ByVal Id2 As String, ByVal Id3 As String, ByVal VAR As String, ByVal UNI As String, ByVal RCAL As String, ByVal Banda As Short, ByVal SE01 As Single, ByVal SE02 As Single, ByVal SE03 As Single, ByVal SE04 As Single, ByVal SE05 As Single, ByVal SE06 As Single, ByVal SE07 As Single, ByVal SE08 As Single, ByVal SE09 As Single, ByVal SE10 As Single, ByVal SE11 As Single, ByVal SE12 As Single, ByVal SE13 As Single, ByVal SE14 As Single, ByVal SE15 As Single, ByVal SE16 As Single, ByVal SE17 As Single, ByVal SE18 As Single, ByVal SE19 As Single, ByVal SE20 As Single, ByVal SE21 As Single, ByVal SE22 As Single, ByVal SE23 As Single, ByVal SE24 As Single, ByVal SE25 As Single, ByVal SE26 As Single, ByVal SE27 As Single, ByVal SE28 As Single, ByVal SE29 As Single, ByVal SE30 As Single, ByVal SE31 As Single, ByVal SE32 As Single, ByVal SE33 As Single, ByVal SE34 As Single, ByVal SE35 As Single, ByVal SE36 As Single, ByVal SE37 As Single, ByVal SE38 As Single, ByVal SE39 As Single, ByVal SE40 As Single, ByVal SE41 As Single, ByVal SE42 As Single, ByVal SE43 As Single, ByVal SE44 As Single, ByVal SE45 As Single, ByVal SE46 As Single, ByVal SE47 As Single, ByVal SE48 As Single, ByVal SE49 As Single, ByVal SE50 As Single, ByVal SE51 As Single, ByVal SE52 As Single, ByVal PE As Short) As RTOTRow
            Dim rowRTOTRow As RTOTRow = CType(Me.NewRow,RTOTRow)
            Dim columnValuesArray() As Object = New Object() {BTipo, Caso, Anio, Izz, Tipo, Id1, Id2, Id3, VAR, UNI, RCAL, Banda, SE01, SE02, SE03, SE04, SE05, SE06, SE07, SE08, SE09, SE10, SE11, SE12, SE13, SE14, SE15, SE16, SE17, SE18, SE19, SE20, SE21, SE22, SE23, SE24, SE25, SE26, SE27, SE28, SE29, SE30, SE31, SE32, SE33, SE34, SE35, SE36, SE37, SE38, SE39, SE40, SE41, SE42, SE43, SE44, SE45, SE46, SE47, SE48, SE49, SE50, SE51, SE52, PE}
            rowRTOTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRTOTRow)
            Return rowRTOTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RTOTDataTable = CType(MyBase.Clone,RTOTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RTOTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBTipo = MyBase.Columns("BTipo")
            Me.columnCaso = MyBase.Columns("Caso")
            Me.columnAnio = MyBase.Columns("Anio")
            Me.columnIzz = MyBase.Columns("Izz")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnId1 = MyBase.Columns("Id1")
            Me.columnId2 = MyBase.Columns("Id2")
            Me.columnId3 = MyBase.Columns("Id3")
            Me.columnVAR = MyBase.Columns("VAR")
            Me.columnUNI = MyBase.Columns("UNI")
            Me.columnRCAL = MyBase.Columns("RCAL")
            Me.columnBanda = MyBase.Columns("Banda")
            Me.columnSE01 = MyBase.Columns("SE01")
            Me.columnSE02 = MyBase.Columns("SE02")
            Me.columnSE03 = MyBase.Columns("SE03")
            Me.columnSE04 = MyBase.Columns("SE04")
            Me.columnSE05 = MyBase.Columns("SE05")
            Me.columnSE06 = MyBase.Columns("SE06")
            Me.columnSE07 = MyBase.Columns("SE07")
            Me.columnSE08 = MyBase.Columns("SE08")
            Me.columnSE09 = MyBase.Columns("SE09")
            Me.columnSE10 = MyBase.Columns("SE10")
            Me.columnSE11 = MyBase.Columns("SE11")
            Me.columnSE12 = MyBase.Columns("SE12")
            Me.columnSE13 = MyBase.Columns("SE13")
            Me.columnSE14 = MyBase.Columns("SE14")
            Me.columnSE15 = MyBase.Columns("SE15")
            Me.columnSE16 = MyBase.Columns("SE16")
            Me.columnSE17 = MyBase.Columns("SE17")
            Me.columnSE18 = MyBase.Columns("SE18")
            Me.columnSE19 = MyBase.Columns("SE19")
            Me.columnSE20 = MyBase.Columns("SE20")
            Me.columnSE21 = MyBase.Columns("SE21")
            Me.columnSE22 = MyBase.Columns("SE22")
            Me.columnSE23 = MyBase.Columns("SE23")
            Me.columnSE24 = MyBase.Columns("SE24")
            Me.columnSE25 = MyBase.Columns("SE25")
            Me.columnSE26 = MyBase.Columns("SE26")
            Me.columnSE27 = MyBase.Columns("SE27")
            Me.columnSE28 = MyBase.Columns("SE28")
            Me.columnSE29 = MyBase.Columns("SE29")
            Me.columnSE30 = MyBase.Columns("SE30")
            Me.columnSE31 = MyBase.Columns("SE31")
            Me.columnSE32 = MyBase.Columns("SE32")
            Me.columnSE33 = MyBase.Columns("SE33")
            Me.columnSE34 = MyBase.Columns("SE34")
            Me.columnSE35 = MyBase.Columns("SE35")
            Me.columnSE36 = MyBase.Columns("SE36")
            Me.columnSE37 = MyBase.Columns("SE37")
            Me.columnSE38 = MyBase.Columns("SE38")
            Me.columnSE39 = MyBase.Columns("SE39")
            Me.columnSE40 = MyBase.Columns("SE40")
            Me.columnSE41 = MyBase.Columns("SE41")
            Me.columnSE42 = MyBase.Columns("SE42")
            Me.columnSE43 = MyBase.Columns("SE43")
            Me.columnSE44 = MyBase.Columns("SE44")
            Me.columnSE45 = MyBase.Columns("SE45")
            Me.columnSE46 = MyBase.Columns("SE46")
            Me.columnSE47 = MyBase.Columns("SE47")
            Me.columnSE48 = MyBase.Columns("SE48")
            Me.columnSE49 = MyBase.Columns("SE49")
            Me.columnSE50 = MyBase.Columns("SE50")
            Me.columnSE51 = MyBase.Columns("SE51")
            Me.columnSE52 = MyBase.Columns("SE52")
            Me.columnPE = MyBase.Columns("PE")
        End Sub
        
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
            Me.columnBTipo.DefaultValue = CType("---",String)
            Me.columnTipo.MaxLength = 255
            Me.columnId1.MaxLength = 255
            Me.columnId2.MaxLength = 255
            Me.columnId3.MaxLength = 255
            Me.columnVAR.MaxLength = 255
            Me.columnUNI.MaxLength = 255
            Me.columnRCAL.MaxLength = 255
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
        Public Function NewRTOTRow() As RTOTRow
            Return CType(Me.NewRow,RTOTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RTOTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RTOTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RTOTRowChangedEvent) Is Nothing) Then
                RaiseEvent RTOTRowChanged(Me, New RTOTRowChangeEvent(CType(e.Row,RTOTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RTOTRowChangingEvent) Is Nothing) Then
                RaiseEvent RTOTRowChanging(Me, New RTOTRowChangeEvent(CType(e.Row,RTOTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RTOTRowDeletedEvent) Is Nothing) Then
                RaiseEvent RTOTRowDeleted(Me, New RTOTRowChangeEvent(CType(e.Row,RTOTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RTOTRowDeletingEvent) Is Nothing) Then
                RaiseEvent RTOTRowDeleting(Me, New RTOTRowChangeEvent(CType(e.Row,RTOTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRTOTRow(ByVal row As RTOTRow)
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
            attribute2.FixedValue = "RTOTDataTable"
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
    Partial Public Class PARAMDataTable
        Inherits Global.System.Data.TypedTableBase(Of PARAMRow)
        
        Private columnparam As Global.System.Data.DataColumn
        
        Private columnval_txt As Global.System.Data.DataColumn
        
        Private columnval_date As Global.System.Data.DataColumn
        
        Private columnval_num As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PARAM"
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
        Public ReadOnly Property paramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property val_txtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_txt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property val_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property val_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_num
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARAMRowChanging As PARAMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARAMRowChanged As PARAMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARAMRowDeleting As PARAMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARAMRowDeleted As PARAMRowChangeEventHandler
        
    End Class
    
End Class

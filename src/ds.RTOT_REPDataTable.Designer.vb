Option Strict Off
Option Explicit On

Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RTOT_REPDataTable
        Inherits Global.System.Data.TypedTableBase(Of RTOT_REPRow)
        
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
            Me.TableName = "RTOT_REP"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RTOT_REPRow
            Get
                Return CType(Me.Rows(index),RTOT_REPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOT_REPRowChanging As RTOT_REPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOT_REPRowChanged As RTOT_REPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOT_REPRowDeleting As RTOT_REPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RTOT_REPRowDeleted As RTOT_REPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRTOT_REPRow(ByVal row As RTOT_REPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRTOT_REPRow( _
                    ByVal BTipo As String,  _
                    ByVal Caso As Byte,  _
                    ByVal Anio As Short,  _
                    ByVal Izz As Short,  _
                    ByVal Tipo As String,  _
                    ByVal Id1 As String,  _
                    ByVal Id2 As String,  _
                    ByVal Id3 As String,  _
                    ByVal VAR As String,  _
                    ByVal UNI As String,  _
                    ByVal RCAL As String,  _
                    ByVal Banda As Short,  _
                    ByVal SE01 As Single,  _
                    ByVal SE02 As Single,  _
                    ByVal SE03 As Single,  _
                    ByVal SE04 As Single,  _
                    ByVal SE05 As Single,  _
                    ByVal SE06 As Single,  _
                    ByVal SE07 As Single,  _
                    ByVal SE08 As Single,  _
                    ByVal SE09 As Single,  _
                    ByVal SE10 As Single,  _
                    ByVal SE11 As Single,  _
                    ByVal SE12 As Single,  _
                    ByVal SE13 As Single,  _
                    ByVal SE14 As Single,  _
                    ByVal SE15 As Single,  _
                    ByVal SE16 As Single,  _
                    ByVal SE17 As Single,  _
                    ByVal SE18 As Single,  _
                    ByVal SE19 As Single,  _
                    ByVal SE20 As Single,  _
                    ByVal SE21 As Single,  _
                    ByVal SE22 As Single,  _
                    ByVal SE23 As Single,  _
                    ByVal SE24 As Single,  _
                    ByVal SE25 As Single,  _
                    ByVal SE26 As Single,  _
                    ByVal SE27 As Single,  _
                    ByVal SE28 As Single,  _
                    ByVal SE29 As Single,  _
                    ByVal SE30 As Single,  _
                    ByVal SE31 As Single,  _
                    ByVal SE32 As Single,  _
                    ByVal SE33 As Single,  _
                    ByVal SE34 As Single,  _
                    ByVal SE35 As Single,  _
                    ByVal SE36 As Single,  _
                    ByVal SE37 As Single,  _
                    ByVal SE38 As Single,  _
                    ByVal SE39 As Single,  _
                    ByVal SE40 As Single,  _
                    ByVal SE41 As Single,  _
                    ByVal SE42 As Single,  _
                    ByVal SE43 As Single,  _
                    ByVal SE44 As Single,  _
                    ByVal SE45 As Single,  _
                    ByVal SE46 As Single,  _
                    ByVal SE47 As Single,  _
                    ByVal SE48 As Single,  _
                    ByVal SE49 As Single,  _
                    ByVal SE50 As Single,  _
                    ByVal SE51 As Single,  _
                    ByVal SE52 As Single,  _
                    ByVal PE As Short) As RTOT_REPRow
            Dim rowRTOT_REPRow As RTOT_REPRow = CType(Me.NewRow,RTOT_REPRow)
            Dim columnValuesArray() As Object = New Object() {BTipo, Caso, Anio, Izz, Tipo, Id1, Id2, Id3, VAR, UNI, RCAL, Banda, SE01, SE02, SE03, SE04, SE05, SE06, SE07, SE08, SE09, SE10, SE11, SE12, SE13, SE14, SE15, SE16, SE17, SE18, SE19, SE20, SE21, SE22, SE23, SE24, SE25, SE26, SE27, SE28, SE29, SE30, SE31, SE32, SE33, SE34, SE35, SE36, SE37, SE38, SE39, SE40, SE41, SE42, SE43, SE44, SE45, SE46, SE47, SE48, SE49, SE50, SE51, SE52, PE}
            rowRTOT_REPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRTOT_REPRow)
            Return rowRTOT_REPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RTOT_REPDataTable = CType(MyBase.Clone,RTOT_REPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RTOT_REPDataTable()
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
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PERIODORow
        Inherits Global.System.Data.DataRow
        
        Private tablePERIODO As PERIODODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePERIODO = CType(Me.Table,PERIODODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anio_desde() As String
            Get
                Return CType(Me(Me.tablePERIODO.Anio_desdeColumn),String)
            End Get
            Set
                Me(Me.tablePERIODO.Anio_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Se_desde() As String
            Get
                Return CType(Me(Me.tablePERIODO.Se_desdeColumn),String)
            End Get
            Set
                Me(Me.tablePERIODO.Se_desdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anio_hasta() As String
            Get
                Return CType(Me(Me.tablePERIODO.Anio_hastaColumn),String)
            End Get
            Set
                Me(Me.tablePERIODO.Anio_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Se_hasta() As String
            Get
                Return CType(Me(Me.tablePERIODO.Se_hastaColumn),String)
            End Get
            Set
                Me(Me.tablePERIODO.Se_hastaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nzz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePERIODO.nzzColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nzz' in table 'PERIODO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERIODO.nzzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnzzNull() As Boolean
            Return Me.IsNull(Me.tablePERIODO.nzzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnzzNull()
            Me(Me.tablePERIODO.nzzColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RUTINASRow
        Inherits Global.System.Data.DataRow
        
        Private tableRUTINAS As RUTINASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRUTINAS = CType(Me.Table,RUTINASDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rutina() As String
            Get
                Try 
                    Return CType(Me(Me.tableRUTINAS.rutinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rutina' in table 'RUTINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRUTINAS.rutinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRUTINAS.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nombre' in table 'RUTINAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRUTINAS.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrutinaNull() As Boolean
            Return Me.IsNull(Me.tableRUTINAS.rutinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrutinaNull()
            Me(Me.tableRUTINAS.rutinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableRUTINAS.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnombreNull()
            Me(Me.tableRUTINAS.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDATOSRows() As DATOSRow()
            If (Me.Table.ChildRelations("RUTINAS_DATOS") Is Nothing) Then
                Return New DATOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RUTINAS_DATOS")),DATOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RTOT_REPRow
        Inherits Global.System.Data.DataRow
        
        Private tableRTOT_REP As RTOT_REPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRTOT_REP = CType(Me.Table,RTOT_REPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.BTipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTipo' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.BTipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Caso() As Byte
            Get
                Return CType(Me(Me.tableRTOT_REP.CasoColumn),Byte)
            End Get
            Set
                Me(Me.tableRTOT_REP.CasoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anio() As Short
            Get
                Return CType(Me(Me.tableRTOT_REP.AnioColumn),Short)
            End Get
            Set
                Me(Me.tableRTOT_REP.AnioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Izz() As Short
            Get
                Return CType(Me(Me.tableRTOT_REP.IzzColumn),Short)
            End Get
            Set
                Me(Me.tableRTOT_REP.IzzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipo() As String
            Get
                Return CType(Me(Me.tableRTOT_REP.TipoColumn),String)
            End Get
            Set
                Me(Me.tableRTOT_REP.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id1() As String
            Get
                Return CType(Me(Me.tableRTOT_REP.Id1Column),String)
            End Get
            Set
                Me(Me.tableRTOT_REP.Id1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id2() As String
            Get
                Return CType(Me(Me.tableRTOT_REP.Id2Column),String)
            End Get
            Set
                Me(Me.tableRTOT_REP.Id2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id3() As String
            Get
                Return CType(Me(Me.tableRTOT_REP.Id3Column),String)
            End Get
            Set
                Me(Me.tableRTOT_REP.Id3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAR() As String
            Get
                Return CType(Me(Me.tableRTOT_REP.VARColumn),String)
            End Get
            Set
                Me(Me.tableRTOT_REP.VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNI() As String
            Get
                Return CType(Me(Me.tableRTOT_REP.UNIColumn),String)
            End Get
            Set
                Me(Me.tableRTOT_REP.UNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCAL() As String
            Get
                Return CType(Me(Me.tableRTOT_REP.RCALColumn),String)
            End Get
            Set
                Me(Me.tableRTOT_REP.RCALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Banda() As Short
            Get
                Return CType(Me(Me.tableRTOT_REP.BandaColumn),Short)
            End Get
            Set
                Me(Me.tableRTOT_REP.BandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE01' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE02' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE03' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE04' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE05' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE06() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE06Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE06' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE07() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE07Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE07' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE08() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE08Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE08' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE09() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE09Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE09' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE10' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE11() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE11' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE12' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE13() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE13Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE13' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE14() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE14Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE14' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE15() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE15Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE15' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE16() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE16Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE16' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE17() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE17Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE17' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE18() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE18Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE18' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE19() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE19Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE19' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE20() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE20' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE21() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE21Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE21' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE22() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE22Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE22' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE23() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE23Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE23' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE24() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE24Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE24' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE25() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE25Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE25' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE26() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE26Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE26' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE26Column) = value
            End Set
        End Property
        
    End Class
    
End Class

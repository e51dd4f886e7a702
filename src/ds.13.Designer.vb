Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RTOTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.Id3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id3' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.Id3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.VARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAR' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.VARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNI() As String
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.UNIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNI' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.UNIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.RCALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCAL' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.RCALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Banda() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.BandaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Banda' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.BandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE01' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE02' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE03' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE04' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE05' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE06() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE06Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE06' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE07() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE07Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE07' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE08() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE08Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE08' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE09() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE09Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE09' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE10' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE11() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE11Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE11' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE12() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE12Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE12' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE13() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE13Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE13' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE14() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE14Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE14' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE15() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE15Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE15' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE16() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE16Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE16' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE17() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE17Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE17' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE18() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE18Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE18' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE19() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE19Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE19' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE20() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE20' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE21() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE21Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE21' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE22() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE22Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE22' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE23() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE23Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE23' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE24() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE24Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE24' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE25() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE25Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE25' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE26() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE26Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE26' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE27() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE27Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE27' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE28() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE28Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE28' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE29() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE29Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE29' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE30() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE30Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE30' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE31() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE31Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE31' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE32() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE32Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE32' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE33Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE33' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE34() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE34Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE34' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE35() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT.SE35Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE35' in table 'RTOT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT.SE35Column) = value
            End Set
        End Property
        
    End Class
    
End Class

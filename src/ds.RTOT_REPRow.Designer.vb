Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RTOT_REPRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code is
        ''' on. A StrongTypingException therefore appears to come from the calling line.
        ''' GeneratedCode marks the member as tool output for code analysis.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE27() As Single
            Get
                ' The Try covers the indexer lookup as well as the conversion. Exceptions other
                ' than InvalidCastException pass through unwrapped, such as the one raised when
                ' reading the current value of a deleted row.
                Try 
                    ' CType from Object to Single follows the Visual Basic conversion rules, so a
                    ' stored Double, Decimal or numeric string is converted, not just unboxed. A
                    ' stored DBNull cannot be converted and raises InvalidCastException, which is
                    ' the case the Catch below turns into a typed error.
                    Return CType(Me(Me.tableRTOT_REP.SE27Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the read is reported as a DBNull value, and
                    ' the original exception is kept as the inner one. To avoid the exception, a
                    ' caller must test the column with the row's IsNull before reading SE27.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE27' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Single, so it can never store DBNull; clearing SE27 takes a
                ' DBNull write through the row indexer. Assigning through the indexer raises the
                ' column change events and, on an unchanged row, sets the row state to Modified.
                Me(Me.tableRTOT_REP.SE27Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SE28 through SE52 repeat the SE27 pattern exactly. A change to the conversion or error
        ''' handling must be made in every one of these accessors, or the exception types and
        ''' messages will differ between weeks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE28() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE28Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE28' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE29() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE29Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE29' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE30() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE30Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE30' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE31() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE31Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE31' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE32() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE32Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE32' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE33Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE33' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE34() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE34Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE34' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE35() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE35Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE35' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE36() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE36Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE36' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE37() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE37Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE37' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE38() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE38Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE38' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE39() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE39Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE39' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE40() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE40Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE40' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE41() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE41Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE41' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE42() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE42Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE42' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE43() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE43Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE43' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE44() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE44Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE44' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE45() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE45Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE45' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE46() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE46Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE46' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE47() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE47Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE47' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE48() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE48Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE48' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE49() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE49Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE49' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE50() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE50Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE50' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE51() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE51Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE51' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE52() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRTOT_REP.SE52Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE52' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRTOT_REP.SE52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PE() As Short
            Get
                Try 
                    ' A stored value outside -32768 to 32767 raises OverflowException rather than
                    ' InvalidCastException. That exception is not caught here, so only the DBNull
                    ' case becomes a StrongTypingException.
                    Return CType(Me(Me.tableRTOT_REP.PEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping as the single-precision weeks: the message names DBNull and
                    ' the inner exception keeps the original cast failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PE' in table 'RTOT_REP' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short parameter limits what can be written to -32768 through 32767. Like the
                ' week setters, it cannot store DBNull.
                Me(Me.tableRTOT_REP.PEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBTipoNull() As Boolean
            ' True only when the column holds DBNull. Run this test before any typed read of
            ' BTipo, because a typed read of a DBNull value throws instead of returning a default.
            Return Me.IsNull(Me.tableRTOT_REP.BTipoColumn)
        End Function
        
        ''' <summary>
        ''' Clearing BTipo goes through the same indexer as a normal write, so validation handlers
        ''' on the table see the change before it is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBTipoNull()
            ' Convert.DBNull is the same object as DBNull.Value. The write goes through the row
            ' indexer, so ColumnChanging and ColumnChanged fire. A column that does not allow
            ' nulls throws NoNullAllowedException instead of being cleared.
            Me(Me.tableRTOT_REP.BTipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE01Null() As Boolean
            ' SE01 through SE14 each have this test paired with a clear method. Both go through
            ' the column object held by tableRTOT_REP, so they stay bound to the table's column
            ' even if its name changes.
            Return Me.IsNull(Me.tableRTOT_REP.SE01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE01Null()
            ' After this call, IsSE01Null returns True until a new value is assigned. The same
            ' events and NoNullAllowedException rule apply as for SetBTipoNull.
            Me(Me.tableRTOT_REP.SE01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE02Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE02Null()
            Me(Me.tableRTOT_REP.SE02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE03Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE03Null()
            Me(Me.tableRTOT_REP.SE03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE04Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE04Null()
            Me(Me.tableRTOT_REP.SE04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE05Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE05Null()
            Me(Me.tableRTOT_REP.SE05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE06Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE06Null()
            Me(Me.tableRTOT_REP.SE06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE07Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE07Null()
            Me(Me.tableRTOT_REP.SE07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE08Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE08Null()
            Me(Me.tableRTOT_REP.SE08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE09Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE09Null()
            Me(Me.tableRTOT_REP.SE09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE10Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE10Null()
            Me(Me.tableRTOT_REP.SE10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE11Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE11Null()
            Me(Me.tableRTOT_REP.SE11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE12Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE12Null()
            Me(Me.tableRTOT_REP.SE12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE13Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE13Null()
            Me(Me.tableRTOT_REP.SE13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE14Null() As Boolean
            Return Me.IsNull(Me.tableRTOT_REP.SE14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE14Null()
            ' SE14 is the last week with a test and clear pair in this row. The pattern is the
            ' same as for SE01, so changes to the null handling must be made in all fourteen
            ' pairs.
            Me(Me.tableRTOT_REP.SE14Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

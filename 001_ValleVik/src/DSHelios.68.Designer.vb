Option Strict Off
Option Explicit On

Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TelemetryRow
        Inherits Global.System.Data.DataRow
        
        Private tableTelemetry As TelemetryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field26() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field26Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field27() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field27Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field28() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field28Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field29() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field29Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field30() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field30Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field31() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field31Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field32() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field32Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field33() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field33Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field34() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field34Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field35() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field35Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field36() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field36Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field37() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field37Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field38() As Integer
            Get
                Return CType(Me(Me.tableTelemetry.Field38Column),Integer)
            End Get
            Set
                Me(Me.tableTelemetry.Field38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLatitudeNull() As Boolean
            Return Me.IsNull(Me.tableTelemetry.LatitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLatitudeNull()
            Me(Me.tableTelemetry.LatitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLongitudeNull() As Boolean
            Return Me.IsNull(Me.tableTelemetry.LongitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLongitudeNull()
            Me(Me.tableTelemetry.LongitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHeadingNull() As Boolean
            Return Me.IsNull(Me.tableTelemetry.HeadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHeadingNull()
            Me(Me.tableTelemetry.HeadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpeedNull() As Boolean
            Return Me.IsNull(Me.tableTelemetry.SpeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpeedNull()
            Me(Me.tableTelemetry.SpeedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GraphRow
        Inherits Global.System.Data.DataRow
        
        Private tableGraph As GraphDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGraph = CType(Me.Table,GraphDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Key() As String
            Get
                Try 
                    Return CType(Me(Me.tableGraph.KeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Key' in table 'Graph' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGraph.KeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Value() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGraph.ValueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'Graph' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGraph.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeyNull() As Boolean
            Return Me.IsNull(Me.tableGraph.KeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeyNull()
            Me(Me.tableGraph.KeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me.tableGraph.ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValueNull()
            Me(Me.tableGraph.ValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TelemetryComparisonRow
        Inherits Global.System.Data.DataRow
        
        Private tableTelemetryComparison As TelemetryComparisonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTelemetryComparison = CType(Me.Table,TelemetryComparisonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DriverID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.DriverIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DriverID' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.DriverIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field1' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field2' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field3' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field4' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field5' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field6' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field7' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field8' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field9' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field10' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field11' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field12' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field13' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field14' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field15' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field16' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field17' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field18' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field19' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Field20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.Field20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field20' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.Field20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.TotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RatingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTelemetryComparison.RatingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RatingID' in table 'TelemetryComparison' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTelemetryComparison.RatingIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

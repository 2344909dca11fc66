Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Schedule2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Schedule2Row)
        
        Private columnHour As Global.System.Data.DataColumn
        
        Private columnScheduleID As Global.System.Data.DataColumn
        
        Private columnRepositoryID As Global.System.Data.DataColumn
        
        Private columnRepository As Global.System.Data.DataColumn
        
        Private columnRouteID As Global.System.Data.DataColumn
        
        Private columnRoute As Global.System.Data.DataColumn
        
        Private columnSequenceID As Global.System.Data.DataColumn
        
        Private columnReferenceID As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnDrivingTime As Global.System.Data.DataColumn
        
        Private columnFixedArrivalTime As Global.System.Data.DataColumn
        
        Private columnRealArrivalTime As Global.System.Data.DataColumn
        
        Private columnArrivalStatus As Global.System.Data.DataColumn
        
        Private columnArrivalDelayReasonID As Global.System.Data.DataColumn
        
        Private columnArrivalDelayReason As Global.System.Data.DataColumn
        
        Private columnFixedStoppedTime As Global.System.Data.DataColumn
        
        Private columnRealStoppedTime As Global.System.Data.DataColumn
        
        Private columnFixedDepartureTime As Global.System.Data.DataColumn
        
        Private columnRealDepartureTime As Global.System.Data.DataColumn
        
        Private columnDepartureStatus As Global.System.Data.DataColumn
        
        Private columnDepartureDelayReasonID As Global.System.Data.DataColumn
        
        Private columnDepartureDelayReason As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Schedule2RowChanged As Schedule2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Schedule2RowDeleting As Schedule2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Schedule2RowDeleted As Schedule2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSchedule2Row(ByVal row As Schedule2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSchedule2Row(ByVal Hour As Integer, ByVal ScheduleID As Integer, ByVal RepositoryID As Integer, ByVal Repository As String, ByVal RouteID As Integer, ByVal Route As String, ByVal SequenceID As Integer, ByVal ReferenceID As Integer, ByVal Reference As String, ByVal Latitude As Double, ByVal Longitude As Double, ByVal Distance As Integer, ByVal DrivingTime As Integer, ByVal FixedArrivalTime As Date, ByVal RealArrivalTime As Date, ByVal ArrivalStatus As Integer, ByVal ArrivalDelayReasonID As Integer, ByVal ArrivalDelayReason As String, ByVal FixedStoppedTime As String, ByVal RealStoppedTime As String, ByVal FixedDepartureTime As Date, ByVal RealDepartureTime As Date, ByVal DepartureStatus As Integer, ByVal DepartureDelayReasonID As Integer, ByVal DepartureDelayReason As String) As Schedule2Row
            Dim rowSchedule2Row As Schedule2Row = CType(Me.NewRow,Schedule2Row)
            Dim columnValuesArray() As Object = New Object() {Hour, ScheduleID, RepositoryID, Repository, RouteID, Route, SequenceID, ReferenceID, Reference, Latitude, Longitude, Distance, DrivingTime, FixedArrivalTime, RealArrivalTime, ArrivalStatus, ArrivalDelayReasonID, ArrivalDelayReason, FixedStoppedTime, RealStoppedTime, FixedDepartureTime, RealDepartureTime, DepartureStatus, DepartureDelayReasonID, DepartureDelayReason}
            rowSchedule2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchedule2Row)
            Return rowSchedule2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Schedule2DataTable = CType(MyBase.Clone,Schedule2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Schedule2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHour = MyBase.Columns("Hour")
            Me.columnScheduleID = MyBase.Columns("ScheduleID")
            Me.columnRepositoryID = MyBase.Columns("RepositoryID")
            Me.columnRepository = MyBase.Columns("Repository")
            Me.columnRouteID = MyBase.Columns("RouteID")
            Me.columnRoute = MyBase.Columns("Route")
            Me.columnSequenceID = MyBase.Columns("SequenceID")
            Me.columnReferenceID = MyBase.Columns("ReferenceID")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnDrivingTime = MyBase.Columns("DrivingTime")
            Me.columnFixedArrivalTime = MyBase.Columns("FixedArrivalTime")
            Me.columnRealArrivalTime = MyBase.Columns("RealArrivalTime")
            Me.columnArrivalStatus = MyBase.Columns("ArrivalStatus")
            Me.columnArrivalDelayReasonID = MyBase.Columns("ArrivalDelayReasonID")
            Me.columnArrivalDelayReason = MyBase.Columns("ArrivalDelayReason")
            Me.columnFixedStoppedTime = MyBase.Columns("FixedStoppedTime")
            Me.columnRealStoppedTime = MyBase.Columns("RealStoppedTime")
            Me.columnFixedDepartureTime = MyBase.Columns("FixedDepartureTime")
            Me.columnRealDepartureTime = MyBase.Columns("RealDepartureTime")
            Me.columnDepartureStatus = MyBase.Columns("DepartureStatus")
            Me.columnDepartureDelayReasonID = MyBase.Columns("DepartureDelayReasonID")
            Me.columnDepartureDelayReason = MyBase.Columns("DepartureDelayReason")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHour = New Global.System.Data.DataColumn("Hour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHour)
            Me.columnScheduleID = New Global.System.Data.DataColumn("ScheduleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleID)
            Me.columnRepositoryID = New Global.System.Data.DataColumn("RepositoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepositoryID)
            Me.columnRepository = New Global.System.Data.DataColumn("Repository", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepository)
            Me.columnRouteID = New Global.System.Data.DataColumn("RouteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteID)
            Me.columnRoute = New Global.System.Data.DataColumn("Route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoute)
            Me.columnSequenceID = New Global.System.Data.DataColumn("SequenceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequenceID)
            Me.columnReferenceID = New Global.System.Data.DataColumn("ReferenceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceID)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnDrivingTime = New Global.System.Data.DataColumn("DrivingTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrivingTime)
            Me.columnFixedArrivalTime = New Global.System.Data.DataColumn("FixedArrivalTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedArrivalTime)
            Me.columnRealArrivalTime = New Global.System.Data.DataColumn("RealArrivalTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealArrivalTime)
            Me.columnArrivalStatus = New Global.System.Data.DataColumn("ArrivalStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalStatus)
            Me.columnArrivalDelayReasonID = New Global.System.Data.DataColumn("ArrivalDelayReasonID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalDelayReasonID)
            Me.columnArrivalDelayReason = New Global.System.Data.DataColumn("ArrivalDelayReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalDelayReason)
            Me.columnFixedStoppedTime = New Global.System.Data.DataColumn("FixedStoppedTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedStoppedTime)
            Me.columnRealStoppedTime = New Global.System.Data.DataColumn("RealStoppedTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealStoppedTime)
            Me.columnFixedDepartureTime = New Global.System.Data.DataColumn("FixedDepartureTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedDepartureTime)
            Me.columnRealDepartureTime = New Global.System.Data.DataColumn("RealDepartureTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRealDepartureTime)
            Me.columnDepartureStatus = New Global.System.Data.DataColumn("DepartureStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureStatus)
            Me.columnDepartureDelayReasonID = New Global.System.Data.DataColumn("DepartureDelayReasonID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureDelayReasonID)
            Me.columnDepartureDelayReason = New Global.System.Data.DataColumn("DepartureDelayReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureDelayReason)
            Me.columnHour.DefaultValue = CType(0,Integer)
            Me.columnScheduleID.AllowDBNull = false
            Me.columnRepository.MaxLength = 50
            Me.columnRoute.AllowDBNull = false
            Me.columnRoute.MaxLength = 50
            Me.columnSequenceID.AllowDBNull = false
            Me.columnReferenceID.AllowDBNull = false
            Me.columnReference.AllowDBNull = false
            Me.columnReference.MaxLength = 50
            Me.columnLatitude.AllowDBNull = false
            Me.columnLongitude.AllowDBNull = false
            Me.columnArrivalStatus.DefaultValue = CType(0,Integer)
            Me.columnArrivalDelayReason.AllowDBNull = false
            Me.columnArrivalDelayReason.MaxLength = 50
            Me.columnFixedStoppedTime.ReadOnly = true
            Me.columnDepartureStatus.DefaultValue = CType(0,Integer)
            Me.columnDepartureDelayReason.AllowDBNull = false
            Me.columnDepartureDelayReason.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSchedule2Row() As Schedule2Row
            Return CType(Me.NewRow,Schedule2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Schedule2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Schedule2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Schedule2RowChangedEvent) Is Nothing) Then
                RaiseEvent Schedule2RowChanged(Me, New Schedule2RowChangeEvent(CType(e.Row,Schedule2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Schedule2RowChangingEvent) Is Nothing) Then
                RaiseEvent Schedule2RowChanging(Me, New Schedule2RowChangeEvent(CType(e.Row,Schedule2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Schedule2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Schedule2RowDeleted(Me, New Schedule2RowChangeEvent(CType(e.Row,Schedule2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Schedule2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Schedule2RowDeleting(Me, New Schedule2RowChangeEvent(CType(e.Row,Schedule2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSchedule2Row(ByVal row As Schedule2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSHelios = New DSHelios()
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
            attribute2.FixedValue = "Schedule2DataTable"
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
    Partial Public Class Routes2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Routes2Row)
        
        Private columnRouteID As Global.System.Data.DataColumn
        
        Private columnRoute As Global.System.Data.DataColumn
        
        Private columnSelected As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Routes2"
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
        Public ReadOnly Property RouteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRouteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Routes2Row
            Get
                Return CType(Me.Rows(index),Routes2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Routes2RowChanging As Routes2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Routes2RowChanged As Routes2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Routes2RowDeleting As Routes2RowChangeEventHandler
        
    End Class
    
End Class

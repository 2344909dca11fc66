Option Strict Off
Option Explicit On

Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LogisticsTraveledDistanceReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of LogisticsTraveledDistanceReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRepositoryID = New Global.System.Data.DataColumn("RepositoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepositoryID)
            Me.columnRepository = New Global.System.Data.DataColumn("Repository", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepository)
            Me.columnPlate = New Global.System.Data.DataColumn("Plate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlate)
            Me.columnKMTotal = New Global.System.Data.DataColumn("KMTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKMTotal)
            Me.columnMaxSpeed = New Global.System.Data.DataColumn("MaxSpeed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSpeed)
            Me.columnAvgSpeed = New Global.System.Data.DataColumn("AvgSpeed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgSpeed)
            Me.columnRepositoryID.AllowDBNull = false
            Me.columnRepository.AllowDBNull = false
            Me.columnRepository.MaxLength = 50
            Me.columnKMTotal.ReadOnly = true
            Me.columnMaxSpeed.ReadOnly = true
            Me.columnAvgSpeed.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLogisticsTraveledDistanceReportRow() As LogisticsTraveledDistanceReportRow
            Return CType(Me.NewRow,LogisticsTraveledDistanceReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LogisticsTraveledDistanceReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LogisticsTraveledDistanceReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LogisticsTraveledDistanceReportRowChangedEvent) Is Nothing) Then
                RaiseEvent LogisticsTraveledDistanceReportRowChanged(Me, New LogisticsTraveledDistanceReportRowChangeEvent(CType(e.Row,LogisticsTraveledDistanceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LogisticsTraveledDistanceReportRowChangingEvent) Is Nothing) Then
                RaiseEvent LogisticsTraveledDistanceReportRowChanging(Me, New LogisticsTraveledDistanceReportRowChangeEvent(CType(e.Row,LogisticsTraveledDistanceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LogisticsTraveledDistanceReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent LogisticsTraveledDistanceReportRowDeleted(Me, New LogisticsTraveledDistanceReportRowChangeEvent(CType(e.Row,LogisticsTraveledDistanceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LogisticsTraveledDistanceReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent LogisticsTraveledDistanceReportRowDeleting(Me, New LogisticsTraveledDistanceReportRowChangeEvent(CType(e.Row,LogisticsTraveledDistanceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLogisticsTraveledDistanceReportRow(ByVal row As LogisticsTraveledDistanceReportRow)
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
            attribute2.FixedValue = "LogisticsTraveledDistanceReportDataTable"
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
    Partial Public Class LogisticsCourseAnalysisReportBodyDataTable
        Inherits Global.System.Data.TypedTableBase(Of LogisticsCourseAnalysisReportBodyRow)
        
        Private columnOriginID As Global.System.Data.DataColumn
        
        Private columnOrigin As Global.System.Data.DataColumn
        
        Private columnDepartureTime As Global.System.Data.DataColumn
        
        Private columnDepartureOdometer As Global.System.Data.DataColumn
        
        Private columnDestinyID As Global.System.Data.DataColumn
        
        Private columnDestiny As Global.System.Data.DataColumn
        
        Private columnArrivalTime As Global.System.Data.DataColumn
        
        Private columnArrivalOdometer As Global.System.Data.DataColumn
        
        Private columnDrivingTime As Global.System.Data.DataColumn
        
        Private columnDistance As Global.System.Data.DataColumn
        
        Private columnStoppedTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LogisticsCourseAnalysisReportBody"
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
        Public ReadOnly Property OriginIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartureTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartureTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartureOdometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartureOdometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DestinyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DestinyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestiny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArrivalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrivalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArrivalOdometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrivalOdometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrivingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrivingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoppedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoppedTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LogisticsCourseAnalysisReportBodyRow
            Get
                Return CType(Me.Rows(index),LogisticsCourseAnalysisReportBodyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LogisticsCourseAnalysisReportBodyRowChanging As LogisticsCourseAnalysisReportBodyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LogisticsCourseAnalysisReportBodyRowChanged As LogisticsCourseAnalysisReportBodyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LogisticsCourseAnalysisReportBodyRowDeleting As LogisticsCourseAnalysisReportBodyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LogisticsCourseAnalysisReportBodyRowDeleted As LogisticsCourseAnalysisReportBodyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLogisticsCourseAnalysisReportBodyRow(ByVal row As LogisticsCourseAnalysisReportBodyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLogisticsCourseAnalysisReportBodyRow( _
                    ByVal OriginID As Integer,  _
                    ByVal Origin As String,  _
                    ByVal DepartureTime As Date,  _
                    ByVal DepartureOdometer As Double,  _
                    ByVal DestinyID As Integer,  _
                    ByVal Destiny As String,  _
                    ByVal ArrivalTime As Date,  _
                    ByVal ArrivalOdometer As Double,  _
                    ByVal DrivingTime As String,  _
                    ByVal Distance As Double,  _
                    ByVal StoppedTime As String) As LogisticsCourseAnalysisReportBodyRow
            Dim rowLogisticsCourseAnalysisReportBodyRow As LogisticsCourseAnalysisReportBodyRow = CType(Me.NewRow,LogisticsCourseAnalysisReportBodyRow)
            Dim columnValuesArray() As Object = New Object() {OriginID, Origin, DepartureTime, DepartureOdometer, DestinyID, Destiny, ArrivalTime, ArrivalOdometer, DrivingTime, Distance, StoppedTime}
            rowLogisticsCourseAnalysisReportBodyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLogisticsCourseAnalysisReportBodyRow)
            Return rowLogisticsCourseAnalysisReportBodyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LogisticsCourseAnalysisReportBodyDataTable = CType(MyBase.Clone,LogisticsCourseAnalysisReportBodyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LogisticsCourseAnalysisReportBodyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOriginID = MyBase.Columns("OriginID")
            Me.columnOrigin = MyBase.Columns("Origin")
            Me.columnDepartureTime = MyBase.Columns("DepartureTime")
            Me.columnDepartureOdometer = MyBase.Columns("DepartureOdometer")
            Me.columnDestinyID = MyBase.Columns("DestinyID")
            Me.columnDestiny = MyBase.Columns("Destiny")
            Me.columnArrivalTime = MyBase.Columns("ArrivalTime")
            Me.columnArrivalOdometer = MyBase.Columns("ArrivalOdometer")
            Me.columnDrivingTime = MyBase.Columns("DrivingTime")
            Me.columnDistance = MyBase.Columns("Distance")
            Me.columnStoppedTime = MyBase.Columns("StoppedTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOriginID = New Global.System.Data.DataColumn("OriginID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginID)
            Me.columnOrigin = New Global.System.Data.DataColumn("Origin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigin)
            Me.columnDepartureTime = New Global.System.Data.DataColumn("DepartureTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureTime)
            Me.columnDepartureOdometer = New Global.System.Data.DataColumn("DepartureOdometer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureOdometer)
            Me.columnDestinyID = New Global.System.Data.DataColumn("DestinyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinyID)
            Me.columnDestiny = New Global.System.Data.DataColumn("Destiny", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestiny)
            Me.columnArrivalTime = New Global.System.Data.DataColumn("ArrivalTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalTime)
            Me.columnArrivalOdometer = New Global.System.Data.DataColumn("ArrivalOdometer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalOdometer)
            Me.columnDrivingTime = New Global.System.Data.DataColumn("DrivingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrivingTime)
            Me.columnDistance = New Global.System.Data.DataColumn("Distance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistance)
            Me.columnStoppedTime = New Global.System.Data.DataColumn("StoppedTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoppedTime)
            Me.columnOrigin.ReadOnly = true
            Me.columnOrigin.Caption = "RouteID"
            Me.columnOrigin.MaxLength = 50
            Me.columnDepartureOdometer.ReadOnly = true
            Me.columnDepartureOdometer.Caption = "StartDate"
            Me.columnDestiny.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLogisticsCourseAnalysisReportBodyRow() As LogisticsCourseAnalysisReportBodyRow
            Return CType(Me.NewRow,LogisticsCourseAnalysisReportBodyRow)
        End Function
        
    End Class
    
End Class

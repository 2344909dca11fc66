Option Strict Off
Option Explicit On

Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TelemetryDataTable
        Inherits Global.System.Data.TypedTableBase(Of TelemetryRow)
        
        Private columnMsgID As Global.System.Data.DataColumn
        
        Private columnGPSDate As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columnHeading As Global.System.Data.DataColumn
        
        Private columnSpeed As Global.System.Data.DataColumn
        
        Private columnRepositoryID As Global.System.Data.DataColumn
        
        Private columnRepository As Global.System.Data.DataColumn
        
        Private columnIButton As Global.System.Data.DataColumn
        
        Private _column_Module_ As Global.System.Data.DataColumn
        
        Private columnHourmeter As Global.System.Data.DataColumn
        
        Private columnOdometer As Global.System.Data.DataColumn
        
        Private columnField1 As Global.System.Data.DataColumn
        
        Private columnField2 As Global.System.Data.DataColumn
        
        Private columnField3 As Global.System.Data.DataColumn
        
        Private columnField4 As Global.System.Data.DataColumn
        
        Private columnField5 As Global.System.Data.DataColumn
        
        Private columnField6 As Global.System.Data.DataColumn
        
        Private columnField7 As Global.System.Data.DataColumn
        
        Private columnField8 As Global.System.Data.DataColumn
        
        Private columnField9 As Global.System.Data.DataColumn
        
        Private columnField10 As Global.System.Data.DataColumn
        
        Private columnField11 As Global.System.Data.DataColumn
        
        Private columnField12 As Global.System.Data.DataColumn
        
        Private columnField13 As Global.System.Data.DataColumn
        
        Private columnField14 As Global.System.Data.DataColumn
        
        Private columnField15 As Global.System.Data.DataColumn
        
        Private columnField16 As Global.System.Data.DataColumn
        
        Private columnField17 As Global.System.Data.DataColumn
        
        Private columnField18 As Global.System.Data.DataColumn
        
        Private columnField19 As Global.System.Data.DataColumn
        
        Private columnField20 As Global.System.Data.DataColumn
        
        Private columnField21 As Global.System.Data.DataColumn
        
        Private columnField22 As Global.System.Data.DataColumn
        
        Private columnField23 As Global.System.Data.DataColumn
        
        Private columnField24 As Global.System.Data.DataColumn
        
        Private columnField25 As Global.System.Data.DataColumn
        
        Private columnField26 As Global.System.Data.DataColumn
        
        Private columnField27 As Global.System.Data.DataColumn
        
        Private columnField28 As Global.System.Data.DataColumn
        
        Private columnField29 As Global.System.Data.DataColumn
        
        Private columnField30 As Global.System.Data.DataColumn
        
        Private columnField31 As Global.System.Data.DataColumn
        
        Private columnField32 As Global.System.Data.DataColumn
        
        Private columnField33 As Global.System.Data.DataColumn
        
        Private columnField34 As Global.System.Data.DataColumn
        
        Private columnField35 As Global.System.Data.DataColumn
        
        Private columnField36 As Global.System.Data.DataColumn
        
        Private columnField37 As Global.System.Data.DataColumn
        
        Private columnField38 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TelemetryRowChanging As TelemetryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TelemetryRowChanged As TelemetryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TelemetryRowDeleting As TelemetryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TelemetryRowDeleted As TelemetryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTelemetryRow(ByVal row As TelemetryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTelemetryRow( _
                    ByVal MsgID As Integer,  _
                    ByVal GPSDate As Date,  _
                    ByVal Latitude As Double,  _
                    ByVal Longitude As Double,  _
                    ByVal Heading As Short,  _
                    ByVal Speed As Short,  _
                    ByVal RepositoryID As Integer,  _
                    ByVal Repository As String,  _
                    ByVal IButton As String,  _
                    ByVal [Module] As String,  _
                    ByVal Hourmeter As Integer,  _
                    ByVal Odometer As Integer,  _
                    ByVal Field1 As Integer,  _
                    ByVal Field2 As Integer,  _
                    ByVal Field3 As Integer,  _
                    ByVal Field4 As Integer,  _
                    ByVal Field5 As Integer,  _
                    ByVal Field6 As Integer,  _
                    ByVal Field7 As Integer,  _
                    ByVal Field8 As Integer,  _
                    ByVal Field9 As Integer,  _
                    ByVal Field10 As Integer,  _
                    ByVal Field11 As Integer,  _
                    ByVal Field12 As Integer,  _
                    ByVal Field13 As Integer,  _
                    ByVal Field14 As Integer,  _
                    ByVal Field15 As Integer,  _
                    ByVal Field16 As Integer,  _
                    ByVal Field17 As Integer,  _
                    ByVal Field18 As Integer,  _
                    ByVal Field19 As Integer,  _
                    ByVal Field20 As Integer,  _
                    ByVal Field21 As Integer,  _
                    ByVal Field22 As Integer,  _
                    ByVal Field23 As Integer,  _
                    ByVal Field24 As Integer,  _
                    ByVal Field25 As Integer,  _
                    ByVal Field26 As Integer,  _
                    ByVal Field27 As Integer,  _
                    ByVal Field28 As Integer,  _
                    ByVal Field29 As Integer,  _
                    ByVal Field30 As Integer,  _
                    ByVal Field31 As Integer,  _
                    ByVal Field32 As Integer,  _
                    ByVal Field33 As Integer,  _
                    ByVal Field34 As Integer,  _
                    ByVal Field35 As Integer,  _
                    ByVal Field36 As Integer,  _
                    ByVal Field37 As Integer,  _
                    ByVal Field38 As Integer) As TelemetryRow
            Dim rowTelemetryRow As TelemetryRow = CType(Me.NewRow,TelemetryRow)
            Dim columnValuesArray() As Object = New Object() {MsgID, GPSDate, Latitude, Longitude, Heading, Speed, RepositoryID, Repository, IButton, [Module], Hourmeter, Odometer, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, Field11, Field12, Field13, Field14, Field15, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23, Field24, Field25, Field26, Field27, Field28, Field29, Field30, Field31, Field32, Field33, Field34, Field35, Field36, Field37, Field38}
            rowTelemetryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTelemetryRow)
            Return rowTelemetryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMsgID(ByVal MsgID As Integer) As TelemetryRow
            Return CType(Me.Rows.Find(New Object() {MsgID}),TelemetryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TelemetryDataTable = CType(MyBase.Clone,TelemetryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TelemetryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMsgID = MyBase.Columns("MsgID")
            Me.columnGPSDate = MyBase.Columns("GPSDate")
            Me.columnLatitude = MyBase.Columns("Latitude")
            Me.columnLongitude = MyBase.Columns("Longitude")
            Me.columnHeading = MyBase.Columns("Heading")
            Me.columnSpeed = MyBase.Columns("Speed")
            Me.columnRepositoryID = MyBase.Columns("RepositoryID")
            Me.columnRepository = MyBase.Columns("Repository")
            Me.columnIButton = MyBase.Columns("IButton")
            Me._column_Module_ = MyBase.Columns("[Module]")
            Me.columnHourmeter = MyBase.Columns("Hourmeter")
            Me.columnOdometer = MyBase.Columns("Odometer")
            Me.columnField1 = MyBase.Columns("Field1")
            Me.columnField2 = MyBase.Columns("Field2")
            Me.columnField3 = MyBase.Columns("Field3")
            Me.columnField4 = MyBase.Columns("Field4")
            Me.columnField5 = MyBase.Columns("Field5")
            Me.columnField6 = MyBase.Columns("Field6")
            Me.columnField7 = MyBase.Columns("Field7")
            Me.columnField8 = MyBase.Columns("Field8")
            Me.columnField9 = MyBase.Columns("Field9")
            Me.columnField10 = MyBase.Columns("Field10")
            Me.columnField11 = MyBase.Columns("Field11")
            Me.columnField12 = MyBase.Columns("Field12")
            Me.columnField13 = MyBase.Columns("Field13")
            Me.columnField14 = MyBase.Columns("Field14")
            Me.columnField15 = MyBase.Columns("Field15")
            Me.columnField16 = MyBase.Columns("Field16")
            Me.columnField17 = MyBase.Columns("Field17")
            Me.columnField18 = MyBase.Columns("Field18")
            Me.columnField19 = MyBase.Columns("Field19")
            Me.columnField20 = MyBase.Columns("Field20")
            Me.columnField21 = MyBase.Columns("Field21")
            Me.columnField22 = MyBase.Columns("Field22")
            Me.columnField23 = MyBase.Columns("Field23")
            Me.columnField24 = MyBase.Columns("Field24")
            Me.columnField25 = MyBase.Columns("Field25")
            Me.columnField26 = MyBase.Columns("Field26")
            Me.columnField27 = MyBase.Columns("Field27")
            Me.columnField28 = MyBase.Columns("Field28")
            Me.columnField29 = MyBase.Columns("Field29")
            Me.columnField30 = MyBase.Columns("Field30")
            Me.columnField31 = MyBase.Columns("Field31")
            Me.columnField32 = MyBase.Columns("Field32")
            Me.columnField33 = MyBase.Columns("Field33")
            Me.columnField34 = MyBase.Columns("Field34")
            Me.columnField35 = MyBase.Columns("Field35")
            Me.columnField36 = MyBase.Columns("Field36")
            Me.columnField37 = MyBase.Columns("Field37")
            Me.columnField38 = MyBase.Columns("Field38")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMsgID = New Global.System.Data.DataColumn("MsgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgID)
            Me.columnGPSDate = New Global.System.Data.DataColumn("GPSDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPSDate)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnHeading = New Global.System.Data.DataColumn("Heading", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeading)
            Me.columnSpeed = New Global.System.Data.DataColumn("Speed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeed)
            Me.columnRepositoryID = New Global.System.Data.DataColumn("RepositoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepositoryID)
            Me.columnRepository = New Global.System.Data.DataColumn("Repository", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepository)
            Me.columnIButton = New Global.System.Data.DataColumn("IButton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIButton)
            Me._column_Module_ = New Global.System.Data.DataColumn("[Module]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_Module_)
            Me.columnHourmeter = New Global.System.Data.DataColumn("Hourmeter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHourmeter)
            Me.columnOdometer = New Global.System.Data.DataColumn("Odometer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdometer)
            Me.columnField1 = New Global.System.Data.DataColumn("Field1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField1)
            Me.columnField2 = New Global.System.Data.DataColumn("Field2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField2)
            Me.columnField3 = New Global.System.Data.DataColumn("Field3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField3)
            Me.columnField4 = New Global.System.Data.DataColumn("Field4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField4)
            Me.columnField5 = New Global.System.Data.DataColumn("Field5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField5)
            Me.columnField6 = New Global.System.Data.DataColumn("Field6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField6)
            Me.columnField7 = New Global.System.Data.DataColumn("Field7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField7)
            Me.columnField8 = New Global.System.Data.DataColumn("Field8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField8)
            Me.columnField9 = New Global.System.Data.DataColumn("Field9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField9)
            Me.columnField10 = New Global.System.Data.DataColumn("Field10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField10)
            Me.columnField11 = New Global.System.Data.DataColumn("Field11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField11)
            Me.columnField12 = New Global.System.Data.DataColumn("Field12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField12)
            Me.columnField13 = New Global.System.Data.DataColumn("Field13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField13)
            Me.columnField14 = New Global.System.Data.DataColumn("Field14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField14)
            Me.columnField15 = New Global.System.Data.DataColumn("Field15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField15)
            Me.columnField16 = New Global.System.Data.DataColumn("Field16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField16)
            Me.columnField17 = New Global.System.Data.DataColumn("Field17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField17)
            Me.columnField18 = New Global.System.Data.DataColumn("Field18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField18)
            Me.columnField19 = New Global.System.Data.DataColumn("Field19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField19)
            Me.columnField20 = New Global.System.Data.DataColumn("Field20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField20)
            Me.columnField21 = New Global.System.Data.DataColumn("Field21", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField21)
            Me.columnField22 = New Global.System.Data.DataColumn("Field22", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField22)
            Me.columnField23 = New Global.System.Data.DataColumn("Field23", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField23)
            Me.columnField24 = New Global.System.Data.DataColumn("Field24", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField24)
            Me.columnField25 = New Global.System.Data.DataColumn("Field25", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField25)
            Me.columnField26 = New Global.System.Data.DataColumn("Field26", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField26)
            Me.columnField27 = New Global.System.Data.DataColumn("Field27", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField27)
            Me.columnField28 = New Global.System.Data.DataColumn("Field28", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField28)
            Me.columnField29 = New Global.System.Data.DataColumn("Field29", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField29)
            Me.columnField30 = New Global.System.Data.DataColumn("Field30", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField30)
            Me.columnField31 = New Global.System.Data.DataColumn("Field31", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField31)
            Me.columnField32 = New Global.System.Data.DataColumn("Field32", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField32)
            Me.columnField33 = New Global.System.Data.DataColumn("Field33", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField33)
            Me.columnField34 = New Global.System.Data.DataColumn("Field34", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField34)
            Me.columnField35 = New Global.System.Data.DataColumn("Field35", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField35)
            Me.columnField36 = New Global.System.Data.DataColumn("Field36", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField36)
            Me.columnField37 = New Global.System.Data.DataColumn("Field37", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField37)
            Me.columnField38 = New Global.System.Data.DataColumn("Field38", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField38)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMsgID}, true))
            Me.columnMsgID.AllowDBNull = false
            Me.columnMsgID.Unique = true
            Me.columnGPSDate.AllowDBNull = false
            Me.columnRepositoryID.AllowDBNull = false
            Me.columnRepository.AllowDBNull = false
            Me.columnRepository.MaxLength = 50
            Me.columnIButton.AllowDBNull = false
            Me.columnIButton.MaxLength = 31
            Me._column_Module_.AllowDBNull = false
            Me._column_Module_.Caption = "Module"
            Me._column_Module_.MaxLength = 6
            Me.columnHourmeter.AllowDBNull = false
            Me.columnOdometer.AllowDBNull = false
            Me.columnField1.AllowDBNull = false
            Me.columnField2.AllowDBNull = false
            Me.columnField3.AllowDBNull = false
            Me.columnField4.AllowDBNull = false
            Me.columnField5.AllowDBNull = false
            Me.columnField6.AllowDBNull = false
            Me.columnField7.AllowDBNull = false
            Me.columnField8.AllowDBNull = false
            Me.columnField9.AllowDBNull = false
            Me.columnField10.AllowDBNull = false
            Me.columnField11.AllowDBNull = false
            Me.columnField12.AllowDBNull = false
            Me.columnField13.AllowDBNull = false
            Me.columnField14.AllowDBNull = false
            Me.columnField15.AllowDBNull = false
            Me.columnField16.AllowDBNull = false
            Me.columnField17.AllowDBNull = false
            Me.columnField18.AllowDBNull = false
            Me.columnField19.AllowDBNull = false
            Me.columnField20.AllowDBNull = false
            Me.columnField21.AllowDBNull = false
            Me.columnField22.AllowDBNull = false
            Me.columnField23.AllowDBNull = false
            Me.columnField24.AllowDBNull = false
            Me.columnField25.AllowDBNull = false
            Me.columnField26.AllowDBNull = false
            Me.columnField27.AllowDBNull = false
            Me.columnField28.AllowDBNull = false
            Me.columnField29.AllowDBNull = false
            Me.columnField30.AllowDBNull = false
            Me.columnField31.AllowDBNull = false
            Me.columnField32.AllowDBNull = false
            Me.columnField33.AllowDBNull = false
            Me.columnField34.AllowDBNull = false
            Me.columnField35.AllowDBNull = false
            Me.columnField36.AllowDBNull = false
            Me.columnField37.AllowDBNull = false
            Me.columnField38.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTelemetryRow() As TelemetryRow
            Return CType(Me.NewRow,TelemetryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TelemetryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TelemetryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TelemetryRowChangedEvent) Is Nothing) Then
                RaiseEvent TelemetryRowChanged(Me, New TelemetryRowChangeEvent(CType(e.Row,TelemetryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TelemetryRowChangingEvent) Is Nothing) Then
                RaiseEvent TelemetryRowChanging(Me, New TelemetryRowChangeEvent(CType(e.Row,TelemetryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TelemetryRowDeletedEvent) Is Nothing) Then
                RaiseEvent TelemetryRowDeleted(Me, New TelemetryRowChangeEvent(CType(e.Row,TelemetryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TelemetryRowDeletingEvent) Is Nothing) Then
                RaiseEvent TelemetryRowDeleting(Me, New TelemetryRowChangeEvent(CType(e.Row,TelemetryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTelemetryRow(ByVal row As TelemetryRow)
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
            attribute2.FixedValue = "TelemetryDataTable"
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
    Partial Public Class GraphDataTable
        Inherits Global.System.Data.TypedTableBase(Of GraphRow)
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Graph"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class

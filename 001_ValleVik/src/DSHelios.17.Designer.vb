Option Strict Off
Option Explicit On

Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RuleDataTable
        Inherits Global.System.Data.TypedTableBase(Of RuleRow)
        
        Private columnRuleID As Global.System.Data.DataColumn
        
        Private columnRule As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnMainPower As Global.System.Data.DataColumn
        
        Private columnGPRS As Global.System.Data.DataColumn
        
        Private columnInputMask As Global.System.Data.DataColumn
        
        Private columnInputControl As Global.System.Data.DataColumn
        
        Private columnReferenceID As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnZoneControl As Global.System.Data.DataColumn
        
        Private columnMinSpeed As Global.System.Data.DataColumn
        
        Private columnMaxSpeed As Global.System.Data.DataColumn
        
        Private columnTolerance As Global.System.Data.DataColumn
        
        Private columnScheduleControl As Global.System.Data.DataColumn
        
        Private columnDaysOfWeek As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnEndTime As Global.System.Data.DataColumn
        
        Private columnActionMask As Global.System.Data.DataColumn
        
        Private columnTimeInterval As Global.System.Data.DataColumn
        
        Private columnOutputMask As Global.System.Data.DataColumn
        
        Private columnOutput1State As Global.System.Data.DataColumn
        
        Private columnOutput1ActiveTime As Global.System.Data.DataColumn
        
        Private columnOutput1InactiveTime As Global.System.Data.DataColumn
        
        Private columnOutput1ToggleTimes As Global.System.Data.DataColumn
        
        Private columnOutput2State As Global.System.Data.DataColumn
        
        Private columnOutput2ActiveTime As Global.System.Data.DataColumn
        
        Private columnOutput2InactiveTime As Global.System.Data.DataColumn
        
        Private columnOutput2ToggleTimes As Global.System.Data.DataColumn
        
        Private columnOutput3State As Global.System.Data.DataColumn
        
        Private columnOutput3ActiveTime As Global.System.Data.DataColumn
        
        Private columnOutput3InactiveTime As Global.System.Data.DataColumn
        
        Private columnOutput3ToggleTimes As Global.System.Data.DataColumn
        
        Private columnOutput4State As Global.System.Data.DataColumn
        
        Private columnOutput4ActiveTime As Global.System.Data.DataColumn
        
        Private columnOutput4InactiveTime As Global.System.Data.DataColumn
        
        Private columnOutput4ToggleTimes As Global.System.Data.DataColumn
        
        Private columnVoiceCall As Global.System.Data.DataColumn
        
        Private columnSMS As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleRowChanged As RuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleRowDeleting As RuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleRowDeleted As RuleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRuleRow(ByVal row As RuleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRuleRow(ByVal RuleID As Integer, ByVal Rule As String, ByVal Status As String, ByVal MainPower As Integer, ByVal GPRS As Integer, ByVal InputMask As Integer, ByVal InputControl As Integer, ByVal ReferenceID As Integer, ByVal Reference As String, ByVal ZoneControl As Integer, ByVal MinSpeed As Integer, ByVal MaxSpeed As Integer, ByVal Tolerance As Integer, ByVal ScheduleControl As Integer, ByVal DaysOfWeek As Integer, ByVal StartTime As Integer, ByVal EndTime As Integer, ByVal ActionMask As Integer, ByVal TimeInterval As Integer, ByVal OutputMask As Integer, ByVal Output1State As String, ByVal Output1ActiveTime As Integer, ByVal Output1InactiveTime As Integer, ByVal Output1ToggleTimes As Integer, ByVal Output2State As String, ByVal Output2ActiveTime As Integer, ByVal Output2InactiveTime As Integer, ByVal Output2ToggleTimes As Integer, ByVal Output3State As String, ByVal Output3ActiveTime As Integer, ByVal Output3InactiveTime As Integer, ByVal Output3ToggleTimes As Integer, ByVal Output4State As String, ByVal Output4ActiveTime As Integer, ByVal Output4InactiveTime As Integer, ByVal Output4ToggleTimes As Integer, ByVal VoiceCall As Integer, ByVal SMS As Integer) As RuleRow
            Dim rowRuleRow As RuleRow = CType(Me.NewRow,RuleRow)
            Dim columnValuesArray() As Object = New Object() {RuleID, Rule, Status, MainPower, GPRS, InputMask, InputControl, ReferenceID, Reference, ZoneControl, MinSpeed, MaxSpeed, Tolerance, ScheduleControl, DaysOfWeek, StartTime, EndTime, ActionMask, TimeInterval, OutputMask, Output1State, Output1ActiveTime, Output1InactiveTime, Output1ToggleTimes, Output2State, Output2ActiveTime, Output2InactiveTime, Output2ToggleTimes, Output3State, Output3ActiveTime, Output3InactiveTime, Output3ToggleTimes, Output4State, Output4ActiveTime, Output4InactiveTime, Output4ToggleTimes, VoiceCall, SMS}
            rowRuleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRuleRow)
            Return rowRuleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRuleID(ByVal RuleID As Integer) As RuleRow
            Return CType(Me.Rows.Find(New Object() {RuleID}),RuleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RuleDataTable = CType(MyBase.Clone,RuleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RuleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRuleID = MyBase.Columns("RuleID")
            Me.columnRule = MyBase.Columns("Rule")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnMainPower = MyBase.Columns("MainPower")
            Me.columnGPRS = MyBase.Columns("GPRS")
            Me.columnInputMask = MyBase.Columns("InputMask")
            Me.columnInputControl = MyBase.Columns("InputControl")
            Me.columnReferenceID = MyBase.Columns("ReferenceID")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnZoneControl = MyBase.Columns("ZoneControl")
            Me.columnMinSpeed = MyBase.Columns("MinSpeed")
            Me.columnMaxSpeed = MyBase.Columns("MaxSpeed")
            Me.columnTolerance = MyBase.Columns("Tolerance")
            Me.columnScheduleControl = MyBase.Columns("ScheduleControl")
            Me.columnDaysOfWeek = MyBase.Columns("DaysOfWeek")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnActionMask = MyBase.Columns("ActionMask")
            Me.columnTimeInterval = MyBase.Columns("TimeInterval")
            Me.columnOutputMask = MyBase.Columns("OutputMask")
            Me.columnOutput1State = MyBase.Columns("Output1State")
            Me.columnOutput1ActiveTime = MyBase.Columns("Output1ActiveTime")
            Me.columnOutput1InactiveTime = MyBase.Columns("Output1InactiveTime")
            Me.columnOutput1ToggleTimes = MyBase.Columns("Output1ToggleTimes")
            Me.columnOutput2State = MyBase.Columns("Output2State")
            Me.columnOutput2ActiveTime = MyBase.Columns("Output2ActiveTime")
            Me.columnOutput2InactiveTime = MyBase.Columns("Output2InactiveTime")
            Me.columnOutput2ToggleTimes = MyBase.Columns("Output2ToggleTimes")
            Me.columnOutput3State = MyBase.Columns("Output3State")
            Me.columnOutput3ActiveTime = MyBase.Columns("Output3ActiveTime")
            Me.columnOutput3InactiveTime = MyBase.Columns("Output3InactiveTime")
            Me.columnOutput3ToggleTimes = MyBase.Columns("Output3ToggleTimes")
            Me.columnOutput4State = MyBase.Columns("Output4State")
            Me.columnOutput4ActiveTime = MyBase.Columns("Output4ActiveTime")
            Me.columnOutput4InactiveTime = MyBase.Columns("Output4InactiveTime")
            Me.columnOutput4ToggleTimes = MyBase.Columns("Output4ToggleTimes")
            Me.columnVoiceCall = MyBase.Columns("VoiceCall")
            Me.columnSMS = MyBase.Columns("SMS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRuleID = New Global.System.Data.DataColumn("RuleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuleID)
            Me.columnRule = New Global.System.Data.DataColumn("Rule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRule)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnMainPower = New Global.System.Data.DataColumn("MainPower", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainPower)
            Me.columnGPRS = New Global.System.Data.DataColumn("GPRS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPRS)
            Me.columnInputMask = New Global.System.Data.DataColumn("InputMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMask)
            Me.columnInputControl = New Global.System.Data.DataColumn("InputControl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputControl)
            Me.columnReferenceID = New Global.System.Data.DataColumn("ReferenceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceID)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnZoneControl = New Global.System.Data.DataColumn("ZoneControl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZoneControl)
            Me.columnMinSpeed = New Global.System.Data.DataColumn("MinSpeed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinSpeed)
            Me.columnMaxSpeed = New Global.System.Data.DataColumn("MaxSpeed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSpeed)
            Me.columnTolerance = New Global.System.Data.DataColumn("Tolerance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTolerance)
            Me.columnScheduleControl = New Global.System.Data.DataColumn("ScheduleControl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleControl)
            Me.columnDaysOfWeek = New Global.System.Data.DataColumn("DaysOfWeek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysOfWeek)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnActionMask = New Global.System.Data.DataColumn("ActionMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionMask)
            Me.columnTimeInterval = New Global.System.Data.DataColumn("TimeInterval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeInterval)
            Me.columnOutputMask = New Global.System.Data.DataColumn("OutputMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputMask)
            Me.columnOutput1State = New Global.System.Data.DataColumn("Output1State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput1State)
            Me.columnOutput1ActiveTime = New Global.System.Data.DataColumn("Output1ActiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput1ActiveTime)
            Me.columnOutput1InactiveTime = New Global.System.Data.DataColumn("Output1InactiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput1InactiveTime)
            Me.columnOutput1ToggleTimes = New Global.System.Data.DataColumn("Output1ToggleTimes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput1ToggleTimes)
            Me.columnOutput2State = New Global.System.Data.DataColumn("Output2State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput2State)
            Me.columnOutput2ActiveTime = New Global.System.Data.DataColumn("Output2ActiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput2ActiveTime)
            Me.columnOutput2InactiveTime = New Global.System.Data.DataColumn("Output2InactiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput2InactiveTime)
            Me.columnOutput2ToggleTimes = New Global.System.Data.DataColumn("Output2ToggleTimes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput2ToggleTimes)
            Me.columnOutput3State = New Global.System.Data.DataColumn("Output3State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput3State)
            Me.columnOutput3ActiveTime = New Global.System.Data.DataColumn("Output3ActiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput3ActiveTime)
            Me.columnOutput3InactiveTime = New Global.System.Data.DataColumn("Output3InactiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput3InactiveTime)
            Me.columnOutput3ToggleTimes = New Global.System.Data.DataColumn("Output3ToggleTimes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput3ToggleTimes)
            Me.columnOutput4State = New Global.System.Data.DataColumn("Output4State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput4State)
            Me.columnOutput4ActiveTime = New Global.System.Data.DataColumn("Output4ActiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput4ActiveTime)
            Me.columnOutput4InactiveTime = New Global.System.Data.DataColumn("Output4InactiveTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput4InactiveTime)
            Me.columnOutput4ToggleTimes = New Global.System.Data.DataColumn("Output4ToggleTimes", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutput4ToggleTimes)
            Me.columnVoiceCall = New Global.System.Data.DataColumn("VoiceCall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoiceCall)
            Me.columnSMS = New Global.System.Data.DataColumn("SMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRuleID}, true))
            Me.columnRuleID.AllowDBNull = false
            Me.columnRuleID.Unique = true
            Me.columnRule.MaxLength = 50
            Me.columnStatus.MaxLength = 1
            Me.columnReference.MaxLength = 50
            Me.columnOutput1State.AllowDBNull = false
            Me.columnOutput1State.MaxLength = 1
            Me.columnOutput2State.AllowDBNull = false
            Me.columnOutput2State.MaxLength = 1
            Me.columnOutput3State.AllowDBNull = false
            Me.columnOutput3State.MaxLength = 1
            Me.columnOutput4State.AllowDBNull = false
            Me.columnOutput4State.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRuleRow() As RuleRow
            Return CType(Me.NewRow,RuleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RuleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RuleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RuleRowChangedEvent) Is Nothing) Then
                RaiseEvent RuleRowChanged(Me, New RuleRowChangeEvent(CType(e.Row,RuleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RuleRowChangingEvent) Is Nothing) Then
                RaiseEvent RuleRowChanging(Me, New RuleRowChangeEvent(CType(e.Row,RuleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RuleRowDeletedEvent) Is Nothing) Then
                RaiseEvent RuleRowDeleted(Me, New RuleRowChangeEvent(CType(e.Row,RuleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RuleRowDeletingEvent) Is Nothing) Then
                RaiseEvent RuleRowDeleting(Me, New RuleRowChangeEvent(CType(e.Row,RuleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRuleRow(ByVal row As RuleRow)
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
            attribute2.FixedValue = "RuleDataTable"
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
    Partial Public Class RepositoriesTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of RepositoriesTypesRow)
        
        Private columnRepositoryTypeID As Global.System.Data.DataColumn
        
        Private columnRepositoryType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RepositoriesTypes"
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
        Public ReadOnly Property RepositoryTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepositoryTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RepositoryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepositoryType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RepositoriesTypesRow
            Get
                Return CType(Me.Rows(index),RepositoriesTypesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RepositoriesTypesRowChanging As RepositoriesTypesRowChangeEventHandler
        
    End Class
    
End Class

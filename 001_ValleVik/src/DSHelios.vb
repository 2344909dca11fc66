' Defines typed ADO.NET tables that live inside the DSHelios DataSet, each exposing strongly typed
' rows and events over an ordinary DataTable. ReferenceDataTable builds its columns, primary key,
' null rules and length limits in InitClass, and RoutingDataTable rebinds its cached column fields
' by name in InitVars after deserialization or cloning. The cached DataColumn fields are state
' shared by the initialization routines and the column accessors, so one of those routines must
' run before any accessor is read. Rows are typed by NewRowFromBuilder, and each overridden OnRow
' method raises the base event before the typed one. GetTypedTableSchema supplies the XML schema
' for serialization and adds the dataset schema to the caller's schema set unless a matching copy
' is already there; Option Strict Off lets implicit narrowing conversions compile in this file.
Option Strict Off
Option Explicit On

Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReferenceDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReferenceRow)
        
        ''' <summary>
        ''' Each column field is assigned once in InitClass and then holds the live DataColumn, so
        ''' typed code can reach a column directly instead of looking it up by name on every access.
        ''' </summary>
        Private columnReferenceID As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The column behind this field is named "[Region]" with the brackets included, so any
        ''' lookup by name, filter expression or mapping must use exactly that text.
        ''' </summary>
        Private _column_Region_ As Global.System.Data.DataColumn
        
        Private columnZIP As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnAreaType As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columnRadius As Global.System.Data.DataColumn
        
        Private columnPolygon As Global.System.Data.DataColumn
        
        Private columnCountryID As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnCountryCode As Global.System.Data.DataColumn
        
        Private columnStateID As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnStateCode As Global.System.Data.DataColumn
        
        Private columnCityID As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnTypeID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnIcon As Global.System.Data.DataColumn
        
        Private columnAccountID As Global.System.Data.DataColumn
        
        Private columnAccount As Global.System.Data.DataColumn
        
        Private columnRiskID As Global.System.Data.DataColumn
        
        Private columnRisk As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReferenceID2 is a String column limited to 50 characters and required, unlike
        ''' ReferenceID, which is an Integer and the primary key.
        ''' </summary>
        Private columnReferenceID2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReferenceID = New Global.System.Data.DataColumn("ReferenceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceID)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber)
            Me._column_Region_ = New Global.System.Data.DataColumn("[Region]", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_Region_)
            Me.columnZIP = New Global.System.Data.DataColumn("ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIP)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnAreaType = New Global.System.Data.DataColumn("AreaType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaType)
            Me.columnLatitude = New Global.System.Data.DataColumn("Latitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitude)
            Me.columnLongitude = New Global.System.Data.DataColumn("Longitude", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitude)
            Me.columnRadius = New Global.System.Data.DataColumn("Radius", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadius)
            Me.columnPolygon = New Global.System.Data.DataColumn("Polygon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolygon)
            Me.columnCountryID = New Global.System.Data.DataColumn("CountryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryID)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.columnStateID = New Global.System.Data.DataColumn("StateID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateID)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnStateCode = New Global.System.Data.DataColumn("StateCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateCode)
            Me.columnCityID = New Global.System.Data.DataColumn("CityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityID)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnTypeID = New Global.System.Data.DataColumn("TypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnIcon = New Global.System.Data.DataColumn("Icon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcon)
            Me.columnAccountID = New Global.System.Data.DataColumn("AccountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountID)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnRiskID = New Global.System.Data.DataColumn("RiskID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskID)
            Me.columnRisk = New Global.System.Data.DataColumn("Risk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRisk)
            Me.columnReferenceID2 = New Global.System.Data.DataColumn("ReferenceID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceID2)
            ' The final True marks this unique constraint as the primary key, so Rows.Find works
            ' on ReferenceID and adding a second row with an existing ReferenceID throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReferenceID}, true))
            ' Columns set to AllowDBNull = False reject DBNull when a row is added or ended, while
            ' CountryID, Country, CountryCode, StateID, State, StateCode, CityID, City, AccountID,
            ' Account, RiskID and Risk are left nullable.
            Me.columnReferenceID.AllowDBNull = false
            Me.columnReferenceID.Unique = true
            Me.columnReference.AllowDBNull = false
            ' MaxLength is enforced on assignment: a string longer than the limit raises an
            ' ArgumentException, and the row keeps its previous value.
            Me.columnReference.MaxLength = 50
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.MaxLength = 50
            Me.columnNumber.AllowDBNull = false
            Me.columnNumber.MaxLength = 10
            Me._column_Region_.AllowDBNull = false
            Me.columnZIP.AllowDBNull = false
            ' With a limit of 9, a value such as "123456789" fits, but "12345-6789" is 10
            ' characters and is rejected when assigned.
            Me.columnZIP.MaxLength = 9
            Me.columnPhone.AllowDBNull = false
            Me.columnPhone.MaxLength = 20
            Me.columnEMail.AllowDBNull = false
            Me.columnEMail.MaxLength = 50
            Me.columnNote.AllowDBNull = false
            Me.columnNote.MaxLength = 1000
            Me.columnAreaType.AllowDBNull = false
            ' AreaType holds at most a single character.
            Me.columnAreaType.MaxLength = 1
            Me.columnLatitude.AllowDBNull = false
            Me.columnLongitude.AllowDBNull = false
            Me.columnRadius.AllowDBNull = false
            Me.columnPolygon.AllowDBNull = false
            ' The limit is the largest Integer value, so in practice Polygon text is not
            ' length-checked by the table.
            Me.columnPolygon.MaxLength = 2147483647
            Me.columnCountry.MaxLength = 25
            Me.columnCountryCode.MaxLength = 3
            Me.columnState.MaxLength = 25
            Me.columnStateCode.MaxLength = 2
            Me.columnCity.MaxLength = 50
            Me.columnTypeID.AllowDBNull = false
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 50
            Me.columnIcon.AllowDBNull = false
            Me.columnRisk.MaxLength = 50
            Me.columnReferenceID2.AllowDBNull = false
            Me.columnReferenceID2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewReferenceRow() As ReferenceRow
            ' NewRow builds a detached row with this table's schema, and the cast succeeds because
            ' NewRowFromBuilder always creates a ReferenceRow; the row is not in Rows until it is
            ' added.
            Return CType(Me.NewRow,ReferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this factory for every row it creates, including rows from
            ' NewRow, merges and loads, which is why every row in the table is a ReferenceRow.
            Return New ReferenceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it allocates typed row arrays, for
            ' example in Select.
            Return GetType(ReferenceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the untyped RowChanged event see the change
            ' before typed handlers; the check on the implicit backing field skips allocating
            ' event arguments when nobody is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.ReferenceRowChangedEvent) Is Nothing) Then
                RaiseEvent ReferenceRowChanged(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This event fires before the change is committed; an exception thrown by a handler
            ' cancels the change and propagates to the code that made it.
            MyBase.OnRowChanging(e)
            If (Not (Me.ReferenceRowChangingEvent) Is Nothing) Then
                RaiseEvent ReferenceRowChanging(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this fires, the row is in the Deleted state and reading its current
            ' values throws a DeletedRowInaccessibleException; handlers must use the Original
            ' version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReferenceRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReferenceRowDeleted(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This event fires while the row's current values are still readable, so it is the
            ' place to inspect data that is about to be deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReferenceRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReferenceRowDeleting(Me, New ReferenceRowChangeEvent(CType(e.Row,ReferenceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveReferenceRow(ByVal row As ReferenceRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so a
            ' DataAdapter update will not send a delete for it; use the row's Delete method when
            ' the database row must be removed.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and serializable schema; no
            ' data in it is used.
            Dim ds As DSHelios = New DSHelios()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs makes the element count unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 makes the diffgram element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ReferenceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace are compared; if
            ' there are none, the code goes straight to adding dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and then compared against each
                    ' registered schema written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared for each candidate so that bytes from a previous schema do
                        ' not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped without reading, because they
                        ' cannot match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and advances both
                            ' positions; the loop stops at the end of s1 or at the first pair that
                            ' differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding dsSchema again; the Finally block still closes both
                            ' streams on this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed in all cases, including when a schema write
                    ' throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema under the namespace matched, so the dataset schema
            ' is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RoutingDataTable
        Inherits Global.System.Data.TypedTableBase(Of RoutingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so that column and constraint setup is
            ' applied as one batch and checked only when EndInit runs.
            MyBase.New
            Me.TableName = "Routing"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but only where they differ from that
        ''' table's DataSet, so unchanged settings keep following the dataset; table.DataSet must
        ''' not be Nothing or the comparisons throw a NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name text rather than by reference, so two
            ' equal cultures count as the same.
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
            ' The base constructor restores the columns from serialized data, and InitVars then
            ' binds the cached fields to those restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HRealTimeColumn() As Global.System.Data.DataColumn
            Get
                ' The column properties return the cached fields as they are, so they return
                ' Nothing until InitClass or InitVars has bound them.
                Return Me.columnHRealTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HFixedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHFixedTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HCoordsNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCoordsNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HCoordinatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCoordinates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HLatitudeIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHLatitudeIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HLongitudeIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHLongitudeIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HLatitudeSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHLatitudeSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HLongitudeSDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHLongitudeSD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count returns the same value as Rows.Count; Browsable(False) hides it from
                ' designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RoutingRow
            Get
                ' The index goes straight to Rows, so an out-of-range index throws there; the cast
                ' holds because every row is created as a RoutingRow.
                Return CType(Me.Rows(index),RoutingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutingRowChanging As RoutingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutingRowChanged As RoutingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutingRowDeleting As RoutingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutingRowDeleted As RoutingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRoutingRow(ByVal row As RoutingRow)
            ' The row must come from this table's NewRow and must not already be attached;
            ' Rows.Add throws if it belongs to another table or is already in this one.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRoutingRow(ByVal HRealTime As String, ByVal HFixedTime As String, ByVal HSize As String, ByVal HLength As String, ByVal HCoordsNum As String, ByVal HCoordinates As String, ByVal HLatitudeIE As Double, ByVal HLongitudeIE As Double, ByVal HLatitudeSD As Double, ByVal HLongitudeSD As Double) As RoutingRow
            ' Values are assigned by position, so the array order must match the table's column
            ' order; HLatitudeIE, the seventh argument, lands in column index 6.
            Dim rowRoutingRow As RoutingRow = CType(Me.NewRow,RoutingRow)
            Dim columnValuesArray() As Object = New Object() {HRealTime, HFixedTime, HSize, HLength, HCoordsNum, HCoordinates, HLatitudeIE, HLongitudeIE, HLatitudeSD, HLongitudeSD}
            ' ItemArray converts and validates each value before the row is added; if it throws,
            ' the row stays detached and the table is unchanged.
            rowRoutingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRoutingRow)
            Return rowRoutingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance, and InitVars then points the
            ' clone's cached fields at the clone's own columns instead of leaving them unset.
            Dim cln As RoutingDataTable = CType(MyBase.Clone,RoutingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base operations such as Clone and Copy call this method, so their results are
            ' RoutingDataTable instances rather than plain DataTables.
            Return New RoutingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name; a name missing from Columns returns Nothing, which
            ' leaves that field, and the property that exposes it, set to Nothing.
            Me.columnHRealTime = MyBase.Columns("HRealTime")
            Me.columnHFixedTime = MyBase.Columns("HFixedTime")
            Me.columnHSize = MyBase.Columns("HSize")
            Me.columnHLength = MyBase.Columns("HLength")
            Me.columnHCoordsNum = MyBase.Columns("HCoordsNum")
            Me.columnHCoordinates = MyBase.Columns("HCoordinates")
            Me.columnHLatitudeIE = MyBase.Columns("HLatitudeIE")
            Me.columnHLongitudeIE = MyBase.Columns("HLongitudeIE")
            Me.columnHLatitudeSD = MyBase.Columns("HLatitudeSD")
            Me.columnHLongitudeSD = MyBase.Columns("HLongitudeSD")
        End Sub
        
    End Class
    
End Class

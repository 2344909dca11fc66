''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FuelSupplyDataTable
        Inherits Global.System.Data.TypedTableBase(Of FuelSupplyRow)

        ''' <summary>
        ''' Rebinds each typed column field to the column of the same name already in the Columns
        ''' collection. Clone and the deserialization path depend on it, because there the columns
        ''' exist but the fields do not yet point at them. Lookup is by name, so the order of the
        ''' statements does not matter. A name that is not found leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnFSID = MyBase.Columns("FSID")
            Me.columnFSDate = MyBase.Columns("FSDate")
            Me.columnFSOdometer = MyBase.Columns("FSOdometer")
            Me.columnFSLiters = MyBase.Columns("FSLiters")
            Me.columnFSValue = MyBase.Columns("FSValue")
            Me.columnFSOrigin = MyBase.Columns("FSOrigin")
            Me.columnFSTimestamp = MyBase.Columns("FSTimestamp")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUser = MyBase.Columns("User")
            Me.columnRepositoryID = MyBase.Columns("RepositoryID")
            Me.columnRepository = MyBase.Columns("Repository")
        End Sub

        ''' <summary>
        ''' Builds the table schema from scratch. The order of the Add calls fixes each column's
        ''' ordinal position, which is the order ItemArray uses. Reordering them shifts values in
        ''' any array that is built positionally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Each column gets a CLR type, no namespace, and Element mapping, so it is written as
            ' a child element when the table is serialized to XML.
            Me.columnFSID = New Global.System.Data.DataColumn("FSID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSID)
            Me.columnFSDate = New Global.System.Data.DataColumn("FSDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSDate)
            Me.columnFSOdometer = New Global.System.Data.DataColumn("FSOdometer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSOdometer)
            Me.columnFSLiters = New Global.System.Data.DataColumn("FSLiters", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSLiters)
            Me.columnFSValue = New Global.System.Data.DataColumn("FSValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSValue)
            Me.columnFSOrigin = New Global.System.Data.DataColumn("FSOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSOrigin)
            Me.columnFSTimestamp = New Global.System.Data.DataColumn("FSTimestamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSTimestamp)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnRepositoryID = New Global.System.Data.DataColumn("RepositoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepositoryID)
            Me.columnRepository = New Global.System.Data.DataColumn("Repository", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepository)
            ' Every one of the eleven columns rejects DBNull. A row that leaves any of them null
            ' is refused when it is added or when the value is set, not later when it is saved.
            Me.columnFSID.AllowDBNull = False
            Me.columnFSDate.AllowDBNull = False
            Me.columnFSOdometer.AllowDBNull = False
            Me.columnFSLiters.AllowDBNull = False
            Me.columnFSValue.AllowDBNull = False
            Me.columnFSOrigin.AllowDBNull = False
            ' Origin holds at most one character. Assigning a string such as "AB" raises an
            ' exception instead of truncating.
            Me.columnFSOrigin.MaxLength = 1
            Me.columnFSTimestamp.AllowDBNull = False
            Me.columnUserID.AllowDBNull = False
            Me.columnUser.AllowDBNull = False
            ' User is limited to 10 characters. An 11-character value is rejected when it is
            ' assigned.
            Me.columnUser.MaxLength = 10
            Me.columnRepositoryID.AllowDBNull = False
            Me.columnRepository.AllowDBNull = False
            ' Repository allows up to 50 characters, matching the same limit on the Repository
            ' column of FuelConsumption.
            Me.columnRepository.MaxLength = 50
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not part of Rows until it is
        ''' passed to Rows.Add or the typed Add method. The cast succeeds because NewRow goes
        ''' through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewFuelSupplyRow() As FuelSupplyRow
            Return CType(Me.NewRow, FuelSupplyRow)
        End Function

        ''' <summary>
        ''' NewRow calls this hook to create its row object, so every row this table creates is a
        ''' FuelSupplyRow. Typed casts elsewhere in the class rely on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelSupplyRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it when it needs to create typed
        ''' row instances or arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelSupplyRow)
        End Function

        ''' <summary>
        ''' Calling the base first lets the ordinary RowChanged event reach its handlers before the
        ''' typed event does. The typed event is only built and raised when something has subscribed
        ''' to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' FuelSupplyRowChangedEvent is the hidden delegate field Visual Basic creates for the
            ' event. It is Nothing while no handler is attached, which skips allocating the event
            ' arguments.
            If (Not (Me.FuelSupplyRowChangedEvent) Is Nothing) Then
                RaiseEvent FuelSupplyRowChanged(Me, New FuelSupplyRowChangeEvent(CType(e.Row, FuelSupplyRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is committed, so handlers see the proposed action while the
        ''' change is still pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FuelSupplyRowChangingEvent) Is Nothing) Then
                RaiseEvent FuelSupplyRowChanging(Me, New FuelSupplyRowChangeEvent(CType(e.Row, FuelSupplyRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires after deletion. The row is then in the Deleted state, and reading its current
        ''' values raises an exception, so handlers should rely on e.Action or on the original
        ''' version of the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FuelSupplyRowDeletedEvent) Is Nothing) Then
                RaiseEvent FuelSupplyRowDeleted(Me, New FuelSupplyRowChangeEvent(CType(e.Row, FuelSupplyRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FuelSupplyRowDeletingEvent) Is Nothing) Then
                RaiseEvent FuelSupplyRowDeleting(Me, New FuelSupplyRowChangeEvent(CType(e.Row, FuelSupplyRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once. Unlike Delete, it leaves no Deleted
        ''' row behind, so a later adapter update sees nothing to delete for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveFuelSupplyRow(ByVal row As FuelSupplyRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Supplies the XML schema type for this table to the XML serializer. The type is a
        ''' sequence of any number of inline XSD schema elements followed by exactly one diffgram
        ''' element. It is tagged with the dataset namespace and the table type name. The dataset's
        ''' own schema is added to xs unless an identical one is already registered under the same
        ''' target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh dataset is created only so its Namespace and its serializable schema can be
            ' read. No data passes through it.
            Dim ds As DSHelios = New DSHelios
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is how XmlSchemaAny expresses an unbounded count.
            ' Combined with MinOccurs 0, the inline schema element may appear any number of times
            ' or not at all.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 together with the default MaxOccurs of 1 requires exactly one diffgram
            ' element after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixing the attribute to the dataset's Namespace lets a reader tie the type back to
            ' the right dataset schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FuelSupplyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the schema that gets registered in xs or compared against the schemas
            ' already there.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is only needed when xs already holds schemas for this target
            ' namespace. Otherwise control goes straight to the Add call below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once. Each existing schema is then compared
                    ' against these bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write
                        ' so that leftover bytes from the previous schema do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so the byte walk only runs
                        ' when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step and stops when s1 is exhausted or a pair
                            ' of bytes read differs.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken as a match. The method returns
                            ' without adding, which keeps xs from receiving a second copy of the
                            ' same schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace or none compared equal, so the dataset
            ' schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class FuelConsumptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of FuelConsumptionRow)

        ''' <summary>
        ''' The column fields cache references into Columns so the typed properties avoid name
        ''' lookups. They are set by InitClass on construction and by InitVars after Clone or
        ''' deserialization.
        ''' </summary>
        Private columnRepositoryID As Global.System.Data.DataColumn

        Private columnRepository As Global.System.Data.DataColumn

        Private columnKilometers As Global.System.Data.DataColumn

        Private columnLiters As Global.System.Data.DataColumn

        Private columnConsumption As Global.System.Data.DataColumn

        Private columnCost As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty table named FuelConsumption. BeginInit and EndInit bracket InitClass so
        ''' the columns are set up as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "FuelConsumption"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where they differ from the owning
        ''' dataset, so otherwise the defaults come from the dataset. The argument must belong to a
        ''' DataSet, or the comparisons fail on a null reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two distinct CultureInfo objects for
            ' the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the schema and data from the serialized form. InitVars
        ''' then points the typed fields at the restored columns, since InitClass does not run on
        ''' this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the cached field. It is Nothing if InitVars found no column by that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RepositoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepositoryID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RepositoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepository
            End Get
        End Property

        ''' <summary>
        ''' Kilometers is marked ReadOnly in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KilometersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKilometers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LitersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiters
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ConsumptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumption
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) keeps the property out of design-time
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index bounds are checked by Rows, which raises an exception for an index outside 0 to
        ''' Count - 1. The cast holds because every row comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FuelConsumptionRow
            Get
                Return CType(Me.Rows(index), FuelConsumptionRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events. They are raised from the overrides below
        ''' with the row already cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FuelConsumptionRowChanging As FuelConsumptionRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FuelConsumptionRowChanged As FuelConsumptionRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FuelConsumptionRowDeleting As FuelConsumptionRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event FuelConsumptionRowDeleted As FuelConsumptionRowChangeEventHandler

        ''' <summary>
        ''' The row should come from NewFuelConsumptionRow on this table. Rows.Add rejects a row
        ''' that belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddFuelConsumptionRow(ByVal row As FuelConsumptionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call, then returns it so callers can keep a
        ''' typed reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddFuelConsumptionRow(ByVal RepositoryID As Integer, ByVal Repository As String, ByVal Kilometers As Integer, ByVal Liters As Double, ByVal Consumption As Double, ByVal Cost As Decimal) As FuelConsumptionRow
            Dim rowFuelConsumptionRow As FuelConsumptionRow = CType(Me.NewRow, FuelConsumptionRow)
            ' Values are placed by position, so the order must match the order of the columns in
            ' InitClass. For example, calling it with (3, "Main", 1200, 96.0, 8.0, 150D) stores 3
            ' in RepositoryID and 150 in Cost. Nothing is computed here, so Consumption holds
            ' whatever was passed.
            Dim columnValuesArray() As Object = New Object() {RepositoryID, Repository, Kilometers, Liters, Consumption, Cost}
            rowFuelConsumptionRow.ItemArray = columnValuesArray
            ' Constraints on RepositoryID and Repository (non-null, and at most 50 characters for
            ' Repository) are enforced when the row is filled and added.
            Me.Rows.Add(rowFuelConsumptionRow)
            Return rowFuelConsumptionRow
        End Function

        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and gives it its own columns.
        ''' InitVars then rebinds the typed fields of the copy. Without it, the fields could point
        ''' at missing or wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FuelConsumptionDataTable = CType(MyBase.Clone, FuelConsumptionDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone create a FuelConsumptionDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FuelConsumptionDataTable()
        End Function

        ''' <summary>
        ''' Same role as the FuelSupply version: rebinds the six column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnRepositoryID = MyBase.Columns("RepositoryID")
            Me.columnRepository = MyBase.Columns("Repository")
            Me.columnKilometers = MyBase.Columns("Kilometers")
            Me.columnLiters = MyBase.Columns("Liters")
            Me.columnConsumption = MyBase.Columns("Consumption")
            Me.columnCost = MyBase.Columns("Cost")
        End Sub

        ''' <summary>
        ''' Defines the six columns in ordinal order: RepositoryID, Repository, Kilometers, Liters,
        ''' Consumption, Cost. The positional array in the Add overload follows this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnRepositoryID = New Global.System.Data.DataColumn("RepositoryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepositoryID)
            Me.columnRepository = New Global.System.Data.DataColumn("Repository", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepository)
            Me.columnKilometers = New Global.System.Data.DataColumn("Kilometers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilometers)
            Me.columnLiters = New Global.System.Data.DataColumn("Liters", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiters)
            Me.columnConsumption = New Global.System.Data.DataColumn("Consumption", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumption)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            ' Only RepositoryID and Repository reject DBNull. The four numeric columns may stay
            ' null.
            Me.columnRepositoryID.AllowDBNull = False
            Me.columnRepository.AllowDBNull = False
            Me.columnRepository.MaxLength = 50
            ' Kilometers, Liters, Consumption and Cost are ReadOnly, which restricts changing
            ' their values through the row once set.
            Me.columnKilometers.ReadOnly = True
            Me.columnLiters.ReadOnly = True
            Me.columnConsumption.ReadOnly = True
            Me.columnCost.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached row that is only part of the table after it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewFuelConsumptionRow() As FuelConsumptionRow
            Return CType(Me.NewRow, FuelConsumptionRow)
        End Function

        ''' <summary>
        ''' Hook used by NewRow so that rows of this table are FuelConsumptionRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelConsumptionRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelConsumptionRow)
        End Function

        ''' <summary>
        ''' Base handlers run first. The typed event is raised only when a subscriber exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FuelConsumptionRowChangedEvent) Is Nothing) Then
                RaiseEvent FuelConsumptionRowChanged(Me, New FuelConsumptionRowChangeEvent(CType(e.Row, FuelConsumptionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FuelConsumptionRowChangingEvent) Is Nothing) Then
                RaiseEvent FuelConsumptionRowChanging(Me, New FuelConsumptionRowChangeEvent(CType(e.Row, FuelConsumptionRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' After deletion the row's current values cannot be read, only its original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FuelConsumptionRowDeletedEvent) Is Nothing) Then
                RaiseEvent FuelConsumptionRowDeleted(Me, New FuelConsumptionRowChangeEvent(CType(e.Row, FuelConsumptionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FuelConsumptionRowDeletingEvent) Is Nothing) Then
                RaiseEvent FuelConsumptionRowDeleting(Me, New FuelConsumptionRowChangeEvent(CType(e.Row, FuelConsumptionRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no pending deletion is
        ''' recorded for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveFuelConsumptionRow(ByVal row As FuelConsumptionRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class

' Defines part of the typed DataSet DSHelios through two strongly typed tables,
' MessagesTxDataTable and LogisticsEmbeddedRoutesDataTable, each holding cached DataColumn fields
' and typed row access over a generic DataTable. Columns are built once by InitClass during
' construction, and InitVars rebinds the cached fields by column name after cloning or
' deserialization. The two methods must use identical names, or the typed accessors end up holding
' Nothing. Row add, change and delete notifications flow from the base DataTable through
' overridden On* hooks, which then raise typed events carrying the row already cast. A shared
' schema method registers the DataSet schema with a caller's XmlSchemaSet at most once, so XML
' serializers can describe the table.
Partial Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MessagesTxDataTable
        Inherits Global.System.Data.TypedTableBase(Of MessagesTxRow)
        
        ''' <summary>
        ''' Cached column fields, set by InitClass on construction and re-bound by InitVars; each
        ''' stays Nothing if its column name is not found.
        ''' </summary>
        Private columnMsgID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Backs the column whose name is literally "[Date]", brackets included, so every lookup of
        ''' this column must use that exact string.
        ''' </summary>
        Private _column_Date_ As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnUser As Global.System.Data.DataColumn
        
        Private columnMessageTx As Global.System.Data.DataColumn
        
        Private columnStatusID As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MessagesTxRow
            Get
                ' Casting is valid because NewRowFromBuilder makes every row in this table a
                ' MessagesTxRow; an out-of-range index throws from the Rows collection itself.
                Return CType(Me.Rows(index),MessagesTxRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessagesTxRowChanging As MessagesTxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessagesTxRowChanged As MessagesTxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessagesTxRowDeleting As MessagesTxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessagesTxRowDeleted As MessagesTxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMessagesTxRow(ByVal row As MessagesTxRow)
            ' The row should come from NewMessagesTxRow or NewRow on this table, because
            ' DataRowCollection.Add rejects a row that belongs to a different table or was already
            ' added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMessagesTxRow(ByVal MsgID As Integer, ByVal [Date] As Date, ByVal Source As String, ByVal UserID As Integer, ByVal User As String, ByVal MessageTx As String, ByVal StatusID As Integer, ByVal Status As String) As MessagesTxRow
            ' NewRow goes through NewRowFromBuilder, so the cast to MessagesTxRow cannot fail.
            Dim rowMessagesTxRow As MessagesTxRow = CType(Me.NewRow,MessagesTxRow)
            ' Positions must follow the column order set up in InitClass: MsgID, [Date], Source,
            ' UserID, User, MessageTx, StatusID, Status; swapping two arguments stores them in the
            ' wrong columns or fails type conversion.
            Dim columnValuesArray() As Object = New Object() {MsgID, [Date], Source, UserID, User, MessageTx, StatusID, Status}
            ' Values are assigned while the row is still detached, which is needed because every
            ' column is ReadOnly and cannot be changed once the row is in the table. Length limits
            ' apply here, so a Source of "AB" (2 characters, limit 1) throws.
            rowMessagesTxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMessagesTxRow)
            Return rowMessagesTxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance, but that instance's cached
            ' fields do not yet point at its own columns.
            Dim cln As MessagesTxDataTable = CType(MyBase.Clone,MessagesTxDataTable)
            ' Re-binds the clone's fields to the clone's columns; without this, typed access on
            ' the clone would read Nothing or the wrong table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MessagesTxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name and yields Nothing when the column is absent, so these
            ' strings must match the names InitClass uses.
            Me.columnMsgID = MyBase.Columns("MsgID")
            Me._column_Date_ = MyBase.Columns("[Date]")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUser = MyBase.Columns("User")
            Me.columnMessageTx = MyBase.Columns("MessageTx")
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order that defines their ItemArray positions for
            ' AddMessagesTxRow.
            Me.columnMsgID = New Global.System.Data.DataColumn("MsgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgID)
            Me._column_Date_ = New Global.System.Data.DataColumn("[Date]", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column_Date_)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnMessageTx = New Global.System.Data.DataColumn("MessageTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageTx)
            Me.columnStatusID = New Global.System.Data.DataColumn("StatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusID)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            ' Every column is marked ReadOnly, so values can only be set before a row is attached;
            ' editing an attached row throws.
            Me.columnMsgID.ReadOnly = true
            Me._column_Date_.ReadOnly = true
            ' Only the caption drops the brackets; the column's name stays "[Date]".
            Me._column_Date_.Caption = "Date"
            Me.columnSource.ReadOnly = true
            ' MaxLength limits string length on assignment: Source takes 1 character, User 10,
            ' MessageTx 1000 and Status 50.
            Me.columnSource.MaxLength = 1
            Me.columnUserID.ReadOnly = true
            Me.columnUser.ReadOnly = true
            Me.columnUser.MaxLength = 10
            Me.columnMessageTx.ReadOnly = true
            Me.columnMessageTx.MaxLength = 1000
            Me.columnStatusID.ReadOnly = true
            Me.columnStatus.ReadOnly = true
            Me.columnStatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMessagesTxRow() As MessagesTxRow
            ' Returns a detached row; it joins the table only once it is passed to
            ' AddMessagesTxRow.
            Return CType(Me.NewRow,MessagesTxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Hook that the base NewRow calls, which is what makes each row created by this table
            ' a MessagesTxRow.
            Return New MessagesTxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to expect, matching NewRowFromBuilder.
            Return GetType(MessagesTxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers are notified before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, with e.Row cast to
            ' MessagesTxRow and the same action passed through.
            If (Not (Me.MessagesTxRowChangedEvent) Is Nothing) Then
                RaiseEvent MessagesTxRowChanged(Me, New MessagesTxRowChangeEvent(CType(e.Row,MessagesTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, for changes that are about to happen.
            MyBase.OnRowChanging(e)
            If (Not (Me.MessagesTxRowChangingEvent) Is Nothing) Then
                RaiseEvent MessagesTxRowChanging(Me, New MessagesTxRowChangeEvent(CType(e.Row,MessagesTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, after a delete has happened.
            MyBase.OnRowDeleted(e)
            If (Not (Me.MessagesTxRowDeletedEvent) Is Nothing) Then
                RaiseEvent MessagesTxRowDeleted(Me, New MessagesTxRowChangeEvent(CType(e.Row,MessagesTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, before a delete takes effect.
            MyBase.OnRowDeleting(e)
            If (Not (Me.MessagesTxRowDeletingEvent) Is Nothing) Then
                RaiseEvent MessagesTxRowDeleting(Me, New MessagesTxRowChangeEvent(CType(e.Row,MessagesTxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMessagesTxRow(ByVal row As MessagesTxRow)
            ' DataRowCollection.Remove detaches the row at once instead of marking it Deleted, so
            ' no pending delete is left for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type returned for this table, made of a lax wildcard sequence
            ' plus two fixed attributes that identify the DataSet namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies its namespace and its serializable schema.
            Dim ds As DSHelios = New DSHelios()
            ' First wildcard: any number of elements, zero or more, from the XML Schema namespace,
            ' validated laxly, leaving room for an inline schema.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: at least one element in the diffgram namespace, where the row data
            ' is carried.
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
            attribute2.FixedValue = "MessagesTxDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to the caller's set only when no byte-identical schema
            ' with the same target namespace is already there.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the schema being added and s2 is reused for each candidate already in
                ' the set; both are closed in the Finally block.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write makes sure no bytes from the previous
                        ' candidate are left behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of equal serialized length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has no body because the condition does all the work: it
                            ' reads one byte from each stream and stops at the first unequal pair
                            ' or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without adding a duplicate schema to the set.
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
            ' No matching schema was found, or the namespace was absent, so the DataSet schema is
            ' registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LogisticsEmbeddedRoutesDataTable
        Inherits Global.System.Data.TypedTableBase(Of LogisticsEmbeddedRoutesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Column setup runs between BeginInit and EndInit, so the table is put together while
            ' it is in its initializing state.
            MyBase.New
            Me.TableName = "LogisticsEmbeddedRoutes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Table.DataSet is dereferenced here, so the source table must belong to a DataSet.
            ' CaseSensitive, Locale and Namespace are copied only when they differ from that
            ' DataSet's values; otherwise they remain inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, for example "en-US" against "en-US",
            ' instead of by reference.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the cached fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnitIDColumn() As Global.System.Data.DataColumn
            Get
                ' Column accessors return the cached fields, which are Nothing until column setup
                ' or InitVars has run.
                Return Me.columnUnitID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RepositoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepositoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RepositoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepository
            End Get
        End Property
        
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property __Date_Column() As Global.System.Data.DataColumn
            Get
                ' Returns the field that backs the column named with brackets, in the same way as
                ' _column_Date_ in MessagesTxDataTable.
                Return Me._column_Date_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Shortcut for Rows.Count; the Browsable(false) attribute keeps it out of designer
                ' property lists.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LogisticsEmbeddedRoutesRow
            Get
                ' Index bounds are checked by the underlying Rows collection; the cast depends on
                ' every row in this table being a LogisticsEmbeddedRoutesRow.
                Return CType(Me.Rows(index),LogisticsEmbeddedRoutesRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row notifications for this table, carrying LogisticsEmbeddedRoutesRow values
        ''' through LogisticsEmbeddedRoutesRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LogisticsEmbeddedRoutesRowChanging As LogisticsEmbeddedRoutesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LogisticsEmbeddedRoutesRowChanged As LogisticsEmbeddedRoutesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LogisticsEmbeddedRoutesRowDeleting As LogisticsEmbeddedRoutesRowChangeEventHandler
        
    End Class
    
End Class

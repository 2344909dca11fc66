' Helios stand-in: answers each operation as HeliosOps.tsv describes it.
'
' HeliosOps.tsv, one line per operation (tab-separated): Operation, Kind, Table, Filter, Joins, Result,
' Nullable. Kind is query, insert, update, upsert (update, or insert when nothing matches), delete,
' child (a further result table of the operation above it) or code (HeliosReports.vb). Lines whose
' Operation starts with @ name a group of joins used as one token elsewhere.
'   Filter  tokens, all must hold:  Col (= the parameter of that name), Col=@Param, Col=$Var, Col=text,
'           Col~@P (contains), Col>@P, Col>=@P, Col<=@P, Col<@P, Col<>text, Col:@List (one of a list
'           "4|7" or "4,7"), Col! (not null), Col? (null), ^Col / ^-Col (order). An empty parameter
'           drops a query's token. A date given as yyyyMMdd stands for its whole day. $Var: $UsrID, $User,
'           $DomainID, $Now. For a child line the first token is the column that links it to the rows
'           of the first table.
'   Joins   for queries, applied in order to every row:  Key>Table[.LookupKey][[Col=text]][(cols)] takes
'           the last row of Table whose LookupKey (default Key) equals the row's Key; Key*Table... takes
'           every such row (one result row each; none drops the row). cols: Out=Src or Src; without
'           cols every column of Table the row lacks is added. Out=Src alone copies a column.
'           For inserts and updates the tokens are assignments made after the parameters of the call
'           have been copied to the columns of the same name: Col=@Param, Col=$Var ($NewID, $NewGuid
'           too), Col=text, Col=null; and -Table.Col deletes the rows of Table whose Col matches one of
'           the rows changed (kept in step with them); &Table.Col refuses an update whose Col names no
'           row of Table, and a delete while rows of Table hold the Col of the row.
'   Result  [Name:]Out[=Src],... the columns answered, in order; for inserts read from the new row.
'   Nullable  columns answered as DBNull when empty; any other empty column gets 0, "", False.
Public Class OpSpec
    Public Name, Kind, Table, Filter, Joins, Result As String
    Public Nullable As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Children As New List(Of OpSpec)
    Public Index As Integer
End Class

Public Class HeliosError
    Inherits Exception
    Public ReadOnly ID As Integer
    Public Sub New(ByVal id As Integer, ByVal text As String)
        MyBase.New(text)
        Me.ID = id
    End Sub
End Class

' A row being answered: the columns of a stored row plus those its joins bring.
Public Class VRow
    Public ReadOnly Vals As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Types As New Dictionary(Of String, Type)(StringComparer.OrdinalIgnoreCase)
    Public Src As DataRow

    Public Sub New()
    End Sub

    Public Sub New(ByVal r As DataRow)
        Src = r
        For Each c As DataColumn In r.Table.Columns
            [Set](c.ColumnName, r(c), c.DataType)
        Next
    End Sub

    Public Sub [Set](ByVal col As String, ByVal v As Object, ByVal t As Type)
        Vals(col) = If(v, DBNull.Value)
        If t IsNot Nothing Then Types(col) = t
    End Sub

    Public Function [Get](ByVal col As String) As Object
        Dim v As Object = Nothing
        If Vals.TryGetValue(col, v) Then Return v
        Return DBNull.Value
    End Function

    Public Function HasValue(ByVal col As String) As Boolean
        Return Vals.ContainsKey(col) AndAlso Not IsDBNull(Vals(col))
    End Function

    Public Function Copy() As VRow
        Dim n As New VRow With {.Src = Src}
        For Each k In Vals.Keys
            n.Vals(k) = Vals(k)
        Next
        For Each k In Types.Keys
            n.Types(k) = Types(k)
        Next
        Return n
    End Function
End Class

Public Class HeliosDispatcher

    Public ReadOnly Specs As New Dictionary(Of String, OpSpec)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Macros As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly BoolOps As String() = {"hwsKeepSessionAlive", "hwsLogout"}
    Private Shared ReadOnly JoinRx As New RegularExpressions.Regex("^(\w+)([>*])(\w+)(?:\.(\w+))?(?:\[(\w+)=([^\]]*)\])?(?:\(([^)]*)\))?$")
    Private Shared ReadOnly FilterRx As New RegularExpressions.Regex("^(\^-?)?(\w+)(?:(>=|<=|<>|=|~|>|<|:|!|\?)(.*))?$")

    Public Sub New(ByVal file As String)
        Dim last As OpSpec = Nothing
        Dim n As Integer = 0
        For Each line In IO.File.ReadAllLines(file, Encoding.UTF8).Skip(1)
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim f = line.Split(ControlChars.Tab)
            ReDim Preserve f(6)
            If f(0).StartsWith("@") Then
                Macros(f(0)) = Expand(f(4))
                Continue For
            End If
            Dim s As New OpSpec With {.Name = f(0), .Kind = f(1), .Table = f(2), .Filter = Expand(f(3)), .Joins = Expand(f(4)), .Result = If(f(5), "")}
            For Each c In If(f(6), "").Split(","c)
                If c.Trim() <> "" Then s.Nullable.Add(c.Trim())
            Next
            If s.Kind = "child" Then
                last.Children.Add(s)
            Else
                n += 1
                s.Index = n
                Specs(s.Name) = s
                last = s
            End If
        Next
    End Sub

    Private Function Expand(ByVal text As String) As String
        If text Is Nothing Then Return ""
        Dim parts = text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        Return String.Join(" ", parts.Select(Function(t) If(Macros.ContainsKey(t), Macros(t), t)))
    End Function

    ' ---------------- entry

    Public Function Execute(ByVal op As String, ByVal p As Dictionary(Of String, String)) As Object
        Dim isBool = BoolOps.Contains(op, StringComparer.OrdinalIgnoreCase)
        SyncLock Program.Store
            Dim sess As HeliosSession = Nothing
            Dim sid As String = Nothing
            If Not op.Equals("hwsGetAuthentication", StringComparison.OrdinalIgnoreCase) Then
                If Not p.TryGetValue("SessionID", sid) OrElse Not Program.Store.Sessions.TryGetValue(sid, sess) Then
                    If isBool Then Return False
                    Return Answer(10, "Sessão inválida ou expirada.", Nothing)
                End If
                sess.LastSeen = DateTime.Now
            End If
            If isBool Then Return HeliosReports.SessionCall(op, sess)

            Dim spec As OpSpec = Nothing
            If Not Specs.TryGetValue(op, spec) Then Return Answer(1, "Operação não disponível neste servidor: " & op, Nothing)
            Try
                Dim ds As DataSet
                Select Case spec.Kind
                    Case "query" : ds = Query(spec, p, sess)
                    Case "insert" : ds = Insert(spec, p, sess, Nothing)
                    Case "update", "upsert" : ds = Update(spec, p, sess)
                    Case "delete" : ds = Delete(spec, p, sess)
                    Case Else : ds = HeliosReports.Run(spec, p, sess)
                End Select
                If spec.Kind <> "query" AndAlso Program.Store.Data.HasChanges() Then
                    LogCall(spec, p, sess)
                    Program.Store.Save()
                End If
                Return Answer(0, "OK", ds)
            Catch ex As HeliosError
                Program.Store.Data.RejectChanges()
                Return Answer(ex.ID, ex.Message, Nothing)
            Catch ex As Exception
                Program.Store.Data.RejectChanges()
                Console.WriteLine("{0}: {1}", op, ex)
                Return Answer(99, "Erro interno do servidor: " & ex.Message, Nothing)
            End Try
        End SyncLock
    End Function

    Public Shared Function Answer(ByVal id As Integer, ByVal text As String, ByVal ds As DataSet) As HeliosWCF.ReturnInfo
        Return New HeliosWCF.ReturnInfo With {.ID = id, .Description = text, .DataSet = If(ds, New DataSet("HeliosResult"))}
    End Function

    ' Each change is written to the user log, which hwsGetUserLogByDate/ByUser answer.
    Private Sub LogCall(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession)
        If sess Is Nothing Then Return
        Dim what = If(spec.Name.StartsWith("hwsDel"), "Exclusão", If(spec.Name.StartsWith("hwsSet"), "Alteração", "Inclusão"))
        Dim pars = p.Where(Function(kv) Not kv.Key.Equals("SessionID", StringComparison.OrdinalIgnoreCase) AndAlso Not kv.Key.Equals("Password", StringComparison.OrdinalIgnoreCase)).Select(Function(kv) kv.Key & "=" & kv.Value)
        AddLog(spec.Index, spec.Name, what, String.Join("|", pars), sess.UserID)
    End Sub

    Public Sub AddLog(ByVal methodID As Integer, ByVal method As String, ByVal description As String, ByVal pars As String, ByVal userID As Integer)
        Dim t = Program.Store.Table("UserLog")
        t.Rows.Add(Program.Store.NewID(t, "ID"), DateTime.Now, methodID, method, description, pars, userID)
    End Sub

    ' ---------------- queries

    Public Function Query(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim rows = Select_(spec.Table, spec.Filter, spec.Joins, p, sess)
        Return QueryAnswer(spec, rows, p, sess)
    End Function

    ' The result DataSet of a query spec whose first table holds rows; its children follow.
    Public Function QueryAnswer(ByVal spec As OpSpec, ByVal rows As List(Of VRow), ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim ds As New DataSet("HeliosResult")
        ds.Tables.Add(Project(rows, spec.Result, spec.Nullable, spec.Table))
        For Each c In spec.Children
            Dim toks = c.Filter.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim link = toks(0)
            Dim keys As New HashSet(Of String)(rows.Select(Function(r) HeliosStore.KeyText(r.Get(link))).Where(Function(k) k IsNot Nothing), StringComparer.OrdinalIgnoreCase)
            Dim kids = Select_(c.Table, String.Join(" ", toks.Skip(1)), c.Joins, p, sess).Where(Function(r) keys.Contains(If(HeliosStore.KeyText(r.Get(link)), ""))).ToList()
            ds.Tables.Add(Project(kids, c.Result, c.Nullable, c.Table & ds.Tables.Count))
        Next
        Return ds
    End Function

    Public Function Select_(ByVal table As String, ByVal filter As String, ByVal joins As String, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As List(Of VRow)
        Dim rows As New List(Of VRow)
        For Each r As DataRow In Program.Store.Table(table).Rows
            If r.RowState <> DataRowState.Deleted Then rows.Add(New VRow(r))
        Next
        If table = "ScheduleItem" Then rows.ForEach(Sub(v) v.Vals("SequenceStatus") = HeliosReports.Rating(v.Src))
        For Each tok In Tokens(joins)
            rows = ApplyJoin(rows, tok)
        Next
        Return ApplyFilter(rows, filter, p, sess)
    End Function

    Public Shared Function Tokens(ByVal text As String) As String()
        Return If(text, "").Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Function ApplyJoin(ByVal rows As List(Of VRow), ByVal tok As String) As List(Of VRow)
        Dim m = JoinRx.Match(tok)
        If Not m.Success Then
            Dim a = tok.Split("="c)
            If a.Length <> 2 Then Throw New InvalidOperationException("Junção inválida: " & tok)
            For Each r In rows
                r.Set(a(0), r.Get(a(1)), If(r.Types.ContainsKey(a(1)), r.Types(a(1)), Nothing))
            Next
            Return rows
        End If
        Dim key = m.Groups(1).Value, many = m.Groups(2).Value = "*"
        Dim t = Program.Store.Table(m.Groups(3).Value)
        Dim lookup = If(m.Groups(4).Success, m.Groups(4).Value, key)
        Dim condCol = If(m.Groups(5).Success, m.Groups(5).Value, Nothing), condVal = m.Groups(6).Value
        Dim cols = If(m.Groups(7).Success, m.Groups(7).Value.Split(","c).Select(Function(c) c.Trim()).ToArray(), Nothing)
        ' rows of the lookup table by key
        Dim index As New Dictionary(Of String, List(Of DataRow))(StringComparer.OrdinalIgnoreCase)
        For Each lr As DataRow In t.Rows
            If lr.RowState = DataRowState.Deleted Then Continue For
            If condCol IsNot Nothing AndAlso Not HeliosStore.SameKey(lr(condCol), condVal) Then Continue For
            Dim k = HeliosStore.KeyText(lr(lookup))
            If k Is Nothing Then Continue For
            If Not index.ContainsKey(k) Then index(k) = New List(Of DataRow)
            index(k).Add(lr)
        Next
        Dim result As New List(Of VRow)
        For Each r In rows
            Dim k = HeliosStore.KeyText(r.Get(key))
            Dim found As List(Of DataRow) = Nothing
            If k IsNot Nothing Then index.TryGetValue(k, found)
            If many Then
                If found Is Nothing Then Continue For
                For Each lr In found
                    Dim c = r.Copy()
                    Merge(c, lr, t, cols)
                    result.Add(c)
                Next
            Else
                Merge(r, If(found Is Nothing, Nothing, found(found.Count - 1)), t, cols)
                result.Add(r)
            End If
        Next
        Return result
    End Function

    Private Shared Sub Merge(ByVal r As VRow, ByVal lr As DataRow, ByVal t As DataTable, ByVal cols As String())
        If cols Is Nothing Then
            For Each c As DataColumn In t.Columns
                If Not r.HasValue(c.ColumnName) Then r.Set(c.ColumnName, If(lr Is Nothing, DBNull.Value, lr(c)), c.DataType)
            Next
            Return
        End If
        For Each item In cols
            Dim pair = item.Split("="c)
            Dim outCol = pair(0), src = pair(pair.Length - 1)
            If lr IsNot Nothing Then
                r.Set(outCol, lr(src), t.Columns(src).DataType)
            ElseIf Not r.Vals.ContainsKey(outCol) Then
                r.Set(outCol, DBNull.Value, t.Columns(src).DataType)
            End If
        Next
    End Sub

    Public Function ApplyFilter(ByVal rows As List(Of VRow), ByVal filter As String, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As List(Of VRow)
        Dim result As IEnumerable(Of VRow) = rows
        For Each tok In Tokens(filter)
            Dim m = FilterRx.Match(tok)
            If Not m.Success Then Throw New InvalidOperationException("Filtro inválido: " & tok)
            Dim col = m.Groups(2).Value
            If m.Groups(1).Success AndAlso m.Groups(1).Value <> "" Then
                Dim desc = m.Groups(1).Value = "^-"
                Dim ordered = result.OrderBy(Function(r) r.Get(col), New ValueComparer())
                result = If(desc, ordered.Reverse(), ordered).ToList()
                Continue For
            End If
            Dim oper = If(m.Groups(3).Success, m.Groups(3).Value, "=")
            Dim rhs = If(m.Groups(3).Success, m.Groups(4).Value, "@" & col)
            If oper = "!" Then
                result = result.Where(Function(r) r.HasValue(col)).ToList()
                Continue For
            ElseIf oper = "?" Then
                result = result.Where(Function(r) Not r.HasValue(col)).ToList()
                Continue For
            End If
            Dim value = Resolve(rhs, p, sess)
            If value Is Nothing OrElse value = "" Then Continue For
            result = result.Where(Function(r) Test(r, col, oper, value)).ToList()
        Next
        Return result.ToList()
    End Function

    ' Text of a filter or assignment operand: @Param, $Var or itself.
    Public Shared Function Resolve(ByVal rhs As String, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As String
        If rhs.StartsWith("@") Then
            Dim v As String = Nothing
            If p IsNot Nothing AndAlso p.TryGetValue(rhs.Substring(1), v) Then Return v
            Return Nothing
        End If
        If rhs.StartsWith("$") Then
            Select Case rhs.ToUpperInvariant()
                Case "$USRID" : Return If(sess Is Nothing, "", sess.UserID.ToString())
                Case "$USER" : Return If(sess Is Nothing, "", sess.UserName)
                Case "$DOMAINID" : Return If(sess Is Nothing, "", sess.DomainID.ToString())
                Case "$NOW" : Return DateTime.Now.ToString("yyyyMMddHHmmss")
                Case "$NEWGUID" : Return Guid.NewGuid().ToString()
            End Select
        End If
        Return rhs
    End Function

    Private Shared Function Test(ByVal r As VRow, ByVal col As String, ByVal oper As String, ByVal rhs As String) As Boolean
        Dim v = r.Get(col)
        Dim t As Type = Nothing
        If Not r.Types.TryGetValue(col, t) Then t = GetType(String)
        If oper = ":" Then
            Dim items = rhs.Split(New Char() {","c, ";"c, "|"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
            Return items.Any(Function(i) HeliosStore.SameKey(v, HeliosStore.Conv(i, t)))
        End If
        If IsDBNull(v) Then Return oper = "<>"
        If oper = "~" Then Return HeliosStore.KeyText(v).IndexOf(rhs.Trim(), StringComparison.OrdinalIgnoreCase) >= 0
        Dim x = HeliosStore.Conv(rhs, t)
        If IsDBNull(x) Then Return False
        Dim dayOnly = t Is GetType(DateTime) AndAlso HeliosStore.IsDayOnly(rhs)
        If dayOnly AndAlso (oper = "=" OrElse oper = "<>") Then
            Dim same = CDate(v).Date = CDate(x).Date
            Return If(oper = "=", same, Not same)
        End If
        If dayOnly AndAlso (oper = "<=" OrElse oper = ">") Then x = CDate(x).Date.AddDays(1).AddTicks(-1)
        Dim c = New ValueComparer().Compare(v, x)
        Select Case oper
            Case "=" : Return HeliosStore.SameKey(v, x)
            Case "<>" : Return Not HeliosStore.SameKey(v, x)
            Case ">" : Return c > 0
            Case ">=" : Return c >= 0
            Case "<" : Return c < 0
            Case "<=" : Return c <= 0
        End Select
        Return False
    End Function

    Public Class ValueComparer
        Implements IComparer(Of Object)
        Public Function Compare(ByVal a As Object, ByVal b As Object) As Integer Implements IComparer(Of Object).Compare
            Dim an = a Is Nothing OrElse IsDBNull(a), bn = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return If(an, If(bn, 0, -1), 1)
            If TypeOf a Is DateTime AndAlso TypeOf b Is DateTime Then Return DateTime.Compare(CDate(a), CDate(b))
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
            Return String.Compare(HeliosStore.KeyText(a), HeliosStore.KeyText(b), StringComparison.OrdinalIgnoreCase)
        End Function
        Private Shared Function IsNumber(ByVal v As Object) As Boolean
            Return TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal
        End Function
    End Class

    ' ---------------- answers

    ' The DataTable answered: the columns the result names, in order, typed as stored.
    Public Function Project(ByVal rows As IEnumerable(Of VRow), ByVal result As String, ByVal nullable As HashSet(Of String), ByVal defaultName As String) As DataTable
        Dim name = defaultName
        Dim spec = If(result, "")
        Dim colon = spec.IndexOf(":"c)
        If colon > 0 Then
            name = spec.Substring(0, colon)
            spec = spec.Substring(colon + 1)
        End If
        Dim dt As New DataTable(name)
        Dim map As New List(Of String())
        For Each item In spec.Split(","c).Select(Function(s) s.Trim()).Where(Function(s) s <> "")
            Dim pair = item.Split("="c)
            Dim outCol = pair(0), src = pair(pair.Length - 1)
            Dim t As Type = Nothing
            For Each r In rows
                If r.Types.TryGetValue(src, t) Then Exit For
            Next
            If t Is Nothing Then t = TypeOfColumn(src)
            dt.Columns.Add(outCol, t)
            map.Add({outCol, src})
        Next
        For Each r In rows
            Dim nr = dt.NewRow()
            For Each pair In map
                Dim v = r.Get(pair(1))
                Dim t = dt.Columns(pair(0)).DataType
                If IsDBNull(v) Then
                    If Not nullable.Contains(pair(0)) Then v = HeliosStore.DefaultOf(t)
                ElseIf v.GetType() IsNot t Then
                    v = If(t Is GetType(String), HeliosStore.KeyText(v), HeliosStore.Conv(HeliosStore.KeyText(v), t))
                    If IsDBNull(v) AndAlso Not nullable.Contains(pair(0)) Then v = HeliosStore.DefaultOf(t)
                End If
                nr(pair(0)) = v
            Next
            dt.Rows.Add(nr)
        Next
        Return dt
    End Function

    ' Type of a column name as stored anywhere, for answers with no rows.
    Public Function TypeOfColumn(ByVal col As String) As Type
        For Each t As DataTable In Program.Store.Data.Tables
            If t.Columns.Contains(col) Then Return t.Columns(col).DataType
        Next
        Return GetType(String)
    End Function

    Public Function Single_(ByVal rows As IEnumerable(Of VRow), ByVal result As String, ByVal nullable As HashSet(Of String), ByVal name As String) As DataSet
        Dim ds As New DataSet("HeliosResult")
        ds.Tables.Add(Project(rows, result, nullable, name))
        Return ds
    End Function

    ' ---------------- changes

    Public Function Insert(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession, ByVal extra As String) As DataSet
        Dim t = Program.Store.Table(spec.Table)
        Dim row = t.NewRow()
        CopyParams(row, p, Nothing)
        Assign(row, spec.Joins & " " & extra, p, sess)
        t.Rows.Add(row)
        If spec.Result = "" Then Return Nothing
        Return Single_({New VRow(row)}, spec.Result, spec.Nullable, spec.Table)
    End Function

    Public Function Update(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim targets = Me.Targets(spec, p, sess)
        If targets Is Nothing OrElse (targets.Count = 0 AndAlso spec.Kind <> "upsert") Then Throw New HeliosError(3, "Registro não encontrado.")
        If targets.Count = 0 Then
            ' the filter's equalities become columns of the new row
            Return Insert(spec, p, sess, String.Join(" ", Keys(spec)))
        End If
        Dim keyParams = Tokens(spec.Filter).Select(Function(f) If(f.Contains("@"), f.Substring(f.IndexOf("@") + 1), f)).ToList()
        For Each r In targets
            Cascade(spec.Joins, r.Src)
            CopyParams(r.Src, p, keyParams)
            Assign(r.Src, spec.Joins, p, sess)
            If spec.Table = "ScheduleItem" Then HeliosReports.RateStop(r.Src)
            Refs(spec.Joins, r.Src, False)
        Next
        Return Nothing
    End Function

    Public Function Delete(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim targets = Me.Targets(spec, p, sess)
        If targets Is Nothing OrElse (targets.Count = 0 AndAlso Keys(spec).Count > 0) Then Throw New HeliosError(3, "Registro não encontrado.")
        For Each r In targets
            Refs(spec.Joins, r.Src, True)
            Cascade(spec.Joins, r.Src)
            r.Src.Delete()
        Next
        Return Nothing
    End Function

    ' The equalities of an update's or delete's filter (its key), as Col=@Param or Col=text.
    Private Shared Function Keys(ByVal spec As OpSpec) As List(Of String)
        Return Tokens(spec.Filter).Where(Function(f) Not f.Contains("~") AndAlso Not f.Contains(">") AndAlso Not f.Contains("<")).Select(Function(f) If(f.Contains("="), f, f & "=@" & f)).ToList()
    End Function

    ' The rows an update or delete acts on; Nothing when a value of its key arrives empty.
    Private Function Targets(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As List(Of VRow)
        If Keys(spec).Any(Function(f) Resolve(f.Substring(f.IndexOf("="c) + 1), p, sess) = "") Then Return Nothing
        Return Select_(spec.Table, spec.Filter, "", p, sess)
    End Function

    Private Sub Cascade(ByVal joins As String, ByVal row As DataRow)
        For Each tok In Tokens(joins).Where(Function(j) j.StartsWith("-"))
            Dim a = tok.Substring(1).Split("."c)
            For Each cr As DataRow In Program.Store.Table(a(0)).Rows.Cast(Of DataRow)().ToList()
                If cr.RowState <> DataRowState.Deleted AndAlso HeliosStore.SameKey(cr(a(1)), row(a(1))) Then cr.Delete()
            Next
        Next
    End Sub

    ' &Table.Col: the row's Col must name a row of Table (an update), or be held by none (a delete).
    Private Sub Refs(ByVal joins As String, ByVal row As DataRow, ByVal deleting As Boolean)
        For Each tok In Tokens(joins).Where(Function(j) j.StartsWith("&"))
            Dim a = tok.Substring(1).Split("."c)
            Dim held = Program.Store.Table(a(0)).Rows.Cast(Of DataRow)().Any(Function(r) r.RowState <> DataRowState.Deleted AndAlso HeliosStore.SameKey(r(a(1)), row(a(1))))
            If deleting AndAlso held Then Throw New HeliosError(4, "Registro em uso.")
            If Not deleting AndAlso Not held Then Throw New HeliosError(3, "Registro não encontrado.")
        Next
    End Sub

    ' Parameters of the call go to the columns of the same name.
    Private Shared Sub CopyParams(ByVal row As DataRow, ByVal p As Dictionary(Of String, String), ByVal except As List(Of String))
        For Each kv In p
            If kv.Key.Equals("SessionID", StringComparison.OrdinalIgnoreCase) Then Continue For
            If except IsNot Nothing AndAlso except.Contains(kv.Key, StringComparer.OrdinalIgnoreCase) Then Continue For
            Dim c = row.Table.Columns(kv.Key)
            If c IsNot Nothing Then row(c) = HeliosStore.Conv(kv.Value, c.DataType)
        Next
    End Sub

    Private Shared Sub Assign(ByVal row As DataRow, ByVal sets As String, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession)
        For Each tok In Tokens(sets).Where(Function(j) Not j.StartsWith("-") AndAlso Not j.StartsWith("&"))
            Dim i = tok.IndexOf("="c)
            Dim col = tok.Substring(0, i), rhs = tok.Substring(i + 1)
            Dim c = row.Table.Columns(col)
            If rhs.Equals("$NewID", StringComparison.OrdinalIgnoreCase) Then
                row(c) = Program.Store.NewID(row.Table, col)
            ElseIf rhs.Equals("null", StringComparison.OrdinalIgnoreCase) Then
                row(c) = DBNull.Value
            Else
                row(c) = HeliosStore.Conv(Resolve(rhs, p, sess), c.DataType)
            End If
        Next
    End Sub

End Class

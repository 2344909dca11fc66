' Helios stand-in: the operations HeliosOps.tsv marks "code" - sign-in and session, rights, commands
' queued for the units, schedules made from a route, system rules, and the reports and statistics
' worked out from the stored rows (the Table/Filter/Joins of their line give the rows they start from).
Public Module HeliosReports

    Private ReadOnly Property S As HeliosStore
        Get
            Return Program.Store
        End Get
    End Property

    Private ReadOnly Property D As HeliosDispatcher
        Get
            Return Program.Ops
        End Get
    End Property

    Public Function SessionCall(ByVal op As String, ByVal sess As HeliosSession) As Boolean
        If op.Equals("hwsLogout", StringComparison.OrdinalIgnoreCase) Then S.Sessions.Remove(sess.SessionID)
        Return True
    End Function

    Private Function P_(ByVal p As Dictionary(Of String, String), ByVal name As String) As String
        Dim v As String = Nothing
        If p.TryGetValue(name, v) Then Return If(v, "")
        Return ""
    End Function

    Private Function Base(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As List(Of VRow)
        Return D.Select_(spec.Table, spec.Filter, spec.Joins, p, sess)
    End Function

    Private Function Row(ByVal ParamArray pairs() As Object) As VRow
        Dim r As New VRow()
        For i = 0 To pairs.Length - 1 Step 2
            Dim v = pairs(i + 1)
            r.Set(CStr(pairs(i)), v, If(v Is Nothing OrElse IsDBNull(v), Nothing, v.GetType()))
        Next
        Return r
    End Function

    Private Function Answer(ByVal spec As OpSpec, ByVal rows As IEnumerable(Of VRow)) As DataSet
        Return D.Single_(rows.ToList(), spec.Result, spec.Nullable, spec.Name)
    End Function

    Private Function Num(ByVal v As Object) As Double
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Return Convert.ToDouble(v)
    End Function

    Private Function Speed(ByVal r As VRow) As Integer
        Return CInt(Num(r.Get("Speed")))
    End Function

    Public Function Run(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Select Case spec.Name
            Case "hwsGetAuthentication" : Return SignIn(spec, p)
            Case "hwsGetUserRights" : Return UserRights(spec, sess)
            Case "hwsGetPosition"
                Return Answer(spec, {Row("MseID", QueueCommand(sess, P_(p, "UnitID"), 1, DateTime.Now, ""))})
            Case "hwsNewCommand"
                Dim pars = Enumerable.Range(1, 10).Select(Function(i) P_(p, "Par" & i)).ToList()
                While pars.Count > 0 AndAlso pars(pars.Count - 1) = ""
                    pars.RemoveAt(pars.Count - 1)
                End While
                Dim atTime = If(P_(p, "Schedule").Trim() = "", DateTime.Now, HeliosStore.ParseDate(P_(p, "Schedule")))
                Dim msg = QueueCommand(sess, P_(p, "UnitID"), CInt(HeliosStore.Conv(P_(p, "CmdID"), GetType(Integer))), atTime, String.Join(";", pars))
                ' 1520 takes a route out of the unit (its parameter is the route).
                If P_(p, "CmdID").Trim() = "1520" Then
                    For Each r In S.Table("EmbeddedRoute").Rows.Cast(Of DataRow)().Where(Function(x) String.Equals(CStr(x("UnitID")), P_(p, "UnitID").Trim(), StringComparison.OrdinalIgnoreCase) AndAlso CStr(x("RouteID")) = P_(p, "Par1").Trim()).ToList()
                        r.Delete()
                    Next
                End If
                Return Answer(spec, {Row("MsgID", msg)})
            Case "hwsNewSchedule" : Return NewSchedule(spec, p, sess)
            Case "hwsNewScheduleItem" : Return NewScheduleItem(spec, p)
            Case "hwsNewSystemRule" : Return NewSystemRule(spec, p)
            Case "hwsNewUnit" : Return NewUnit(spec, p)
            Case "hwsGetEventsByCoordinates"
                Dim lat = HeliosStore.ParseDouble(P_(p, "Latitude")), lon = HeliosStore.ParseDouble(P_(p, "Longitude")), rad = HeliosStore.ParseDouble(P_(p, "Radius"))
                Dim rows = Base(spec, p, sess).Where(Function(r) r.HasValue("Latitude") AndAlso HeliosStore.Distance(lat, lon, Num(r.Get("Latitude")), Num(r.Get("Longitude"))) <= rad).ToList()
                Return D.QueryAnswer(spec, rows, p, sess)
            Case "hwsGetCourseAnalysisReport" : Return CourseAnalysis(spec, p, sess)
            Case "hwsGetFuelConsumption" : Return FuelConsumption(spec, p, sess)
            Case "hwsGetParametersReport" : Return ParametersReport(spec, p, sess)
            Case "hwsGetSchedulesArrivalDelays", "hwsGetSchedulesDepartureDelays"
                Dim rows = Base(spec, p, sess)
                Return Answer(spec, rows.GroupBy(Function(r) CInt(r.Get("ReferenceID"))).Select(Function(g) Row("ReferenceID", g.Key, "Reference", g.First().Get("Reference"), "Quantity", g.Count())))
            Case "hwsGetSchedulesDelaysStatistics", "hwsGetSchedulesReferenceDelaysStatistics" : Return DelaysStatistics(spec, p, sess)
            Case "hwsGetSchedulesReferencesStatistics", "hwsGetSchedulesReferencesStatistics2" : Return ReferencesStatistics(spec, p, sess)
            Case "hwsGetSchedulesStatisticsMonth", "hwsGetSchedulesStatisticsRoute"
                Dim y = CInt(P_(p, "Year")), m = CInt(P_(p, "Month"))
                Dim rows = Base(spec, p, sess).Where(Function(r) CDate(r.Get("Date")).Year = y AndAlso CDate(r.Get("Date")).Month = m)
                Return Answer(spec, rows.GroupBy(Function(r) CDate(r.Get("Date")).Day).OrderBy(Function(g) g.Key).Select(Function(g) Row("Day", g.Key, "Qty", g.Count())))
            Case "hwsGetSchedulesStatisticsYear"
                Dim y = CInt(P_(p, "Year"))
                Dim rows = Base(spec, p, sess).Where(Function(r) CDate(r.Get("Date")).Year = y)
                Return Answer(spec, rows.GroupBy(Function(r) CDate(r.Get("Date")).Month).OrderBy(Function(g) g.Key).Select(Function(g) Row("Month", g.Key, "Qty", g.Count())))
            Case "hwsGetSpeedLimits" : Return SpeedLimits(spec, p, sess)
            Case "hwsGetSpeedProfileReport"
                Return Answer(spec, Base(spec, p, sess).Select(Function(r) Row("Speed", CShort(Speed(r)), "EventDate", r.Get("GPSDate"), "FloatEventDate", CDate(r.Get("GPSDate")).ToOADate())))
            Case "hwsGetStoppedTimeReport" : Return StoppedTime(spec, p, sess)
            Case "hwsGetTelemetryComparison" : Return TelemetryComparison(spec, p, sess)
            Case "hwsGetTraveledDistanceReport"
                Dim rows = Base(spec, p, sess)
                Return Answer(spec, rows.GroupBy(Function(r) CInt(r.Get("RepositoryID"))).Select(Function(g) Row(
                    "RepositoryID", g.Key, "Repository", g.First().Get("Repository"), "Plate", g.First().Get("Plate"),
                    "KMTotal", Math.Round(g.Max(Function(r) Num(r.Get("Odometer"))) - g.Min(Function(r) Num(r.Get("Odometer"))), 1),
                    "MaxSpeed", CShort(g.Max(Function(r) Speed(r))),
                    "AvgSpeed", If(g.Any(Function(r) Speed(r) > 0), CInt(g.Where(Function(r) Speed(r) > 0).Average(Function(r) Speed(r))), 0))))
        End Select
        Throw New HeliosError(1, "Operação não disponível neste servidor: " & spec.Name)
    End Function

    ' ---------------- session and rights

    Private Function SignIn(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String)) As DataSet
        Dim dom = S.Table("Domain").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) String.Equals(CStr(r("Domain")), P_(p, "Domain").Trim(), StringComparison.OrdinalIgnoreCase))
        If dom Is Nothing Then Throw New HeliosError(2, "Domínio não encontrado: " & P_(p, "Domain"))
        Dim usr = S.Table("User").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("DomainID")) = CInt(dom("DomainID")) AndAlso String.Equals(CStr(r("User")), P_(p, "User").Trim(), StringComparison.OrdinalIgnoreCase))
        If usr Is Nothing OrElse Not String.Equals(If(TryCast(usr("Password"), String), ""), P_(p, "Password")) Then Throw New HeliosError(1, "Usuário ou senha inválidos.")
        If CInt(usr("StatusID")) <> 1 Then Throw New HeliosError(3, "Usuário inativo.")

        Dim sess As New HeliosSession With {.SessionID = Guid.NewGuid().ToString(), .UserID = CInt(usr("UserID")), .UserName = CStr(usr("User")), .DomainID = CInt(dom("DomainID")), .LastSeen = DateTime.Now}
        S.Sessions(sess.SessionID) = sess
        D.AddLog(spec.Index, spec.Name, "Acesso ao sistema", dom("Domain") & "|" & usr("User"), sess.UserID)
        Return Answer(spec, {Row("SessionID", sess.SessionID, "DomainID", sess.DomainID, "DomainUI", dom("DomainUI"),
                                "PrimaryID", If(IsDBNull(dom("ParentID")), sess.DomainID, CInt(dom("ParentID"))),
                                "UsrID", sess.UserID, "UsrUI", usr("UsrUI"), "VersionLst", S.Setting("VersionLst"), "VersionMin", S.Setting("VersionMin"))})
    End Function

    Private Function UserRights(ByVal spec As OpSpec, ByVal sess As HeliosSession) As DataSet
        Dim groups = S.Table("UserGroup").Rows.Cast(Of DataRow)().Where(Function(r) CInt(r("UserID")) = sess.UserID).Select(Function(r) CInt(r("GroupID"))).ToList()
        Dim codes = S.Table("GroupRight").Rows.Cast(Of DataRow)().Where(Function(r) groups.Contains(CInt(r("GroupID")))).Select(Function(r) CInt(r("RightID"))).Distinct().OrderBy(Function(c) c)
        Return Answer(spec, codes.Select(Function(c) Row("RightID", c.ToString())))
    End Function

    ' ---------------- commands, units, schedules, rules

    ' A command queued for a unit; it waits with status 1 (na fila) until a unit takes it.
    Private Function QueueCommand(ByVal sess As HeliosSession, ByVal unitID As String, ByVal cmdID As Integer, ByVal atTime As DateTime, ByVal pars As String) As Integer
        Dim unit = S.Table("Unit").Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) String.Equals(CStr(x("UnitID")), unitID.Trim(), StringComparison.OrdinalIgnoreCase))
        If unit Is Nothing Then Throw New HeliosError(4, "Unidade não encontrada: " & unitID)
        Dim t = S.Table("Command")
        Dim r = t.NewRow()
        r("MsgID") = S.NewID(t, "MsgID")
        r("UnitID") = unit("UnitID")
        r("RepositoryID") = unit("RepositoryID")
        r("CommandID") = cmdID
        r("MsgSource") = "USER"
        r("MsgType") = "CMD"
        r("CreatedDate") = DateTime.Now
        r("ScheduledDate") = atTime
        r("Expires") = CShort(60)
        r("SentUser") = sess.UserName
        r("SendTries") = 0
        r("MsgStatusID") = 1
        r("Parameters") = pars
        t.Rows.Add(r)
        Return CInt(r("MsgID"))
    End Function

    Private Function NewUnit(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String)) As DataSet
        Dim id = P_(p, "UnitID").Trim()
        Dim units = S.Table("Unit")
        If id = "" Then Throw New HeliosError(5, "Informe a identificação da unidade.")
        If units.Rows.Cast(Of DataRow)().Any(Function(r) String.Equals(CStr(r("UnitID")), id, StringComparison.OrdinalIgnoreCase)) Then Throw New HeliosError(5, "Unidade já cadastrada: " & id)
        Dim hw = CInt(HeliosStore.Conv(P_(p, "HardwareID"), GetType(Integer)))
        Dim hwRow = S.Table("Hardware").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("HardwareID")) = hw)
        If hwRow Is Nothing Then Throw New HeliosError(4, "Equipamento não encontrado: " & P_(p, "HardwareID"))
        Dim template = units.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("HardwareID")) = hw)
        units.Rows.Add(id, hw, HeliosStore.Conv(P_(p, "UnitStatusID"), GetType(Integer)), HeliosStore.Conv(P_(p, "DomainID"), GetType(Integer)), DBNull.Value, DateTime.Now)
        ' the new unit starts with the profiles of its protocol and the configuration of its hardware
        Dim proto = CInt(hwRow("ProtocolID"))
        CopyRows("ProtocolCommand", "ProtocolID", proto, "UnitCommandProfile", id)
        CopyRows("ProtocolEvent", "ProtocolID", proto, "UnitEventProfile", id)
        CopyRows("ProtocolParameter", "ProtocolID", proto, "UnitParameterProfile", id)
        If template IsNot Nothing Then CopyRows("UnitConfig", "UnitID", template("UnitID"), "UnitConfig", id)
        Return Nothing
    End Function

    Private Sub CopyRows(ByVal fromTable As String, ByVal keyCol As String, ByVal key As Object, ByVal toTable As String, ByVal unitID As String)
        Dim t = S.Table(toTable)
        For Each r In S.Table(fromTable).Rows.Cast(Of DataRow)().Where(Function(x) HeliosStore.SameKey(x(keyCol), key)).ToList()
            Dim n = t.NewRow()
            For Each c As DataColumn In t.Columns
                n(c) = If(c.ColumnName = "UnitID", unitID, r(c.ColumnName))
            Next
            t.Rows.Add(n)
        Next
    End Sub

    ''' <summary>
    ''' A stop put into a schedule at a sequence: the stops from that sequence on move one place down,
    ''' and the schedule's Size counts its stops.
    ''' </summary>
    Private Function NewScheduleItem(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String)) As DataSet
        Dim sid = CInt(HeliosStore.Conv(P_(p, "ScheduleID"), GetType(Integer)))
        Dim seq = CInt(HeliosStore.Conv(P_(p, "Sequence"), GetType(Integer)))
        Dim sitem = S.Table("ScheduleItem")
        For Each r In sitem.Rows.Cast(Of DataRow)().Where(Function(x) CInt(x("ScheduleID")) = sid AndAlso CInt(x("SequenceID")) >= seq).OrderByDescending(Function(x) CInt(x("SequenceID"))).ToList()
            r("SequenceID") = CInt(r("SequenceID")) + 1
        Next
        Dim nr = sitem.NewRow()
        nr("ScheduleID") = sid
        nr("SequenceID") = seq
        nr("ReferenceID") = HeliosStore.Conv(P_(p, "ReferenceID"), sitem.Columns("ReferenceID").DataType)
        nr("FixedArrivalTime") = HeliosStore.ParseDate(P_(p, "ArrivalTime"))
        nr("FixedDepartureTime") = HeliosStore.ParseDate(P_(p, "DepartureTime"))
        nr("FixedStoppedTime") = DateDiff(DateInterval.Minute, CDate(nr("FixedArrivalTime")), CDate(nr("FixedDepartureTime")))
        nr("Distance") = HeliosStore.Conv(P_(p, "Distance"), sitem.Columns("Distance").DataType)
        nr("ArrivalDelayReasonID") = 0
        nr("DepartureDelayReasonID") = 0
        RateStop(nr)
        sitem.Rows.Add(nr)
        S.Table("Schedule").Select("ScheduleID = " & sid)(0)("Size") = sitem.Select("ScheduleID = " & sid).Length
        Return Answer(spec, {Row("ScheduleID", sid)})
    End Function

    ' A stop's SequenceStatus as the program rates its arrival: 4 Cancelado while its arrival reason is 3,
    ' else 3 Atrasado from a minute past the planned arrival (reached then or not yet), else 1 Pontual.
    ' Stored when a stop is written; a stop not yet reached follows the clock, so every read rates it anew.
    Public Sub RateStop(ByVal r As DataRow)
        r("SequenceStatus") = Rating(r)
    End Sub

    Public Function Rating(ByVal r As DataRow) As Integer
        Dim arrived = If(IsDBNull(r("RealArrivalTime")), DateTime.Now, CDate(r("RealArrivalTime")))
        Return If(Num(r("ArrivalDelayReasonID")) = 3, 4, If((arrived - CDate(r("FixedArrivalTime"))).TotalMinutes >= 1, 3, 1))
    End Function

    ' One schedule per day of StartDate..EndDate whose weekday is set in WeekDays (bit 128 Sunday ...
    ' bit 2 Saturday), each with the route's items at their planned times.
    Private Function NewSchedule(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim routeID = CInt(HeliosStore.Conv(P_(p, "RouteID"), GetType(Integer)))
        Dim route = S.Table("Route").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("RouteID")) = routeID)
        If route Is Nothing Then Throw New HeliosError(4, "Rota não encontrada: " & P_(p, "RouteID"))
        Dim items = S.Table("RouteItem").Rows.Cast(Of DataRow)().Where(Function(r) CInt(r("RouteID")) = routeID).OrderBy(Function(r) CInt(r("Sequence"))).ToList()
        Dim days = CInt(HeliosStore.Conv(P_(p, "WeekDays"), GetType(Integer)))
        Dim first = HeliosStore.ParseDate(P_(p, "StartDate")).Date, last = HeliosStore.ParseDate(P_(p, "EndDate")).Date
        Dim sched = S.Table("Schedule"), sitem = S.Table("ScheduleItem")
        Dim firstID As Integer = -1
        Dim day = first
        While day <= last
            If (days And (128 >> CInt(day.DayOfWeek))) <> 0 Then
                Dim sid = S.NewID(sched, "ScheduleID")
                If firstID < 0 Then firstID = sid
                sched.Rows.Add(sid, day, HeliosStore.Conv(P_(p, "RepositoryID"), GetType(Integer)), routeID, If(P_(p, "Route") = "", route("Route"), P_(p, "Route")), route("TypeID"), route("Length"), route("Size"), route("Time"), days)
                For Each it In items
                    RateStop(sitem.Rows.Add(sid, it("Sequence"), it("ReferenceID"), day.AddMinutes(Num(it("ArrivalTime"))), DBNull.Value, it("StoppedTime"), DBNull.Value,
                                   day.AddMinutes(Num(it("DepartureTime"))), DBNull.Value, it("Distance"), it("DrivingTime"), 0, 0, 0))
                Next
            End If
            day = day.AddDays(1)
        End While
        If firstID < 0 Then Throw New HeliosError(6, "Nenhum dia do período corresponde aos dias da semana escolhidos.")
        ' The route goes into the units of the vehicle (embedded routes).
        For Each u In S.Table("Unit").Rows.Cast(Of DataRow)().Where(Function(x) x("RepositoryID").ToString() = P_(p, "RepositoryID").Trim()).ToList()
            If Not S.Table("EmbeddedRoute").Rows.Cast(Of DataRow)().Any(Function(x) CStr(x("UnitID")) = CStr(u("UnitID")) AndAlso CInt(x("RouteID")) = routeID) Then
                S.Table("EmbeddedRoute").Rows.Add(u("UnitID"), routeID, DateTime.Now, If(sess Is Nothing, CObj(DBNull.Value), sess.UserID))
            End If
        Next
        Return Answer(spec, {Row("ScheduleID", firstID)})
    End Function

    Private Function NewSystemRule(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String)) As DataSet
        Dim rules = S.Table("SystemRule")
        Dim id = S.NewID(rules, "RuleID")
        rules.Rows.Add(id, P_(p, "Rule"), DBNull.Value, HeliosStore.Conv(P_(p, "AccountID"), GetType(Integer)), HeliosStore.Conv(P_(p, "RepositoryID"), GetType(Integer)), HeliosStore.Conv(P_(p, "SeverityID"), GetType(Integer)))
        AddParts("SystemRuleCondition", id, P_(p, "RuleConditions"), {"ConditionID", "ParameterID", "Operator", "Value", "Value2"})
        AddParts("SystemRuleAction", id, P_(p, "RuleActions"), {"ActionID", "CommandID", "UnitID", "Parameter"})
        Return Answer(spec, {Row("RID", id)})
    End Function

    ' Conditions or actions of a rule as sent: XML of the Submit objects, a JSON array of them, or
    ' lines (";" or new line) of fields separated by "|" in the order given.
    Private Sub AddParts(ByVal table As String, ByVal ruleID As Integer, ByVal text As String, ByVal fields As String())
        Dim items As New List(Of Dictionary(Of String, String))
        text = If(text, "").Trim()
        If text.StartsWith("<") Then
            Dim doc As New XmlDocument()
            doc.LoadXml(text)
            For Each e As XmlElement In doc.GetElementsByTagName("*").Cast(Of XmlElement)().Where(Function(x) x.ChildNodes.OfType(Of XmlElement)().Any(Function(c) c.LocalName = fields(1)))
                items.Add(e.ChildNodes.OfType(Of XmlElement)().ToDictionary(Function(c) c.LocalName, Function(c) c.InnerText, StringComparer.OrdinalIgnoreCase))
            Next
        ElseIf text.StartsWith("[") OrElse text.StartsWith("{") Then
            Dim js As New Web.Script.Serialization.JavaScriptSerializer()
            Dim o = js.DeserializeObject(text)
            Dim list = If(TypeOf o Is Object(), CType(o, Object()), New Object() {o})
            For Each d As Dictionary(Of String, Object) In list
                items.Add(d.ToDictionary(Function(kv) kv.Key, Function(kv) Convert.ToString(kv.Value, HeliosStore.Inv), StringComparer.OrdinalIgnoreCase))
            Next
        ElseIf text <> "" Then
            For Each line In text.Split(New Char() {";"c, ControlChars.Lf, ControlChars.Cr}, StringSplitOptions.RemoveEmptyEntries)
                Dim f = line.Split("|"c)
                items.Add(Enumerable.Range(0, Math.Min(f.Length, fields.Length)).ToDictionary(Function(i) fields(i), Function(i) f(i), StringComparer.OrdinalIgnoreCase))
            Next
        End If
        Dim t = S.Table(table)
        Dim n = 0
        For Each it In items
            n += 1
            Dim r = t.NewRow()
            r("RuleID") = ruleID
            For Each c As DataColumn In t.Columns
                If c.ColumnName <> "RuleID" AndAlso it.ContainsKey(c.ColumnName) Then r(c) = HeliosStore.Conv(it(c.ColumnName), c.DataType)
            Next
            If IsDBNull(r(fields(0))) OrElse CInt(r(fields(0))) = 0 Then r(fields(0)) = n
            t.Rows.Add(r)
        Next
    End Sub

    ' ---------------- reports

    ' Legs between consecutive stops of a schedule: planned where the vehicle has not reported, else
    ' from its real times and the odometer of its positions.
    Private Function CourseAnalysis(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim head = D.Select_("Schedule", "ScheduleID", "RepositoryID>Repository(Repository)", p, sess)
        Dim ds As New DataSet("HeliosResult")
        ds.Tables.Add(D.Project(head, spec.Result, spec.Nullable, "Header"))
        Dim items = D.Select_("ScheduleItem", "ScheduleID ^SequenceID", "ReferenceID>Reference(Reference)", p, sess)
        Dim events = If(head.Count = 0, New List(Of VRow), D.Select_("Event", "RepositoryID=" & HeliosStore.KeyText(head(0).Get("RepositoryID")) & " MsgSource=UNIT ^GPSDate", "", p, sess))
        Dim legs As New List(Of VRow)
        For i = 0 To items.Count - 2
            Dim a = items(i), b = items(i + 1)
            Dim dep = a.Get("RealDepartureTime"), arr = b.Get("RealArrivalTime")
            Dim depOdo = OdometerAt(events, dep), arrOdo = OdometerAt(events, arr)
            Dim driving = If(Not IsDBNull(dep) AndAlso Not IsDBNull(arr), CInt((CDate(arr) - CDate(dep)).TotalSeconds), CInt(Num(b.Get("DrivingTime")) * 60))
            Dim dist = If(Not IsDBNull(dep) AndAlso Not IsDBNull(arr) AndAlso arrOdo > depOdo, arrOdo - depOdo, Num(b.Get("Distance")))
            Dim stopped = If(IsDBNull(b.Get("RealStoppedTime")), b.Get("FixedStoppedTime"), b.Get("RealStoppedTime"))
            legs.Add(Row("OriginID", a.Get("ReferenceID"), "Origin", a.Get("Reference"), "DepartureTime", dep, "DepartureOdometer", depOdo,
                         "DestinyID", b.Get("ReferenceID"), "Destiny", b.Get("Reference"), "ArrivalTime", arr, "ArrivalOdometer", arrOdo,
                         "DrivingTime", driving, "Distance", Math.Round(dist, 1), "StoppedTime", CInt(Num(stopped) * 60)))
        Next
        Dim body = spec.Children(0)
        ds.Tables.Add(D.Project(legs, body.Result, body.Nullable, "Body"))
        Return ds
    End Function

    Private Function OdometerAt(ByVal events As List(Of VRow), ByVal atTime As Object) As Double
        If IsDBNull(atTime) Then Return 0
        Dim e = events.LastOrDefault(Function(r) CDate(r.Get("GPSDate")) <= CDate(atTime))
        If e Is Nothing Then e = events.FirstOrDefault()
        Return If(e Is Nothing, 0, Num(e.Get("Odometer")))
    End Function

    ' Per vehicle over the fills of the period: km between the first and last fill, litres put in
    ' after the first, km per litre, and what was paid.
    Private Function FuelConsumption(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Return Answer(spec, Base(spec, p, sess).GroupBy(Function(r) CInt(r.Get("RepositoryID"))).Select(Function(g)
                                                                                                          Dim l = g.ToList()
                                                                                                          Dim km = CInt(Num(l.Last().Get("FSOdometer")) - Num(l.First().Get("FSOdometer")))
                                                                                                          Dim liters = If(l.Count > 1, l.Skip(1).Sum(Function(r) Num(r.Get("FSLiters"))), Num(l(0).Get("FSLiters")))
                                                                                                          Return Row("RepositoryID", g.Key, "Repository", l(0).Get("Repository"), "Kilometers", km, "Liters", liters,
                                                                                                                     "Consumption", If(liters > 0, Math.Round(km / liters, 2), 0.0), "Cost", l.Sum(Function(r) CDec(Num(r.Get("FSValue")))))
                                                                                                      End Function))
    End Function

    ' Events of a unit with one column per parameter asked for (stored as P<ParID>=value).
    Private Function ParametersReport(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim rows = Base(spec, p, sess)
        Dim pars = P_(p, "ParamsList").Split(New Char() {","c, ";"c, "|"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim names = S.Table("ParameterDef").Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("ParID")), Function(r) CStr(r("Parameter")))
        Dim cols = pars.Where(Function(x) names.ContainsKey(x.Trim())).Select(Function(x) x.Trim()).Distinct().ToList()
        Dim ds = D.Single_(rows, spec.Result, spec.Nullable, "Parameters")
        Dim dt = ds.Tables(0)
        For Each c In cols
            If Not dt.Columns.Contains(names(c)) Then dt.Columns.Add(names(c), GetType(String))
        Next
        For i = 0 To rows.Count - 1
            Dim kv = CStr(If(IsDBNull(rows(i).Get("Parameters")), "", rows(i).Get("Parameters"))).Split(";"c).Select(Function(x) x.Split("="c)).Where(Function(x) x.Length = 2).ToDictionary(Function(x) x(0).Trim(), Function(x) x(1).Trim(), StringComparer.OrdinalIgnoreCase)
            For Each c In cols
                Dim v As String = Nothing
                dt.Rows(i)(names(c)) = If(kv.TryGetValue("P" & c, v), v, "")
            Next
        Next
        Return ds
    End Function

    Private Function DelaysStatistics(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim found As New List(Of Tuple(Of String, Integer, String))
        For Each r In Base(spec, p, sess)
            If Num(r.Get("ArrivalDelayReasonID")) > 0 Then found.Add(Tuple.Create("Arrival", CInt(r.Get("ArrivalDelayReasonID")), CStr(r.Get("ArrivalDelayReason"))))
            If Num(r.Get("DepartureDelayReasonID")) > 0 Then found.Add(Tuple.Create("Departure", CInt(r.Get("DepartureDelayReasonID")), CStr(r.Get("DepartureDelayReason"))))
        Next
        Return Answer(spec, found.GroupBy(Function(x) x.Item1 & "|" & x.Item2).Select(Function(g) Row("Source", g.First().Item1, "ReasonID", g.First().Item2, "Reason", g.First().Item3, "Quantity", g.Count())))
    End Function

    ' Per stop: arrivals and departures on time (up to 5 minutes after the planned time) or late,
    ' stops not yet reached, and stops cancelled (arrival delay reason 3).
    Private Function ReferencesStatistics(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim onTime = Function(r As VRow, real As String, fixed As String) CDate(r.Get(real)) <= CDate(r.Get(fixed)).AddMinutes(5)
        Return Answer(spec, Base(spec, p, sess).GroupBy(Function(r) CInt(r.Get("ReferenceID"))).Select(Function(g) Row(
            "ReferenceID", g.Key, "Reference", g.First().Get("Reference"),
            "ArrivalOnTime", g.Count(Function(r) r.HasValue("RealArrivalTime") AndAlso onTime(r, "RealArrivalTime", "FixedArrivalTime")),
            "ArrivalLate", g.Count(Function(r) r.HasValue("RealArrivalTime") AndAlso Not onTime(r, "RealArrivalTime", "FixedArrivalTime")),
            "DepartureOnTime", g.Count(Function(r) r.HasValue("RealDepartureTime") AndAlso onTime(r, "RealDepartureTime", "FixedDepartureTime")),
            "DepartureLate", g.Count(Function(r) r.HasValue("RealDepartureTime") AndAlso Not onTime(r, "RealDepartureTime", "FixedDepartureTime")),
            "Pending", g.Count(Function(r) Not r.HasValue("RealArrivalTime") AndAlso Num(r.Get("ArrivalDelayReasonID")) <> 3),
            "Cancelled", g.Count(Function(r) Num(r.Get("ArrivalDelayReasonID")) = 3))))
    End Function

    ' Speeds of a unit (its UnitID or its vehicle's RepositoryID) and the limits of its rules.
    Private Function SpeedLimits(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim id = P_(p, "UnitID").Trim()
        Dim rows = Base(spec, p, sess).Where(Function(r) HeliosStore.SameKey(r.Get("UnitID"), id) OrElse HeliosStore.SameKey(r.Get("RepositoryID"), id)).ToList()
        Dim units = rows.Select(Function(r) CStr(r.Get("UnitID"))).Distinct().ToList()
        If units.Count = 0 Then units.Add(id)
        Dim rules = D.Select_("UnitRule", "", "RuleID>Rule(MinSpeed,MaxSpeed)", p, sess).Where(Function(r) units.Contains(CStr(r.Get("UnitID"))) AndAlso Num(r.Get("MaxSpeed")) > 0).ToList()
        Dim moving = rows.Where(Function(r) Speed(r) > 0).ToList()
        Return Answer(spec, {Row("MinSpeed", If(moving.Count > 0, moving.Min(Function(r) Speed(r)), 0), "MaxSpeed", If(rows.Count > 0, rows.Max(Function(r) Speed(r)), 0),
                                "AvgSpeed", If(moving.Count > 0, CInt(moving.Average(Function(r) Speed(r))), 0),
                                "MinLimit", If(rules.Count > 0, CInt(rules.Min(Function(r) Num(r.Get("MinSpeed")))), 0), "MaxLimit", If(rules.Count > 0, CInt(rules.Max(Function(r) Num(r.Get("MaxSpeed")))), 0))})
    End Function

    ' Visits of a vehicle to the reference points: positions within a point's radius (at least 100 m)
    ' one after another make one stop, from the first of them to the first position outside.
    Private Function StoppedTime(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim evs = Base(spec, p, sess).Where(Function(r) r.HasValue("Latitude")).ToList()
        Dim stops As New List(Of VRow)
        For Each ref As DataRow In S.Table("Reference").Rows
            Dim radius = Math.Max(100, Num(ref("Radius")))
            Dim inside = Function(r As VRow) HeliosStore.Distance(Num(ref("Latitude")), Num(ref("Longitude")), Num(r.Get("Latitude")), Num(r.Get("Longitude"))) <= radius
            Dim i = 0
            While i < evs.Count
                If inside(evs(i)) Then
                    Dim j = i
                    While j + 1 < evs.Count AndAlso inside(evs(j + 1))
                        j += 1
                    End While
                    Dim arrive = CDate(evs(i).Get("GPSDate"))
                    Dim leave = If(j + 1 < evs.Count, CDate(evs(j + 1).Get("GPSDate")), CDate(evs(j).Get("GPSDate")))
                    stops.Add(Row("ReferenceID", ref("ReferenceID"), "Reference", ref("Reference"), "ArrivalTime", arrive, "DepartureTime", leave, "StoppedTime", CInt((leave - arrive).TotalSeconds)))
                    i = j + 1
                Else
                    i += 1
                End If
            End While
        Next
        Return Answer(spec, stops.OrderBy(Function(r) CDate(r.Get("ArrivalTime"))))
    End Function

    ' Per driver: each telemetry field summed over the period; Total weighs field N by ParN of the
    ' weights of the vehicle's brand and model (1 when none), and the limits classify it.
    Private Function TelemetryComparison(ByVal spec As OpSpec, ByVal p As Dictionary(Of String, String), ByVal sess As HeliosSession) As DataSet
        Dim limits = S.Table("TelemetryLimits").Rows.Cast(Of DataRow)().FirstOrDefault()
        Dim weights = S.Table("TelemetryWeight").Rows.Cast(Of DataRow)().ToList()
        Dim result As New List(Of VRow)
        For Each g In Base(spec, p, sess).GroupBy(Function(r) CInt(r.Get("DriverID")))
            Dim first = g.First()
            Dim w = weights.FirstOrDefault(Function(x) HeliosStore.SameKey(x("BrandID"), first.Get("BrandID")) AndAlso HeliosStore.SameKey(x("ModelID"), first.Get("ModelID")))
            Dim r = Row("DriverID", g.Key, "Driver", first.Get("Driver"))
            Dim total = 0
            For n = 1 To 20
                Dim f = n
                Dim sum = CInt(g.Sum(Function(x) Num(x.Get("Field" & f))))
                r.Set("Field" & n, sum, GetType(Integer))
                total += sum * If(w Is Nothing, 1, CInt(Num(w("Par" & n))))
            Next
            Dim rating = 3
            If limits IsNot Nothing Then rating = If(total <= Num(limits("Limit1")), 1, If(total <= Num(limits("Limit2")), 2, 3))
            r.Set("Total", total, GetType(Integer))
            r.Set("RatingID", rating, GetType(Integer))
            r.Set("Rating", If(limits Is Nothing, "", If(IsDBNull(limits("Name" & rating)), "", CStr(limits("Name" & rating)))), GetType(String))
            result.Add(r)
        Next
        Return Answer(spec, result)
    End Function

End Module

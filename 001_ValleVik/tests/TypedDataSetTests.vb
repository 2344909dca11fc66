''' <summary>
''' Builds a DSTimeLine typed dataset in memory, with no server or window, and reads its "Detalhes"
''' relation back three ways: from the DataSet's relation collection, through the generated parent
''' and child row accessors, and through a WinForms BindingContext path.
''' </summary>
Public Class TypedDataSetTests

    ''' <summary>
    ''' Fills DSTimeLine the way DataClass.GetSchedulesByInterval does and checks the "Detalhes"
    ''' relation that RptLogisticaCronograma binds as "Schedule.Detalhes": each schedule sees only
    ''' its own stops, and the binding path resolves to the current schedule's stops.
    ''' </summary>
    <Fact>
    Public Sub TimeLineDetalhesRelationJoinsScheduleToItsStops()
        Dim newDS As New DSTimeLine
        For Each id As Integer In {11, 12}
            Dim nr = newDS.Schedule.NewScheduleRow
            nr.ScheduleID = id
            nr.Route = "Rota " & id
            nr.Length = 1000
            nr.Size = 2
            nr.Time = "01:00"
            nr.Type = "Entrega"
            nr.TypeID = 1
            nr.RepositoryID = 5
            nr.Repository = "ABC-1234"
            nr.Progress = CType(0, String)
            nr.TaskNumber = "0"
            newDS.Schedule.AddScheduleRow(nr)
        Next
        ' Schedule 11 gets stops 1 and 2 and schedule 12 gets stop 1, so the expected child counts
        ' of 2 and 1 tell a join on ScheduleID apart from one that returns every stop.
        For Each pair As Integer() In {New Integer() {11, 1}, New Integer() {11, 2}, New Integer() {12, 1}}
            Dim nr = newDS.ScheduleItem.NewScheduleItemRow
            nr.ScheduleID = pair(0)
            nr.SequenceID = pair(1)
            nr.ReferenceID = 100 + pair(1)
            nr.Reference = "Ponto " & pair(1)
            nr.FixedArrivalTime = New Date(2024, 5, 10, 8, 0, 0)
            nr.FixedStoppedTime = "00:15"
            nr.FixedDepartureTime = New Date(2024, 5, 10, 8, 15, 0)
            nr.ArrivalStatus = 0
            nr.DepartureStatus = 0
            newDS.ScheduleItem.AddScheduleItemRow(nr)
        Next

        Dim rel As DataRelation = newDS.Relations("Detalhes")
        Assert.NotNull(rel)
        Assert.Same(newDS.Schedule, rel.ParentTable)
        Assert.Same(newDS.ScheduleItem, rel.ChildTable)

        Dim first As DSTimeLine.ScheduleRow = newDS.Schedule(0)
        Assert.Equal(2, first.GetScheduleItemRows().Length)
        Assert.Equal(1, newDS.Schedule(1).GetScheduleItemRows().Length)
        ' Rows keep their insertion order, so ScheduleItem(1) is schedule 11's second stop, and
        ' its parent accessor must give back the very row object held in first.
        Assert.Same(first, newDS.ScheduleItem(1).ScheduleRow)

        Dim bc As New BindingContext()
        ' The path resolves to the stops of Schedule's current row; a new CurrencyManager sits at
        ' row 0, schedule 11, hence a count of 2 with "Ponto 2" at index 1.
        Dim cm = CType(bc(newDS, "Schedule.Detalhes"), CurrencyManager)
        Assert.Equal(2, cm.Count)
        Assert.Equal("Ponto 2", CType(cm.List(1), DataRowView)("Reference"))
    End Sub

End Class

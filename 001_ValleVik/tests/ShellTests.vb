''' <summary>
''' Start path: sign-in and the live feed. The program's objects are built as
''' ModMain.StartApplication builds them, with the domain list pointing at the stand-in.
''' </summary>
Public Class ShellTests
    Implements IClassFixture(Of HeliosServerFixture)

    Private ReadOnly Fx As HeliosServerFixture

    ''' <summary>
    ''' Each test gets a new instance, so the program's objects are rebuilt before every test;
    ''' Domains is set after StartApplication, in the "domain@host" form, so whatever that call put
    ''' there is replaced.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        Me.Fx = fx
        ModMain.StartApplication()
        ModMain.SClass.Domains = HeliosServerFixture.Domain & "@" & fx.Host
    End Sub

    ''' <summary>
    ''' Fills the fields and clicks Entrar as a user does, then pumps messages before DialogResult
    ''' is read; the result is True only when the form has set DialogResult to OK.
    ''' </summary>
    Private Function SignIn(ByVal frm As FrmLogin, ByVal pwd As String) As Boolean
        frm.Show()
        frm.CboDominio.SelectedItem = HeliosServerFixture.Domain
        frm.TxtUsuario.Text = HeliosServerFixture.User
        frm.TxtSenha.Text = pwd
        frm.BtnEntrar.PerformClick()
        Application.DoEvents()
        Return frm.DialogResult = DialogResult.OK
    End Function

    <Fact>
    Public Sub SignIn_GoodPassword_OpensSessionWithRights()
        Dim frm As New FrmLogin
        Try
            ' Signing in also starts the live feed, so StopUpdateTcp runs in Finally, whether the
            ' asserts pass or not, so that no poll goes on into the next test.
            Assert.True(SignIn(frm, HeliosServerFixture.Password))
            Assert.NotEqual("", ModMain.SClass.SessionID)
            Assert.Equal("http://" & Fx.Host & "/HeliosService.svc", ModMain.SClass.WSUrl)
            Assert.NotEmpty(ModMain.DClass.MyRights)
            Assert.False(frm.Visible)
        Finally
            ModMain.MClass.StopUpdateTcp()
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SignIn_WrongPassword_IsRefusedAndFormStays()
        Dim frm As New FrmLogin
        Try
            Dim signedIn As Boolean = True
            ' Boxes runs the sign-in while closing every message box it opens and returns their
            ' texts, so at least one box (the refusal) is required; signedIn starts True, so
            ' Assert.False shows that SignIn ran and returned False.
            Assert.NotEmpty(Boxes(Sub() signedIn = SignIn(frm, "wrong-" & HeliosServerFixture.Password)))
            Assert.False(signedIn)
            Assert.True(frm.Visible)
            ' A refused sign-in leaves no session or user name and clears the password field.
            Assert.Equal("", ModMain.SClass.SessionID)
            Assert.Equal("", ModMain.SClass.UsrName)
            Assert.Equal("", frm.TxtSenha.Text)
        Finally
            ' A session keeps FormClosed from ending the program.
            ModMain.SClass.SessionID = "-"
            frm.Close()
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LiveFeed_RaisesEachNewEventOnce()
        ' Signs in without the window, as TestUI.SignIn does, so that only the feed is under test.
        ModMain.SClass.HostAddress = Fx.Host
        ModMain.SClass.SetWSUrl()
        ModMain.SClass.UsrName = HeliosServerFixture.User
        ModMain.SClass.UsrPwd = HeliosServerFixture.Password
        Assert.True(ModMain.DClass.Authenticate(HeliosServerFixture.Domain, HeliosServerFixture.User, HeliosServerFixture.Password))

        Dim ids As New List(Of Long)
        ' The handler may run off the test thread, so ids is locked both where rows are added and
        ' where it is checked.
        Dim handler As DataClass.NewEventReceivedEventHandler = Sub(dr)
                                                                     SyncLock ids
                                                                         ids.Add(dr.MsgID)
                                                                     End SyncLock
                                                                 End Sub
        AddHandler ModMain.DClass.NewEventReceived, handler
        Try
            ModMain.MClass.StartUpdateTcp()
            Dim limit As Date = Date.Now.AddSeconds(15)
            While Date.Now < limit AndAlso ids.Count = 0
                Thread.Sleep(100)
            End While
            ' A few more polls must bring nothing already received.
            Thread.Sleep(3500)
            ' The feed is stopped before the checks so no event arrives while they run; stopping
            ' again in Finally covers a failure or timeout before this point.
            ModMain.MClass.StopUpdateTcp()
            SyncLock ids
                Assert.NotEmpty(ids)
                ' An equal distinct count means no MsgID was raised twice; for example ids {5, 6,
                ' 7} gives 3 and 3, and the largest, 7, must equal LMsrID.
                Assert.Equal(ids.Count, ids.Distinct.Count)
                Assert.Equal(ids.Max, ModMain.DClass.LMsrID)
            End SyncLock
        Finally
            ModMain.MClass.StopUpdateTcp()
            ' Removed so the handler adds nothing after the test ends.
            RemoveHandler ModMain.DClass.NewEventReceived, handler
        End Try
    End Sub
End Class

''' <summary>
''' The column sorter as the list forms use it: a click detects the column's type, flips the order
''' and sorts.
''' </summary>
Public Class ListViewItemSorterTests

    ''' <summary>
    ''' Builds a three-row list view, clicks the column clicks times and returns that column's texts
    ''' in shown order, with the detected type through ByRef; the thread culture is en-US while it
    ''' runs, and Finally restores it even when the sort throws.
    ''' </summary>
    Private Shared Function Sorted(ByVal col As Integer, ByVal clicks As Integer, ByRef detected As ListViewColumnType) As String()
        Dim old As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US", False)
        Try
            Using frm As New Form, lv As New ListView With {.View = View.Details}
                lv.Columns.Add("Nome") : lv.Columns.Add("Km") : lv.Columns.Add("Data")
                lv.Items.Add(New ListViewItem({"bravo", "10", "03/01/2024 10:00:00"}))
                lv.Items.Add(New ListViewItem({"Alfa", "9.5", "12/25/2023 08:00:00"}))
                lv.Items.Add(New ListViewItem({"charlie", "100", "03/01/2024 09:00:00"}))
                frm.Controls.Add(lv)
                frm.Show()
                Dim sorter As New ListViewItemSorterClass
                ' Each pass sets the column as a header click does and flips the order, so one
                ' pass sorts ascending and two descending; the first pass assigns the sorter,
                ' which makes the list view sort, and later passes call Sort.
                For i As Integer = 1 To clicks
                    sorter.CultureInfoName = "pt"
                    sorter.Column = col
                    sorter.ColumnType = sorter.DetectColumnType(lv, col)
                    sorter.CompareMethod = CompareMethod.Binary
                    sorter.CompareFromLeftToDiff = False
                    sorter.InvertSortOrder()
                    If lv.ListViewItemSorter Is Nothing Then lv.ListViewItemSorter = sorter Else lv.Sort()
                Next
                detected = sorter.ColumnType
                Return lv.Items.Cast(Of ListViewItem).Select(Function(it) it.SubItems(col).Text).ToArray
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = old
        End Try
    End Function

    <Fact>
    Public Sub TextColumn_SortsAscendingThenDescending()
        Dim t As ListViewColumnType
        Assert.Equal({"Alfa", "bravo", "charlie"}, Sorted(0, 1, t))
        Assert.Equal(ListViewColumnType.Text, t)
        Assert.Equal({"charlie", "bravo", "Alfa"}, Sorted(0, 2, t))
    End Sub

    <Fact>
    Public Sub NumberColumn_SortsByValue()
        Dim t As ListViewColumnType
        ' By value 9.5 < 10 < 100, whereas text order would put "10" and "100" before "9.5".
        Assert.Equal({"9.5", "10", "100"}, Sorted(1, 1, t))
        Assert.Equal(ListViewColumnType.Numeric, t)
    End Sub

    <Fact>
    Public Sub DateColumn_SortsByDateAndTime()
        Dim t As ListViewColumnType
        ' The 2023 date comes first although its text starts "12", and the two rows of 03/01/2024
        ' are ordered by time, 09:00 before 10:00.
        Assert.Equal({"12/25/2023 08:00:00", "03/01/2024 09:00:00", "03/01/2024 10:00:00"}, Sorted(2, 1, t))
        Assert.Equal(ListViewColumnType.Date, t)
    End Sub
End Class

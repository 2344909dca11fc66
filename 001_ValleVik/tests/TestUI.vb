''' <summary>
''' Test helpers: drive the program's windows as a user does (the main window, menu requests, clicks,
''' grids, message boxes, modal dialogs, print previews) and read the Helios stand-in's seed.
''' </summary>
Public Module TestUI

    Private Main As FrmMain
    Public ReadOnly Inicio As New Date(2025, 6, 1, 0, 0, 0)
    Public ReadOnly Fim As New Date(2025, 6, 2, 23, 59, 59)

    ''' <summary>
    ''' Signs in to the stand-in as the sign-in window does, without the window. What an earlier test
    ''' class left behind goes first: its live feed and its windows (the main window among them, whose
    ''' forms hold data of a stand-in that has stopped), so each class starts as the program does.
    ''' </summary>
    Public Sub SignIn(ByVal fx As HeliosServerFixture)
        LeaveSession()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.IsMdiChild Then Continue For
            f.Dispose()
        Next
        Main = Nothing
        Application.DoEvents()
        ' The closed windows' GDI+ objects are freed now, while nothing draws: libgdiplus aborted
        ' (heap corruption in GdipDeleteFont) when the finalizer thread freed them during drawing.
        GC.Collect()
        GC.WaitForPendingFinalizers()

        ModMain.StartApplication()
        ModMain.SClass.Domains = HeliosServerFixture.Domain & "@" & fx.Host
        ModMain.SClass.HostAddress = fx.Host
        ModMain.SClass.SetWSUrl()
        ModMain.SClass.UsrName = HeliosServerFixture.User
        ModMain.SClass.UsrPwd = HeliosServerFixture.Password
        Assert.True(ModMain.DClass.Authenticate(HeliosServerFixture.Domain, HeliosServerFixture.User, HeliosServerFixture.Password))
    End Sub

    ''' <summary>
    ''' Ends what a session left running: its live feed, which would go on polling into the next
    ''' session, and its alert sound, stopped by closing the alert window as a user does (it loops on
    ''' a pool thread, under Mono without a sound card holding a core, into the next tests and the
    ''' runner's unload).
    ''' </summary>
    Public Sub LeaveSession()
        If ModMain.MClass IsNot Nothing Then ModMain.MClass.StopUpdateTcp()
        For Each f In Application.OpenForms.OfType(Of FrmAlertas).ToList
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Leaves the session and lets a poll of the live feed still under way end (one reconnecting
    ''' waits for the window's thread) before the caller stops its stand-in: a poll that met the
    ''' closed port retried it for ever, got stuck in Mono's web client and kept Mono from unloading
    ''' the tests' domain at the end of the run.
    ''' </summary>
    Public Sub EndLiveFeed()
        LeaveSession()
        Dim busy As FieldInfo = GetType(MsgClass).GetField("Busy", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim until As Date = Now.AddSeconds(20)
        Thread.Sleep(200)
        While ModMain.MClass IsNot Nothing AndAlso CInt(busy.GetValue(ModMain.MClass)) = 1 AndAlso Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' The main window, shown as the program shows it; its sign-in dialog is closed at once (the
    ''' session is already open).
    ''' </summary>
    Public Function MainWindow() As FrmMain
        If Main Is Nothing OrElse Main.IsDisposed Then
            Main = New FrmMain
            Using New Driver(Of FrmLogin)(Sub(f) f.Close())
                Main.Show()
            End Using
            Application.DoEvents()
        End If
        Return Main
    End Function

    ''' <summary>Opens a window the way the menu asks the main window for it.</summary>
    Public Sub Request(ByVal key As String)
        Dim m As FrmMain = MainWindow()
        GetType(FrmMain).GetMethod("FormRequest", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m, New Object() {key})
        Application.DoEvents()
    End Sub

    Public Sub Click(ByVal c As Control)
        c.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a toolbar button as the user does (the toolbar raises ButtonClick).</summary>
    Public Sub Press(ByVal bar As ToolBar, ByVal button As ToolBarButton)
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bar, New Object() {New ToolBarButtonClickEventArgs(button)})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the toolbar button of the tag given.</summary>
    Public Sub Tool(ByVal bar As ToolBar, ByVal tag As String)
        Press(bar, bar.Buttons.Cast(Of ToolBarButton).First(Function(x) CStr(x.Tag) = tag))
    End Sub

    Public Sub Focus(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal value As Object)
        Dim rh As Integer = v.LocateByValue(field, value)
        Assert.True(rh >= 0, field & "=" & CStr(value) & " not listed")
        v.FocusedRowHandle = rh
        Application.DoEvents()
    End Sub

    ''' <summary>Presses and releases the left mouse button on a control at a point, as the user does.</summary>
    Public Sub Mouse(ByVal c As Control, ByVal x As Integer, ByVal y As Integer)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(Control).GetMethod(m, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The grid a view lays its rows on.</summary>
    Public Function GridOf(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView) As DataGridView
        Return CType(GetType(DevExpress.XtraGrid.GridControl).GetField("Grid", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(v.GridControl), DataGridView)
    End Function

    ''' <summary>
    ''' Whether a view's header and first row (their left edge) lie within its window's tab, as the
    ''' main window shows them at its size (its clock, in the status bar, taking its room).
    ''' </summary>
    Public Function FirstRowShown(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView) As Boolean
        Dim g As DataGridView = GridOf(v)
        Dim r As Drawing.Rectangle = g.GetRowDisplayRectangle(0, False)
        Return Not r.IsEmpty AndAlso Shown(g, New Drawing.Rectangle(0, 0, 1, r.Bottom))
    End Function

    ''' <summary>
    ''' Whether a control (or a part of it, such as a toolbar's button) is shown whole within the
    ''' control and its window's tab, as the main window shows it at its size.
    ''' </summary>
    Public Function Shown(ByVal c As Control, Optional ByVal part As Drawing.Rectangle = Nothing) As Boolean
        WaitFor(Function() MainWindow().DateTimePanel.Text <> "", "the main window's clock")
        If part.IsEmpty Then part = c.ClientRectangle
        Dim tab As Control = c.FindForm.Parent
        Return c.Visible AndAlso c.ClientRectangle.Contains(part) AndAlso tab.RectangleToScreen(tab.ClientRectangle).Contains(c.RectangleToScreen(part))
    End Function

    ''' <summary>Clicks a row's cell of the field given, or its indicator when no field is given.</summary>
    Public Sub ClickCell(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal rowHandle As Integer, Optional ByVal field As String = Nothing)
        Dim g As DataGridView = GridOf(v)
        Dim col As DataGridViewColumn = g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible AndAlso (field Is Nothing OrElse c.DataPropertyName = field))
        Dim r As Drawing.Rectangle = g.GetCellDisplayRectangle(col.Index, rowHandle, False)
        Mouse(g, If(field Is Nothing, g.RowHeadersWidth \ 2, r.X + r.Width \ 2), r.Y + r.Height \ 2)
    End Sub

    ''' <summary>Leaves only the rows holding the values selected.</summary>
    Public Sub SelectOnly(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal ParamArray values As Object())
        v.ClearSelection()
        For Each value In values
            Dim rh As Integer = v.LocateByValue(field, value)
            Assert.True(rh >= 0, field & "=" & CStr(value) & " not listed")
            v.SelectRow(rh)
        Next
        Application.DoEvents()
    End Sub

    Public Function Column(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String) As List(Of Object)
        Return Enumerable.Range(0, v.DataRowCount).Select(Function(i) v.GetRowCellValue(i, field)).ToList
    End Function

    ''' <summary>Selects the combo item shown as the text given.</summary>
    Public Sub Pick(ByVal cbo As ComboBox, ByVal text As String)
        Dim i As Integer = cbo.Items.Cast(Of Object).ToList.FindIndex(Function(x) cbo.GetItemText(x) = text)
        Assert.True(i >= 0, text & " not in " & cbo.Name)
        cbo.SelectedIndex = i
        Application.DoEvents()
    End Sub

    ''' <summary>Pumps messages until the condition holds (work posted back by threads and awaits).</summary>
    Public Sub WaitFor(ByVal cond As Func(Of Boolean), ByVal what As String)
        Dim until As Date = Now.AddSeconds(20)
        While Not cond()
            Assert.True(Now < until, "timed out waiting for " & what)
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>The stand-in's seed rows of a table.</summary>
    Public Function Seed(ByVal table As String) As List(Of DataRow)
        Dim ds As New DataSet
        ds.ReadXml(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "HeliosServer", "HeliosData.xml")))
        Return ds.Tables(table).Rows.Cast(Of DataRow).ToList
    End Function

    ''' <summary>The stand-in's seed rows of a table whose DateColumn falls in the test period.</summary>
    Public Function Seeded(ByVal table As String, ByVal dateColumn As String) As List(Of DataRow)
        ' The period is sent in UTC, as the service keeps it.
        Return Seed(table).Where(Function(r) Not IsDBNull(r(dateColumn)) AndAlso
                                     CDate(r(dateColumn)) >= Inicio.ToUniversalTime AndAlso CDate(r(dateColumn)) <= Fim.ToUniversalTime).ToList
    End Function

    ''' <summary>The commands queued from yesterday to tomorrow for a repository, as the command report lists them.</summary>
    Public Function CommandsToday(ByVal RepositoryID As Integer, ByVal CmdID As Integer) As Integer
        Dim s As String = Date.UtcNow.AddDays(-1).ToString("yyyyMMddHHmmss")
        Dim e As String = Date.UtcNow.AddDays(1).ToString("yyyyMMddHHmmss")
        Return Enumerable.Count(ModMain.DClass.GetCommandsReport(s, e, RepositoryID, CStr(CmdID)), Function(r As DSHelios.CommandsRow) r.CommandID = CmdID)
    End Function

    ''' <summary>
    ''' While alive, answers every message box from inside its modal loop with the button of the
    ''' result given (None closes it), keeping their texts and count; the error
    ''' window is closed likewise. Of nested answerers only the latest answers.
    ''' </summary>
    Public Class Answerer
        Implements IDisposable
        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly T As New System.Windows.Forms.Timer With {.Interval = 100}
        Private Shared ReadOnly Live As New List(Of Answerer)

        Public Sub New(Optional ByVal result As DialogResult = DialogResult.Yes)
            Live.Add(Me)
            AddHandler T.Tick, Sub()
                                   If Live.LastOrDefault IsNot Me Then Exit Sub
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If f.GetType.Name.Contains("MessageBox") AndAlso f.Visible Then
                                           ' Mono draws the text itself and keeps it in a private field.
                                           Dim fi As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                           Texts.Add(If(fi IsNot Nothing, CStr(fi.GetValue(f)), String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text))))
                                           If result = DialogResult.None Then f.Close() Else f.DialogResult = result
                                       ElseIf TypeOf f Is FrmErrorWnd AndAlso f.Visible Then
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   Next
                               End Sub
            T.Start()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Texts.Count
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            T.Dispose()
            Live.Remove(Me)
        End Sub
    End Class

    ''' <summary>Runs an action, closing the message boxes it opens; returns their texts.</summary>
    Public Function Boxes(ByVal action As Action) As List(Of String)
        Return Answer(DialogResult.None, action)
    End Function

    ''' <summary>
    ''' Runs an action, answering each message box it opens with the button whose result is given;
    ''' returns the boxes' texts.
    ''' </summary>
    Public Function Answer(ByVal result As DialogResult, ByVal action As Action) As List(Of String)
        Using a As New Answerer(result)
            action()
            Return a.Texts
        End Using
    End Function

    ''' <summary>
    ''' While alive, runs drive once on the first visible form of type T (a modal dialog the code
    ''' under test opens), then closes it if it is still open; a failure inside is rethrown on Dispose.
    ''' </summary>
    Public Class Driver(Of T As Form)
        Implements IDisposable
        Private ReadOnly Tm As New System.Windows.Forms.Timer With {.Interval = 150}
        Private Failure As Exception
        Public Ran As Boolean

        Public Sub New(ByVal drive As Action(Of T))
            AddHandler Tm.Tick, Sub()
                                    Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                    If f Is Nothing Then Exit Sub
                                    Tm.Stop()
                                    ' From the window's own message queue: Mono ends at once a message
                                    ' box shown inside a timer tick.
                                    f.BeginInvoke(New Action(Sub()
                                                                 Ran = True
                                                                 Try
                                                                     drive(f)
                                                                 Catch ex As Exception
                                                                     Failure = ex
                                                                 Finally
                                                                     If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                                                                 End Try
                                                             End Sub))
                                End Sub
            Tm.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Tm.Dispose()
            If Failure IsNot Nothing Then Throw New Exception("driver failed", Failure)
        End Sub
    End Class

    ''' <summary>
    ''' Runs open; the first visible window of type T it opens (a dialog, modal or not) is driven by
    ''' drive, message boxes meanwhile answered Yes. Returns once that window is closed.
    ''' </summary>
    Public Sub Modal(Of T As Form)(ByVal open As Action, ByVal drive As Action(Of T))
        Using d As New Driver(Of T)(drive)
            Answer(DialogResult.Yes, Sub()
                                         open()
                                         WaitFor(Function() d.Ran AndAlso Not Application.OpenForms.OfType(Of T).Any(Function(x) x.Visible), GetType(T).Name & " driven and closed")
                                     End Sub)
        End Using
    End Sub

    ''' <summary>The print previews open.</summary>
    Public Function Previews() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "PreviewForm" OrElse f.Text.StartsWith("Visualizar impressão")).ToList
    End Function

    ''' <summary>Runs an action and closes the print preview it opens; returns whether it opened.</summary>
    Public Function PrintedBy(ByVal action As Action) As Boolean
        Dim shown As Boolean = False
        Dim t As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Previews()
                                   If f.Visible Then
                                       shown = True
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
            Dim limit As Date = Date.Now.AddSeconds(5)
            While Not shown AndAlso Date.Now < limit
                Application.DoEvents()
                Thread.Sleep(20)
            End While
        Finally
            t.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>Clicks the print button and closes the preview it opens; returns whether it opened.</summary>
    Public Function Printed(ByVal button As Control) As Boolean
        Return PrintedBy(Sub() Click(button))
    End Function

    ''' <summary>Raises a control's event as its protected On... method does (e.g. "OnDropDown").</summary>
    Public Sub Raise(ByVal c As Control, ByVal onMethod As String)
        c.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(c, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the wizard's Next (or, on its last page, Finish) button.</summary>
    Public Sub NextPage(ByVal wzd As Control)
        Dim b As Button = Nothing
        Dim look As Action(Of Control) = Sub(c)
                                             For Each x As Control In c.Controls
                                                 If TypeOf x Is Button AndAlso (x.Text = "Avançar >" OrElse x.Text = "Concluir") Then b = CType(x, Button)
                                                 look(x)
                                             Next
                                         End Sub
        look(wzd)
        b.PerformClick()
        Application.DoEvents()
    End Sub

End Module

''' <summary>
''' Test helpers: drive the program's windows as a user does (the main window, menu requests, clicks,
''' grids, message boxes, print previews) and read the Helios stand-in's seed.
''' </summary>
Public Module TestUI

    Private Main As FrmMain
    Public ReadOnly Inicio As New Date(2025, 6, 1, 0, 0, 0)
    Public ReadOnly Fim As New Date(2025, 6, 2, 23, 59, 59)

    ''' <summary>Signs in to the stand-in as the sign-in window does, without the window.</summary>
    Public Sub SignIn(ByVal fx As HeliosServerFixture)
        ModMain.StartApplication()
        ModMain.SClass.Domains = HeliosServerFixture.Domain & "@" & fx.Host
        ModMain.SClass.HostAddress = fx.Host
        ModMain.SClass.SetWSUrl()
        ModMain.SClass.UsrName = HeliosServerFixture.User
        ModMain.SClass.UsrPwd = HeliosServerFixture.Password
        Assert.True(ModMain.DClass.Authenticate(HeliosServerFixture.Domain, HeliosServerFixture.User, HeliosServerFixture.Password))
    End Sub

    ''' <summary>
    ''' The main window, shown as the program shows it; its sign-in dialog is closed at once (the
    ''' session is already open).
    ''' </summary>
    Public Function MainWindow() As FrmMain
        If Main Is Nothing OrElse Main.IsDisposed Then
            Main = New FrmMain
            Dim t As New System.Windows.Forms.Timer With {.Interval = 150}
            AddHandler t.Tick, Sub()
                                   For Each f As FrmLogin In Application.OpenForms.OfType(Of FrmLogin).Where(Function(x) x.Visible).ToList
                                       t.Stop()
                                       f.Close()
                                   Next
                               End Sub
            t.Start()
            Main.Show()
            t.Dispose()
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

    Public Sub Focus(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal value As Object)
        Dim rh As Integer = v.LocateByValue(field, value)
        Assert.True(rh >= 0, field & "=" & CStr(value) & " not listed")
        v.FocusedRowHandle = rh
        Application.DoEvents()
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

    ''' <summary>The stand-in's seed rows of a table whose DateColumn falls in the test period.</summary>
    Public Function Seeded(ByVal table As String, ByVal dateColumn As String) As List(Of DataRow)
        Dim ds As New DataSet
        ds.ReadXml(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "HeliosServer", "HeliosData.xml")))
        ' The period is sent in UTC, as the service keeps it.
        Return ds.Tables(table).Rows.Cast(Of DataRow).Where(Function(r) Not IsDBNull(r(dateColumn)) AndAlso
                                                                CDate(r(dateColumn)) >= Inicio.ToUniversalTime AndAlso CDate(r(dateColumn)) <= Fim.ToUniversalTime).ToList
    End Function

    ''' <summary>Runs an action, closing the message boxes it opens; returns their texts.</summary>
    Public Function Boxes(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If f.GetType.Name.Contains("MessageBox") AndAlso f.Visible Then
                                       ' Mono draws the text itself and keeps it in a private field.
                                       Dim fi As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       texts.Add(If(fi Is Nothing, "", CStr(fi.GetValue(f))) & " " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Clicks the print button and closes the preview it opens; returns whether it opened.</summary>
    Public Function Printed(ByVal button As Control) As Boolean
        Dim shown As Boolean = False
        Dim t As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If f.Visible AndAlso f.Text.StartsWith("Visualizar impressão") Then
                                       shown = True
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            Click(button)
        Finally
            t.Dispose()
        End Try
        Return shown
    End Function

End Module

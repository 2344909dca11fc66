Imports DevExpress.XtraReports.UI

Partial Public Class FrmTimeLineEstatisticas
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Estatistica Mensal"

    Public Delegate Sub ShowTimeLineEventHandler(ano As Integer, mes As Integer, dia As Integer)

    Public Delegate Sub ShowWindowPanelEventHandler(value As String)

#End Region

#Region "Imprime Cronograma Estatistica Mensal"

    ''' <summary>
    ''' This copies the on-screen month grid into the report and opens a preview. It reads the
    ''' labels' current Visible and Text state, so the grid must already be filled for the chosen
    ''' year and month.
    ''' </summary>
    Private Sub ImprimirMes()
        Dim report As RptCronogramaEstatisticaMes

        Try
            report = New RptCronogramaEstatisticaMes

            ' The date and page-number formats come from resources, so changing them there changes
            ' every printed page.
            report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
            report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

            ' The combo texts print exactly as shown, with no parsing or checks.
            report.XrLblAno.Text = CboF2Ano.Text
            report.XrLblMes.Text = CboF2Mes.Text

            ' Only slots 0 to 6 and 28 to 41 are ever hidden here. Slots 7 to 27 always print,
            ' whatever the on-screen state. A hidden leading slot keeps its bottom border, so the
            ' line under that row still prints.
            If Not LblF2D0.Visible Then
                report.XrLblDia0.Visible = False
                report.XrCellVlr0.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF2D1.Visible Then
                report.XrLblDia1.Visible = False
                report.XrCellVlr1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF2D2.Visible Then
                report.XrLblDia2.Visible = False
                report.XrCellVlr2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF2D3.Visible Then
                report.XrLblDia3.Visible = False
                report.XrCellVlr3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF2D4.Visible Then
                report.XrLblDia4.Visible = False
                report.XrCellVlr4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF2D5.Visible Then
                report.XrLblDia5.Visible = False
                report.XrCellVlr5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF2D6.Visible Then
                report.XrLblDia6.Visible = False
                report.XrCellVlr6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            ' Trailing slots 28 to 41 lose all borders when hidden, unlike the leading ones. For
            ' example, a month that fills slots 0 to 27 hides all fourteen trailing slots.
            If Not LblF2D28.Visible Then
                report.XrLblDia28.Visible = False
                report.XrCellVlr28.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D29.Visible Then
                report.XrLblDia29.Visible = False
                report.XrCellVlr29.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D30.Visible Then
                report.XrLblDia30.Visible = False
                report.XrCellVlr30.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D31.Visible Then
                report.XrLblDia31.Visible = False
                report.XrCellVlr31.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D32.Visible Then
                report.XrLblDia32.Visible = False
                report.XrCellVlr32.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D33.Visible Then
                report.XrLblDia33.Visible = False
                report.XrCellVlr33.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D34.Visible Then
                report.XrLblDia34.Visible = False
                report.XrCellVlr34.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D35.Visible Then
                report.XrLblDia35.Visible = False
                report.XrCellVlr35.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D36.Visible Then
                report.XrLblDia36.Visible = False
                report.XrCellVlr36.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D37.Visible Then
                report.XrLblDia37.Visible = False
                report.XrCellVlr37.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D38.Visible Then
                report.XrLblDia38.Visible = False
                report.XrCellVlr38.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D39.Visible Then
                report.XrLblDia39.Visible = False
                report.XrCellVlr39.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D40.Visible Then
                report.XrLblDia40.Visible = False
                report.XrCellVlr40.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF2D41.Visible Then
                report.XrLblDia41.Visible = False
                report.XrCellVlr41.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If

            ' Text is copied for all 42 slots, including hidden ones. A hidden label keeps its
            ' text but does not print.
            report.XrLblDia0.Text = LblF2D0.Text
            report.XrLblDia1.Text = LblF2D1.Text
            report.XrLblDia2.Text = LblF2D2.Text
            report.XrLblDia3.Text = LblF2D3.Text
            report.XrLblDia4.Text = LblF2D4.Text
            report.XrLblDia5.Text = LblF2D5.Text
            report.XrLblDia6.Text = LblF2D6.Text
            report.XrLblDia7.Text = LblF2D7.Text
            report.XrLblDia8.Text = LblF2D8.Text
            report.XrLblDia9.Text = LblF2D9.Text
            report.XrLblDia10.Text = LblF2D10.Text
            report.XrLblDia11.Text = LblF2D11.Text
            report.XrLblDia12.Text = LblF2D12.Text
            report.XrLblDia13.Text = LblF2D13.Text
            report.XrLblDia14.Text = LblF2D14.Text
            report.XrLblDia15.Text = LblF2D15.Text
            report.XrLblDia16.Text = LblF2D16.Text
            report.XrLblDia17.Text = LblF2D17.Text
            report.XrLblDia18.Text = LblF2D18.Text
            report.XrLblDia19.Text = LblF2D19.Text
            report.XrLblDia20.Text = LblF2D20.Text
            report.XrLblDia21.Text = LblF2D21.Text
            report.XrLblDia22.Text = LblF2D22.Text
            report.XrLblDia23.Text = LblF2D23.Text
            report.XrLblDia24.Text = LblF2D24.Text
            report.XrLblDia25.Text = LblF2D25.Text
            report.XrLblDia26.Text = LblF2D26.Text
            report.XrLblDia27.Text = LblF2D27.Text
            report.XrLblDia28.Text = LblF2D28.Text
            report.XrLblDia29.Text = LblF2D29.Text
            report.XrLblDia30.Text = LblF2D30.Text
            report.XrLblDia31.Text = LblF2D31.Text
            report.XrLblDia32.Text = LblF2D32.Text
            report.XrLblDia33.Text = LblF2D33.Text
            report.XrLblDia34.Text = LblF2D34.Text
            report.XrLblDia35.Text = LblF2D35.Text
            report.XrLblDia36.Text = LblF2D36.Text
            report.XrLblDia37.Text = LblF2D37.Text
            report.XrLblDia38.Text = LblF2D38.Text
            report.XrLblDia39.Text = LblF2D39.Text
            report.XrLblDia40.Text = LblF2D40.Text
            report.XrLblDia41.Text = LblF2D41.Text

            ' Each BtnF2D button's text is the value for the slot with the same index. It goes
            ' into XrLblVlr with that index.
            report.XrLblVlr0.Text = BtnF2D0.Text
            report.XrLblVlr1.Text = BtnF2D1.Text
            report.XrLblVlr2.Text = BtnF2D2.Text
            report.XrLblVlr3.Text = BtnF2D3.Text
            report.XrLblVlr4.Text = BtnF2D4.Text
            report.XrLblVlr5.Text = BtnF2D5.Text
            report.XrLblVlr6.Text = BtnF2D6.Text
            report.XrLblVlr7.Text = BtnF2D7.Text
            report.XrLblVlr8.Text = BtnF2D8.Text
            report.XrLblVlr9.Text = BtnF2D9.Text
            report.XrLblVlr10.Text = BtnF2D10.Text
            report.XrLblVlr11.Text = BtnF2D11.Text
            report.XrLblVlr12.Text = BtnF2D12.Text
            report.XrLblVlr13.Text = BtnF2D13.Text
            report.XrLblVlr14.Text = BtnF2D14.Text
            report.XrLblVlr15.Text = BtnF2D15.Text
            report.XrLblVlr16.Text = BtnF2D16.Text
            report.XrLblVlr17.Text = BtnF2D17.Text
            report.XrLblVlr18.Text = BtnF2D18.Text
            report.XrLblVlr19.Text = BtnF2D19.Text
            report.XrLblVlr20.Text = BtnF2D20.Text
            report.XrLblVlr21.Text = BtnF2D21.Text
            report.XrLblVlr22.Text = BtnF2D22.Text
            report.XrLblVlr23.Text = BtnF2D23.Text
            report.XrLblVlr24.Text = BtnF2D24.Text
            report.XrLblVlr25.Text = BtnF2D25.Text
            report.XrLblVlr26.Text = BtnF2D26.Text
            report.XrLblVlr27.Text = BtnF2D27.Text
            report.XrLblVlr28.Text = BtnF2D28.Text
            report.XrLblVlr29.Text = BtnF2D29.Text
            report.XrLblVlr30.Text = BtnF2D30.Text
            report.XrLblVlr31.Text = BtnF2D31.Text
            report.XrLblVlr32.Text = BtnF2D32.Text
            report.XrLblVlr33.Text = BtnF2D33.Text
            report.XrLblVlr34.Text = BtnF2D34.Text
            report.XrLblVlr35.Text = BtnF2D35.Text
            report.XrLblVlr36.Text = BtnF2D36.Text
            report.XrLblVlr37.Text = BtnF2D37.Text
            report.XrLblVlr38.Text = BtnF2D38.Text
            report.XrLblVlr39.Text = BtnF2D39.Text
            report.XrLblVlr40.Text = BtnF2D40.Text
            report.XrLblVlr41.Text = BtnF2D41.Text

            report.XrLblTotal.Text = LblF2Total.Text

            ' This resets whatever cursor the caller set. DoEvents lets pending messages run
            ' before the preview opens.
            Cursor.Current = Cursors.Default
            Application.DoEvents()

            ' This runs inside the Try. Any exception from building or showing the report ends the
            ' method with no preview and no message.
            report.ShowPreview()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ImprimirRota()
        Dim report As RptCronogramaEstatisticaRota

        Try
            report = New RptCronogramaEstatisticaRota

            ' The date and page-number formats come from resources, so changing them there changes
            ' every printed page.
            report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
            report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

            ' The combo texts print exactly as shown, with no parsing or checks.
            report.XrLblAno.Text = CboF3Ano.Text
            report.XrLblMes.Text = CboF3Mes.Text
            report.XrLblRota.Text = CStr(GridViewRoutes.GetFocusedRowCellValue(colRoute))

            ' Only slots 0 to 6 and 28 to 41 are ever hidden here. Slots 7 to 27 always print,
            ' whatever the on-screen state. A hidden leading slot keeps its bottom border, so the
            ' line under that row still prints.
            If Not LblF3D0.Visible Then
                report.XrLblDia0.Visible = False
                report.XrCellVlr0.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF3D1.Visible Then
                report.XrLblDia1.Visible = False
                report.XrCellVlr1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF3D2.Visible Then
                report.XrLblDia2.Visible = False
                report.XrCellVlr2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF3D3.Visible Then
                report.XrLblDia3.Visible = False
                report.XrCellVlr3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF3D4.Visible Then
                report.XrLblDia4.Visible = False
                report.XrCellVlr4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF3D5.Visible Then
                report.XrLblDia5.Visible = False
                report.XrCellVlr5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            If Not LblF3D6.Visible Then
                report.XrLblDia6.Visible = False
                report.XrCellVlr6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            ' Trailing slots 28 to 41 lose all borders when hidden, unlike the leading ones. For
            ' example, a month that fills slots 0 to 27 hides all fourteen trailing slots.
            If Not LblF3D28.Visible Then
                report.XrLblDia28.Visible = False
                report.XrCellVlr28.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D29.Visible Then
                report.XrLblDia29.Visible = False
                report.XrCellVlr29.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D30.Visible Then
                report.XrLblDia30.Visible = False
                report.XrCellVlr30.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D31.Visible Then
                report.XrLblDia31.Visible = False
                report.XrCellVlr31.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D32.Visible Then
                report.XrLblDia32.Visible = False
                report.XrCellVlr32.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D33.Visible Then
                report.XrLblDia33.Visible = False
                report.XrCellVlr33.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D34.Visible Then
                report.XrLblDia34.Visible = False
                report.XrCellVlr34.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D35.Visible Then
                report.XrLblDia35.Visible = False
                report.XrCellVlr35.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D36.Visible Then
                report.XrLblDia36.Visible = False
                report.XrCellVlr36.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D37.Visible Then
                report.XrLblDia37.Visible = False
                report.XrCellVlr37.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D38.Visible Then
                report.XrLblDia38.Visible = False
                report.XrCellVlr38.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D39.Visible Then
                report.XrLblDia39.Visible = False
                report.XrCellVlr39.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D40.Visible Then
                report.XrLblDia40.Visible = False
                report.XrCellVlr40.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If
            If Not LblF3D41.Visible Then
                report.XrLblDia41.Visible = False
                report.XrCellVlr41.Borders = DevExpress.XtraPrinting.BorderSide.None
            End If

            ' Text is copied for all 42 slots, including hidden ones. A hidden label keeps its
            ' text but does not print.
            report.XrLblDia0.Text = LblF3D0.Text
            report.XrLblDia1.Text = LblF3D1.Text
            report.XrLblDia2.Text = LblF3D2.Text
            report.XrLblDia3.Text = LblF3D3.Text
            report.XrLblDia4.Text = LblF3D4.Text
            report.XrLblDia5.Text = LblF3D5.Text
            report.XrLblDia6.Text = LblF3D6.Text
            report.XrLblDia7.Text = LblF3D7.Text
            report.XrLblDia8.Text = LblF3D8.Text
            report.XrLblDia9.Text = LblF3D9.Text
            report.XrLblDia10.Text = LblF3D10.Text
            report.XrLblDia11.Text = LblF3D11.Text
            report.XrLblDia12.Text = LblF3D12.Text
            report.XrLblDia13.Text = LblF3D13.Text
            report.XrLblDia14.Text = LblF3D14.Text
            report.XrLblDia15.Text = LblF3D15.Text
            report.XrLblDia16.Text = LblF3D16.Text
            report.XrLblDia17.Text = LblF3D17.Text
            report.XrLblDia18.Text = LblF3D18.Text
            report.XrLblDia19.Text = LblF3D19.Text
            report.XrLblDia20.Text = LblF3D20.Text
            report.XrLblDia21.Text = LblF3D21.Text
            report.XrLblDia22.Text = LblF3D22.Text
            report.XrLblDia23.Text = LblF3D23.Text
            report.XrLblDia24.Text = LblF3D24.Text
            report.XrLblDia25.Text = LblF3D25.Text
            report.XrLblDia26.Text = LblF3D26.Text
            report.XrLblDia27.Text = LblF3D27.Text
            report.XrLblDia28.Text = LblF3D28.Text
            report.XrLblDia29.Text = LblF3D29.Text
            report.XrLblDia30.Text = LblF3D30.Text
            report.XrLblDia31.Text = LblF3D31.Text
            report.XrLblDia32.Text = LblF3D32.Text
            report.XrLblDia33.Text = LblF3D33.Text
            report.XrLblDia34.Text = LblF3D34.Text
            report.XrLblDia35.Text = LblF3D35.Text
            report.XrLblDia36.Text = LblF3D36.Text
            report.XrLblDia37.Text = LblF3D37.Text
            report.XrLblDia38.Text = LblF3D38.Text
            report.XrLblDia39.Text = LblF3D39.Text
            report.XrLblDia40.Text = LblF3D40.Text
            report.XrLblDia41.Text = LblF3D41.Text

            ' Each BtnF3D button's text is the value for the slot with the same index. It goes
            ' into XrLblVlr with that index.
            report.XrLblVlr0.Text = BtnF3D0.Text
            report.XrLblVlr1.Text = BtnF3D1.Text
            report.XrLblVlr2.Text = BtnF3D2.Text
            report.XrLblVlr3.Text = BtnF3D3.Text
            report.XrLblVlr4.Text = BtnF3D4.Text
            report.XrLblVlr5.Text = BtnF3D5.Text
            report.XrLblVlr6.Text = BtnF3D6.Text
            report.XrLblVlr7.Text = BtnF3D7.Text
            report.XrLblVlr8.Text = BtnF3D8.Text
            report.XrLblVlr9.Text = BtnF3D9.Text
            report.XrLblVlr10.Text = BtnF3D10.Text
            report.XrLblVlr11.Text = BtnF3D11.Text
            report.XrLblVlr12.Text = BtnF3D12.Text
            report.XrLblVlr13.Text = BtnF3D13.Text
            report.XrLblVlr14.Text = BtnF3D14.Text
            report.XrLblVlr15.Text = BtnF3D15.Text
            report.XrLblVlr16.Text = BtnF3D16.Text
            report.XrLblVlr17.Text = BtnF3D17.Text
            report.XrLblVlr18.Text = BtnF3D18.Text
            report.XrLblVlr19.Text = BtnF3D19.Text
            report.XrLblVlr20.Text = BtnF3D20.Text
            report.XrLblVlr21.Text = BtnF3D21.Text
            report.XrLblVlr22.Text = BtnF3D22.Text
            report.XrLblVlr23.Text = BtnF3D23.Text
            report.XrLblVlr24.Text = BtnF3D24.Text
            report.XrLblVlr25.Text = BtnF3D25.Text
            report.XrLblVlr26.Text = BtnF3D26.Text
            report.XrLblVlr27.Text = BtnF3D27.Text
            report.XrLblVlr28.Text = BtnF3D28.Text
            report.XrLblVlr29.Text = BtnF3D29.Text
            report.XrLblVlr30.Text = BtnF3D30.Text
            report.XrLblVlr31.Text = BtnF3D31.Text
            report.XrLblVlr32.Text = BtnF3D32.Text
            report.XrLblVlr33.Text = BtnF3D33.Text
            report.XrLblVlr34.Text = BtnF3D34.Text
            report.XrLblVlr35.Text = BtnF3D35.Text
            report.XrLblVlr36.Text = BtnF3D36.Text
            report.XrLblVlr37.Text = BtnF3D37.Text
            report.XrLblVlr38.Text = BtnF3D38.Text
            report.XrLblVlr39.Text = BtnF3D39.Text
            report.XrLblVlr40.Text = BtnF3D40.Text
            report.XrLblVlr41.Text = BtnF3D41.Text

            report.XrLblTotal.Text = LblF3Total.Text

            ' This resets whatever cursor the caller set. DoEvents lets pending messages run
            ' before the preview opens.
            Cursor.Current = Cursors.Default
            Application.DoEvents()

            ' This runs inside the Try. Any exception from building or showing the report ends the
            ' method with no preview and no message.
            report.ShowPreview()

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Progress Window"

    ''' <summary>
    ''' The signature must match ShowProgressWindow so AddressOf can bind the delegate to it.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(Caption As String, Description As String)

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        ' Verifica se é preciso passar pelo metodo invoke
        ' Isto passar o call a funcao para o objecto UI evitando 
        ' excepção de cross-threading

        Try
            ' Invoke runs this same method again on the form's UI thread and blocks the calling
            ' thread until it returns.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                ' The array order must match the parameters, Caption first and Description second.
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                ' Check if object exists
                If fStatusWnd Is Nothing Then
                    ' Nope? Create a new one
                    fStatusWnd = New FrmStatusWnd

                    ' TopLevel must be False before Parent is set. WinForms throws when a
                    ' top-level form is added to another control.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    ' The handler is attached only here, when the window is created, so repeated
                    ' shows do not add duplicate handlers.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                ' Show the dialog
                fStatusWnd.ShowWindow(Caption, Description)
                ' This is repeated on every show, not only at creation, so the window stays above
                ' the form's other child controls.
                fStatusWnd.BringToFront()
            End If

        Catch ex As Exception
            ' This runs on the UI thread only when the error occurs in the direct branch. Errors
            ' are shown as information, not rethrown.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' This has no parameters, matching HideProgressWindow.
    ''' </summary>
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub HideProgressWindow()

        ' Verifica se é preciso passar pelo metodo invoke
        ' Isto passar o call a funcao para o objecto UI evitando 
        ' excepção de cross-threading

        Try
            ' This is the same marshalling as ShowProgressWindow. Invoke waits until the hide has
            ' run on the UI thread.
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' This does nothing if the window was never shown. The window is only hidden, not
                ' released, so the next show reuses it.
                If Not fStatusWnd Is Nothing Then fStatusWnd.HideWindow()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The Cancelled event of the status window is routed here.
    ''' </summary>
    Private Sub Cancelled()
    End Sub

#End Region

End Class

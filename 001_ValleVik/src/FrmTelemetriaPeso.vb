''' <summary>
''' The twenty weights of the telemetry fields for one vehicle brand and model: the comparison of
''' drivers weighs field N by weight N of the vehicle's brand and model. Pick the brand and model,
''' edit the weights and save.
''' </summary>
Public Class FrmTelemetriaPeso
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' The weight editors in field order: SpinPesos(0) holds Par1 and SpinPesos(19) Par20.
    ''' </summary>
    Friend SpinPesos As DevExpress.XtraEditors.SpinEdit()

    Public Sub New()
        InitializeComponent()
        Me.Text = "Pesos de Telemetria"
        ' The order is the field order: index i matches column "Par" & (i + 1) in GetData and the
        ' (i + 1)-th weight argument in SetData. The array is built after InitializeComponent
        ' because the editors exist only from then on.
        SpinPesos = New DevExpress.XtraEditors.SpinEdit() {SpinPeso1, SpinPeso2, SpinPeso3, SpinPeso4, SpinPeso5, SpinPeso6, SpinPeso7, SpinPeso8, SpinPeso9, SpinPeso10,
                                                           SpinPeso11, SpinPeso12, SpinPeso13, SpinPeso14, SpinPeso15, SpinPeso16, SpinPeso17, SpinPeso18, SpinPeso19, SpinPeso20}
    End Sub

    Private Sub FrmTelemetriaPeso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only brands are loaded at start. Picking a brand fills the models.
            FillCombo(CboMarca, DClass.GetVehiclesBrands())
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub CboMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboMarca.SelectedIndexChanged
        Try
            ' A new brand empties the models and sets the weights to zero. Models are fetched only
            ' for an ID above 0. Any error here is ignored, so the model list may simply stay
            ' empty.
            CboModelo.Items.Clear()
            LimpaPesos()
            Dim BrandID As Integer = IntID(CboMarca.SelectedItem)
            If BrandID > 0 Then FillCombo(CboModelo, DClass.GetVehiclesModels(BrandID))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CboModelo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboModelo.SelectedIndexChanged
        GetData()
    End Sub

    Private Sub BtnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        SetData()
    End Sub

    ''' <summary>
    ''' Shows the stored weights of the brand and model chosen. With none stored the editors stay at
    ''' zero.
    ''' </summary>
    Private Sub GetData()
        Try
            LimpaPesos()
            Dim BrandID As Integer = IntID(CboMarca.SelectedItem)
            Dim ModelID As Integer = IntID(CboModelo.SelectedItem)
            ' Exit Sub inside the Try still runs the Finally block.
            If BrandID = 0 OrElse ModelID = 0 Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            Dim dt As DSHelios.TelemetryWeightDataTable = DClass.GetTelemetryWeight(BrandID, ModelID)
            ' The weights are shown only when exactly one row comes back. With none or several,
            ' all stay at zero.
            If dt IsNot Nothing AndAlso dt.Rows.Count = 1 Then
                Dim dr As DataRow = dt.Rows(0)
                For i As Integer = 0 To 19
                    ' For example, i = 0 reads column "Par1" into SpinPesos(0), and i = 19 reads
                    ' "Par20".
                    SpinPesos(i).EditValue = CInt(dr("Par" & (i + 1)))
                Next
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetData", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub SetData()
        Try
            Dim BrandID As Integer = IntID(CboMarca.SelectedItem)
            Dim ModelID As Integer = IntID(CboModelo.SelectedItem)
            ' Both choices are needed. Without them nothing is sent, and this message explains
            ' why.
            If BrandID = 0 OrElse ModelID = 0 Then
                MessageBox.Show(Me, "Selecione a marca e o modelo antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim p(19) As Integer
            For i As Integer = 0 To 19
                ' CInt rounds any fraction in the editor's value to the nearest integer.
                p(i) = CInt(SpinPesos(i).Value)
            Next
            ' The confirmation appears only when SetTelemetryWeight returns True. A False result
            ' shows nothing.
            If DClass.SetTelemetryWeight(BrandID, ModelID, p(0), p(1), p(2), p(3), p(4), p(5), p(6), p(7), p(8), p(9), p(10), p(11), p(12), p(13), p(14), p(15), p(16), p(17), p(18), p(19)) Then
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "SetData", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    Private Sub LimpaPesos()
        For Each s As DevExpress.XtraEditors.SpinEdit In SpinPesos
            s.EditValue = 0
        Next
    End Sub

    Private Sub FillCombo(ByVal cbo As ComboBox, ByVal dt As DataTable)
        ' The combo is always emptied first. A null table leaves it empty.
        cbo.Items.Clear()
        If dt Is Nothing Then Exit Sub
        Dim b As New BasicClass
        b.FillDataTable(dt)
        Dim lst As ArrayList = b.Lista(True)
        If lst IsNot Nothing Then cbo.Items.AddRange(lst.ToArray())
    End Sub

    ''' <summary>
    ''' The ID of a combo item: 0 for the empty first entry.
    ''' </summary>
    Private Function IntID(ByVal item As Object) As Integer
        ' Anything that is not a BasicClass, including Nothing when no item is selected, yields 0,
        ' which the callers treat as no choice.
        If TypeOf item Is BasicClass Then Return DirectCast(item, BasicClass).ID
        Return 0
    End Function

End Class

Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        Me.CustomPanel74.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel74.Controls.Add(Me.Label209)
        Me.CustomPanel74.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel74.Name = "CustomPanel74"
        '
        'Label209
        '
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Name = "Label209"
        '
        'LblGprsAPN
        '
        resources.ApplyResources(Me.LblGprsAPN, "LblGprsAPN")
        Me.LblGprsAPN.Name = "LblGprsAPN"
        '
        'BtnGprsGetAPN
        '
        resources.ApplyResources(Me.BtnGprsGetAPN, "BtnGprsGetAPN")
        Me.BtnGprsGetAPN.Name = "BtnGprsGetAPN"
        '
        'Label211
        '
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.Name = "Label211"
        '
        'TP_EN_Distancia
        '
        resources.ApplyResources(Me.TP_EN_Distancia, "TP_EN_Distancia")
        Me.TP_EN_Distancia.Controls.Add(Me.CustomPanel75)
        Me.TP_EN_Distancia.Controls.Add(Me.BtnEnGetDistancia)
        Me.TP_EN_Distancia.Controls.Add(Me.BtnEnSetDistancia)
        Me.TP_EN_Distancia.Controls.Add(Me.NudEnDistancia)
        Me.TP_EN_Distancia.Controls.Add(Me.Label212)
        Me.TP_EN_Distancia.Name = "TP_EN_Distancia"
        '
        'CustomPanel75
        '
        resources.ApplyResources(Me.CustomPanel75, "CustomPanel75")
        Me.CustomPanel75.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel75.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel75.Controls.Add(Me.Label210)
        Me.CustomPanel75.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel75.Name = "CustomPanel75"
        '
        'Label210
        '
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Name = "Label210"
        '
        'BtnEnGetDistancia
        '
        resources.ApplyResources(Me.BtnEnGetDistancia, "BtnEnGetDistancia")
        Me.BtnEnGetDistancia.Name = "BtnEnGetDistancia"
        '
        'BtnEnSetDistancia
        '
        resources.ApplyResources(Me.BtnEnSetDistancia, "BtnEnSetDistancia")
        Me.BtnEnSetDistancia.Name = "BtnEnSetDistancia"
        '
        'NudEnDistancia
        '
        resources.ApplyResources(Me.NudEnDistancia, "NudEnDistancia")
        Me.NudEnDistancia.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudEnDistancia.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NudEnDistancia.Name = "NudEnDistancia"
        Me.NudEnDistancia.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label212
        '
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.Name = "Label212"
        '
        'TP_EN_Tensao
        '
        resources.ApplyResources(Me.TP_EN_Tensao, "TP_EN_Tensao")
        Me.TP_EN_Tensao.Controls.Add(Me.BtnEnGetTensaoBackup)
        Me.TP_EN_Tensao.Controls.Add(Me.LblEnTensaoBackup)
        Me.TP_EN_Tensao.Controls.Add(Me.Label217)
        Me.TP_EN_Tensao.Controls.Add(Me.CustomPanel76)
        Me.TP_EN_Tensao.Controls.Add(Me.LblEnTensaoPrincipal)
        Me.TP_EN_Tensao.Controls.Add(Me.BtnEnGetTensaoPrincipal)
        Me.TP_EN_Tensao.Controls.Add(Me.Label215)
        Me.TP_EN_Tensao.Name = "TP_EN_Tensao"
        '
        'BtnEnGetTensaoBackup
        '
        resources.ApplyResources(Me.BtnEnGetTensaoBackup, "BtnEnGetTensaoBackup")
        Me.BtnEnGetTensaoBackup.Name = "BtnEnGetTensaoBackup"
        '
        'LblEnTensaoBackup
        '
        resources.ApplyResources(Me.LblEnTensaoBackup, "LblEnTensaoBackup")
        Me.LblEnTensaoBackup.Name = "LblEnTensaoBackup"
        '
        'Label217
        '
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.Name = "Label217"
        '
        'CustomPanel76
        '
        resources.ApplyResources(Me.CustomPanel76, "CustomPanel76")
        Me.CustomPanel76.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel76.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel76.Controls.Add(Me.Label213)
        Me.CustomPanel76.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel76.Name = "CustomPanel76"
        '
        'Label213
        '
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Name = "Label213"
        '
        'LblEnTensaoPrincipal
        '
        resources.ApplyResources(Me.LblEnTensaoPrincipal, "LblEnTensaoPrincipal")
        Me.LblEnTensaoPrincipal.Name = "LblEnTensaoPrincipal"
        '
        'BtnEnGetTensaoPrincipal
        '
        resources.ApplyResources(Me.BtnEnGetTensaoPrincipal, "BtnEnGetTensaoPrincipal")
        Me.BtnEnGetTensaoPrincipal.Name = "BtnEnGetTensaoPrincipal"
        '
        'Label215
        '
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.Name = "Label215"
        '
        'TP_EN_Alarmes
        '
        resources.ApplyResources(Me.TP_EN_Alarmes, "TP_EN_Alarmes")
        Me.TP_EN_Alarmes.Controls.Add(Me.Label219)
        Me.TP_EN_Alarmes.Controls.Add(Me.NudEnTensaoMax)
        Me.TP_EN_Alarmes.Controls.Add(Me.Label220)
        Me.TP_EN_Alarmes.Controls.Add(Me.Label218)
        Me.TP_EN_Alarmes.Controls.Add(Me.CustomPanel77)
        Me.TP_EN_Alarmes.Controls.Add(Me.BtnEnGetAlarmes)
        Me.TP_EN_Alarmes.Controls.Add(Me.BtnEnSetAlarmes)
        Me.TP_EN_Alarmes.Controls.Add(Me.NudEnTensaoMin)
        Me.TP_EN_Alarmes.Controls.Add(Me.Label216)
        Me.TP_EN_Alarmes.Name = "TP_EN_Alarmes"
        '
        'Label219
        '
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.Name = "Label219"
        '
        'NudEnTensaoMax
        '
        resources.ApplyResources(Me.NudEnTensaoMax, "NudEnTensaoMax")
        Me.NudEnTensaoMax.DecimalPlaces = 1
        Me.NudEnTensaoMax.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEnTensaoMax.Maximum = New Decimal(New Integer() {38, 0, 0, 0})
        Me.NudEnTensaoMax.Name = "NudEnTensaoMax"
        Me.NudEnTensaoMax.Value = New Decimal(New Integer() {38, 0, 0, 0})
        '
        'Label220
        '
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.Name = "Label220"
        '
        'Label218
        '
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.Name = "Label218"
        '
        'CustomPanel77
        '
        resources.ApplyResources(Me.CustomPanel77, "CustomPanel77")
        Me.CustomPanel77.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel77.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel77.Controls.Add(Me.Label214)
        Me.CustomPanel77.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel77.Name = "CustomPanel77"
        '
        'Label214
        '
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.Color.Black
        Me.Label214.Name = "Label214"
        '
        'BtnEnGetAlarmes
        '
        resources.ApplyResources(Me.BtnEnGetAlarmes, "BtnEnGetAlarmes")
        Me.BtnEnGetAlarmes.Name = "BtnEnGetAlarmes"
        '
        'BtnEnSetAlarmes
        '
        resources.ApplyResources(Me.BtnEnSetAlarmes, "BtnEnSetAlarmes")
        Me.BtnEnSetAlarmes.Name = "BtnEnSetAlarmes"
        '
        'NudEnTensaoMin
        '
        resources.ApplyResources(Me.NudEnTensaoMin, "NudEnTensaoMin")
        Me.NudEnTensaoMin.DecimalPlaces = 1
        Me.NudEnTensaoMin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEnTensaoMin.Maximum = New Decimal(New Integer() {38, 0, 0, 0})
        Me.NudEnTensaoMin.Name = "NudEnTensaoMin"
        '
        'Label216
        '
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.Name = "Label216"
        '
        'TP_EN_Movimento
        '
        resources.ApplyResources(Me.TP_EN_Movimento, "TP_EN_Movimento")
        Me.TP_EN_Movimento.Controls.Add(Me.Label224)
        Me.TP_EN_Movimento.Controls.Add(Me.RadEnMovDesabilitado)
        Me.TP_EN_Movimento.Controls.Add(Me.RadEnMovHabilitado)
        Me.TP_EN_Movimento.Controls.Add(Me.Label223)
        Me.TP_EN_Movimento.Controls.Add(Me.CustomPanel78)
        Me.TP_EN_Movimento.Controls.Add(Me.BtnEnGetMovimento)
        Me.TP_EN_Movimento.Controls.Add(Me.BtnEnSetMovimento)
        Me.TP_EN_Movimento.Controls.Add(Me.NudEnMovSensibilidade)
        Me.TP_EN_Movimento.Controls.Add(Me.Label222)
        Me.TP_EN_Movimento.Name = "TP_EN_Movimento"
        '
        'Label224
        '
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.Name = "Label224"
        '
        'RadEnMovDesabilitado
        '
        resources.ApplyResources(Me.RadEnMovDesabilitado, "RadEnMovDesabilitado")
        Me.RadEnMovDesabilitado.Name = "RadEnMovDesabilitado"
        Me.RadEnMovDesabilitado.UseVisualStyleBackColor = True
        '
        'RadEnMovHabilitado
        '
        resources.ApplyResources(Me.RadEnMovHabilitado, "RadEnMovHabilitado")
        Me.RadEnMovHabilitado.Checked = True
        Me.RadEnMovHabilitado.Name = "RadEnMovHabilitado"
        Me.RadEnMovHabilitado.TabStop = True
        Me.RadEnMovHabilitado.UseVisualStyleBackColor = True
        '
        'Label223
        '
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.Name = "Label223"
        '
        'CustomPanel78
        '
        resources.ApplyResources(Me.CustomPanel78, "CustomPanel78")
        Me.CustomPanel78.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel78.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel78.Controls.Add(Me.Label221)
        Me.CustomPanel78.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel78.Name = "CustomPanel78"
        '
        'Label221
        '
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.Name = "Label221"
        '
        'BtnEnGetMovimento
        '
        resources.ApplyResources(Me.BtnEnGetMovimento, "BtnEnGetMovimento")
        Me.BtnEnGetMovimento.Name = "BtnEnGetMovimento"
        '
        'BtnEnSetMovimento
        '
        resources.ApplyResources(Me.BtnEnSetMovimento, "BtnEnSetMovimento")
        Me.BtnEnSetMovimento.Name = "BtnEnSetMovimento"
        '
        'NudEnMovSensibilidade
        '
        resources.ApplyResources(Me.NudEnMovSensibilidade, "NudEnMovSensibilidade")
        Me.NudEnMovSensibilidade.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NudEnMovSensibilidade.Name = "NudEnMovSensibilidade"
        '
        'Label222
        '
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.Name = "Label222"
        '
        'TP_USB_Espera
        '
        resources.ApplyResources(Me.TP_USB_Espera, "TP_USB_Espera")
        Me.TP_USB_Espera.Controls.Add(Me.Label225)
        Me.TP_USB_Espera.Controls.Add(Me.CustomPanel79)
        Me.TP_USB_Espera.Controls.Add(Me.BtnUSBGetEspera)
        Me.TP_USB_Espera.Controls.Add(Me.BtnUSBSetEspera)
        Me.TP_USB_Espera.Controls.Add(Me.NudUSBEspera)
        Me.TP_USB_Espera.Controls.Add(Me.Label227)
        Me.TP_USB_Espera.Name = "TP_USB_Espera"
        '
        'Label225
        '
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.Name = "Label225"
        '
        'CustomPanel79
        '
        resources.ApplyResources(Me.CustomPanel79, "CustomPanel79")
        Me.CustomPanel79.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel79.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel79.Controls.Add(Me.Label226)
        Me.CustomPanel79.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel79.Name = "CustomPanel79"
        '
        'Label226
        '
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.Name = "Label226"
        '
        'BtnUSBGetEspera
        '
        resources.ApplyResources(Me.BtnUSBGetEspera, "BtnUSBGetEspera")
        Me.BtnUSBGetEspera.Name = "BtnUSBGetEspera"
        '
        'BtnUSBSetEspera
        '
        resources.ApplyResources(Me.BtnUSBSetEspera, "BtnUSBSetEspera")
        Me.BtnUSBSetEspera.Name = "BtnUSBSetEspera"
        '
        'NudUSBEspera
        '
        resources.ApplyResources(Me.NudUSBEspera, "NudUSBEspera")
        Me.NudUSBEspera.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NudUSBEspera.Name = "NudUSBEspera"
        '
        'Label227
        '
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.Name = "Label227"
        '
        'TP_USB_Eventos
        '
        resources.ApplyResources(Me.TP_USB_Eventos, "TP_USB_Eventos")
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos128)
        Me.TP_USB_Eventos.Controls.Add(Me.CustomPanel80)
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos64)
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos32)
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos16)
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos8)
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos4)
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos2)
        Me.TP_USB_Eventos.Controls.Add(Me.ChkUsbEventos1)
        Me.TP_USB_Eventos.Controls.Add(Me.BtnUSBGetEventos)
        Me.TP_USB_Eventos.Controls.Add(Me.BtnUSBSetEventos)
        Me.TP_USB_Eventos.Controls.Add(Me.Label229)
        Me.TP_USB_Eventos.Name = "TP_USB_Eventos"
        '
        'ChkUsbEventos128
        '
        resources.ApplyResources(Me.ChkUsbEventos128, "ChkUsbEventos128")
        Me.ChkUsbEventos128.Name = "ChkUsbEventos128"
        Me.ChkUsbEventos128.UseVisualStyleBackColor = True
        '
        'CustomPanel80
        '
        resources.ApplyResources(Me.CustomPanel80, "CustomPanel80")
        Me.CustomPanel80.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel80.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel80.Controls.Add(Me.Label228)
        Me.CustomPanel80.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel80.Name = "CustomPanel80"
        '
        'Label228
        '
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.Name = "Label228"
        '
        'ChkUsbEventos64
        '
        resources.ApplyResources(Me.ChkUsbEventos64, "ChkUsbEventos64")
        Me.ChkUsbEventos64.Name = "ChkUsbEventos64"
        Me.ChkUsbEventos64.UseVisualStyleBackColor = True
        '
        'ChkUsbEventos32
        '
        resources.ApplyResources(Me.ChkUsbEventos32, "ChkUsbEventos32")
        Me.ChkUsbEventos32.Name = "ChkUsbEventos32"
        Me.ChkUsbEventos32.UseVisualStyleBackColor = True
        '
        'ChkUsbEventos16
        '
        resources.ApplyResources(Me.ChkUsbEventos16, "ChkUsbEventos16")
        Me.ChkUsbEventos16.Name = "ChkUsbEventos16"
        Me.ChkUsbEventos16.UseVisualStyleBackColor = True
        '
        'ChkUsbEventos8
        '
        resources.ApplyResources(Me.ChkUsbEventos8, "ChkUsbEventos8")
        Me.ChkUsbEventos8.Name = "ChkUsbEventos8"
        Me.ChkUsbEventos8.UseVisualStyleBackColor = True
        '
        'ChkUsbEventos4
        '
        resources.ApplyResources(Me.ChkUsbEventos4, "ChkUsbEventos4")
        Me.ChkUsbEventos4.Name = "ChkUsbEventos4"
        Me.ChkUsbEventos4.UseVisualStyleBackColor = True
        '
        'ChkUsbEventos2
        '
        resources.ApplyResources(Me.ChkUsbEventos2, "ChkUsbEventos2")
        Me.ChkUsbEventos2.Name = "ChkUsbEventos2"
        Me.ChkUsbEventos2.UseVisualStyleBackColor = True
        '
        'ChkUsbEventos1
        '
        resources.ApplyResources(Me.ChkUsbEventos1, "ChkUsbEventos1")
        Me.ChkUsbEventos1.Name = "ChkUsbEventos1"
        Me.ChkUsbEventos1.UseVisualStyleBackColor = True
        '
        'BtnUSBGetEventos
        '
        resources.ApplyResources(Me.BtnUSBGetEventos, "BtnUSBGetEventos")
        Me.BtnUSBGetEventos.Name = "BtnUSBGetEventos"
        '
        'BtnUSBSetEventos
        '
        resources.ApplyResources(Me.BtnUSBSetEventos, "BtnUSBSetEventos")
        Me.BtnUSBSetEventos.Name = "BtnUSBSetEventos"
        '
        'Label229
        '
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.Name = "Label229"
        '
        'TP_INP_Estado_Analogico
        '
        resources.ApplyResources(Me.TP_INP_Estado_Analogico, "TP_INP_Estado_Analogico")
        Me.TP_INP_Estado_Analogico.Controls.Add(Me.CustomPanel81)
        Me.TP_INP_Estado_Analogico.Controls.Add(Me.LblINPEstadoAna1)
        Me.TP_INP_Estado_Analogico.Controls.Add(Me.BtnINPEstadoAna1)
        Me.TP_INP_Estado_Analogico.Controls.Add(Me.Label237)
        Me.TP_INP_Estado_Analogico.Name = "TP_INP_Estado_Analogico"
        '
        'CustomPanel81
        '
        resources.ApplyResources(Me.CustomPanel81, "CustomPanel81")
        Me.CustomPanel81.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel81.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel81.Controls.Add(Me.Label2)
        Me.CustomPanel81.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel81.Name = "CustomPanel81"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'LblINPEstadoAna1
        '
        resources.ApplyResources(Me.LblINPEstadoAna1, "LblINPEstadoAna1")
        Me.LblINPEstadoAna1.Name = "LblINPEstadoAna1"
        '
        'BtnINPEstadoAna1
        '
        resources.ApplyResources(Me.BtnINPEstadoAna1, "BtnINPEstadoAna1")
        Me.BtnINPEstadoAna1.Name = "BtnINPEstadoAna1"
        '
        'Label237
        '
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.Name = "Label237"
        '
        'TP_TRM_Destino
        '
        resources.ApplyResources(Me.TP_TRM_Destino, "TP_TRM_Destino")
        Me.TP_TRM_Destino.Controls.Add(Me.CustomPanel82)
        Me.TP_TRM_Destino.Controls.Add(Me.RadTrmDestinoUsb)
        Me.TP_TRM_Destino.Controls.Add(Me.RadTrmDestinoSerial)
        Me.TP_TRM_Destino.Controls.Add(Me.BtnTrmDestino)
        Me.TP_TRM_Destino.Controls.Add(Me.Label150)
        Me.TP_TRM_Destino.Name = "TP_TRM_Destino"
        '
        'CustomPanel82
        '
        resources.ApplyResources(Me.CustomPanel82, "CustomPanel82")
        Me.CustomPanel82.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel82.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel82.Controls.Add(Me.Label148)
        Me.CustomPanel82.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel82.Name = "CustomPanel82"
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Name = "Label148"
        '
        'RadTrmDestinoUsb
        '
        resources.ApplyResources(Me.RadTrmDestinoUsb, "RadTrmDestinoUsb")
        Me.RadTrmDestinoUsb.Name = "RadTrmDestinoUsb"
        Me.RadTrmDestinoUsb.UseVisualStyleBackColor = True
        '
        'RadTrmDestinoSerial
        '
        resources.ApplyResources(Me.RadTrmDestinoSerial, "RadTrmDestinoSerial")
        Me.RadTrmDestinoSerial.Checked = True
        Me.RadTrmDestinoSerial.Name = "RadTrmDestinoSerial"
        Me.RadTrmDestinoSerial.TabStop = True
        Me.RadTrmDestinoSerial.UseVisualStyleBackColor = True
        '
        'BtnTrmDestino
        '
        resources.ApplyResources(Me.BtnTrmDestino, "BtnTrmDestino")
        Me.BtnTrmDestino.Name = "BtnTrmDestino"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.Name = "Label150"
        '
        'TP_REG_Logistica
        '
        resources.ApplyResources(Me.TP_REG_Logistica, "TP_REG_Logistica")
        Me.TP_REG_Logistica.Controls.Add(Me.Panel5)
        Me.TP_REG_Logistica.Controls.Add(Me.Label242)
        Me.TP_REG_Logistica.Controls.Add(Me.Line3Dh1)
        Me.TP_REG_Logistica.Controls.Add(Me.Line3Dv1)
        Me.TP_REG_Logistica.Controls.Add(Me.BtnRegLogistica)
        Me.TP_REG_Logistica.Controls.Add(Me.PnlLogistica)
        Me.TP_REG_Logistica.Controls.Add(Me.ChkLgtSerial)
        Me.TP_REG_Logistica.Controls.Add(Me.Label241)
        Me.TP_REG_Logistica.Controls.Add(Me.ChkLogistica)
        Me.TP_REG_Logistica.Controls.Add(Me.ChkLgtMemoria)
        Me.TP_REG_Logistica.Controls.Add(Me.CustomPanel83)
        Me.TP_REG_Logistica.Controls.Add(Me.Label239)
        Me.TP_REG_Logistica.Controls.Add(Me.ChkLgtGPRS)
        Me.TP_REG_Logistica.Controls.Add(Me.ChkLgtUSB)
        Me.TP_REG_Logistica.Name = "TP_REG_Logistica"
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.RadDentroFora)
        Me.Panel5.Controls.Add(Me.RadEntrandoSaindo)
        Me.Panel5.Name = "Panel5"
        '
        'RadDentroFora
        '
        resources.ApplyResources(Me.RadDentroFora, "RadDentroFora")
        Me.RadDentroFora.Checked = True
        Me.RadDentroFora.Name = "RadDentroFora"
        Me.RadDentroFora.TabStop = True
        Me.RadDentroFora.UseVisualStyleBackColor = True
        '
        'RadEntrandoSaindo
        '
        resources.ApplyResources(Me.RadEntrandoSaindo, "RadEntrandoSaindo")
        Me.RadEntrandoSaindo.Name = "RadEntrandoSaindo"
        Me.RadEntrandoSaindo.UseVisualStyleBackColor = True
        '
        'Label242
        '
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.Name = "Label242"
        '
        'Line3Dh1
        '
        resources.ApplyResources(Me.Line3Dh1, "Line3Dh1")
        Me.Line3Dh1.colorDown = System.Drawing.SystemColors.ControlLight
        Me.Line3Dh1.colorUp = System.Drawing.SystemColors.ControlDark
        Me.Line3Dh1.Name = "Line3Dh1"
        '
        'Line3Dv1
        '
        resources.ApplyResources(Me.Line3Dv1, "Line3Dv1")
        Me.Line3Dv1.colorLeft = System.Drawing.SystemColors.ControlDark
        Me.Line3Dv1.colorRight = System.Drawing.SystemColors.ControlLight
        Me.Line3Dv1.Name = "Line3Dv1"
        '
        'BtnRegLogistica
        '
        resources.ApplyResources(Me.BtnRegLogistica, "BtnRegLogistica")
        Me.BtnRegLogistica.Name = "BtnRegLogistica"
        '
        'PnlLogistica
        '
        resources.ApplyResources(Me.PnlLogistica, "PnlLogistica")
        Me.PnlLogistica.Controls.Add(Me.Label240)
        Me.PnlLogistica.Controls.Add(Me.Label238)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorFim4)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorFim3)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorFim2)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorFim1)
        Me.PnlLogistica.Controls.Add(Me.PnlInputFim4)
        Me.PnlLogistica.Controls.Add(Me.PnlInputIni1)
        Me.PnlLogistica.Controls.Add(Me.PnlInputFim3)
        Me.PnlLogistica.Controls.Add(Me.PnlInputIni2)
        Me.PnlLogistica.Controls.Add(Me.PnlInputFim2)
        Me.PnlLogistica.Controls.Add(Me.PnlInputIni3)
        Me.PnlLogistica.Controls.Add(Me.PnlInputFim1)
        Me.PnlLogistica.Controls.Add(Me.PnlInputIni4)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorIni4)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorIni1)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorIni3)
        Me.PnlLogistica.Controls.Add(Me.ChkSensorIni2)
        Me.PnlLogistica.Name = "PnlLogistica"
        '
        'Label240
        '
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.Name = "Label240"
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.Name = "Label238"
        '
        'ChkSensorFim4
        '
        resources.ApplyResources(Me.ChkSensorFim4, "ChkSensorFim4")
        Me.ChkSensorFim4.Name = "ChkSensorFim4"
        Me.ChkSensorFim4.UseVisualStyleBackColor = True
        '
        'ChkSensorFim3
        '
        resources.ApplyResources(Me.ChkSensorFim3, "ChkSensorFim3")
        Me.ChkSensorFim3.Name = "ChkSensorFim3"
        Me.ChkSensorFim3.UseVisualStyleBackColor = True
        '
        'ChkSensorFim2
        '
        resources.ApplyResources(Me.ChkSensorFim2, "ChkSensorFim2")
        Me.ChkSensorFim2.Name = "ChkSensorFim2"
        Me.ChkSensorFim2.UseVisualStyleBackColor = True
        '
        'ChkSensorFim1
        '
        resources.ApplyResources(Me.ChkSensorFim1, "ChkSensorFim1")
        Me.ChkSensorFim1.Name = "ChkSensorFim1"
        Me.ChkSensorFim1.UseVisualStyleBackColor = True
        '
        'PnlInputFim4
        '
        resources.ApplyResources(Me.PnlInputFim4, "PnlInputFim4")
        Me.PnlInputFim4.Controls.Add(Me.RadSensorFim4Off)
        Me.PnlInputFim4.Controls.Add(Me.RadSensorFim4On)
        Me.PnlInputFim4.Name = "PnlInputFim4"
        '
        'RadSensorFim4Off
        '
        resources.ApplyResources(Me.RadSensorFim4Off, "RadSensorFim4Off")
        Me.RadSensorFim4Off.Name = "RadSensorFim4Off"
        Me.RadSensorFim4Off.UseVisualStyleBackColor = True
        '
        'RadSensorFim4On
        '
        resources.ApplyResources(Me.RadSensorFim4On, "RadSensorFim4On")
        Me.RadSensorFim4On.Name = "RadSensorFim4On"
        Me.RadSensorFim4On.UseVisualStyleBackColor = True
        '
        'PnlInputIni1
        '
        resources.ApplyResources(Me.PnlInputIni1, "PnlInputIni1")
        Me.PnlInputIni1.Controls.Add(Me.RadSensorIni1Off)
        Me.PnlInputIni1.Controls.Add(Me.RadSensorIni1On)
        Me.PnlInputIni1.Name = "PnlInputIni1"
        '
        'RadSensorIni1Off
        '
        resources.ApplyResources(Me.RadSensorIni1Off, "RadSensorIni1Off")
        Me.RadSensorIni1Off.Name = "RadSensorIni1Off"
        Me.RadSensorIni1Off.UseVisualStyleBackColor = True
        '
        'RadSensorIni1On
        '
        resources.ApplyResources(Me.RadSensorIni1On, "RadSensorIni1On")
        Me.RadSensorIni1On.Name = "RadSensorIni1On"
        Me.RadSensorIni1On.UseVisualStyleBackColor = True
        '
        'PnlInputFim3
        '
        resources.ApplyResources(Me.PnlInputFim3, "PnlInputFim3")
        Me.PnlInputFim3.Controls.Add(Me.RadSensorFim3Off)
        Me.PnlInputFim3.Controls.Add(Me.RadSensorFim3On)
        Me.PnlInputFim3.Name = "PnlInputFim3"
        '
        'RadSensorFim3Off
        '
        resources.ApplyResources(Me.RadSensorFim3Off, "RadSensorFim3Off")
        Me.RadSensorFim3Off.Name = "RadSensorFim3Off"
        Me.RadSensorFim3Off.UseVisualStyleBackColor = True
        '
        'RadSensorFim3On
        '
        resources.ApplyResources(Me.RadSensorFim3On, "RadSensorFim3On")
        Me.RadSensorFim3On.Name = "RadSensorFim3On"
        Me.RadSensorFim3On.UseVisualStyleBackColor = True
        '
        'PnlInputIni2
        '
        resources.ApplyResources(Me.PnlInputIni2, "PnlInputIni2")
        Me.PnlInputIni2.Controls.Add(Me.RadSensorIni2Off)
        Me.PnlInputIni2.Controls.Add(Me.RadSensorIni2On)
        Me.PnlInputIni2.Name = "PnlInputIni2"
        '
        'RadSensorIni2Off
        '
        resources.ApplyResources(Me.RadSensorIni2Off, "RadSensorIni2Off")
        Me.RadSensorIni2Off.Name = "RadSensorIni2Off"
        Me.RadSensorIni2Off.UseVisualStyleBackColor = True
        '
        'RadSensorIni2On
        '
        resources.ApplyResources(Me.RadSensorIni2On, "RadSensorIni2On")
        Me.RadSensorIni2On.Name = "RadSensorIni2On"
        Me.RadSensorIni2On.UseVisualStyleBackColor = True
        '
        'PnlInputFim2
        '
        resources.ApplyResources(Me.PnlInputFim2, "PnlInputFim2")
        Me.PnlInputFim2.Controls.Add(Me.RadSensorFim2Off)
        Me.PnlInputFim2.Controls.Add(Me.RadSensorFim2On)
        Me.PnlInputFim2.Name = "PnlInputFim2"
        '
        'RadSensorFim2Off
        '
        resources.ApplyResources(Me.RadSensorFim2Off, "RadSensorFim2Off")
        Me.RadSensorFim2Off.Name = "RadSensorFim2Off"
        Me.RadSensorFim2Off.UseVisualStyleBackColor = True
        '
        'RadSensorFim2On
        '
        resources.ApplyResources(Me.RadSensorFim2On, "RadSensorFim2On")
        Me.RadSensorFim2On.Name = "RadSensorFim2On"
        Me.RadSensorFim2On.UseVisualStyleBackColor = True
        '
        'PnlInputIni3
        '
        resources.ApplyResources(Me.PnlInputIni3, "PnlInputIni3")
        Me.PnlInputIni3.Controls.Add(Me.RadSensorIni3Off)
        Me.PnlInputIni3.Controls.Add(Me.RadSensorIni3On)
        Me.PnlInputIni3.Name = "PnlInputIni3"
        '
        'RadSensorIni3Off
        '
        resources.ApplyResources(Me.RadSensorIni3Off, "RadSensorIni3Off")
        Me.RadSensorIni3Off.Name = "RadSensorIni3Off"
        Me.RadSensorIni3Off.UseVisualStyleBackColor = True
        '
        'RadSensorIni3On
        '
        resources.ApplyResources(Me.RadSensorIni3On, "RadSensorIni3On")
        Me.RadSensorIni3On.Name = "RadSensorIni3On"
        Me.RadSensorIni3On.UseVisualStyleBackColor = True
        '
        'PnlInputFim1
        '
        resources.ApplyResources(Me.PnlInputFim1, "PnlInputFim1")
        Me.PnlInputFim1.Controls.Add(Me.RadSensorFim1Off)
        Me.PnlInputFim1.Controls.Add(Me.RadSensorFim1On)
        Me.PnlInputFim1.Name = "PnlInputFim1"
        '
        'RadSensorFim1Off
        '
        resources.ApplyResources(Me.RadSensorFim1Off, "RadSensorFim1Off")
        Me.RadSensorFim1Off.Name = "RadSensorFim1Off"
        Me.RadSensorFim1Off.UseVisualStyleBackColor = True
        '
        'RadSensorFim1On
        '
        resources.ApplyResources(Me.RadSensorFim1On, "RadSensorFim1On")
        Me.RadSensorFim1On.Name = "RadSensorFim1On"
        Me.RadSensorFim1On.UseVisualStyleBackColor = True
        '
        'PnlInputIni4
        '
        resources.ApplyResources(Me.PnlInputIni4, "PnlInputIni4")
        Me.PnlInputIni4.Controls.Add(Me.RadSensorIni4Off)
        Me.PnlInputIni4.Controls.Add(Me.RadSensorIni4On)
        Me.PnlInputIni4.Name = "PnlInputIni4"
        '
        'RadSensorIni4Off
        '
        resources.ApplyResources(Me.RadSensorIni4Off, "RadSensorIni4Off")
        Me.RadSensorIni4Off.Name = "RadSensorIni4Off"
        Me.RadSensorIni4Off.UseVisualStyleBackColor = True
        '
        'RadSensorIni4On
        '
        resources.ApplyResources(Me.RadSensorIni4On, "RadSensorIni4On")
        Me.RadSensorIni4On.Name = "RadSensorIni4On"
        Me.RadSensorIni4On.UseVisualStyleBackColor = True
        '
        'ChkSensorIni4
        '
        resources.ApplyResources(Me.ChkSensorIni4, "ChkSensorIni4")
        Me.ChkSensorIni4.Name = "ChkSensorIni4"
        Me.ChkSensorIni4.UseVisualStyleBackColor = True
        '
        'ChkSensorIni1
        '
        resources.ApplyResources(Me.ChkSensorIni1, "ChkSensorIni1")
        Me.ChkSensorIni1.Name = "ChkSensorIni1"
        Me.ChkSensorIni1.UseVisualStyleBackColor = True
        '
        'ChkSensorIni3
        '
        resources.ApplyResources(Me.ChkSensorIni3, "ChkSensorIni3")
        Me.ChkSensorIni3.Name = "ChkSensorIni3"
        Me.ChkSensorIni3.UseVisualStyleBackColor = True
        '
        'ChkSensorIni2
        '
        resources.ApplyResources(Me.ChkSensorIni2, "ChkSensorIni2")
        Me.ChkSensorIni2.Name = "ChkSensorIni2"
        Me.ChkSensorIni2.UseVisualStyleBackColor = True
        '
        'ChkLgtSerial
        '
        resources.ApplyResources(Me.ChkLgtSerial, "ChkLgtSerial")
        Me.ChkLgtSerial.Name = "ChkLgtSerial"
        Me.ChkLgtSerial.UseVisualStyleBackColor = True
        '
        'Label241
        '
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.Name = "Label241"
        '
        'ChkLogistica
        '
        resources.ApplyResources(Me.ChkLogistica, "ChkLogistica")
        Me.ChkLogistica.Name = "ChkLogistica"
        Me.ChkLogistica.UseVisualStyleBackColor = True
        '
        'ChkLgtMemoria
        '
        resources.ApplyResources(Me.ChkLgtMemoria, "ChkLgtMemoria")
        Me.ChkLgtMemoria.Name = "ChkLgtMemoria"
        Me.ChkLgtMemoria.UseVisualStyleBackColor = True
        '
        'CustomPanel83
        '
        resources.ApplyResources(Me.CustomPanel83, "CustomPanel83")
        Me.CustomPanel83.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel83.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel83.Controls.Add(Me.Label236)
        Me.CustomPanel83.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel83.Name = "CustomPanel83"
        '
        'Label236
        '
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.Name = "Label236"
        '
        'Label239
        '
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.Name = "Label239"
        '
        'ChkLgtGPRS
        '
        resources.ApplyResources(Me.ChkLgtGPRS, "ChkLgtGPRS")
        Me.ChkLgtGPRS.Checked = True
        Me.ChkLgtGPRS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLgtGPRS.Name = "ChkLgtGPRS"
        Me.ChkLgtGPRS.UseVisualStyleBackColor = True
        '
        'ChkLgtUSB
        '
        resources.ApplyResources(Me.ChkLgtUSB, "ChkLgtUSB")
        Me.ChkLgtUSB.Name = "ChkLgtUSB"
        Me.ChkLgtUSB.UseVisualStyleBackColor = True
        '
        'TP_GPRS_Reenvio
        '
        resources.ApplyResources(Me.TP_GPRS_Reenvio, "TP_GPRS_Reenvio")
        Me.TP_GPRS_Reenvio.Controls.Add(Me.CustomPanel84)
        Me.TP_GPRS_Reenvio.Controls.Add(Me.RadGprsReenvioDesabilitado)
        Me.TP_GPRS_Reenvio.Controls.Add(Me.RadGprsReenvioHabilitado)
        Me.TP_GPRS_Reenvio.Controls.Add(Me.BtnGprsGetReenvio)
        Me.TP_GPRS_Reenvio.Controls.Add(Me.BtnGprsSetReenvio)
        Me.TP_GPRS_Reenvio.Controls.Add(Me.Label249)
        Me.TP_GPRS_Reenvio.Name = "TP_GPRS_Reenvio"
        '
        'CustomPanel84
        '
        resources.ApplyResources(Me.CustomPanel84, "CustomPanel84")
        Me.CustomPanel84.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel84.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel84.Controls.Add(Me.Label248)
        Me.CustomPanel84.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel84.Name = "CustomPanel84"
        '
        'Label248
        '
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.ForeColor = System.Drawing.Color.Black
        Me.Label248.Name = "Label248"
        '
        'RadGprsReenvioDesabilitado
        '
        resources.ApplyResources(Me.RadGprsReenvioDesabilitado, "RadGprsReenvioDesabilitado")
        Me.RadGprsReenvioDesabilitado.Name = "RadGprsReenvioDesabilitado"
        Me.RadGprsReenvioDesabilitado.UseVisualStyleBackColor = True
        '
        'RadGprsReenvioHabilitado
        '
        resources.ApplyResources(Me.RadGprsReenvioHabilitado, "RadGprsReenvioHabilitado")
        Me.RadGprsReenvioHabilitado.Checked = True
        Me.RadGprsReenvioHabilitado.Name = "RadGprsReenvioHabilitado"
        Me.RadGprsReenvioHabilitado.TabStop = True
        Me.RadGprsReenvioHabilitado.UseVisualStyleBackColor = True
        '
        'BtnGprsGetReenvio
        '
        resources.ApplyResources(Me.BtnGprsGetReenvio, "BtnGprsGetReenvio")
        Me.BtnGprsGetReenvio.Name = "BtnGprsGetReenvio"
        '
        'BtnGprsSetReenvio
        '
        resources.ApplyResources(Me.BtnGprsSetReenvio, "BtnGprsSetReenvio")
        Me.BtnGprsSetReenvio.Name = "BtnGprsSetReenvio"
        '
        'Label249
        '
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.Name = "Label249"
        '
        'TP_VID_Config
        '
        resources.ApplyResources(Me.TP_VID_Config, "TP_VID_Config")
        Me.TP_VID_Config.Controls.Add(Me.BtnVidDel)
        Me.TP_VID_Config.Controls.Add(Me.BtnVidSet)
        Me.TP_VID_Config.Controls.Add(Me.CboVidCanal)
        Me.TP_VID_Config.Controls.Add(Me.Label253)
        Me.TP_VID_Config.Controls.Add(Me.LVCameras)
        Me.TP_VID_Config.Controls.Add(Me.Label251)
        Me.TP_VID_Config.Controls.Add(Me.TxtVidNome)
        Me.TP_VID_Config.Controls.Add(Me.TxtVidEndereco)
        Me.TP_VID_Config.Controls.Add(Me.Label252)
        Me.TP_VID_Config.Controls.Add(Me.btnVidNew)
        Me.TP_VID_Config.Controls.Add(Me.CustomPanel85)
        Me.TP_VID_Config.Name = "TP_VID_Config"
        '
        'BtnVidDel
        '
        resources.ApplyResources(Me.BtnVidDel, "BtnVidDel")
        Me.BtnVidDel.Name = "BtnVidDel"
        '
        'BtnVidSet
        '
        resources.ApplyResources(Me.BtnVidSet, "BtnVidSet")
        Me.BtnVidSet.Name = "BtnVidSet"
        '
        'CboVidCanal
        '
        resources.ApplyResources(Me.CboVidCanal, "CboVidCanal")
        Me.CboVidCanal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboVidCanal.FormattingEnabled = True
        Me.CboVidCanal.Items.AddRange(New Object() {resources.GetString("CboVidCanal.Items"), resources.GetString("CboVidCanal.Items1"), resources.GetString("CboVidCanal.Items2"), resources.GetString("CboVidCanal.Items3"), resources.GetString("CboVidCanal.Items4")})
        Me.CboVidCanal.Name = "CboVidCanal"
        '
        'Label253
        '
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.Name = "Label253"
        '
        'LVCameras
        '
        resources.ApplyResources(Me.LVCameras, "LVCameras")
        Me.LVCameras.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnCanal, Me.ColumnNome, Me.ColumnEndereco})
        Me.LVCameras.FullRowSelect = True
        Me.LVCameras.Name = "LVCameras"
        Me.LVCameras.UseCompatibleStateImageBehavior = False
        Me.LVCameras.View = System.Windows.Forms.View.Details
        '
        'ColumnCanal
        '
        resources.ApplyResources(Me.ColumnCanal, "ColumnCanal")
        '
        'ColumnNome
        '
        resources.ApplyResources(Me.ColumnNome, "ColumnNome")
        '
        'ColumnEndereco
        '
        resources.ApplyResources(Me.ColumnEndereco, "ColumnEndereco")
        '
        'Label251
        '
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.Name = "Label251"
        '
        'TxtVidNome
        '
        resources.ApplyResources(Me.TxtVidNome, "TxtVidNome")
        Me.TxtVidNome.Name = "TxtVidNome"
        '
        'TxtVidEndereco
        '
        resources.ApplyResources(Me.TxtVidEndereco, "TxtVidEndereco")
        Me.TxtVidEndereco.Name = "TxtVidEndereco"
        '
        'Label252
        '
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.Name = "Label252"
        '
        'btnVidNew
        '
        resources.ApplyResources(Me.btnVidNew, "btnVidNew")
        Me.btnVidNew.Name = "btnVidNew"
        '
        'CustomPanel85
        '
        resources.ApplyResources(Me.CustomPanel85, "CustomPanel85")
        Me.CustomPanel85.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel85.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel85.Controls.Add(Me.Label250)
        Me.CustomPanel85.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel85.Name = "CustomPanel85"
        '
        'Label250
        '
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.ForeColor = System.Drawing.Color.Black
        Me.Label250.Name = "Label250"
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        '
        'barDockControlTop
        '
        resources.ApplyResources(Me.barDockControlTop, "barDockControlTop")
        Me.barDockControlTop.Appearance.GradientMode = CType(resources.GetObject("barDockControlTop.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlTop.Appearance.Image = CType(resources.GetObject("barDockControlTop.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlTop.CausesValidation = False
        '
        'barDockControlBottom
        '
        resources.ApplyResources(Me.barDockControlBottom, "barDockControlBottom")
        Me.barDockControlBottom.Appearance.GradientMode = CType(resources.GetObject("barDockControlBottom.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlBottom.Appearance.Image = CType(resources.GetObject("barDockControlBottom.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlBottom.CausesValidation = False
        '
        'barDockControlLeft
        '
        resources.ApplyResources(Me.barDockControlLeft, "barDockControlLeft")
        Me.barDockControlLeft.Appearance.GradientMode = CType(resources.GetObject("barDockControlLeft.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlLeft.Appearance.Image = CType(resources.GetObject("barDockControlLeft.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlLeft.CausesValidation = False
        '
        'barDockControlRight
        '
        resources.ApplyResources(Me.barDockControlRight, "barDockControlRight")
        Me.barDockControlRight.Appearance.GradientMode = CType(resources.GetObject("barDockControlRight.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlRight.Appearance.Image = CType(resources.GetObject("barDockControlRight.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlRight.CausesValidation = False
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'FrmUnidadesConfigTK
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmUnidadesConfigTK"
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GroupControlConfiguracoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlConfiguracoes.ResumeLayout(False)
        CType(Me.NavBarControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TP_START.ResumeLayout(False)
        Me.TP_ID_Modelo.ResumeLayout(False)
        Me.TP_ID_Modelo.PerformLayout()
        Me.CustomPanel18.ResumeLayout(False)
        Me.TP_ID_Firmware.ResumeLayout(False)
        Me.TP_ID_Firmware.PerformLayout()
        Me.CustomPanel17.ResumeLayout(False)
        Me.TP_ID_Protocolo.ResumeLayout(False)
        Me.TP_ID_Protocolo.PerformLayout()
        Me.CustomPanel19.ResumeLayout(False)
        Me.TP_ID_Numero.ResumeLayout(False)
        Me.TP_ID_Numero.PerformLayout()
        Me.CustomPanel21.ResumeLayout(False)
        CType(Me.TxtIDNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_ID_Senha.ResumeLayout(False)
        Me.TP_ID_Senha.PerformLayout()
        Me.CustomPanel20.ResumeLayout(False)
        CType(Me.TxtIDSenha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_INP_Estado.ResumeLayout(False)
        Me.TP_INP_Estado.PerformLayout()
        Me.CustomPanel23.ResumeLayout(False)
        Me.TP_INP_Atraso.ResumeLayout(False)
        Me.TP_INP_Atraso.PerformLayout()
        Me.CustomPanel22.ResumeLayout(False)
        CType(Me.NudInpAtraso4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudInpAtraso3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudInpAtraso2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudInpAtraso1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_INP_ModoPanico.ResumeLayout(False)
        Me.TP_INP_ModoPanico.PerformLayout()
        Me.CustomPanel25.ResumeLayout(False)
        Me.TP_INP_PortaPanico.ResumeLayout(False)
        Me.TP_INP_PortaPanico.PerformLayout()
        Me.CustomPanel26.ResumeLayout(False)
        CType(Me.NudInpPortaPanico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_INP_IntervaloPanico.ResumeLayout(False)
        Me.TP_INP_IntervaloPanico.PerformLayout()
        Me.CustomPanel27.ResumeLayout(False)
        CType(Me.NudInpIntervaloPanico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_INP_EstadoPanico.ResumeLayout(False)
        Me.TP_INP_EstadoPanico.PerformLayout()
        Me.CustomPanel24.ResumeLayout(False)
        Me.TP_SER_Deteccao.ResumeLayout(False)
        Me.TP_SER_Deteccao.PerformLayout()
        Me.CustomPanel33.ResumeLayout(False)
        Me.TP_SER_Espera.ResumeLayout(False)
        Me.TP_SER_Espera.PerformLayout()
        Me.CustomPanel34.ResumeLayout(False)
        CType(Me.NudSerEspera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_SER_Eventos.ResumeLayout(False)
        Me.TP_SER_Eventos.PerformLayout()
        Me.CustomPanel35.ResumeLayout(False)
        Me.TP_SER_Taxa.ResumeLayout(False)
        Me.TP_SER_Taxa.PerformLayout()
        Me.CustomPanel36.ResumeLayout(False)
        Me.TP_EN_Modo.ResumeLayout(False)
        Me.TP_EN_Modo.PerformLayout()
        Me.CustomPanel2.ResumeLayout(False)
        Me.TP_EN_Porta.ResumeLayout(False)
        Me.TP_EN_Porta.PerformLayout()
        Me.CustomPanel3.ResumeLayout(False)
        CType(Me.NudEnPorta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_EN_ConfigurarTempos.ResumeLayout(False)
        Me.TP_EN_ConfigurarTempos.PerformLayout()
        Me.CustomPanel1.ResumeLayout(False)
        CType(Me.NudEnAcordado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEnHibernando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEnAtraso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_GSM_PIN.ResumeLayout(False)
        Me.TP_GSM_PIN.PerformLayout()
        CType(Me.TxtGsmPin2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel16.ResumeLayout(False)
        CType(Me.TxtGsmPin1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_SER_GSM.ResumeLayout(False)
        Me.TP_SER_GSM.PerformLayout()
        Me.CustomPanel13.ResumeLayout(False)
        Me.TP_GSM_CCID.ResumeLayout(False)
        Me.TP_GSM_CCID.PerformLayout()
        Me.CustomPanel12.ResumeLayout(False)
        Me.TP_GSM_IMEI.ResumeLayout(False)
        Me.TP_GSM_IMEI.PerformLayout()
        Me.CustomPanel15.ResumeLayout(False)
        Me.TP_GSM_LBS.ResumeLayout(False)
        Me.TP_GSM_LBS.PerformLayout()
        Me.CustomPanel14.ResumeLayout(False)
        Me.TP_GPRS_Conexao.ResumeLayout(False)
        Me.TP_GPRS_Conexao.PerformLayout()
        Me.CustomPanel65.ResumeLayout(False)
        Me.CustomPanel65.PerformLayout()
        Me.CustomPanel66.ResumeLayout(False)
        Me.CustomPanel66.PerformLayout()
        Me.CustomPanel67.ResumeLayout(False)
        Me.CustomPanel67.PerformLayout()
        Me.CustomPanel70.ResumeLayout(False)
        Me.CustomPanel70.PerformLayout()
        Me.CustomPanel63.ResumeLayout(False)
        Me.CustomPanel63.PerformLayout()
        Me.CustomPanel64.ResumeLayout(False)
        Me.CustomPanel64.PerformLayout()
        Me.CustomPanel4.ResumeLayout(False)
        Me.TP_GPRS_Protocolo.ResumeLayout(False)
        Me.TP_GPRS_Protocolo.PerformLayout()
        Me.CustomPanel72.ResumeLayout(False)
        Me.CustomPanel72.PerformLayout()
        Me.CustomPanel71.ResumeLayout(False)
        Me.CustomPanel71.PerformLayout()
        Me.CustomPanel8.ResumeLayout(False)
        Me.TP_GPRS_Sincronismo.ResumeLayout(False)
        Me.TP_GPRS_Sincronismo.PerformLayout()
        Me.CustomPanel11.ResumeLayout(False)
        CType(Me.NudGprsSincronismo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_GPRS_Servidor1.ResumeLayout(False)
        Me.TP_GPRS_Servidor1.PerformLayout()
        Me.CustomPanel10.ResumeLayout(False)
        CType(Me.NudGprsPortaServidor1, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class

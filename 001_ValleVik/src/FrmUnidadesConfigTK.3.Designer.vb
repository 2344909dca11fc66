Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        Me.TP_GPRS_Eventos.Name = "TP_GPRS_Eventos"
        resources.ApplyResources(Me.ChkGprsVelocidade, "ChkGprsVelocidade")
        Me.ChkGprsVelocidade.Name = "ChkGprsVelocidade"
        Me.ChkGprsVelocidade.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CustomPanel7, "CustomPanel7")
        Me.CustomPanel7.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel7.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel7.Controls.Add(Me.Label56)
        Me.CustomPanel7.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel7.Name = "CustomPanel7"
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Name = "Label56"
        resources.ApplyResources(Me.ChkGprsEnergia, "ChkGprsEnergia")
        Me.ChkGprsEnergia.Name = "ChkGprsEnergia"
        Me.ChkGprsEnergia.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkGprsGprs, "ChkGprsGprs")
        Me.ChkGprsGprs.Name = "ChkGprsGprs"
        Me.ChkGprsGprs.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkGprsAtuadores, "ChkGprsAtuadores")
        Me.ChkGprsAtuadores.Name = "ChkGprsAtuadores"
        Me.ChkGprsAtuadores.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkGprsSensores, "ChkGprsSensores")
        Me.ChkGprsSensores.Name = "ChkGprsSensores"
        Me.ChkGprsSensores.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkGprsFirmware, "ChkGprsFirmware")
        Me.ChkGprsFirmware.Name = "ChkGprsFirmware"
        Me.ChkGprsFirmware.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkGprsPanico, "ChkGprsPanico")
        Me.ChkGprsPanico.Name = "ChkGprsPanico"
        Me.ChkGprsPanico.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkGprsRastreamento, "ChkGprsRastreamento")
        Me.ChkGprsRastreamento.Name = "ChkGprsRastreamento"
        Me.ChkGprsRastreamento.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.BtnGprsGetEventos, "BtnGprsGetEventos")
        Me.BtnGprsGetEventos.Name = "BtnGprsGetEventos"
        resources.ApplyResources(Me.BtnGprsSetEventos, "BtnGprsSetEventos")
        Me.BtnGprsSetEventos.Name = "BtnGprsSetEventos"
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        resources.ApplyResources(Me.TP_SMS_Origem, "TP_SMS_Origem")
        Me.TP_SMS_Origem.Controls.Add(Me.BtnSmsGetValidacao)
        Me.TP_SMS_Origem.Controls.Add(Me.BtnSmsSetValidacao)
        Me.TP_SMS_Origem.Controls.Add(Me.CustomPanel40)
        Me.TP_SMS_Origem.Controls.Add(Me.RadSmsValidaNenhum)
        Me.TP_SMS_Origem.Controls.Add(Me.RadSmsValidaCentral)
        Me.TP_SMS_Origem.Controls.Add(Me.RadSmsValidaCadastrados)
        Me.TP_SMS_Origem.Controls.Add(Me.RadSmsValidaQualquer)
        Me.TP_SMS_Origem.Name = "TP_SMS_Origem"
        resources.ApplyResources(Me.BtnSmsGetValidacao, "BtnSmsGetValidacao")
        Me.BtnSmsGetValidacao.Name = "BtnSmsGetValidacao"
        resources.ApplyResources(Me.BtnSmsSetValidacao, "BtnSmsSetValidacao")
        Me.BtnSmsSetValidacao.Name = "BtnSmsSetValidacao"
        resources.ApplyResources(Me.CustomPanel40, "CustomPanel40")
        Me.CustomPanel40.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel40.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel40.Controls.Add(Me.Label117)
        Me.CustomPanel40.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel40.Name = "CustomPanel40"
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Name = "Label117"
        resources.ApplyResources(Me.RadSmsValidaNenhum, "RadSmsValidaNenhum")
        Me.RadSmsValidaNenhum.Name = "RadSmsValidaNenhum"
        Me.RadSmsValidaNenhum.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadSmsValidaCentral, "RadSmsValidaCentral")
        Me.RadSmsValidaCentral.Name = "RadSmsValidaCentral"
        Me.RadSmsValidaCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadSmsValidaCadastrados, "RadSmsValidaCadastrados")
        Me.RadSmsValidaCadastrados.Name = "RadSmsValidaCadastrados"
        Me.RadSmsValidaCadastrados.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadSmsValidaQualquer, "RadSmsValidaQualquer")
        Me.RadSmsValidaQualquer.Checked = True
        Me.RadSmsValidaQualquer.Name = "RadSmsValidaQualquer"
        Me.RadSmsValidaQualquer.TabStop = True
        Me.RadSmsValidaQualquer.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TP_SMS_Numeros, "TP_SMS_Numeros")
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento10)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento9)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento8)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento7)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento6)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento5)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento4)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento3)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento2)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidade1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergia1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprs1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadores1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensores1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmware1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanico1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamento1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsVelocidadeCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNumCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNumCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.CustomPanel43)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum10)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum10)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum9)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum9)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum8)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum8)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum7)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum7)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum6)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum6)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum5)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum5)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum4)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum4)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum3)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum3)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum2)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum2)
        Me.TP_SMS_Numeros.Controls.Add(Me.TxtSmsNum1)
        Me.TP_SMS_Numeros.Controls.Add(Me.RadSmsNum1)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsEnergiaCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsGprsCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsAtuadoresCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsSensoresCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsFirmwareCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsPanicoCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.ChkSmsRastreamentoCentral)
        Me.TP_SMS_Numeros.Controls.Add(Me.BtnSmsGetNumeros)
        Me.TP_SMS_Numeros.Controls.Add(Me.BtnSmsSetNumeros)
        Me.TP_SMS_Numeros.Controls.Add(Me.Label80)
        Me.TP_SMS_Numeros.Controls.Add(Me.PictureBox2)
        Me.TP_SMS_Numeros.Name = "TP_SMS_Numeros"
        resources.ApplyResources(Me.ChkSmsVelocidade10, "ChkSmsVelocidade10")
        Me.ChkSmsVelocidade10.Name = "ChkSmsVelocidade10"
        Me.ChkSmsVelocidade10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia10, "ChkSmsEnergia10")
        Me.ChkSmsEnergia10.Name = "ChkSmsEnergia10"
        Me.ChkSmsEnergia10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs10, "ChkSmsGprs10")
        Me.ChkSmsGprs10.Name = "ChkSmsGprs10"
        Me.ChkSmsGprs10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores10, "ChkSmsAtuadores10")
        Me.ChkSmsAtuadores10.Name = "ChkSmsAtuadores10"
        Me.ChkSmsAtuadores10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores10, "ChkSmsSensores10")
        Me.ChkSmsSensores10.Name = "ChkSmsSensores10"
        Me.ChkSmsSensores10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware10, "ChkSmsFirmware10")
        Me.ChkSmsFirmware10.Name = "ChkSmsFirmware10"
        Me.ChkSmsFirmware10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico10, "ChkSmsPanico10")
        Me.ChkSmsPanico10.Name = "ChkSmsPanico10"
        Me.ChkSmsPanico10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento10, "ChkSmsRastreamento10")
        Me.ChkSmsRastreamento10.Name = "ChkSmsRastreamento10"
        Me.ChkSmsRastreamento10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade9, "ChkSmsVelocidade9")
        Me.ChkSmsVelocidade9.Name = "ChkSmsVelocidade9"
        Me.ChkSmsVelocidade9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia9, "ChkSmsEnergia9")
        Me.ChkSmsEnergia9.Name = "ChkSmsEnergia9"
        Me.ChkSmsEnergia9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs9, "ChkSmsGprs9")
        Me.ChkSmsGprs9.Name = "ChkSmsGprs9"
        Me.ChkSmsGprs9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores9, "ChkSmsAtuadores9")
        Me.ChkSmsAtuadores9.Name = "ChkSmsAtuadores9"
        Me.ChkSmsAtuadores9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores9, "ChkSmsSensores9")
        Me.ChkSmsSensores9.Name = "ChkSmsSensores9"
        Me.ChkSmsSensores9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware9, "ChkSmsFirmware9")
        Me.ChkSmsFirmware9.Name = "ChkSmsFirmware9"
        Me.ChkSmsFirmware9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico9, "ChkSmsPanico9")
        Me.ChkSmsPanico9.Name = "ChkSmsPanico9"
        Me.ChkSmsPanico9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento9, "ChkSmsRastreamento9")
        Me.ChkSmsRastreamento9.Name = "ChkSmsRastreamento9"
        Me.ChkSmsRastreamento9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade8, "ChkSmsVelocidade8")
        Me.ChkSmsVelocidade8.Name = "ChkSmsVelocidade8"
        Me.ChkSmsVelocidade8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia8, "ChkSmsEnergia8")
        Me.ChkSmsEnergia8.Name = "ChkSmsEnergia8"
        Me.ChkSmsEnergia8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs8, "ChkSmsGprs8")
        Me.ChkSmsGprs8.Name = "ChkSmsGprs8"
        Me.ChkSmsGprs8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores8, "ChkSmsAtuadores8")
        Me.ChkSmsAtuadores8.Name = "ChkSmsAtuadores8"
        Me.ChkSmsAtuadores8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores8, "ChkSmsSensores8")
        Me.ChkSmsSensores8.Name = "ChkSmsSensores8"
        Me.ChkSmsSensores8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware8, "ChkSmsFirmware8")
        Me.ChkSmsFirmware8.Name = "ChkSmsFirmware8"
        Me.ChkSmsFirmware8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico8, "ChkSmsPanico8")
        Me.ChkSmsPanico8.Name = "ChkSmsPanico8"
        Me.ChkSmsPanico8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento8, "ChkSmsRastreamento8")
        Me.ChkSmsRastreamento8.Name = "ChkSmsRastreamento8"
        Me.ChkSmsRastreamento8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade7, "ChkSmsVelocidade7")
        Me.ChkSmsVelocidade7.Name = "ChkSmsVelocidade7"
        Me.ChkSmsVelocidade7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia7, "ChkSmsEnergia7")
        Me.ChkSmsEnergia7.Name = "ChkSmsEnergia7"
        Me.ChkSmsEnergia7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs7, "ChkSmsGprs7")
        Me.ChkSmsGprs7.Name = "ChkSmsGprs7"
        Me.ChkSmsGprs7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores7, "ChkSmsAtuadores7")
        Me.ChkSmsAtuadores7.Name = "ChkSmsAtuadores7"
        Me.ChkSmsAtuadores7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores7, "ChkSmsSensores7")
        Me.ChkSmsSensores7.Name = "ChkSmsSensores7"
        Me.ChkSmsSensores7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware7, "ChkSmsFirmware7")
        Me.ChkSmsFirmware7.Name = "ChkSmsFirmware7"
        Me.ChkSmsFirmware7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico7, "ChkSmsPanico7")
        Me.ChkSmsPanico7.Name = "ChkSmsPanico7"
        Me.ChkSmsPanico7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento7, "ChkSmsRastreamento7")
        Me.ChkSmsRastreamento7.Name = "ChkSmsRastreamento7"
        Me.ChkSmsRastreamento7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade6, "ChkSmsVelocidade6")
        Me.ChkSmsVelocidade6.Name = "ChkSmsVelocidade6"
        Me.ChkSmsVelocidade6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia6, "ChkSmsEnergia6")
        Me.ChkSmsEnergia6.Name = "ChkSmsEnergia6"
        Me.ChkSmsEnergia6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs6, "ChkSmsGprs6")
        Me.ChkSmsGprs6.Name = "ChkSmsGprs6"
        Me.ChkSmsGprs6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores6, "ChkSmsAtuadores6")
        Me.ChkSmsAtuadores6.Name = "ChkSmsAtuadores6"
        Me.ChkSmsAtuadores6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores6, "ChkSmsSensores6")
        Me.ChkSmsSensores6.Name = "ChkSmsSensores6"
        Me.ChkSmsSensores6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware6, "ChkSmsFirmware6")
        Me.ChkSmsFirmware6.Name = "ChkSmsFirmware6"
        Me.ChkSmsFirmware6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico6, "ChkSmsPanico6")
        Me.ChkSmsPanico6.Name = "ChkSmsPanico6"
        Me.ChkSmsPanico6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento6, "ChkSmsRastreamento6")
        Me.ChkSmsRastreamento6.Name = "ChkSmsRastreamento6"
        Me.ChkSmsRastreamento6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade5, "ChkSmsVelocidade5")
        Me.ChkSmsVelocidade5.Name = "ChkSmsVelocidade5"
        Me.ChkSmsVelocidade5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia5, "ChkSmsEnergia5")
        Me.ChkSmsEnergia5.Name = "ChkSmsEnergia5"
        Me.ChkSmsEnergia5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs5, "ChkSmsGprs5")
        Me.ChkSmsGprs5.Name = "ChkSmsGprs5"
        Me.ChkSmsGprs5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores5, "ChkSmsAtuadores5")
        Me.ChkSmsAtuadores5.Name = "ChkSmsAtuadores5"
        Me.ChkSmsAtuadores5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores5, "ChkSmsSensores5")
        Me.ChkSmsSensores5.Name = "ChkSmsSensores5"
        Me.ChkSmsSensores5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware5, "ChkSmsFirmware5")
        Me.ChkSmsFirmware5.Name = "ChkSmsFirmware5"
        Me.ChkSmsFirmware5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico5, "ChkSmsPanico5")
        Me.ChkSmsPanico5.Name = "ChkSmsPanico5"
        Me.ChkSmsPanico5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento5, "ChkSmsRastreamento5")
        Me.ChkSmsRastreamento5.Name = "ChkSmsRastreamento5"
        Me.ChkSmsRastreamento5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade4, "ChkSmsVelocidade4")
        Me.ChkSmsVelocidade4.Name = "ChkSmsVelocidade4"
        Me.ChkSmsVelocidade4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia4, "ChkSmsEnergia4")
        Me.ChkSmsEnergia4.Name = "ChkSmsEnergia4"
        Me.ChkSmsEnergia4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs4, "ChkSmsGprs4")
        Me.ChkSmsGprs4.Name = "ChkSmsGprs4"
        Me.ChkSmsGprs4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores4, "ChkSmsAtuadores4")
        Me.ChkSmsAtuadores4.Name = "ChkSmsAtuadores4"
        Me.ChkSmsAtuadores4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores4, "ChkSmsSensores4")
        Me.ChkSmsSensores4.Name = "ChkSmsSensores4"
        Me.ChkSmsSensores4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware4, "ChkSmsFirmware4")
        Me.ChkSmsFirmware4.Name = "ChkSmsFirmware4"
        Me.ChkSmsFirmware4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico4, "ChkSmsPanico4")
        Me.ChkSmsPanico4.Name = "ChkSmsPanico4"
        Me.ChkSmsPanico4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento4, "ChkSmsRastreamento4")
        Me.ChkSmsRastreamento4.Name = "ChkSmsRastreamento4"
        Me.ChkSmsRastreamento4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade3, "ChkSmsVelocidade3")
        Me.ChkSmsVelocidade3.Name = "ChkSmsVelocidade3"
        Me.ChkSmsVelocidade3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia3, "ChkSmsEnergia3")
        Me.ChkSmsEnergia3.Name = "ChkSmsEnergia3"
        Me.ChkSmsEnergia3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs3, "ChkSmsGprs3")
        Me.ChkSmsGprs3.Name = "ChkSmsGprs3"
        Me.ChkSmsGprs3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores3, "ChkSmsAtuadores3")
        Me.ChkSmsAtuadores3.Name = "ChkSmsAtuadores3"
        Me.ChkSmsAtuadores3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores3, "ChkSmsSensores3")
        Me.ChkSmsSensores3.Name = "ChkSmsSensores3"
        Me.ChkSmsSensores3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware3, "ChkSmsFirmware3")
        Me.ChkSmsFirmware3.Name = "ChkSmsFirmware3"
        Me.ChkSmsFirmware3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico3, "ChkSmsPanico3")
        Me.ChkSmsPanico3.Name = "ChkSmsPanico3"
        Me.ChkSmsPanico3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento3, "ChkSmsRastreamento3")
        Me.ChkSmsRastreamento3.Name = "ChkSmsRastreamento3"
        Me.ChkSmsRastreamento3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade2, "ChkSmsVelocidade2")
        Me.ChkSmsVelocidade2.Name = "ChkSmsVelocidade2"
        Me.ChkSmsVelocidade2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia2, "ChkSmsEnergia2")
        Me.ChkSmsEnergia2.Name = "ChkSmsEnergia2"
        Me.ChkSmsEnergia2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs2, "ChkSmsGprs2")
        Me.ChkSmsGprs2.Name = "ChkSmsGprs2"
        Me.ChkSmsGprs2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores2, "ChkSmsAtuadores2")
        Me.ChkSmsAtuadores2.Name = "ChkSmsAtuadores2"
        Me.ChkSmsAtuadores2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores2, "ChkSmsSensores2")
        Me.ChkSmsSensores2.Name = "ChkSmsSensores2"
        Me.ChkSmsSensores2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware2, "ChkSmsFirmware2")
        Me.ChkSmsFirmware2.Name = "ChkSmsFirmware2"
        Me.ChkSmsFirmware2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico2, "ChkSmsPanico2")
        Me.ChkSmsPanico2.Name = "ChkSmsPanico2"
        Me.ChkSmsPanico2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento2, "ChkSmsRastreamento2")
        Me.ChkSmsRastreamento2.Name = "ChkSmsRastreamento2"
        Me.ChkSmsRastreamento2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidade1, "ChkSmsVelocidade1")
        Me.ChkSmsVelocidade1.Name = "ChkSmsVelocidade1"
        Me.ChkSmsVelocidade1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergia1, "ChkSmsEnergia1")
        Me.ChkSmsEnergia1.Name = "ChkSmsEnergia1"
        Me.ChkSmsEnergia1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprs1, "ChkSmsGprs1")
        Me.ChkSmsGprs1.Name = "ChkSmsGprs1"
        Me.ChkSmsGprs1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadores1, "ChkSmsAtuadores1")
        Me.ChkSmsAtuadores1.Name = "ChkSmsAtuadores1"
        Me.ChkSmsAtuadores1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensores1, "ChkSmsSensores1")
        Me.ChkSmsSensores1.Name = "ChkSmsSensores1"
        Me.ChkSmsSensores1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmware1, "ChkSmsFirmware1")
        Me.ChkSmsFirmware1.Name = "ChkSmsFirmware1"
        Me.ChkSmsFirmware1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanico1, "ChkSmsPanico1")
        Me.ChkSmsPanico1.Name = "ChkSmsPanico1"
        Me.ChkSmsPanico1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamento1, "ChkSmsRastreamento1")
        Me.ChkSmsRastreamento1.Name = "ChkSmsRastreamento1"
        Me.ChkSmsRastreamento1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsVelocidadeCentral, "ChkSmsVelocidadeCentral")
        Me.ChkSmsVelocidadeCentral.Name = "ChkSmsVelocidadeCentral"
        Me.ChkSmsVelocidadeCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNumCentral, "TxtSmsNumCentral")
        Me.TxtSmsNumCentral.Name = "TxtSmsNumCentral"
        resources.ApplyResources(Me.RadSmsNumCentral, "RadSmsNumCentral")
        Me.RadSmsNumCentral.Checked = True
        Me.RadSmsNumCentral.Name = "RadSmsNumCentral"
        Me.RadSmsNumCentral.TabStop = True
        Me.RadSmsNumCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CustomPanel43, "CustomPanel43")
        Me.CustomPanel43.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel43.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel43.Controls.Add(Me.Label120)
        Me.CustomPanel43.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel43.Name = "CustomPanel43"
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Name = "Label120"
        resources.ApplyResources(Me.TxtSmsNum10, "TxtSmsNum10")
        Me.TxtSmsNum10.Name = "TxtSmsNum10"
        resources.ApplyResources(Me.RadSmsNum10, "RadSmsNum10")
        Me.RadSmsNum10.Name = "RadSmsNum10"
        Me.RadSmsNum10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum9, "TxtSmsNum9")
        Me.TxtSmsNum9.Name = "TxtSmsNum9"
        resources.ApplyResources(Me.RadSmsNum9, "RadSmsNum9")
        Me.RadSmsNum9.Name = "RadSmsNum9"
        Me.RadSmsNum9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum8, "TxtSmsNum8")
        Me.TxtSmsNum8.Name = "TxtSmsNum8"
        resources.ApplyResources(Me.RadSmsNum8, "RadSmsNum8")
        Me.RadSmsNum8.Name = "RadSmsNum8"
        Me.RadSmsNum8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum7, "TxtSmsNum7")
        Me.TxtSmsNum7.Name = "TxtSmsNum7"
        resources.ApplyResources(Me.RadSmsNum7, "RadSmsNum7")
        Me.RadSmsNum7.Name = "RadSmsNum7"
        Me.RadSmsNum7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum6, "TxtSmsNum6")
        Me.TxtSmsNum6.Name = "TxtSmsNum6"
        resources.ApplyResources(Me.RadSmsNum6, "RadSmsNum6")
        Me.RadSmsNum6.Name = "RadSmsNum6"
        Me.RadSmsNum6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum5, "TxtSmsNum5")
        Me.TxtSmsNum5.Name = "TxtSmsNum5"
        resources.ApplyResources(Me.RadSmsNum5, "RadSmsNum5")
        Me.RadSmsNum5.Name = "RadSmsNum5"
        Me.RadSmsNum5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum4, "TxtSmsNum4")
        Me.TxtSmsNum4.Name = "TxtSmsNum4"
        resources.ApplyResources(Me.RadSmsNum4, "RadSmsNum4")
        Me.RadSmsNum4.Name = "RadSmsNum4"
        Me.RadSmsNum4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum3, "TxtSmsNum3")
        Me.TxtSmsNum3.Name = "TxtSmsNum3"
        resources.ApplyResources(Me.RadSmsNum3, "RadSmsNum3")
        Me.RadSmsNum3.Name = "RadSmsNum3"
        Me.RadSmsNum3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum2, "TxtSmsNum2")
        Me.TxtSmsNum2.Name = "TxtSmsNum2"
        resources.ApplyResources(Me.RadSmsNum2, "RadSmsNum2")
        Me.RadSmsNum2.Name = "RadSmsNum2"
        Me.RadSmsNum2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TxtSmsNum1, "TxtSmsNum1")
        Me.TxtSmsNum1.Name = "TxtSmsNum1"
        resources.ApplyResources(Me.RadSmsNum1, "RadSmsNum1")
        Me.RadSmsNum1.Name = "RadSmsNum1"
        Me.RadSmsNum1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsEnergiaCentral, "ChkSmsEnergiaCentral")
        Me.ChkSmsEnergiaCentral.Name = "ChkSmsEnergiaCentral"
        Me.ChkSmsEnergiaCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsGprsCentral, "ChkSmsGprsCentral")
        Me.ChkSmsGprsCentral.Name = "ChkSmsGprsCentral"
        Me.ChkSmsGprsCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsAtuadoresCentral, "ChkSmsAtuadoresCentral")
        Me.ChkSmsAtuadoresCentral.Name = "ChkSmsAtuadoresCentral"
        Me.ChkSmsAtuadoresCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsSensoresCentral, "ChkSmsSensoresCentral")
        Me.ChkSmsSensoresCentral.Name = "ChkSmsSensoresCentral"
        Me.ChkSmsSensoresCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsFirmwareCentral, "ChkSmsFirmwareCentral")
        Me.ChkSmsFirmwareCentral.Name = "ChkSmsFirmwareCentral"
        Me.ChkSmsFirmwareCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsPanicoCentral, "ChkSmsPanicoCentral")
        Me.ChkSmsPanicoCentral.Name = "ChkSmsPanicoCentral"
        Me.ChkSmsPanicoCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ChkSmsRastreamentoCentral, "ChkSmsRastreamentoCentral")
        Me.ChkSmsRastreamentoCentral.Name = "ChkSmsRastreamentoCentral"
        Me.ChkSmsRastreamentoCentral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.BtnSmsGetNumeros, "BtnSmsGetNumeros")
        Me.BtnSmsGetNumeros.Name = "BtnSmsGetNumeros"
        resources.ApplyResources(Me.BtnSmsSetNumeros, "BtnSmsSetNumeros")
        Me.BtnSmsSetNumeros.Name = "BtnSmsSetNumeros"
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        resources.ApplyResources(Me.TP_SMS_Espera, "TP_SMS_Espera")
        Me.TP_SMS_Espera.Controls.Add(Me.Label145)
        Me.TP_SMS_Espera.Controls.Add(Me.CustomPanel41)
        Me.TP_SMS_Espera.Controls.Add(Me.BtnSmsGetEspera)
        Me.TP_SMS_Espera.Controls.Add(Me.BtnSmsSetEspera)
        Me.TP_SMS_Espera.Controls.Add(Me.NudSmsEspera)
        Me.TP_SMS_Espera.Controls.Add(Me.Label77)
        Me.TP_SMS_Espera.Name = "TP_SMS_Espera"
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.Name = "Label145"
        resources.ApplyResources(Me.CustomPanel41, "CustomPanel41")
        Me.CustomPanel41.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel41.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel41.Controls.Add(Me.Label118)
        Me.CustomPanel41.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel41.Name = "CustomPanel41"
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Name = "Label118"
        resources.ApplyResources(Me.BtnSmsGetEspera, "BtnSmsGetEspera")
        Me.BtnSmsGetEspera.Name = "BtnSmsGetEspera"
        resources.ApplyResources(Me.BtnSmsSetEspera, "BtnSmsSetEspera")
        Me.BtnSmsSetEspera.Name = "BtnSmsSetEspera"
        resources.ApplyResources(Me.NudSmsEspera, "NudSmsEspera")
        Me.NudSmsEspera.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NudSmsEspera.Name = "NudSmsEspera"
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        resources.ApplyResources(Me.TP_TRK_Modo, "TP_TRK_Modo")
        Me.TP_TRK_Modo.Controls.Add(Me.CustomPanel46)
        Me.TP_TRK_Modo.Controls.Add(Me.RadTrkModoDesabilitado)
        Me.TP_TRK_Modo.Controls.Add(Me.RadTrkModoHabilitado)
        Me.TP_TRK_Modo.Controls.Add(Me.BtnTrkGetModo)
        Me.TP_TRK_Modo.Controls.Add(Me.BtnTrkSetModo)
        Me.TP_TRK_Modo.Controls.Add(Me.Label15)
        Me.TP_TRK_Modo.Name = "TP_TRK_Modo"
        resources.ApplyResources(Me.CustomPanel46, "CustomPanel46")
        Me.CustomPanel46.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel46.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel46.Controls.Add(Me.Label123)
        Me.CustomPanel46.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel46.Name = "CustomPanel46"
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Name = "Label123"
        resources.ApplyResources(Me.RadTrkModoDesabilitado, "RadTrkModoDesabilitado")
        Me.RadTrkModoDesabilitado.Name = "RadTrkModoDesabilitado"
        Me.RadTrkModoDesabilitado.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkModoHabilitado, "RadTrkModoHabilitado")
        Me.RadTrkModoHabilitado.Checked = True
        Me.RadTrkModoHabilitado.Name = "RadTrkModoHabilitado"
        Me.RadTrkModoHabilitado.TabStop = True
        Me.RadTrkModoHabilitado.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.BtnTrkGetModo, "BtnTrkGetModo")
        Me.BtnTrkGetModo.Appearance.GradientMode = CType(resources.GetObject("BtnTrkGetModo.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkGetModo.Appearance.Image = CType(resources.GetObject("BtnTrkGetModo.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkGetModo.Appearance.Options.UseFont = True
        Me.BtnTrkGetModo.Name = "BtnTrkGetModo"
        resources.ApplyResources(Me.BtnTrkSetModo, "BtnTrkSetModo")
        Me.BtnTrkSetModo.Appearance.GradientMode = CType(resources.GetObject("BtnTrkSetModo.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkSetModo.Appearance.Image = CType(resources.GetObject("BtnTrkSetModo.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkSetModo.Appearance.Options.UseFont = True
        Me.BtnTrkSetModo.Name = "BtnTrkSetModo"
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        resources.ApplyResources(Me.TP_TRK_Configurar, "TP_TRK_Configurar")
        Me.TP_TRK_Configurar.Controls.Add(Me.BtnTrkGetRepeticoes)
        Me.TP_TRK_Configurar.Controls.Add(Me.BtnTrkSetRepeticoes)
        Me.TP_TRK_Configurar.Controls.Add(Me.BtnTrkGetCompressao)
        Me.TP_TRK_Configurar.Controls.Add(Me.BtnTrkSetCompressao)
        Me.TP_TRK_Configurar.Controls.Add(Me.CustomPanel60)
        Me.TP_TRK_Configurar.Controls.Add(Me.Label79)
        Me.TP_TRK_Configurar.Controls.Add(Me.Label69)
        Me.TP_TRK_Configurar.Controls.Add(Me.CustomPanel44)
        Me.TP_TRK_Configurar.Controls.Add(Me.NudTrkRepeticoes)
        Me.TP_TRK_Configurar.Controls.Add(Me.RadTrkCompressaoDesabilitada)
        Me.TP_TRK_Configurar.Controls.Add(Me.RadTrkCompressaoHabilitada)
        Me.TP_TRK_Configurar.Controls.Add(Me.Label17)
        Me.TP_TRK_Configurar.Controls.Add(Me.BtnTrkGetTodos)
        Me.TP_TRK_Configurar.Controls.Add(Me.BtnTrkSetTodos)
        Me.TP_TRK_Configurar.Controls.Add(Me.Label16)
        Me.TP_TRK_Configurar.Name = "TP_TRK_Configurar"
        resources.ApplyResources(Me.BtnTrkGetRepeticoes, "BtnTrkGetRepeticoes")
        Me.BtnTrkGetRepeticoes.Appearance.GradientMode = CType(resources.GetObject("BtnTrkGetRepeticoes.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkGetRepeticoes.Appearance.Image = CType(resources.GetObject("BtnTrkGetRepeticoes.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkGetRepeticoes.Appearance.Options.UseFont = True
        Me.BtnTrkGetRepeticoes.Name = "BtnTrkGetRepeticoes"
        resources.ApplyResources(Me.BtnTrkSetRepeticoes, "BtnTrkSetRepeticoes")
        Me.BtnTrkSetRepeticoes.Appearance.GradientMode = CType(resources.GetObject("BtnTrkSetRepeticoes.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkSetRepeticoes.Appearance.Image = CType(resources.GetObject("BtnTrkSetRepeticoes.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkSetRepeticoes.Appearance.Options.UseFont = True
        Me.BtnTrkSetRepeticoes.Name = "BtnTrkSetRepeticoes"
        resources.ApplyResources(Me.BtnTrkGetCompressao, "BtnTrkGetCompressao")
        Me.BtnTrkGetCompressao.Appearance.GradientMode = CType(resources.GetObject("BtnTrkGetCompressao.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkGetCompressao.Appearance.Image = CType(resources.GetObject("BtnTrkGetCompressao.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkGetCompressao.Appearance.Options.UseFont = True
        Me.BtnTrkGetCompressao.Name = "BtnTrkGetCompressao"
        resources.ApplyResources(Me.BtnTrkSetCompressao, "BtnTrkSetCompressao")
        Me.BtnTrkSetCompressao.Appearance.GradientMode = CType(resources.GetObject("BtnTrkSetCompressao.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkSetCompressao.Appearance.Image = CType(resources.GetObject("BtnTrkSetCompressao.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkSetCompressao.Appearance.Options.UseFont = True
        Me.BtnTrkSetCompressao.Name = "BtnTrkSetCompressao"
        resources.ApplyResources(Me.CustomPanel60, "CustomPanel60")
        Me.CustomPanel60.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel60.Controls.Add(Me.RadTrkTipo5)
        Me.CustomPanel60.Controls.Add(Me.RadTrkTipo4)
        Me.CustomPanel60.Controls.Add(Me.RadTrkTipo3)
        Me.CustomPanel60.Controls.Add(Me.RadTrkTipo2)
        Me.CustomPanel60.Controls.Add(Me.RadTrkTipo1)
        Me.CustomPanel60.Controls.Add(Me.BtnTrkGetTipo)
        Me.CustomPanel60.Controls.Add(Me.RadTrkTipo0)
        Me.CustomPanel60.Controls.Add(Me.BtnTrkSetTipo)
        Me.CustomPanel60.Controls.Add(Me.Label172)
        Me.CustomPanel60.Controls.Add(Me.NudTrkIntervalo)
        Me.CustomPanel60.Controls.Add(Me.Label176)
        Me.CustomPanel60.Controls.Add(Me.NudTrkDistancia)
        Me.CustomPanel60.Controls.Add(Me.Label173)
        Me.CustomPanel60.Controls.Add(Me.Label175)
        Me.CustomPanel60.Controls.Add(Me.Label174)
        Me.CustomPanel60.Controls.Add(Me.NudTrkAngulo)
        Me.CustomPanel60.Controls.Add(Me.Label146)
        Me.CustomPanel60.Curvature = 5
        Me.CustomPanel60.Name = "CustomPanel60"
        resources.ApplyResources(Me.RadTrkTipo5, "RadTrkTipo5")
        Me.RadTrkTipo5.Name = "RadTrkTipo5"
        Me.RadTrkTipo5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkTipo4, "RadTrkTipo4")
        Me.RadTrkTipo4.Name = "RadTrkTipo4"
        Me.RadTrkTipo4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkTipo3, "RadTrkTipo3")
        Me.RadTrkTipo3.Name = "RadTrkTipo3"
        Me.RadTrkTipo3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkTipo2, "RadTrkTipo2")
        Me.RadTrkTipo2.Name = "RadTrkTipo2"
        Me.RadTrkTipo2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkTipo1, "RadTrkTipo1")
        Me.RadTrkTipo1.Name = "RadTrkTipo1"
        Me.RadTrkTipo1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.BtnTrkGetTipo, "BtnTrkGetTipo")
        Me.BtnTrkGetTipo.Appearance.GradientMode = CType(resources.GetObject("BtnTrkGetTipo.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkGetTipo.Appearance.Image = CType(resources.GetObject("BtnTrkGetTipo.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkGetTipo.Appearance.Options.UseFont = True
        Me.BtnTrkGetTipo.Name = "BtnTrkGetTipo"
        resources.ApplyResources(Me.RadTrkTipo0, "RadTrkTipo0")
        Me.RadTrkTipo0.Checked = True
        Me.RadTrkTipo0.Name = "RadTrkTipo0"
        Me.RadTrkTipo0.TabStop = True
        Me.RadTrkTipo0.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.BtnTrkSetTipo, "BtnTrkSetTipo")
        Me.BtnTrkSetTipo.Appearance.GradientMode = CType(resources.GetObject("BtnTrkSetTipo.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkSetTipo.Appearance.Image = CType(resources.GetObject("BtnTrkSetTipo.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkSetTipo.Appearance.Options.UseFont = True
        Me.BtnTrkSetTipo.Name = "BtnTrkSetTipo"
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.Name = "Label172"
        resources.ApplyResources(Me.NudTrkIntervalo, "NudTrkIntervalo")
        Me.NudTrkIntervalo.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudTrkIntervalo.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NudTrkIntervalo.Name = "NudTrkIntervalo"
        Me.NudTrkIntervalo.Value = New Decimal(New Integer() {120, 0, 0, 0})
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.Name = "Label176"
        resources.ApplyResources(Me.NudTrkDistancia, "NudTrkDistancia")
        Me.NudTrkDistancia.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudTrkDistancia.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NudTrkDistancia.Name = "NudTrkDistancia"
        Me.NudTrkDistancia.Value = New Decimal(New Integer() {50, 0, 0, 0})
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.Name = "Label173"
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.Name = "Label175"
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.Name = "Label174"
        resources.ApplyResources(Me.NudTrkAngulo, "NudTrkAngulo")
        Me.NudTrkAngulo.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NudTrkAngulo.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NudTrkAngulo.Name = "NudTrkAngulo"
        Me.NudTrkAngulo.Value = New Decimal(New Integer() {45, 0, 0, 0})
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.Name = "Label146"
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        resources.ApplyResources(Me.CustomPanel44, "CustomPanel44")
        Me.CustomPanel44.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel44.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel44.Controls.Add(Me.Label121)
        Me.CustomPanel44.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel44.Name = "CustomPanel44"
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Name = "Label121"
        resources.ApplyResources(Me.NudTrkRepeticoes, "NudTrkRepeticoes")
        Me.NudTrkRepeticoes.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudTrkRepeticoes.Name = "NudTrkRepeticoes"
        resources.ApplyResources(Me.RadTrkCompressaoDesabilitada, "RadTrkCompressaoDesabilitada")
        Me.RadTrkCompressaoDesabilitada.Name = "RadTrkCompressaoDesabilitada"
        Me.RadTrkCompressaoDesabilitada.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkCompressaoHabilitada, "RadTrkCompressaoHabilitada")
        Me.RadTrkCompressaoHabilitada.Checked = True
    End Sub

End Class

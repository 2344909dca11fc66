Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resource

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ValleVik.Resource", GetType(Resource).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 11 - Conectando !.
        '''</summary>
        Friend ReadOnly Property _gps_11_ As String
            Get
                Return ResourceManager.GetString("_gps_11_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 12 - Buscando Satélite !.
        '''</summary>
        Friend ReadOnly Property _gps_12_ As String
            Get
                Return ResourceManager.GetString("_gps_12_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 13 - Desonectado !.
        '''</summary>
        Friend ReadOnly Property _gps_13_ As String
            Get
                Return ResourceManager.GetString("_gps_13_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 21 - Conectado.
        '''</summary>
        Friend ReadOnly Property _gps_21_ As String
            Get
                Return ResourceManager.GetString("_gps_21_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 22 - Sem Satélite !.
        '''</summary>
        Friend ReadOnly Property _gps_22_ As String
            Get
                Return ResourceManager.GetString("_gps_22_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 23 - Sinal Fraco !.
        '''</summary>
        Friend ReadOnly Property _gps_23_ As String
            Get
                Return ResourceManager.GetString("_gps_23_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 24 - Sem Sinal !!!.
        '''</summary>
        Friend ReadOnly Property _gps_24_ As String
            Get
                Return ResourceManager.GetString("_gps_24_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 56 - Sem Bateria !.
        '''</summary>
        Friend ReadOnly Property _log_56_ As String
            Get
                Return ResourceManager.GetString("_log_56_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 57 - Bateria Fraca !.
        '''</summary>
        Friend ReadOnly Property _log_57_ As String
            Get
                Return ResourceManager.GetString("_log_57_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 58 - Bateria funcional.
        '''</summary>
        Friend ReadOnly Property _log_58_ As String
            Get
                Return ResourceManager.GetString("_log_58_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 59 - Sem Bateria Externa !!!.
        '''</summary>
        Friend ReadOnly Property _log_59_ As String
            Get
                Return ResourceManager.GetString("_log_59_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 61 - Sem Bateria Interna !!!.
        '''</summary>
        Friend ReadOnly Property _log_61_ As String
            Get
                Return ResourceManager.GetString("_log_61_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 62 - Bateria Interna Funcional.
        '''</summary>
        Friend ReadOnly Property _log_62_ As String
            Get
                Return ResourceManager.GetString("_log_62_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 100 - Ligado.
        '''</summary>
        Friend ReadOnly Property _sys_100_ As String
            Get
                Return ResourceManager.GetString("_sys_100_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 101 - Desligado.
        '''</summary>
        Friend ReadOnly Property _sys_101_ As String
            Get
                Return ResourceManager.GetString("_sys_101_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 102 - Ativado.
        '''</summary>
        Friend ReadOnly Property _sys_102_ As String
            Get
                Return ResourceManager.GetString("_sys_102_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 103 - Desativado.
        '''</summary>
        Friend ReadOnly Property _sys_103_ As String
            Get
                Return ResourceManager.GetString("_sys_103_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 111 - CRITICO.
        '''</summary>
        Friend ReadOnly Property _sys_111_ As String
            Get
                Return ResourceManager.GetString("_sys_111_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 112 - NÃO CRITICO.
        '''</summary>
        Friend ReadOnly Property _sys_112_ As String
            Get
                Return ResourceManager.GetString("_sys_112_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 113 - ATIVADO.
        '''</summary>
        Friend ReadOnly Property _sys_113_ As String
            Get
                Return ResourceManager.GetString("_sys_113_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 114 - REMOVIDO.
        '''</summary>
        Friend ReadOnly Property _sys_114_ As String
            Get
                Return ResourceManager.GetString("_sys_114_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Parado/Desligado.
        '''</summary>
        Friend ReadOnly Property AwakeOffParked As String
            Get
                Return ResourceManager.GetString("AwakeOffParked", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Parado/Ligado.
        '''</summary>
        Friend ReadOnly Property AwakeOnParked As String
            Get
                Return ResourceManager.GetString("AwakeOnParked", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Parado/Desocupado/Ign Desconhecida.
        '''</summary>
        Friend ReadOnly Property AwakeVacantParked As String
            Get
                Return ResourceManager.GetString("AwakeVacantParked", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Rodando/Desocupado.
        '''</summary>
        Friend ReadOnly Property AwakeVacantRunning As String
            Get
                Return ResourceManager.GetString("AwakeVacantRunning", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to &lt;Sem Ação&gt;.
        '''</summary>
        Friend ReadOnly Property cmd_action_default As String
            Get
                Return ResourceManager.GetString("cmd_action_default", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to &lt;Sem Comando&gt;.
        '''</summary>
        Friend ReadOnly Property cmd_name_default As String
            Get
                Return ResourceManager.GetString("cmd_name_default", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to yyyy/MM/dd HH:mm:ss.
        '''</summary>
        Friend ReadOnly Property DateTimeFormatExt As String
            Get
                Return ResourceManager.GetString("DateTimeFormatExt", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Desapeg Unabhänigkeit.
        '''</summary>
        Friend ReadOnly Property DE As String
            Get
                Return ResourceManager.GetString("DE", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Desaparecido/Desligado.
        '''</summary>
        Friend ReadOnly Property DisappearedOff As String
            Get
                Return ResourceManager.GetString("DisappearedOff", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Desaparecido/Ligado.
        '''</summary>
        Friend ReadOnly Property DisappearedOn As String
            Get
                Return ResourceManager.GetString("DisappearedOn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Report CSV {0} Exportado em {1}.
        '''</summary>
        Friend ReadOnly Property Export_Finalized As String
            Get
                Return ResourceManager.GetString("Export_Finalized", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Report PDF {0} Exportado em {1}.
        '''</summary>
        Friend ReadOnly Property Export_FinalizedPDF As String
            Get
                Return ResourceManager.GetString("Export_FinalizedPDF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Inicializando Exportação Report CSV {0} em {1}.
        '''</summary>
        Friend ReadOnly Property Export_Initializing As String
            Get
                Return ResourceManager.GetString("Export_Initializing", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Inicializando Exportação Report PDF {0} em {1}.
        '''</summary>
        Friend ReadOnly Property Export_InitializingPDF As String
            Get
                Return ResourceManager.GetString("Export_InitializingPDF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Arquivo {0} Salvo em {1}.
        '''</summary>
        Friend ReadOnly Property File_Saved_ As String
            Get
                Return ResourceManager.GetString("File_Saved_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Inicializando Leitura Banco de Dados {0}.
        '''</summary>
        Friend ReadOnly Property Grid_Loading As String
            Get
                Return ResourceManager.GetString("Grid_Loading", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Inicializando Seleção Banco de Dados {0}.
        '''</summary>
        Friend ReadOnly Property Grid_Selecting As String
            Get
                Return ResourceManager.GetString("Grid_Selecting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Leitura Banco de Dados {0} finalizada.
        '''</summary>
        Friend ReadOnly Property Grid_Set_Finalized As String
            Get
                Return ResourceManager.GetString("Grid_Set_Finalized", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Ignição do usuário é desconhecida.
        '''</summary>
        Friend ReadOnly Property IgnitionUnknown As String
            Get
                Return ResourceManager.GetString("IgnitionUnknown", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Interface COM: {0} não instalada.
        '''</summary>
        Friend ReadOnly Property InterfaceCOMNofFound As String
            Get
                Return ResourceManager.GetString("InterfaceCOMNofFound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Manual - Ligado.
        '''</summary>
        Friend ReadOnly Property LabelOn As String
            Get
                Return ResourceManager.GetString("LabelOn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Manual - Desligado.
        '''</summary>
        Friend ReadOnly Property LabelOnOff As String
            Get
                Return ResourceManager.GetString("LabelOnOff", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Em constante movimento.
        '''</summary>
        Friend ReadOnly Property Moving As String
            Get
                Return ResourceManager.GetString("Moving", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Ignição ligada está em movimento.
        '''</summary>
        Friend ReadOnly Property MovingIgnOn As String
            Get
                Return ResourceManager.GetString("MovingIgnOn", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string for the caption of error message boxes.
        '''</summary>
        Friend ReadOnly Property msgBoxCaptionError As String
            Get
                Return ResourceManager.GetString("msgBoxCaptionError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - O usuário cessou movimento.
        '''</summary>
        Friend ReadOnly Property NoMovement As String
            Get
                Return ResourceManager.GetString("NoMovement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Desligado. .
        '''</summary>
        Friend ReadOnly Property NormalDisconnected As String
            Get
                Return ResourceManager.GetString("NormalDisconnected", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - No Motion.
        '''</summary>
        Friend ReadOnly Property NormalNoMotion As String
            Get
                Return ResourceManager.GetString("NormalNoMotion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Normal - Desconhecido.
        '''</summary>
        Friend ReadOnly Property Unknown As String
            Get
                Return ResourceManager.GetString("Unknown", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Não existe arquivo XML selecionado, para visualizar por favor selecione um item do arquivo XML clicando nele.
        '''</summary>
        Friend ReadOnly Property Xml_select As String
            Get
                Return ResourceManager.GetString("Xml_select", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

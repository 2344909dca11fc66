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

        '''<summary>
        '''  Looks up a localized string similar to Erro na comunicação com o servidor (Web Service)..
        '''</summary>
        Friend ReadOnly Property webservices_exception As String
            Get
                Return ResourceManager.GetString("webservices_exception", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Atenção.
        '''</summary>
        Friend ReadOnly Property msgBoxCaption As String
            Get
                Return ResourceManager.GetString("msgBoxCaption", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Registro gravado com sucesso..
        '''</summary>
        Friend ReadOnly Property msgRecorded As String
            Get
                Return ResourceManager.GetString("msgRecorded", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to dd/MM/yyyy.
        '''</summary>
        Friend ReadOnly Property DateFormat2 As String
            Get
                Return ResourceManager.GetString("DateFormat2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to dd/MM/yyyy HH:mm:ss.
        '''</summary>
        Friend ReadOnly Property DateTimeFormat As String
            Get
                Return ResourceManager.GetString("DateTimeFormat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to {0:dd/MM/yyyy HH:mm:ss}.
        '''</summary>
        Friend ReadOnly Property RptDateTimeFormat As String
            Get
                Return ResourceManager.GetString("RptDateTimeFormat", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Página {0} de {1}.
        '''</summary>
        Friend ReadOnly Property RptPageNumbers As String
            Get
                Return ResourceManager.GetString("RptPageNumbers", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Carregando os dados do relatório....
        '''</summary>
        Friend ReadOnly Property frmHistorico_relatorio_dados As String
            Get
                Return ResourceManager.GetString("frmHistorico_relatorio_dados", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirma a alteração?.
        '''</summary>
        Friend ReadOnly Property confirma_alteracao As String
            Get
                Return ResourceManager.GetString("confirma_alteracao", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirma a exclusão?.
        '''</summary>
        Friend ReadOnly Property confirma_exclusao As String
            Get
                Return ResourceManager.GetString("confirma_exclusao", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirma a inclusão?.
        '''</summary>
        Friend ReadOnly Property confirma_inclusao As String
            Get
                Return ResourceManager.GetString("confirma_inclusao", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Deseja realmente fechar o programa?.
        '''</summary>
        Friend ReadOnly Property fechar_confirma As String
            Get
                Return ResourceManager.GetString("fechar_confirma", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Acesso negado: você não tem permissão para esta operação..
        '''</summary>
        Friend ReadOnly Property acesso_negado As String
            Get
                Return ResourceManager.GetString("acesso_negado", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Parâmetros inválidos. Preencha todos os campos..
        '''</summary>
        Friend ReadOnly Property parametro As String
            Get
                Return ResourceManager.GetString("parametro", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to &lt;Condição&gt;.
        '''</summary>
        Friend ReadOnly Property condition As String
            Get
                Return ResourceManager.GetString("condition", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Igual a.
        '''</summary>
        Friend ReadOnly Property equal As String
            Get
                Return ResourceManager.GetString("equal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Contém.
        '''</summary>
        Friend ReadOnly Property contains As String
            Get
                Return ResourceManager.GetString("contains", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to &lt;Selecione o campo&gt;.
        '''</summary>
        Friend ReadOnly Property search As String
            Get
                Return ResourceManager.GetString("search", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione o campo da pesquisa..
        '''</summary>
        Friend ReadOnly Property search_field As String
            Get
                Return ResourceManager.GetString("search_field", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Código.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_search_id As String
            Get
                Return ResourceManager.GetString("frmRoteiros_search_id", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Rota.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_search_route As String
            Get
                Return ResourceManager.GetString("frmRoteiros_search_route", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to A pé.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_cbotransmode1 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_cbotransmode1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Carro.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_cbotransmode2 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_cbotransmode2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Caminhão.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_cbotransmode3 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_cbotransmode3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ônibus.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_cbotransmode4 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_cbotransmode4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Evitar pedágio.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_cboPedagio1 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_cboPedagio1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Com pedágio.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_cboPedagio2 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_cboPedagio2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Não foi possível alterar a rota..
        '''</summary>
        Friend ReadOnly Property frmRoteiros_editar_erro As String
            Get
                Return ResourceManager.GetString("frmRoteiros_editar_erro", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirma a exclusão da rota?.
        '''</summary>
        Friend ReadOnly Property frmRoteiros_excluir_confirma As String
            Get
                Return ResourceManager.GetString("frmRoteiros_excluir_confirma", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Esta rota ainda não foi gravada; não há o que excluir..
        '''</summary>
        Friend ReadOnly Property frmRoteiros_excluir_nodata As String
            Get
                Return ResourceManager.GetString("frmRoteiros_excluir_nodata", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Não foi possível excluir a rota..
        '''</summary>
        Friend ReadOnly Property frmRoteiros_excluir_rv1 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_excluir_rv1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Recuperando as rotas....
        '''</summary>
        Friend ReadOnly Property frmRoteiros_fStatus_recovering As String
            Get
                Return ResourceManager.GetString("frmRoteiros_fStatus_recovering", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Gravando o ponto {0} da rota....
        '''</summary>
        Friend ReadOnly Property frmRoteiros_fStatus_routeitem As String
            Get
                Return ResourceManager.GetString("frmRoteiros_fStatus_routeitem", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Gravando a rota .
        '''</summary>
        Friend ReadOnly Property frmRoteiros_fStatus_saving As String
            Get
                Return ResourceManager.GetString("frmRoteiros_fStatus_saving", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Não foi possível gravar a rota..
        '''</summary>
        Friend ReadOnly Property frmRoteiros_gravar_erro As String
            Get
                Return ResourceManager.GetString("frmRoteiros_gravar_erro", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Informe o nome da rota..
        '''</summary>
        Friend ReadOnly Property frmRoteiros_gravar_req_name As String
            Get
                Return ResourceManager.GetString("frmRoteiros_gravar_req_name", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Já existe uma rota com este nome (código {0})..
        '''</summary>
        Friend ReadOnly Property frmRoteiros_gravar_rv1 As String
            Get
                Return ResourceManager.GetString("frmRoteiros_gravar_rv1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Informe o domínio e o endereço do servidor..
        '''</summary>
        Friend ReadOnly Property frmProxy_HostAddress As String
            Get
                Return ResourceManager.GetString("frmProxy_HostAddress", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Endereço IP do proxy inválido..
        '''</summary>
        Friend ReadOnly Property frmProxy_ip As String
            Get
                Return ResourceManager.GetString("frmProxy_ip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirma a exclusão do item selecionado?.
        '''</summary>
        Friend ReadOnly Property FrmCadMensagens_excluir_req As String
            Get
                Return ResourceManager.GetString("FrmCadMensagens_excluir_req", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione um item na lista..
        '''</summary>
        Friend ReadOnly Property FrmCadMensagens_selecionar As String
            Get
                Return ResourceManager.GetString("FrmCadMensagens_selecionar", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Item excluído..
        '''</summary>
        Friend ReadOnly Property FrmCadMensagens_Excluir_rv1 As String
            Get
                Return ResourceManager.GetString("FrmCadMensagens_Excluir_rv1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione um ponto de referência na lista..
        '''</summary>
        Friend ReadOnly Property frmPDIList_selectitem As String
            Get
                Return ResourceManager.GetString("frmPDIList_selectitem", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione um endereço na lista..
        '''</summary>
        Friend ReadOnly Property frmPDIFind_selectitem As String
            Get
                Return ResourceManager.GetString("frmPDIFind_selectitem", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Informe a rua ou a cidade do endereço..
        '''</summary>
        Friend ReadOnly Property frmpdifind_endereco As String
            Get
                Return ResourceManager.GetString("frmpdifind_endereco", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Esta cerca ainda não foi gravada; não há o que excluir..
        '''</summary>
        Friend ReadOnly Property frmPDI_excluir_novo As String
            Get
                Return ResourceManager.GetString("frmPDI_excluir_novo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione uma rota..
        '''</summary>
        Friend ReadOnly Property frmRotaObc_select_route As String
            Get
                Return ResourceManager.GetString("frmRotaObc_select_route", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione uma unidade..
        '''</summary>
        Friend ReadOnly Property frmRotaObc_select_unit As String
            Get
                Return ResourceManager.GetString("frmRotaObc_select_unit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione uma rota na lista..
        '''</summary>
        Friend ReadOnly Property frmRotaObc_selectitem_right As String
            Get
                Return ResourceManager.GetString("frmRotaObc_selectitem_right", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to O nome do grupo deve ter ao menos 3 caracteres..
        '''</summary>
        Friend ReadOnly Property frmContas_gravar_contas_req_conta As String
            Get
                Return ResourceManager.GetString("frmContas_gravar_contas_req_conta", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirma a exclusão do grupo?.
        '''</summary>
        Friend ReadOnly Property frmContas_excluir_contas_req As String
            Get
                Return ResourceManager.GetString("frmContas_excluir_contas_req", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Grupo excluído com sucesso..
        '''</summary>
        Friend ReadOnly Property frmContas_excluir_contas As String
            Get
                Return ResourceManager.GetString("frmContas_excluir_contas", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione um grupo na lista..
        '''</summary>
        Friend ReadOnly Property frmContas_excluir_contas_select As String
            Get
                Return ResourceManager.GetString("frmContas_excluir_contas_select", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Informe a marca..
        '''</summary>
        Friend ReadOnly Property frmvcl_marca_req As String
            Get
                Return ResourceManager.GetString("frmvcl_marca_req", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Informe o modelo..
        '''</summary>
        Friend ReadOnly Property frmvcl_modelo_req As String
            Get
                Return ResourceManager.GetString("frmvcl_modelo_req", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione ao menos uma condição..
        '''</summary>
        Friend ReadOnly Property frmObcConfig_btnRptSave_req_condition As String
            Get
                Return ResourceManager.GetString("frmObcConfig_btnRptSave_req_condition", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to O horário final deve ser posterior ao inicial..
        '''</summary>
        Friend ReadOnly Property frmObcConfig_btnRptSave_req_schedule As String
            Get
                Return ResourceManager.GetString("frmObcConfig_btnRptSave_req_schedule", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione ao menos um dia da semana..
        '''</summary>
        Friend ReadOnly Property frmObcConfig_btnRptSave_req_week As String
            Get
                Return ResourceManager.GetString("frmObcConfig_btnRptSave_req_week", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione ao menos uma ação..
        '''</summary>
        Friend ReadOnly Property frmObcConfig_btnRptSave_req_action As String
            Get
                Return ResourceManager.GetString("frmObcConfig_btnRptSave_req_action", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione ao menos uma cerca..
        '''</summary>
        Friend ReadOnly Property FrmRegraCerca_atribuir As String
            Get
                Return ResourceManager.GetString("FrmRegraCerca_atribuir", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione ao menos uma unidade..
        '''</summary>
        Friend ReadOnly Property frmGrupo_incluir_req2 As String
            Get
                Return ResourceManager.GetString("frmGrupo_incluir_req2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Selecione ao menos um item atribuído para remover..
        '''</summary>
        Friend ReadOnly Property frmGrupo_remover_req1 As String
            Get
                Return ResourceManager.GetString("frmGrupo_remover_req1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Confirma a remoção dos itens selecionados?.
        '''</summary>
        Friend ReadOnly Property frmGrupo_remover_req2 As String
            Get
                Return ResourceManager.GetString("frmGrupo_remover_req2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Digite a nova senha nos dois campos..
        '''</summary>
        Friend ReadOnly Property frmSenha_req_type As String
            Get
                Return ResourceManager.GetString("frmSenha_req_type", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to As senhas digitadas não conferem..
        '''</summary>
        Friend ReadOnly Property frmSenha_req_equal As String
            Get
                Return ResourceManager.GetString("frmSenha_req_equal", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to A senha deve ter ao menos 6 caracteres..
        '''</summary>
        Friend ReadOnly Property frmSenha_req_length As String
            Get
                Return ResourceManager.GetString("frmSenha_req_length", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

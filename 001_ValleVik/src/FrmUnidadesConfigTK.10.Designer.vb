Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NavBarItemGSMRetorno As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupID As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemIDModelo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemIDFirmware As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemIDProtocolo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemIDNumero As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemIDSenha As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemIDRepositorio As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemIDStatus As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupSensores As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemINPEstado As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPEstadoAnalogico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPTrabalho As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPDisparo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPAtraso As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPPulsos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPModoPanico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPPortaPanico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPIntervaloEventoPanico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemINPEstadoPanico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupSerial As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemSERDeteccao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSEREspera As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSEREventos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSERTaxa As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSERNMEA As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSERGSM As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupSMS As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemSMSOrigem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSMSNumeros As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSMSEspera As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupRastreamento As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemTRKModo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRKConfigurar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRKParametros As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRKVelocidade As DevExpress.XtraNavBar.NavBarItem
End Class

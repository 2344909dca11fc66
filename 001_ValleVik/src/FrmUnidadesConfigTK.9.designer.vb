Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControlConfiguracoes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents NavBarControl As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroupVideo As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemVideo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupEnergia As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemENModo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemENPortaIgnicao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemEnDistancia As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemENConfigurarTempos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemENConfigurarComportamento As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemEnTensao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemEnAlarmes As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemENMovimento As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupGPRS As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemGPRSConexao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSServidor1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSServidor2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSServidorDNS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGprsServidorAtualizacao As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSDemanda As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSTipoProt As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSSinc As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSEventos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSEspera As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSQualidade As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGprsAPN As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGPRSReenvio As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupGSM As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemGSMLBS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGSMCCID As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGSMEstado As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGSMIMEI As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGSMPIN As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGSMNumero As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemGsmSIM As DevExpress.XtraNavBar.NavBarItem
End Class

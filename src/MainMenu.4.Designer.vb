Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents NavPER32 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER33 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER34 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER39 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER40 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER38 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavHOLIDAY As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavTA04 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NavBarControl8 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup7 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavTA04_1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBCR02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBCR03 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPEP05 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRP02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRR02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPRP06 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents NavTA03B As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPR_PRP01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER50 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBCR03_EDIT As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavTA05 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPR_PED12_EDIT As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER24A As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER51 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER52 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavTA03B2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER53 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER54 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER06B As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER61 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents LblVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NavPER04B As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl9 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup8 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavPER62 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPED23 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPER64 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl10 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup9 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBCR03_LOCK As DevExpress.XtraNavBar.NavBarItem
End Class

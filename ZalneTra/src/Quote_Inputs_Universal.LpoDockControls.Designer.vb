Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents TargetTimer As Timer
    Friend WithEvents LpoGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sLpoImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cLpoImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LpoGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LpoLifetimeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LpoSinglePayLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LpoPay65Label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LpoPay20Label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LpoPay10Label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BenefitPeriodLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents PremiumPivotTableDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CommonEmployerDiscountGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CommonEmployerDiscountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cMmbContainer As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents cMmbListbox As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents cMlbContainer As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents cMlbListbox As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents sMmbContainer As DevExpress.XtraEditors.PopupContainerControl
End Class

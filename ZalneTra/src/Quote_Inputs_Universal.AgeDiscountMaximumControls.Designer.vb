Partial Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents ClientGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents gridProgress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents WarningImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents GridToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents DiscountsGroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sDiscountsImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cDiscountsImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ProducerDiscountGridButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents AssociationDiscountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProducerDiscountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AgeAttainedLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AgeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sAgeAttained As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cAgeAttained As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BirthdayLast30DaysLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents sAgeImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cAgeImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PolicyMax2Divider As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tPolicyMax2Label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mmbMaxDivider As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tMmbLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cMaxPickerButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents YearsLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MlbHeaderPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PolicyMaximumsPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sYears As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cYears As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PolicyMaxLabel As DevExpress.XtraEditors.LabelControl
End Class

Partial Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents cFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cPolicyMaxImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents aFullname As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents SavePdfDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RememberAgentCheckbox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
End Class

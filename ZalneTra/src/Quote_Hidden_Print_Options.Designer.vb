<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quote_Hidden_Print_Options
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkRemoveDarkReportBanners = New System.Windows.Forms.CheckBox()
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleCancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'chkRemoveDarkReportBanners
        '
        Me.chkRemoveDarkReportBanners.AutoSize = True
        Me.chkRemoveDarkReportBanners.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRemoveDarkReportBanners.Location = New System.Drawing.Point(22, 22)
        Me.chkRemoveDarkReportBanners.Name = "chkRemoveDarkReportBanners"
        Me.chkRemoveDarkReportBanners.Size = New System.Drawing.Size(250, 20)
        Me.chkRemoveDarkReportBanners.TabIndex = 0
        Me.chkRemoveDarkReportBanners.Text = "Remove the dark banners from reports"
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(104, 64)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(80, 27)
        Me.OkButton.TabIndex = 1
        Me.OkButton.Text = "OK"
        '
        'SimpleCancelButton
        '
        Me.SimpleCancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleCancelButton.Location = New System.Drawing.Point(192, 64)
        Me.SimpleCancelButton.Name = "SimpleCancelButton"
        Me.SimpleCancelButton.Size = New System.Drawing.Size(80, 27)
        Me.SimpleCancelButton.TabIndex = 2
        Me.SimpleCancelButton.Text = "Cancel"
        '
        'Quote_Hidden_Print_Options
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.SimpleCancelButton
        Me.ClientSize = New System.Drawing.Size(294, 106)
        Me.Controls.Add(Me.SimpleCancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.chkRemoveDarkReportBanners)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Quote_Hidden_Print_Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkRemoveDarkReportBanners As System.Windows.Forms.CheckBox
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleCancelButton As DevExpress.XtraEditors.SimpleButton
End Class

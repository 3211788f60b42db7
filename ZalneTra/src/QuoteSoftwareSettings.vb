''' <summary>
''' Holds the user's quoting defaults, remembered agent details, report and product toggles, and the
''' last main-window and dock layout as plain public fields. It has no logic of its own.
''' </summary>
Public Class QuoteSoftwareSettings
    Public DefaultLocationForQuotes As String
    Public DefaultApplicationState As MoORateEngine.Enums.State
    Public RememberAgentChecked As Boolean = False
    Public RememberAgentFullname As String
    Public RememberAgentPhoneNumber As String
    Public RememberAgentLicenseNumber As String
    Public RemoveDarkReportBanners As Boolean
    Public LastWindowState As System.Windows.Forms.FormWindowState
    Public LastWindowTop As Integer
    Public LastWindowLeft As Integer
    Public EnableProductWISE As Boolean = False
    Public LastWindowWidth As Integer
    Public LastWindowHeight As Integer
    Public LastDockVisibility As DevExpress.XtraBars.Docking.DockVisibility
    Public LastDockWidth As Integer
End Class

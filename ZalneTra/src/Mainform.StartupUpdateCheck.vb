Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.LookAndFeel
Imports System.Threading
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Skins
Imports Microsoft.Win32
Imports System.Xml

Partial Public Class Mainform
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function CheckToSeeIfThereIsANewVersion() As Boolean
        ' See if we already downloaded the auto update software and it's ready to be installed
        Dim autoUpdateFolder As String = Path.Combine(Quote_Utilities.getUserAppDataPathWithoutVersion(), "AutoUpdate")
        Dim AutoUpdateOperationFilename As String = "AutoUpdateOperation.xml"
        Dim AutoUpdateExeFilename As String = "ElbeVia Solutions Software Update.exe"
        Dim AutoUpdateWebSoftwareFilename As String = System.Configuration.ConfigurationManager.AppSettings("AutoUpdateWebSoftwareFilename")

        Dim AutoUpdateOperationFilenamePath As String = Path.Combine(autoUpdateFolder, AutoUpdateOperationFilename)
        Dim AutoUpdateExeFilenamePath As String = Path.Combine(autoUpdateFolder, AutoUpdateExeFilename)
        Dim AutoUpdateWebSoftwareFilenamePath As String = Path.Combine(autoUpdateFolder, AutoUpdateWebSoftwareFilename)

        ' Check to see if AutoUpdates are disabled in the config file
        Try
            If Not System.Configuration.ConfigurationManager.AppSettings("AutoUpdateDisabled") Is Nothing Then
                If System.Configuration.ConfigurationManager.AppSettings("AutoUpdateDisabled") Then
                    ' Bail out because we're disabling the auto-update feature - just return false
                    Return False
                End If
            End If

        Catch ex As Exception
            ' Probably the "AutoUpdateDisabled" value couldn't be read.  So let's just continue...
        End Try

        If File.Exists(AutoUpdateOperationFilenamePath) AndAlso File.Exists(AutoUpdateExeFilenamePath) AndAlso File.Exists(AutoUpdateWebSoftwareFilenamePath) AndAlso AutoUpdateIsReady() Then
            ' We already downloaded an update.  See if they want to install it now
            If MsgBox("There is an updated version of the software ready to be installed." & vbCrLf & vbCrLf & "Would you like to install the update now?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ElbeVia® Solutions") = MsgBoxResult.Yes Then
                ' Call the AutoUpdateSoftware File
                launchexe(AutoUpdateExeFilenamePath)
                Return True
            End If

        End If

        Return False

    End Function

End Class

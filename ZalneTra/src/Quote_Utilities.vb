Imports System
Imports System.IO
Imports System.Data.SqlClient
Imports System.Environment
Imports System.Reflection
Imports Microsoft.Win32

Module Quote_Utilities
    ''' <summary>
    ''' Extracts the agent guide PDF from the embedded resources into the temp folder and opens it
    ''' through the shell. The version in the file name keeps copies from different builds apart.
    ''' The generic organization gets one resource, and every other setting, including none, gets
    ''' the other.
    ''' </summary>
    Friend Sub launchAgentGuide()
        Dim spath As String = Path.GetTempPath()
        Dim sname As String = "ElbeVia Solutions Agent and Underwriting Guide for ElbeVia Secure and ElbeVia Custom v" & Application.ProductVersion & ".pdf"
        spath = Path.Combine(spath, sname)
        Try
            ' Deleting first forces a fresh copy; if a viewer still holds the file open, Delete
            ' throws and the catch below reports it.
            If (File.Exists(spath)) Then File.Delete(spath)
            If (Not File.Exists(spath)) Then
                If (Quote_Strings.isForGeneric) Then
                    CreateFileResource("ZalneTraAgentGuide.pdf", spath)
                Else
                    CreateFileResource("ZalneTraAgentGuideAIMGCUSA.pdf", spath)
                End If
            End If
            LaunchDoc(spath)
        Catch ex As Exception
            MsgBox("An error occurred while trying to open the Agent and Underwriting Guide.  The following message may assist technical support:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, Quote_Strings.APPNAMEDISPLAY)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Puts the updater in an AutoUpdate folder under the version-free app-data path, so its
    ''' location stays fixed across versions; every failure is swallowed, and callers get no signal.
    ''' </summary>
    Friend Sub ExtractSoftwareUpdateEXE()
        Dim spath As String = Path.Combine(getUserAppDataPathWithoutVersion(), "AutoUpdate")
        Dim sname As String = "ElbeVia Solutions Software Update.exe"
        spath = Path.Combine(spath, sname)
        Try
            If (File.Exists(spath)) Then File.Delete(spath)
            If (Not File.Exists(spath)) Then
                CreateFileResource("ElbeVia Solutions Software Update.exe", spath)
            End If
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' UseShellExecute makes Windows open the file with its associated application, which is what
    ''' lets a PDF path be started at all.
    ''' </summary>
    Friend Sub LaunchDoc(ByVal filename As String)
        Dim proci As ProcessStartInfo
        Try
            proci = New ProcessStartInfo
            proci.FileName = filename
            proci.UseShellExecute = True
            Process.Start(proci)
        Catch ex As Exception
            MsgBox("An error occurred while trying to start the Agent and Underwriting Guide.  The following message may assist technical support:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, Quote_Strings.APPNAMEDISPLAY)
        Finally
            proci = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Copies the resource to disk; the name is prefixed with "ZalneTra." because manifest resource
    ''' names carry that namespace. VB array bounds are inclusive, so the buffer holds 32769 bytes:
    ''' a 70000-byte resource is read as 32769, 32769 and 4462 bytes, then a zero read ends the
    ''' loop. A missing resource gives Nothing, the next Read throws, and the error goes to the caller.
    ''' </summary>
    Friend Sub CreateFileResource(ByVal resourcename As String, ByVal filename As String)
        Dim iBytesWritten As Integer
        Dim arrybuff(32768) As Byte
        Dim outinfo As FileStream
        Dim instream As Stream
        Dim ass As Assembly
        Try
            ass = Assembly.GetExecutingAssembly()
            outinfo = New FileStream(filename, FileMode.Create)
            instream = ass.GetManifestResourceStream("ZalneTra." & resourcename)
            iBytesWritten = instream.Read(arrybuff, 0, arrybuff.Length)
            Do While (iBytesWritten > 0)
                outinfo.Write(arrybuff, 0, iBytesWritten)
                iBytesWritten = instream.Read(arrybuff, 0, arrybuff.Length)
            Loop
        Finally
            If instream IsNot Nothing Then instream.Close()
            If outinfo IsNot Nothing Then outinfo.Close()
            instream = Nothing
            outinfo = Nothing
            ass = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Strips the trailing version folder: with a 7-character version, a path ending in a separator
    ''' plus that version loses its last 8 characters; any other path is returned unchanged.
    ''' </summary>
    Friend Function getUserAppDataPathWithoutVersion() As String
        Dim sString As String = Application.UserAppDataPath
        Dim sVersion As String = Application.ProductVersion
        If (sString.EndsWith(Path.DirectorySeparatorChar & sVersion)) Then sString = sString.Remove(sString.Length - sVersion.Length - 1, sVersion.Length + 1)
        Return sString
    End Function

    ''' <summary>
    ''' Returns this process's main module path, or an empty string on any failure.
    ''' </summary>
    Friend Function getProcessPathFilename() As String
        Dim sProcessPathFilename As String = ""
        Try
            Dim oCurProc As Process = Process.GetCurrentProcess()
            sProcessPathFilename = oCurProc.MainModule.FileName
        Catch ex As Exception
            sProcessPathFilename = ""
        End Try
        Return sProcessPathFilename
    End Function

    ''' <summary>
    ''' Goes one level up through ProcessExtensions.ParentProcess; any exception in the chain yields
    ''' an empty string, so callers must treat empty as unknown.
    ''' </summary>
    Friend Function getParentProcessPathFilename() As String
        Dim sProcessPathFilename As String = ""
        Try
            Dim oCurProc As Process = Process.GetCurrentProcess
            Dim oParentProc As Process = ProcessExtensions.ParentProcess(oCurProc)
            sProcessPathFilename = oParentProc.MainModule.FileName
        Catch ex As Exception
            sProcessPathFilename = ""
        End Try
        Return sProcessPathFilename
    End Function

    ''' <summary>
    ''' Goes two levels up, with the same empty-string result if either step fails.
    ''' </summary>
    Friend Function getParentParentProcessPathFilename() As String
        Dim sProcessPathFilename As String = ""
        Try
            Dim oCurProc As Process = Process.GetCurrentProcess
            Dim oParentProc As Process = ProcessExtensions.ParentProcess(oCurProc)
            Dim oParentParentProc As Process = ProcessExtensions.ParentProcess(oParentProc)
            sProcessPathFilename = oParentParentProc.MainModule.FileName
        Catch ex As Exception
            sProcessPathFilename = ""
        End Try
        Return sProcessPathFilename
    End Function

End Module

Imports System.Runtime.CompilerServices

Module ProcessExtensions
    ''' <summary>
    ''' Returns the process that started p. The parent id is read from the fourth field of
    ''' /proc/&lt;pid&gt;/stat ("pid (name) state ppid ..."), counted after the name's closing
    ''' bracket because the name may hold spaces. Where there is no /proc it returns Nothing.
    ''' </summary>
    <Extension()>
    Public Function ParentProcess(ByVal p As Process) As Process
        Dim stat As String = "/proc/" & p.Id & "/stat"
        If Not IO.File.Exists(stat) Then Return Nothing
        Dim s As String = IO.File.ReadAllText(stat)
        Dim fields As String() = s.Substring(s.LastIndexOf(")"c) + 2).Split(" "c)
        Return Process.GetProcessById(CInt(fields(1)))
    End Function
End Module

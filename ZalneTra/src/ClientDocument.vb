Imports System.Xml.Serialization

''' <summary>
''' One client's file: the client, spouse and agent named on it and all of the client's quotes. The
''' main form saves it with XmlSerializer as the client's .MCSQUOTE file and reads it back.
''' </summary>
Public Class ClientDocument
    Public Quotes As New List(Of Quote)
    ''' <summary>
    ''' Set by edits and cleared by saving or loading; it describes the open session, so it is not
    ''' written to the file.
    ''' </summary>
    <XmlIgnore()> Public Dirty As Boolean
    ''' <summary>
    ''' The client's folder and file name under the agent's folder.
    ''' </summary>
    Public FileAs As String = ""
    ''' <summary>
    ''' The number of the last "Quote nnn" description handed out.
    ''' </summary>
    Public NextQuoteId As Integer
    Public AgentInfo As New AgentInfo
    Public ClientInfo As New ClientInfo
    Public SpouseInfo As New PersonInfo
End Class

''' <summary>
''' A person named on a client document, as typed and as parsed into its parts.
''' </summary>
Public Class PersonInfo
    Public FullName As String
    Public FirstName As String
    Public MiddleName As String
    Public LastName As String
    Public DisplayAs As String
    Public FileAs As String = ""
End Class

Public Class ClientInfo
    Inherits PersonInfo
    Public Company As String
End Class

''' <summary>
''' The agent; the phone and licence numbers are also kept on their own in the agent's folder as
''' AgentInfoXML.xml.
''' </summary>
Public Class AgentInfo
    Inherits PersonInfo
    Public PhoneNumber As String
    Public LicenseNumber As String
End Class

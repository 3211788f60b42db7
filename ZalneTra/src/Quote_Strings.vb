Public Class Quote_Strings
    ''' <summary>
    ''' APPNAME is the plain form and APPNAMEDISPLAY adds the registered mark; window titles and
    ''' message-box captions in this code use the display form.
    ''' </summary>
    Public Const APPNAME = "ElbeVia Solutions"
    Public Const APPNAMEDISPLAY = "ElbeVia® Solutions"
    Public Const APPDEVPATH = "C:\example\software\projects\ltc\ElbeVia Solutions\ElbeVia Solutions\"
    Public Const APPDEVRATESPATH = "C:\example\software\projects\ltc\ElbeVia Solutions\ElbeVia Solutions\\Rates\"
    Public Const APPEXT = "MCSQUOTE"
    Public Const APPCOPYRIGHT = "Copyright © 2005-2019, Example Marketing Group and Sample Care Partners"
    Public Const APPCOPYRIGHTGENERIC = "Copyright © 2005-2019. This software is protected by copyright law and international treaties.  All rights reserved."

    ''' <summary>
    ''' Takes a state but ignores it, so every state gets the same word for the unlimited benefit
    ''' option.
    ''' </summary>
    Friend Shared Function getTextUnlimited(ByVal s As MoORateEngine.Enums.State) As String
        Return "Lifetime"
    End Function
    ''' <summary>
    ''' Likewise ignores the state and returns the same spouse label for every state.
    ''' </summary>
    Friend Shared Function getSpouse(ByVal s As MoORateEngine.Enums.State) As String
        Return "Partner"
    End Function

    ''' <summary>
    ''' Reads the MarketingOrganization app setting on every call; a missing key gives False, and
    ''' otherwise the value must equal the literal "aim".
    ''' </summary>
    Friend Shared Function isForAim() As Boolean
        Return (System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") IsNot Nothing AndAlso System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") = "aim")
    End Function
    ''' <summary>
    ''' Each of these checks compares against its own literal, so at most one of the five returns
    ''' True for a given setting, and all return False when the setting is absent or holds another
    ''' value.
    ''' </summary>
    Friend Shared Function isForDaldarix() As Boolean
        Return (System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") IsNot Nothing AndAlso System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") = "daldarix")
    End Function
    Friend Shared Function isForGcusa() As Boolean
        Return (System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") IsNot Nothing AndAlso System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") = "gcusa")
    End Function
    Friend Shared Function isForGeneric() As Boolean
        Return (System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") IsNot Nothing AndAlso System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") = "generic")
    End Function
    Friend Shared Function isForMoo() As Boolean
        Return (System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") IsNot Nothing AndAlso System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") = "moo")
    End Function
    Friend Shared Function isForTest() As Boolean
        Return (System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") IsNot Nothing AndAlso System.Configuration.ConfigurationManager.AppSettings("MarketingOrganization") = "test")
    End Function
End Class

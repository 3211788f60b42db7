''' <summary>
''' One quote of a client document: the rate engine's inputs, chosen options and premiums for the
''' client and the spouse, with the quote's name and dates.
''' </summary>
Public Class Quote
    Public Id As Guid
    Public Description As String
    Public CreateDate As Date = Now
    Public ModifyDate As Date = CreateDate
    Public ProductVersion As String
    Public ClientInputs As New MoORateEngine.Inputs
    Public SpouseInputs As New MoORateEngine.Inputs
    Public ClientOptions As New MoORateEngine.Inputs
    Public SpouseOptions As New MoORateEngine.Inputs
    Public ClientPremium As New MoORateEngine.Outputs
    Public SpousePremium As New MoORateEngine.Outputs
End Class

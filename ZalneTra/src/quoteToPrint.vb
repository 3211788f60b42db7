''' <summary>
''' Holds the print settings for one quote: the insured inputs, the agent and client names, and
''' flags choosing which report pages and page decorations appear.
''' </summary>
Public Class quoteToPrint

    Public c1_input As MoORateEngine.Inputs
    ''' <summary>
    ''' c2_input may be Nothing for a single-insured quote.
    ''' </summary>
    Public c2_input As MoORateEngine.Inputs
    ''' <summary>
    ''' quoteState is set neither by the constructor nor by copy.
    ''' </summary>
    Public quoteName, quoteState As String
    Public quoteBoth, show_cover_page, show_quote_page, show_alternate_1, _
           show_alternate_2, show_inflation_projection, show_cost_of_waiting, show_break_even, _
           show_inflation_all As Boolean
    Public agent_name, agent_phone, agent_license, client_1_first_name, client_1_last_name, client_2_first_name, client_2_last_name As String

    Public showWatermark, showBlackBands, showFDICDisclosure As Boolean

    ''' <summary>
    ''' c1_input must not be Nothing, because its Partners value is read. By default only the quote
    ''' page is shown, black bands and the FDIC disclosure are on, and the watermark is off.
    ''' </summary>
    Public Sub New(ByVal c1_input As MoORateEngine.Inputs, Optional ByVal c2_input As MoORateEngine.Inputs = Nothing, Optional ByVal quotename As String = "", Optional ByVal agentname As String = "", Optional ByVal agentphone As String = "", Optional ByVal client1firstname As String = "Client 1", Optional ByVal client1lastname As String = "", Optional ByVal client2firstname As String = "Client 2", Optional ByVal client2lastname As String = "", Optional ByVal agentlicense As String = "")

        Me.c1_input = c1_input
        Me.c2_input = c2_input
        Me.quoteName = quotename
        quoteBoth = True
        ' quoteBoth stays True only with a second input and a Partners value other than OneInsured
        ' or None.
        If c2_input Is Nothing Or c1_input.Partners = MoORateEngine.Enums.Partners.OneInsured Or c1_input.Partners = MoORateEngine.Enums.Partners.None Then quoteBoth = False
        show_cover_page = False
        show_quote_page = True
        show_alternate_1 = False
        show_alternate_2 = False
        show_inflation_projection = False
        show_cost_of_waiting = False
        show_break_even = False
        show_inflation_all = False
        agent_name = agentname
        agent_phone = agentphone
        agent_license = agentlicense
        client_1_first_name = client1firstname
        ' An explicitly empty first name becomes "Client1", without the space that the optional
        ' default "Client 1" has.
        If client1firstname = "" Then client_1_first_name = "Client1"
        client_1_last_name = client1lastname
        client_2_first_name = client2firstname
        If client2firstname = "" Then client_2_first_name = "Client2"
        client_2_last_name = client2lastname
        showWatermark = False
        showBlackBands = True
        showFDICDisclosure = True
    End Sub

    ''' <summary>
    ''' Copies every setting from qt except quoteState. The Inputs objects are shared by reference,
    ''' not duplicated, so later changes to them show through both instances.
    ''' </summary>
    Public Sub copy(ByVal qt As quoteToPrint)
        Me.c1_input = qt.c1_input
        Me.c2_input = qt.c2_input
        Me.quoteName = qt.quoteName
        Me.agent_name = qt.agent_name
        Me.agent_phone = qt.agent_phone
        Me.agent_license = qt.agent_license
        Me.client_1_first_name = qt.client_1_first_name
        Me.client_1_last_name = qt.client_1_last_name
        Me.client_2_first_name = qt.client_2_first_name
        Me.client_2_last_name = qt.client_2_last_name
        Me.quoteBoth = qt.quoteBoth
        Me.show_alternate_1 = qt.show_alternate_1
        Me.show_alternate_2 = qt.show_alternate_2
        Me.show_cost_of_waiting = qt.show_cost_of_waiting
        Me.show_break_even = qt.show_break_even
        Me.show_inflation_all = qt.show_inflation_all
        Me.show_cover_page = qt.show_cover_page
        Me.show_inflation_projection = qt.show_inflation_projection
        Me.show_quote_page = qt.show_quote_page
        Me.showWatermark = qt.showWatermark
        Me.showBlackBands = qt.showBlackBands
        Me.showFDICDisclosure = qt.showFDICDisclosure
    End Sub
End Class

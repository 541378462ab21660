' Stand-in for the betting application's COM library (BettingAssistantCom): the data types
' that its server hands to the program. The real library can't be had here.
Namespace BettingAssistantCom.Application

    Public Class BfSport
        Public sport As String
        Public sportId As Integer
    End Class

    Public Class BfEvent
        Public eventId As Integer
        Public eventName As String
        Public exchangeId As Integer
        Public isMarket As Boolean
        Public startTime As Date
    End Class

    Public Class Price
        Public marketId As Integer
        Public selection As String
        Public backOdds1 As Double
        Public layOdds1 As Double
        Public inPlay As Boolean
        Public suspended As Boolean
        Public closed As Boolean
        Public totalMatched As Double
    End Class

    ''' <summary>A bet as the application reports it: status U unmatched, M matched, S settled,
    ''' V void, C cancelled; the profit or loss once settled (0 before); the average price
    ''' matched.</summary>
    Public Class BetDetail
        Public betStatus As String
        Public profitAndLoss As Double
        Public avgPrice As Double
    End Class

End Namespace

' Stand-in for the empty BettingCom namespace that laysystemsettings.vb imports.
Namespace BettingCom
    Friend Class Placeholder
    End Class
End Namespace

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

    ''' <summary>The betting application's COM server.</summary>
    Public Class ComClass
        Public tabIndex As Integer
        Public ReadOnly Property baVersion As String
            Get
                Return ""
            End Get
        End Property
        Public ReadOnly Property marketId As Integer
            Get
                Return 0
            End Get
        End Property
        Public Function getSports() As Object()
            Return New Object() {}
        End Function
        Public Function getEvents(ByVal id As Integer) As Object()
            Return New BfEvent() {}
        End Function
        Public Sub openMarket(ByVal marketId As Integer, ByVal exchangeId As Integer)
        End Sub
        Public Function getPrices() As Object()
            Return New Object() {}
        End Function
        Public Function getBet(ByVal betRef As String, ByVal exchangeId As Integer) As BetDetail
            Return Nothing
        End Function
    End Class

    Public Class BetDetail
        Public betStatus As String
        Public profitAndLoss As Double
    End Class

End Namespace

' Stand-in for the empty BettingCom namespace that laysystemsettings.vb imports.
Namespace BettingCom
    Friend Class Placeholder
    End Class
End Namespace

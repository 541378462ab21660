' Stand-in for the betting application's COM server (BettingAssistantCom.Application.ComClass),
' which can't run here: a simulated host. It reads its sports, events, markets and runners with
' prices from markets.txt beside this library, keeps the market the program opened, takes bets on
' it and settles each bet from its runner's result in that file after a few polls.
Imports System.Collections.Generic
Imports System.IO

Namespace BettingAssistantCom.Application

    Public Class ComClass
        ''' <summary>Polls of a matched bet (getBet) before it settles.</summary>
        Public Const SettleAfter As Integer = 3
        ''' <summary>The application tab the program drives; this host has one market view.</summary>
        Public tabIndex As Integer

        Private Class Node
            Public Id, Exchange As Integer, Parents() As String, Name As String, Start As Date, IsMarket As Boolean
        End Class
        Private Class Runner
            Public Market As Integer, Name, Result As String, Back, Lay, Matched As Double
        End Class
        Private Class Bet
            Public Runner As Runner, Lay As Boolean, Odds, Stake, Price As Double, Status As String, Polls As Integer
        End Class

        Private sports As List(Of BfSport)
        Private ReadOnly nodes As New List(Of Node)
        Private ReadOnly runners As New List(Of Runner)
        Private ReadOnly bets As New Dictionary(Of String, Bet)
        Private ReadOnly closed As New HashSet(Of Integer)
        Private shown As Integer

        ''' <summary>Reads markets.txt once; market start times count from the next whole minute.</summary>
        Private Sub Load()
            If sports IsNot Nothing Then Return
            Dim file As String = Path.Combine(Path.GetDirectoryName(GetType(ComClass).Assembly.Location), "markets.txt")
            Dim t0 As Date = Date.Now.Date.AddMinutes(Math.Floor(Date.Now.TimeOfDay.TotalMinutes) + 1)
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            sports = New List(Of BfSport)
            For Each line As String In IO.File.ReadAllLines(file)
                Dim f() As String = line.Split("|"c)
                If f(0) = "S" Then
                    sports.Add(New BfSport With {.sportId = CInt(f(1)), .sport = f(2)})
                ElseIf f(0) = "E" Then
                    nodes.Add(New Node With {.Id = CInt(f(1)), .Parents = f(2).Split(","c), .Name = f(3), .Exchange = CInt(f(4)), .IsMarket = f(5) <> "", .Start = If(f(5) = "", Nothing, t0.AddMinutes(Double.Parse(f(5), inv)))})
                ElseIf f(0) = "R" Then
                    runners.Add(New Runner With {.Market = CInt(f(1)), .Name = f(2), .Back = Double.Parse(f(3), inv), .Lay = Double.Parse(f(4), inv), .Matched = Double.Parse(f(5), inv), .Result = f(6)})
                End If
            Next
        End Sub

        Private Function Market(ByVal id As Integer) As Node
            Load()
            Return nodes.Find(Function(n) n.Id = id AndAlso n.IsMarket)
        End Function

        Public ReadOnly Property baVersion As String
            Get
                Load()
                Return "1.0.0.00x01"
            End Get
        End Property

        ''' <summary>The market the host shows (0 before one is opened).</summary>
        Public ReadOnly Property marketId As Integer
            Get
                Return shown
            End Get
        End Property

        Public Function getSports() As Object()
            Load()
            Return sports.ToArray()
        End Function

        ''' <summary>The events and markets under an id; for a market id, one row with eventId 0.</summary>
        Public Function getEvents(ByVal id As Integer) As Object()
            Dim m As Node = Market(id)
            If m IsNot Nothing Then Return New BfEvent() {New BfEvent With {.eventId = 0, .eventName = m.Name, .exchangeId = m.Exchange, .isMarket = True, .startTime = m.Start}}
            Return nodes.FindAll(Function(n) Array.IndexOf(n.Parents, CStr(id)) >= 0).ConvertAll(Function(n) New BfEvent With {.eventId = n.Id, .eventName = n.Name, .exchangeId = n.Exchange, .isMarket = n.IsMarket, .startTime = n.Start}).ToArray()
        End Function

        Public Sub openMarket(ByVal marketId As Integer, ByVal exchangeId As Integer)
            If Market(marketId) Is Nothing Then Throw New ArgumentException("No market " & marketId)
            shown = marketId
        End Sub

        ''' <summary>The shown market's runners; in play from its start, closed once a bet on it has settled.</summary>
        Public Function getPrices() As Object()
            Dim m As Node = Market(shown)
            If m Is Nothing Then Return New Price() {}
            Return runners.FindAll(Function(r) r.Market = shown).ConvertAll(Function(r) New Price With {.marketId = shown, .selection = r.Name, .backOdds1 = r.Back, .layOdds1 = r.Lay, .totalMatched = r.Matched, .inPlay = Date.Now >= m.Start, .closed = closed.Contains(shown)}).ToArray()
        End Function

        ''' <summary>Places a back ("B") or lay ("L") bet on a runner of the shown market; returns its reference.</summary>
        Public Function placeBet(ByVal selection As String, ByVal betType As String, ByVal odds As Double, ByVal stake As Double) As String
            Dim r As Runner = runners.Find(Function(x) x.Market = shown AndAlso String.Equals(x.Name, selection, StringComparison.OrdinalIgnoreCase))
            If r Is Nothing OrElse closed.Contains(shown) OrElse stake <= 0 Then Throw New InvalidOperationException("Bet refused: " & selection)
            Dim b As New Bet With {.Runner = r, .Lay = betType = "L", .Odds = odds, .Stake = stake, .Status = "U"}
            Dim ref As String = CStr(1001 + bets.Count)
            bets.Add(ref, b)
            Match(b)
            Return ref
        End Function

        ''' <summary>Matches an unmatched bet at the runner's price when that is as good as asked.</summary>
        Private Sub Match(ByVal b As Bet)
            Dim p As Double = If(b.Lay, b.Runner.Lay, b.Runner.Back)
            If b.Status = "U" AndAlso p > 0 AndAlso If(b.Lay, b.Odds >= p, b.Odds <= p) Then b.Status = "M" : b.Price = p
        End Sub

        Public Sub updateBet(ByVal betRef As String, ByVal odds As Double)
            Dim b As Bet = bets(betRef)
            b.Odds = odds
            Match(b)
        End Sub

        Public Sub cancelBet(ByVal betRef As String)
            If bets(betRef).Status = "U" Then bets(betRef).Status = "C"
        End Sub

        ''' <summary>A bet's state; each poll of a matched bet counts, and after SettleAfter polls it
        ''' settles from its runner's result (and the market closes).</summary>
        Public Function getBet(ByVal betRef As String, ByVal exchangeId As Integer) As BetDetail
            Dim b As Bet = Nothing
            If betRef Is Nothing OrElse Not bets.TryGetValue(betRef, b) Then Return New BetDetail With {.betStatus = ""}
            If b.Status = "M" Then
                b.Polls += 1
                If b.Polls >= SettleAfter Then
                    b.Status = If(b.Runner.Result = "V", "V", "S")
                    closed.Add(b.Runner.Market)
                End If
            End If
            Dim pl As Double = 0
            If b.Status = "S" Then
                Dim won As Boolean = (b.Runner.Result = "W") Xor b.Lay
                pl = Math.Round(If(won, If(b.Lay, b.Stake, b.Stake * (b.Price - 1)), -If(b.Lay, b.Stake * (b.Price - 1), b.Stake)), 2)
            End If
            Return New BetDetail With {.betStatus = b.Status, .profitAndLoss = pl, .avgPrice = b.Price}
        End Function
    End Class

End Namespace

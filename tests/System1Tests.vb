''' <summary>
''' The market list, System 1 and betfairapi's other calls against the stand-in, and the rules they
''' rest on.
''' </summary>
Public Class System1Tests

    ''' <summary>
    ''' Runner ids add the digits 1, 2 and 3 to the market id, so 2001 has 20011, 20012 and 20013.
    ''' The second runner has only a back price, the third only a lay, and the start is
    ''' Clock(minutes) from now.
    ''' </summary>
    Private Shared Function Market(id As Integer, name As String, minutes As Double, Optional status As String = "ACTIVE") As String
        Return "<market id=""" & id & """ name=""" & name & """ time=""" & Clock(minutes) & """ status=""" & status & """>" &
               "<runner id=""" & id & "1"" name=""Trap One"" back=""3.5"" lay=""3.6"" />" &
               "<runner id=""" & id & "2"" name=""Trap Two"" back=""5"" />" &
               "<runner id=""" & id & "3"" name=""Trap Three"" lay=""8.4"" /></market>"
    End Function

    Private Shared Function Card(ParamArray markets() As String) As String
        Return "<eventType id=""4339"" name=""Greyhound - Todays Card"">" & String.Join("", markets) & "</eventType>"
    End Function

    ''' <summary>
    ''' Loads the data file again on every call, so it sees bets written since the last read.
    ''' </summary>
    Private Shared Function PlacedBets(marketId As Integer) As List(Of XmlElement)
        Return Data().SelectNodes("//bet[@market='" & marketId & "']").Cast(Of XmlElement).ToList()
    End Function

    ''' <summary>
    ''' The clock is an hour behind, so a market 56.5 minutes ago starts in 3.5 minutes: System 1's
    ''' Phase 1.
    ''' </summary>
    <Fact>
    Public Sub TheMarketListLeavesOutFcAusAndTooSoonAndSystem1BacksEveryRunner()
        ' Only 2001 and 2005 may be listed: 2002 and 2003 are dropped for their (FC) and (AUS)
        ' names, and 2004 because on the hour-behind clock it started 30 minutes ago. Each item
        ' reads id-name.
        Reset(Card(Market(2001, "Romford A1", -56.5), Market(2002, "Hove (FC)", 30), Market(2003, "Sandown (AUS)", 30),
                   Market(2004, "Hove A2", -90), Market(2005, "Hove A3", 30)))
        Dim f = Open()
        Try
            f.RefreshMarkets()
            Assert.Equal({"2001", "2005"}, f.cboMarket.Items.Cast(Of String).Select(Function(item) item.Split("-"c)(0)))
            Assert.EndsWith("-Romford A1", CStr(f.cboMarket.Items(0)))
            f.StartSystem1()
            ' System 1 updates its text by itself, so the test polls for it; each of the three
            ' runners should then have an unmatched back at 10.
            WaitFor(Function() f.txtSystem1.Text = "Phase 1 - Backs 3, Lays 0")
            Assert.Equal("Phase 1 - Backs 3, Lays 0", f.txtSystem1.Text)
            Dim bets = PlacedBets(2001)
            Assert.Equal(3, bets.Count)
            Assert.All(bets, Sub(b) Assert.Equal("U", b.GetAttribute("status")))
            Assert.All(bets, Sub(b) Assert.Equal(10, CDbl(b.GetAttribute("price"))))
            ' A new System1 for the same market must load the three backs again and serialize them
            ' with the market's id.
            Dim s As New System1(2001)
            s.LoadData()
            Assert.Equal(3, s.mybacks.Count)
            Assert.Contains("<marketId>2001</marketId>", s.Serialize())

            Dim d = Data()
            ' Closing 2001 and moving its time 90 minutes back leaves the form to drop it on its
            ' own, and the selection should move to 2005.
            CType(d.SelectSingleNode("//market[@id='2001']"), XmlElement).SetAttribute("status", "CLOSED")
            CType(d.SelectSingleNode("//market[@id='2001']"), XmlElement).SetAttribute("time", Clock(-90))
            d.Save(DataFile)
            WaitFor(Function() f.cboMarket.Items.Count = 1)
            Assert.Equal("2005", f.cboMarket.Text.Split("-"c)(0))

            d = Data()
            CType(d.SelectSingleNode("//market[@id='2005']"), XmlElement).SetAttribute("status", "CLOSED")
            CType(d.SelectSingleNode("//market[@id='2005']"), XmlElement).SetAttribute("time", Clock(-90))
            d.Save(DataFile)
            ' Once no market is left the list empties and Timer2 should be off; Finally also turns
            ' the timer off in case an assertion failed earlier.
            WaitFor(Function() f.cboMarket.Items.Count = 0)
            Application.DoEvents()
            Assert.Empty(f.cboMarket.Items)
            Assert.False(f.Timer2.Enabled)
        Finally
            f.Timer2.Enabled = False
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub BetfairApiReadsPricesPlacesAndCancelsBets()
        Reset(Card(Market(2001, "Romford A1", 30)))
        Dim api As New betfairapi
        api.Login("demo", "demo")
        Dim summary As New BFGlobalService.MarketSummary With {.marketId = 2001}

        ' Runner 20011's back 3.5 and lay 3.6 come from Market; in the compressed prices the third
        ' runner, which has no back price, reads 0.
        Dim prices = api.GetMarketPrices(summary)
        Assert.Equal(3.5, prices.runnerPrices(0).bestPricesToBack(0).price)
        Assert.Equal(3.6, prices.runnerPrices(0).bestPricesToLay(0).price)
        Dim compressed = api.GetMarketPricesCompressed(summary)
        Assert.Equal(2001, compressed.marketId)
        Assert.Equal({20011, 20012, 20013}, compressed.runnerPrices.Take(3).Select(Function(r) r.selectionId))
        Assert.Equal({3.5, 5, 0}, compressed.runnerPrices.Take(3).Select(Function(r) r.bestPricesToBack(0).price))
        Assert.NotEmpty(Directory.GetFiles("C:/persist/mp", "2001-*.txt"))

        ' One lay on 20012 and two backs on 20011 and 20013 make three bets for 2001 in the data
        ' file; cancelling the lay marks it C there.
        Dim one = api.PlaceBet(2001, 2, 4.5, BFExchangeService.BetTypeEnum.L, 20012)
        Assert.Equal(BFExchangeService.PlaceBetsResultEnum.OK, one.betResults(0).resultCode)
        Dim several = api.PlaceBets(2001, 2, 6, {20011, 20013})
        Assert.Equal(2, several.betResults.Length)
        Assert.All(several.betResults, Sub(r) Assert.Equal(BFExchangeService.PlaceBetsResultEnum.OK, r.resultCode))
        Assert.Equal(3, PlacedBets(2001).Count)

        Assert.Equal(BFExchangeService.APIErrorEnum.OK, api.GetBetLite(one.betResults(0).betId).header.errorCode)
        api.CancelBet(one.betResults(0).betId)
        Assert.Equal("C", Data().SelectSingleNode("//bet[@id='" & one.betResults(0).betId & "']/@status").Value)
    End Sub

    <Fact>
    Public Sub GetPriceStepsDownToTheLadder()
        Dim s As New System1(1)
        ' Each result is at or below its input: 5.65 gives 5.6, and 33.7 gives 32 rather than 33,
        ' so at that height the ladder's step is wider than 1.
        Assert.Equal(5.3, s.GetPrice(5.37))
        Assert.Equal(1.23, s.GetPrice(1.234))
        Assert.Equal(5.6, s.GetPrice(5.65))
        Assert.Equal(15, s.GetPrice(15.3))
        Assert.Equal(32, s.GetPrice(33.7))
    End Sub

    <Fact>
    Public Sub ParseCompressedPricesReadsRunnersInactiveMarketsAndEmptyPrices()
        Dim api As New betfairapi
        ' In this string runners follow ':' and their price groups are separated by '|'. Runner 47
        ' reads back 2.5 and lay 2.6, runner 48 with empty groups reads zeros, and the array
        ' should hold 31 entries.
        Dim mp = api.ParseCompressedPrices("2001~GBP~ACTIVE~0~1:47~x|2.5~y|2.6~z:48~0||")
        Assert.Equal("ACTIVE", api.marketstat)
        Assert.Equal(31, mp.runnerPrices.Length)
        Assert.Equal({47, 48}, mp.runnerPrices.Take(2).Select(Function(r) r.selectionId))
        Assert.Equal({2.5, 2.6}, {mp.runnerPrices(0).bestPricesToBack(0).price, mp.runnerPrices(0).bestPricesToLay(0).price})
        Assert.Equal({0.0, 0.0}, {mp.runnerPrices(1).bestPricesToBack(0).price, mp.runnerPrices(1).bestPricesToLay(0).price})
        ' With 32 runners, index 31 must hold selection 32.
        mp = api.ParseCompressedPrices("2001~GBP~ACTIVE~0~1" & String.Concat(Enumerable.Range(1, 32).Select(Function(i) ":" & i & "~0|2~1|3~1")))
        Assert.Equal(32, mp.runnerPrices(31).selectionId)
        ' An INACTIVE market sets marketstat but leaves the back prices Nothing even though runner
        ' data is present.
        mp = api.ParseCompressedPrices("2001~GBP~INACTIVE~0~1:47~x|2.5~y|2.6~z")
        Assert.Equal("INACTIVE", api.marketstat)
        Assert.Null(mp.runnerPrices(0).bestPricesToBack)
    End Sub

    ''' <summary>
    ''' Seconds to the off, on the clock an hour behind: 300 or more waits, then Phase 1 from 299,
    ''' Phase 2 from 89 and Phase 3 once it is past.
    ''' </summary>
    <Fact>
    Public Sub System1PhasesFollowTheTimeToTheOff()
        ' Each offset sits 12 seconds off a boundary on the hour-behind clock: -54.8 leaves 312
        ' seconds (Waiting), -55.2 leaves 288 (Phase 1), -58.7 leaves 78 (Phase 2), and -60.2 is
        ' 12 seconds past the off (Phase 3).
        For Each c In {Tuple.Create(-55.0 + 0.2, "Waiting"), Tuple.Create(-55.0 - 0.2, "Phase 1"),
                       Tuple.Create(-58.5 - 0.2, "Phase 2"), Tuple.Create(-60.0 - 0.2, "Phase 3")}
            ' Each case starts from a fresh data file, and a single Tick with the demo credentials
            ' should set SystemState.
            Reset(Card(Market(2001, "Romford A1", c.Item1)))
            Dim s As New System1(2001) With {.username = "demo", .password = "demo"}
            s.Tick()
            Assert.Equal(c.Item2, s.SystemState)
        Next
    End Sub

End Class

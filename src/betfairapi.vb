''' <summary>
''' Wraps two web service proxies: the global service handles login and event lookups, and the
''' exchange service handles markets, prices and bets. Login must run first. It stores the login
''' response, whose session token every later request copies into its header, and it points the
''' exchange proxy at one of two configured URLs. Event lookup chains a name to a parent id and then
''' to events. Fetching compressed prices saves the raw string to disk and parses it into
''' MarketPrices, leaving the market status in marketstat and the response header in lastheader. Two
''' of the calls retry once after a pause when throttled.
''' </summary>
Public Class betfairapi
    Public bfgs As New BFGlobalService.BFGlobalService
    Private bfes As New BFExchangeService.BFExchangeService
    ''' <summary>
    ''' Set by Login. Every request method reads its session token, so until Login has run those
    ''' methods fail on a null reference.
    ''' </summary>
    Public bfgs_loginresp As BFGlobalService.LoginResp
    ''' <summary>
    ''' Header of the most recent compressed price response, set even when that call reports an
    ''' error.
    ''' </summary>
    Public lastheader As BFExchangeService.APIResponseHeader
    ''' <summary>
    ''' Holds ACTIVE or INACTIVE, as decided from the header of the last compressed price string
    ''' parsed.
    ''' </summary>
    Public marketstat As String

    ''' <summary>
    ''' productid goes into the login request, while country only picks the exchange URL below.
    ''' </summary>
    Public Sub Login(ByVal username As String, ByVal password As String, Optional ByVal productid As Integer = 82, Optional ByVal country As String = "GB")
        Dim req As New BFGlobalService.LoginReq
        req.username = username
        req.password = password
        req.productId = productid

        ' The response is stored whole, and later methods take header.sessionToken from it.
        bfgs_loginresp = bfgs.login(req)

        ' set correct betfair url.
        If country = "AUS" Then
            ' Reached only when country is exactly AUS; GB and every other value use the setting
            ' in the Else branch.
            bfes.Url = My.Settings.BFAlerts_BFExchangeService_BFExchangeService_AUS
        Else
            bfes.Url = My.Settings.BFAlerts_BFExchangeService_BFExchangeService
        End If

    End Sub

    ''' <summary>
    ''' Returns the id of the first active event type whose name equals name. With no match the loop
    ''' ends and the function returns Integer's default 0, which GetEventsByName then passes on to
    ''' GetEvents.
    ''' </summary>
    Function GetEventParentIDByName(ByVal name As String) As Integer
        Dim req As New BFGlobalService.GetEventTypesReq
        Dim res As BFGlobalService.GetEventTypesResp
        req.header = New BFGlobalService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken
        res = bfgs.getActiveEventTypes(req)
        Dim evType As BFGlobalService.EventType
        For Each evType In res.eventTypeItems
            If evType.name = name Then
                GetEventParentIDByName = evType.id
                Exit Function
            End If
        Next
    End Function

    Public Function GetEvents(ByVal eventParentId As Integer) As BFGlobalService.GetEventsResp

        Dim req As New BFGlobalService.GetEventsReq
        Dim resp As BFGlobalService.GetEventsResp

        req.header = New BFGlobalService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken
        req.eventParentId = eventParentId

        resp = bfgs.getEvents(req)
        Return resp
    End Function

    ''' <summary>
    ''' Makes two round trips: one to resolve the name to a parent id, one to fetch that parent's
    ''' events.
    ''' </summary>
    Public Function GetEventsByName(ByVal name As String) As BFGlobalService.GetEventsResp

        Dim eventParentID As Integer
        eventParentID = GetEventParentIDByName(name)

        Dim resp As BFGlobalService.GetEventsResp
        resp = GetEvents(eventParentID)
        Return resp
    End Function

    Function GetMarket(ByVal marketid As Integer) As BFExchangeService.GetMarketResp

        Dim req As New BFExchangeService.GetMarketReq
        Dim resp As BFExchangeService.GetMarketResp

        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken
        req.marketId = marketid
        resp = bfes.getMarket(req)
        ' On a throttle error the call waits 5 seconds and retries exactly once, and the second
        ' response is returned whatever its error code.
        If resp.header.errorCode = BFExchangeService.APIErrorEnum.EXCEEDED_THROTTLE Then
            System.Threading.Thread.Sleep(5000)
            resp = bfes.getMarket(req)
        End If

        Return resp
    End Function

    Function GetMarketPrices(ByVal market As BFGlobalService.MarketSummary) As BFExchangeService.MarketPrices 'uncompressed prices
        Dim req As New BFExchangeService.GetMarketPricesReq
        Dim resp As BFExchangeService.GetMarketPricesResp

        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken
        req.marketId = market.marketId
        resp = bfes.getMarketPrices(req)
        ' API_ERROR only raises a message box; execution continues and resp.marketPrices is
        ' returned as the service supplied it.
        If resp.errorCode = BFExchangeService.GetMarketPricesErrorEnum.API_ERROR Then
            MsgBox("API Error")
        End If
        Return resp.marketPrices
    End Function

    Sub Save(ByVal x As String, ByVal n As String)
        ' The path is C:\persist\ plus n, so n may carry a subfolder such as mp\. That folder must
        ' already exist, and an existing file of the same name is overwritten.
        Dim tw As New IO.StreamWriter("C:\persist\" & n)
        tw.Write(x)
        tw.Close()
    End Sub

    Function GetMarketPricesCompressed(ByVal market As BFGlobalService.MarketSummary) As BFExchangeService.MarketPrices
        Dim req As New BFExchangeService.GetMarketPricesCompressedReq
        Dim resp As BFExchangeService.GetMarketPricesCompressedResp
        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken
        req.marketId = market.marketId

        resp = bfes.getMarketPricesCompressed(req)
        ' Stored before the error check, so callers can inspect the header even when Nothing is
        ' returned.
        lastheader = resp.header

        ' On success the raw string is saved as mp\<marketId>-<hhmmss>.txt. Because hh is the
        ' 12-hour clock, market 123 at 14:05:09 gives mp\123-020509.txt, and two fetches of one
        ' market in the same second, or twelve hours apart at the same clock time, share a name.
        If resp.errorCode = BFExchangeService.GetMarketPricesErrorEnum.API_ERROR Then
            Return Nothing
        Else

            ' dump to file, for debug
            Save(resp.marketPrices, "mp\" & market.marketId & "-" & Format(Now, "hhmmss") & ".txt")

            Dim mp As BFExchangeService.MarketPrices
            mp = ParseCompressedPrices(resp.marketPrices)
            ' The parser never sets marketId, so it is copied from the summary here.
            mp.marketId = market.marketId
            Return mp
        End If
    End Function

    ''' <summary>
    ''' Parses a header part up to the first colon, then one colon-separated part per runner, each
    ''' holding pipe-separated groups whose fields split on tildes. Only the first field of each of
    ''' the first three groups is read.
    ''' </summary>
    Function ParseCompressedPrices(ByVal mp As String) As BFExchangeService.MarketPrices

        Dim oresp As New BFExchangeService.GetMarketPricesResp
        oresp.marketPrices = New BFExchangeService.MarketPrices

        Dim runner As String
        Dim rv() As String, pv() As String, pg() As String
        Dim linectr As Integer

        ' There are at least 31 slots, and one for each ":"-separated part. Each gets an empty
        ' RunnerPrices, so slots past the last parsed runner hold empty objects rather than Nothing.
        oresp.marketPrices.runnerPrices = Array.CreateInstance(GetType(BFExchangeService.RunnerPrices), Math.Max(31, Split(mp, ":").Length))

        For n = 0 To oresp.marketPrices.runnerPrices.Length - 1
            oresp.marketPrices.runnerPrices(n) = New BFExchangeService.RunnerPrices
        Next

        linectr = 0

        ' Escaped separators are swapped for words first so the Split calls below do not break on
        ' them; they are not turned back afterwards.
        mp = Replace(mp, "\:", "colon")
        mp = Replace(mp, "\|", "pipe")
        mp = Replace(mp, "\~", "tilde")

        Dim ch As Integer
        ' If mp has no colon, ch is 0, mh is empty and the status check below yields INACTIVE.
        ch = InStr(mp, ":")
        Dim mh As String = Left(mp, ch)

        ' The header's status field is read. Any other status returns the empty runners, and no
        ' runner is parsed.
        If InStr(mh, "~ACTIVE~") Then
            marketstat = "ACTIVE"
        Else
            marketstat = "INACTIVE"
            Return oresp.marketPrices
        End If

        ' Drops the header and its colon, so rv holds only runner parts.
        mp = Mid(mp, ch + 1)

        ' The slot count came from splitting the unescaped string including the header, so it
        ' exceeds the runner count here and linectr stays within the array.
        rv = Split(mp, ":")

        For Each runner In rv
            pv = Split(runner, "|")
            pg = Split(pv(0), "~")
            ' Example: runner text 47~x|2.5~100|2.6~80 gives selectionId 47, back price 2.5 and
            ' lay price 2.6. The string-to-number conversion here and below is implicit.
            oresp.marketPrices.runnerPrices(linectr).selectionId = pg(0)

            pg = Split(pv(1), "~")
            oresp.marketPrices.runnerPrices(linectr).bestPricesToBack = Array.CreateInstance(GetType(BFExchangeService.Price), 1)
            oresp.marketPrices.runnerPrices(linectr).bestPricesToBack(0) = New BFExchangeService.Price
            ' An empty back price becomes 0, and each runner gets exactly one back Price and one
            ' lay Price.
            If pg(0) = "" Then pg(0) = 0
            oresp.marketPrices.runnerPrices(linectr).bestPricesToBack(0).price = pg(0)

            pg = Split(pv(2), "~")
            oresp.marketPrices.runnerPrices(linectr).bestPricesToLay = Array.CreateInstance(GetType(BFExchangeService.Price), 1)
            oresp.marketPrices.runnerPrices(linectr).bestPricesToLay(0) = New BFExchangeService.Price
            ' The lay price follows the same empty-to-0 rule as the back price.
            If pg(0) = "" Then
                oresp.marketPrices.runnerPrices(linectr).bestPricesToLay(0).price = 0
            Else
                oresp.marketPrices.runnerPrices(linectr).bestPricesToLay(0).price = pg(0)
            End If
            linectr += 1

        Next
        Return oresp.marketPrices
    End Function

    ''' <summary>
    ''' Cancels one bet. The function has no declared return type, so the CancelBetsResp comes back
    ''' as Object.
    ''' </summary>
    Public Function CancelBet(ByVal betid As Long)
        Dim req As New BFExchangeService.CancelBetsReq
        Dim resp As BFExchangeService.CancelBetsResp

        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken

        req.bets = Array.CreateInstance(GetType(BFExchangeService.CancelBets), 1)
        req.bets(0) = New BFExchangeService.CancelBets
        req.bets(0).betId = betid
        resp = bfes.cancelBets(req)

        Return resp

    End Function

    Public Function PlaceBet(ByVal marketid As Integer, ByVal stake As Double, ByVal price As Double, ByVal betType As BFExchangeService.BetTypeEnum, ByVal selectionId As Integer) As BFExchangeService.PlaceBetsResp
        Dim req As New BFExchangeService.PlaceBetsReq
        Dim resp As BFExchangeService.PlaceBetsResp

        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken

        req.bets = Array.CreateInstance(GetType(BFExchangeService.PlaceBets), 1)
        req.bets(0) = New BFExchangeService.PlaceBets
        req.bets(0).selectionId = selectionId
        req.bets(0).marketId = marketid
        ' stake fills both bspLiability and size, and category E with persistence NONE is fixed
        ' for every bet placed through this class.
        req.bets(0).bspLiability = stake
        req.bets(0).price = price
        req.bets(0).betCategoryType = BFExchangeService.BetCategoryTypeEnum.E
        req.bets(0).betPersistenceType = BFExchangeService.BetPersistenceTypeEnum.NONE
        req.bets(0).size = stake
        req.bets(0).betType = betType
        resp = bfes.placeBets(req)

        Return resp
    End Function

    ''' <summary>
    ''' Builds one bet per selection id, all sharing market, stake and price, and sends them in a
    ''' single request. betType is not assigned, so each bet carries the enum's default value, and
    ''' an empty array sends a request with no bets.
    ''' </summary>
    Public Function PlaceBets(ByVal marketid As Integer, ByVal stake As Double, ByVal price As Double, ByVal selectionId() As Integer) As BFExchangeService.PlaceBetsResp
        Dim req As New BFExchangeService.PlaceBetsReq
        Dim resp As BFExchangeService.PlaceBetsResp

        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken

        req.bets = Array.CreateInstance(GetType(BFExchangeService.PlaceBets), selectionId.Length)

        Dim ctr As Integer = 0
        For Each s As Integer In selectionId
            req.bets(ctr) = New BFExchangeService.PlaceBets
            req.bets(ctr).selectionId = s
            req.bets(ctr).marketId = marketid
            req.bets(ctr).bspLiability = stake
            req.bets(ctr).price = price
            req.bets(ctr).betCategoryType = BFExchangeService.BetCategoryTypeEnum.E
            req.bets(ctr).betPersistenceType = BFExchangeService.BetPersistenceTypeEnum.NONE
            req.bets(ctr).size = stake
            ctr = ctr + 1
        Next

        resp = bfes.placeBets(req)

        Return resp
    End Function

    Public Function GetBetHistory(Optional ByVal BetStatus As BFExchangeService.BetStatusEnum = BFExchangeService.BetStatusEnum.M) As BFExchangeService.GetBetHistoryResp
        Dim req As New BFExchangeService.GetBetHistoryReq
        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken

        req.betTypesIncluded = BetStatus
        req.detailed = True
        ' The range runs from today's date with no time part to now, so only bets placed today are
        ' requested, capped at 100 and ordered by placed date.
        req.placedDateFrom = Format(Now, "yyyy-MM-dd")
        req.placedDateTo = Now()
        req.recordCount = 100
        req.sortBetsBy = BFExchangeService.BetsOrderByEnum.PLACED_DATE
        ' A one-slot array whose element is left Nothing.
        req.marketTypesIncluded = Array.CreateInstance(GetType(Nullable(Of BFExchangeService.MarketTypeEnum)), 1)

        Dim resp As BFExchangeService.GetBetHistoryResp
        resp = bfes.getBetHistory(req)
        ' Throttling here waits 30 seconds rather than the 5 used in GetMarket, then retries once.
        If resp.header.errorCode = BFExchangeService.APIErrorEnum.EXCEEDED_THROTTLE Then
            System.Threading.Thread.Sleep(30000)
            resp = bfes.getBetHistory(req)
        End If
        Return resp

    End Function

    ''' <summary>
    ''' Sends a single request with no retry and returns the response as is.
    ''' </summary>
    Public Function GetBetLite(ByVal betId As Long) As BFExchangeService.GetBetLiteResp
        Dim req As New BFExchangeService.GetBetLiteReq
        Dim resp As BFExchangeService.GetBetLiteResp

        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken
        req.betId = betId
        resp = bfes.getBetLite(req)
        Return resp
    End Function

    Public Function GetBet(ByVal betId As Long) As BFExchangeService.GetBetResp
        Dim req As New BFExchangeService.GetBetReq
        Dim resp As BFExchangeService.GetBetResp

        req.header = New BFExchangeService.APIRequestHeader
        req.header.sessionToken = bfgs_loginresp.header.sessionToken

        req.betId = betId

        resp = bfes.getBet(req)

        Return resp
    End Function

End Class

' Stands in for Betfair's global v3 service and exchange v5 service (UK and Australian): SOAP 1.1
' document/literal wrapped, every answer computed from the data file. Fields are unqualified; array
' items are in the types namespace, as the client's XmlSerializer reads them.
Partial Public Class StandInServer
    Private Const GNS As String = "http://www.betfair.com/publicapi/v3/BFGlobalService/"
    Private Const XNS As String = "http://www.betfair.com/publicapi/v5/BFExchangeService/"
    Private Const GTNS As String = "http://www.betfair.com/publicapi/types/global/v3/"
    Private Const XTNS As String = "http://www.betfair.com/publicapi/types/exchange/v5/"
    Private ReadOnly sessions As New HashSet(Of String)()
    ' The call being answered (one at a time, under gate): its writer, the data file, the exchange.
    Private w As XmlWriter, data As XmlDocument, exch As String, tns As String

    Private Function Betfair(body As String, svc As String, exchange As String) As Byte()
        Dim op = Operation(body)
        Dim name = op.LocalName
        If (svc = GNS) <> (name = "login" OrElse name = "getActiveEventTypes" OrElse name = "getEvents") Then Throw New Exception("Unsupported operation " & name)
        Dim req = If(ChildEl(op, "request"), ChildEl(op, Nothing))
        Dim tok = Child(ChildEl(req, "header"), "sessionToken")
        SyncLock gate
            exch = exchange
            tns = If(svc = GNS, GTNS, XTNS)
            data = New XmlDocument()
            data.PreserveWhitespace = True
            data.Load(dataPath)
            Dim changed = False
            Dim reply = Envelope(
                Sub(x)
                    w = x
                    w.WriteStartElement("n", name & "Response", svc)
                    w.WriteStartElement("n", "Result", svc)
                    If name = "login" Then
                        Login(req)
                    ElseIf tok Is Nothing OrElse Not sessions.Contains(tok) Then
                        Header("NO_SESSION", Nothing)
                        E("errorCode", "API_ERROR")
                    Else
                        Header("OK", tok)
                        Select Case name
                            Case "getActiveEventTypes" : EventTypes()
                            Case "getEvents" : Events(Child(req, "eventParentId"))
                            Case "getBet", "getBetLite" : GetBet(Child(req, "betId"), name = "getBetLite")
                            Case "getBetHistory" : BetHistory(req)
                            Case "getMarket" : GetMarket(Child(req, "marketId"))
                            Case "getMarketPrices" : Prices(Child(req, "marketId"))
                            Case "getMarketPricesCompressed" : Compressed(Child(req, "marketId"))
                            Case "placeBets" : changed = PlaceBets(ChildEl(req, "bets"))
                            Case "cancelBets" : changed = CancelBets(ChildEl(req, "bets"))
                            Case Else : Throw New Exception("Unsupported operation " & name)
                        End Select
                    End If
                    Done()
                    Done()
                End Sub)
            If changed Then data.Save(dataPath)
            Return reply
        End SyncLock
    End Function

    Private Sub E(name As String, value As String)
        If value Is Nothing Then
            w.WriteStartElement(name, "")
            w.WriteAttributeString("xsi", "nil", XSI, "true")
            Done()
        Else
            w.WriteElementString(name, "", value)
        End If
    End Sub

    Private Function D(t As Date) As String
        Return t.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private Function N(x As Double) As String
        Return x.ToString(CultureInfo.InvariantCulture)
    End Function

    Private Sub Item(typeName As String)
        w.WriteStartElement("t", typeName, tns)
    End Sub

    Private Sub Open(name As String)
        w.WriteStartElement(name, "")
    End Sub

    Private Sub Done()
        w.WriteEndElement()
    End Sub

    Private Sub Header(code As String, tok As String)
        Open("header")
        E("errorCode", code)
        E("minorErrorCode", Nothing)
        E("sessionToken", tok)
        E("timestamp", D(Date.Now))
        Done()
    End Sub

    Private Function Find(nodes As IEnumerable, id As String) As XmlElement
        For Each e As XmlElement In nodes
            If id IsNot Nothing AndAlso A(e, "id") = id.Trim() Then Return e
        Next
        Return Nothing
    End Function

    Private Function FindMarket(id As String) As XmlElement
        Return Find(data.SelectNodes("//market"), id)
    End Function

    ' Finds the market and writes the call's errorCode: OK or INVALID_MARKET.
    Private Function MarketOr(id As String) As XmlElement
        Dim m = FindMarket(id)
        E("errorCode", If(m Is Nothing, "INVALID_MARKET", "OK"))
        Return m
    End Function

    ' The items of a request array, nil or empty ones too: a bet with no market is an invalid market.
    Private Function Items(arr As XmlElement) As List(Of XmlElement)
        Dim list As New List(Of XmlElement)()
        If arr IsNot Nothing Then
            For Each c As XmlNode In arr.ChildNodes
                Dim e = TryCast(c, XmlElement)
                If e IsNot Nothing Then list.Add(e)
            Next
        End If
        Return list
    End Function

    Private Function FindRunner(m As XmlElement, id As String) As XmlElement
        Return If(m Is Nothing, Nothing, Find(m.SelectNodes("runner"), id))
    End Function

    ' The bets of one exchange ("GB" when the bet names none).
    Private Function Bets() As List(Of XmlElement)
        Dim list As New List(Of XmlElement)()
        For Each b As XmlElement In data.SelectNodes("//bet")
            If String.Equals(A(b, "exchange", "GB"), exch, StringComparison.OrdinalIgnoreCase) Then list.Add(b)
        Next
        Return list
    End Function

    Private Sub Login(req As XmlElement)
        Dim u = Child(req, "username"), p = Child(req, "password")
        Dim ok = False
        For Each acc As XmlElement In data.SelectNodes("//account")
            If u IsNot Nothing AndAlso p IsNot Nothing AndAlso A(acc, "username") = u AndAlso A(acc, "password") = p Then ok = True
        Next
        If ok Then
            ' Tokens stay valid for the life of this process and validUntil is never enforced,
            ' whereas Betfair ends sessions after a period of inactivity.
            Dim tok = Guid.NewGuid().ToString("N")
            sessions.Add(tok)
            Header("OK", tok)
            ' Always GBP in this stub, whatever the account; Betfair's login returns the currency
            ' of the account that logged in.
            E("currency", "GBP")
            E("errorCode", "OK")
            E("validUntil", D(Date.Now.AddDays(1)))
        Else
            Header("OK", Nothing)
            E("errorCode", "INVALID_USERNAME_OR_PASSWORD")
        End If
    End Sub

    Private Sub EventTypes()
        Dim ets = data.SelectNodes("//eventType")
        Open("eventTypeItems")
        For Each et As XmlElement In ets
            Item("EventType")
            E("id", A(et, "id"))
            E("name", A(et, "name"))
            Done()
        Next
        Done()
        E("errorCode", If(ets.Count > 0, "OK", "NO_RESULTS"))
    End Sub

    Private Sub Events(parent As String)
        Dim et = Find(data.SelectNodes("//eventType"), parent)
        Dim markets = If(et Is Nothing, New List(Of XmlElement)(), et.SelectNodes("market").Cast(Of XmlElement)().ToList())
        E("errorCode", If(markets.Count > 0, "OK", "NO_RESULTS"))
        ' Always empty here, so markets sit directly under the event type; Betfair's getEvents
        ' lists child events in eventItems, and navigation goes through them.
        w.WriteElementString("eventItems", "", "")
        E("eventParentId", If(parent, "0"))
        Open("marketItems")
        For Each m In markets
            Item("MarketSummary")
            E("eventTypeId", A(m.ParentNode, "id"))
            E("marketId", A(m, "id"))
            E("marketName", A(m, "name"))
            E("startTime", D(TimeOf(A(m, "time", "00:00"))))
            Done()
        Next
        Done()
    End Sub

    ' A bet: the field "bet" (item = False) or an item of an array.
    Private Sub WriteBet(b As XmlElement, item As Boolean)
        If item Then Me.Item("Bet") Else Open("bet")
        Dim m = FindMarket(A(b, "market"))
        Dim r = FindRunner(m, A(b, "selection"))
        Dim price = Num(b, "price"), matched = Num(b, "matched")
        E("avgPrice", N(If(b.HasAttribute("avgPrice"), Num(b, "avgPrice"), If(matched > 0, price, 0))))
        E("betId", A(b, "id"))
        E("betStatus", A(b, "status", "U"))
        E("betType", A(b, "type", "B"))
        E("fullMarketName", A(b, "marketName", A(m, "name")))
        E("marketId", A(b, "market", "0"))
        E("matchedSize", N(matched))
        E("placedDate", D(TimeOf(A(b, "placed", "00:00"))))
        E("price", N(price))
        E("profitAndLoss", N(Num(b, "profit")))
        E("remainingSize", N(Num(b, "remaining")))
        E("selectionId", A(b, "selection", "0"))
        E("selectionName", A(b, "selectionName", A(r, "name")))
        Done()
    End Sub

    Private Sub GetBet(id As String, lite As Boolean)
        Dim b = Find(Bets(), id)
        E("errorCode", If(b Is Nothing, "BET_ID_INVALID", "OK"))
        If b Is Nothing Then Return
        If Not lite Then
            WriteBet(b, False)
            Return
        End If
        Open("betLite")
        E("betId", A(b, "id"))
        E("betStatus", A(b, "status", "U"))
        E("matchedSize", N(Num(b, "matched")))
        E("remainingSize", N(Num(b, "remaining")))
        Done()
    End Sub

    Private Function ParseTime(s As String, def As Date) As Date
        If String.IsNullOrEmpty(s) Then Return def
        Return XmlConvert.ToDateTime(s, XmlDateTimeSerializationMode.Local)
    End Function

    Private Sub BetHistory(req As XmlElement)
        Dim st = If(Child(req, "betTypesIncluded"), "M")
        Dim from = ParseTime(Child(req, "placedDateFrom"), Date.MinValue)
        Dim till = ParseTime(Child(req, "placedDateTo"), Date.MaxValue)
        Dim max = CInt(If(Child(req, "recordCount"), "0"))
        Dim sel As New List(Of XmlElement)()
        For Each b In Bets()
            Dim s = A(b, "status", "U")
            Dim t = TimeOf(A(b, "placed", "00:00"))
            If (s = st OrElse (st = "MU" AndAlso (s = "M" OrElse s = "U"))) AndAlso t >= from AndAlso t <= till Then
                Dim i = sel.Count
                While i > 0 AndAlso TimeOf(A(sel(i - 1), "placed", "00:00")) > t
                    i -= 1
                End While
                sel.Insert(i, b)
            End If
        Next
        If max > 0 AndAlso sel.Count > max Then sel.RemoveRange(max, sel.Count - max)
        Open("betHistoryItems")
        For Each b In sel
            WriteBet(b, True)
        Next
        Done()
        E("errorCode", If(sel.Count > 0, "OK", "NO_RESULTS"))
    End Sub

    Private Sub GetMarket(id As String)
        Dim m = MarketOr(id)
        If m Is Nothing Then Return
        Open("market")
        E("eventTypeId", A(m.ParentNode, "id"))
        E("marketId", A(m, "id"))
        E("marketStatus", A(m, "status", "ACTIVE"))
        E("marketTime", D(TimeOf(A(m, "time", "00:00"))))
        E("name", A(m, "name"))
        Open("runners")
        For Each r As XmlElement In m.SelectNodes("runner")
            Item("Runner")
            E("name", A(r, "name"))
            E("selectionId", A(r, "id"))
            Done()
        Next
        Done()
        Done()
    End Sub

    ' Total matched on a selection, and the price of the last matched bet on it in the file (0: none).
    Private Sub Traded(m As XmlElement, r As XmlElement, ByRef total As Double, ByRef last As Double)
        total = 0 : last = 0
        For Each b In Bets()
            If A(b, "market") = A(m, "id") AndAlso A(b, "selection") = A(r, "id") AndAlso Num(b, "matched") > 0 Then
                total += Num(b, "matched")
                last = Num(b, "price")
            End If
        Next
    End Sub

    Private Sub PriceList(name As String, r As XmlElement, side As String)
        w.WriteStartElement(name, "")
        If A(r, side) <> "" Then
            Item("Price")
            E("price", A(r, side))
            Done()
        End If
        Done()
    End Sub

    Private Sub Prices(id As String)
        Dim m = MarketOr(id)
        If m Is Nothing Then Return
        Open("marketPrices")
        E("marketId", A(m, "id"))
        E("marketStatus", A(m, "status", "ACTIVE"))
        Open("runnerPrices")
        For Each r As XmlElement In m.SelectNodes("runner")
            Item("RunnerPrices")
            PriceList("bestPricesToBack", r, "back")
            PriceList("bestPricesToLay", r, "lay")
            E("selectionId", A(r, "id"))
            Done()
        Next
        Done()
        Done()
    End Sub

    Private Function Esc(s As String) As String
        Return s.Replace("\", "\\").Replace(":", "\:").Replace("|", "\|").Replace("~", "\~")
    End Function

    ' The compressed form read by betfairapi.ParseCompressedPrices: market header, then one
    ' "selection~order~matched~last|back~amount~L~1|lay~amount~B~1" record per runner, joined by ":".
    Private Sub Compressed(id As String)
        Dim m = MarketOr(id)
        If m Is Nothing Then Return
        Dim millis = CLng((Date.UtcNow - New Date(1970, 1, 1)).TotalMilliseconds)
        Dim sb As New StringBuilder()
        sb.Append(Esc(A(m, "id")) & "~GBP~" & Esc(A(m, "status", "ACTIVE")) & "~0~1~~true~5.0~" & millis & "~~N")
        Dim i = 0
        For Each r As XmlElement In m.SelectNodes("runner")
            Dim total, last As Double
            Traded(m, r, total, last)
            sb.Append(":" & Esc(A(r, "id")) & "~" & i & "~" & N(total) & "~" & If(last > 0, N(last), ""))
            sb.Append("|" & If(A(r, "back") = "", "", Esc(A(r, "back")) & "~" & N(Num(r, "backAmount")) & "~L~1"))
            sb.Append("|" & If(A(r, "lay") = "", "", Esc(A(r, "lay")) & "~" & N(Num(r, "layAmount")) & "~B~1"))
            i += 1
        Next
        E("marketPrices", sb.ToString())
    End Sub

    Private Function PlaceBets(arr As XmlElement) As Boolean
        Dim changed = False
        E("errorCode", "OK")
        Open("betResults")
        For Each p In Items(arr)
            Dim m = FindMarket(Child(p, "marketId"))
            Dim r = FindRunner(m, Child(p, "selectionId"))
            Dim code = "OK", id = "0"
            ' Only the market, the selection and the market's status are checked here. Price and
            ' size are stored as sent, whereas Betfair rejects prices and sizes it does not
            ' accept.
            If m Is Nothing Then
                code = "INVALID_MARKET"
            ElseIf r Is Nothing Then
                code = "INVALID_SELECTION"
            ElseIf A(m, "status", "ACTIVE") <> "ACTIVE" Then
                code = "EVENT_CLOSED"
            Else
                Dim maxId As Long = 0
                For Each b As XmlElement In data.SelectNodes("//bet")
                    maxId = Math.Max(maxId, Long.Parse(A(b, "id", "0")))
                Next
                id = CStr(maxId + 1)
                Dim size = If(Child(p, "size"), "0")
                ' Every new bet is stored unmatched with nothing matched, whatever the runner's
                ' prices; on Betfair a bet is matched at once as far as opposing offers allow.
                Dim nb = data.CreateElement("bet")
                Dim kv = {"id", id, "exchange", exch, "market", A(m, "id"), "selection", A(r, "id"),
                          "marketName", exch & " / " & A(m, "name"), "selectionName", A(r, "name"),
                          "type", If(Child(p, "betType"), "B"), "status", "U", "price", If(Child(p, "price"), "0"),
                          "matched", "0", "remaining", size,
                          "placed", Date.Now.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)}
                For k = 0 To kv.Length - 1 Step 2
                    nb.SetAttribute(kv(k), kv(k + 1))
                Next
                AddBet(nb)
                changed = True
            End If
            Item("PlaceBetsResult")
            E("betId", id)
            E("resultCode", code)
            E("success", If(code = "OK", "true", "false"))
            Done()
        Next
        Done()
        Return changed
    End Function

    ' Appended after the last element of the root, keeping the file's indentation.
    Private Sub AddBet(nb As XmlElement)
        Dim root = data.DocumentElement
        If TypeOf root.LastChild Is XmlWhitespace Then
            root.InsertBefore(nb, root.LastChild)
            root.InsertBefore(data.CreateWhitespace(vbLf & "  "), nb)
        Else
            root.AppendChild(nb)
        End If
    End Sub

    Private Function CancelBets(arr As XmlElement) As Boolean
        Dim changed = False
        E("errorCode", "OK")
        Open("betResults")
        For Each c In Items(arr)
            Dim id = If(Child(c, "betId"), "0")
            Dim b = Find(Bets(), id)
            Dim ok = b IsNot Nothing AndAlso A(b, "status", "U") = "U"
            If ok Then
                b.SetAttribute("status", "C")
                b.SetAttribute("remaining", "0")
                changed = True
            End If
            Item("CancelBetsResult")
            E("betId", id)
            E("resultCode", If(ok, "OK", "BET_NOT_CANCELLED"))
            E("success", If(ok, "true", "false"))
            Done()
        Next
        Done()
        Return changed
    End Function
End Class

' Drives automatic betting on one market. Each Tick logs in, fetches the market and sets
' SystemState to a phase from the seconds left before its start time. On the first tick outside
' "Waiting" with no backs held, it backs every runner at stake and startingprice, and keeps each
' accepted bet in mybacks keyed by selection id. Persist writes every back and lay to its own XML
' file under path\persist\marketId, and LoadData reads those files back into new Collections.
' GetPrice rounds a price down onto a tick ladder, and CheckGB tests whether matched backs have
' fully matched lays.
Imports BFAlerts.BFExchangeService
Imports System.IO
Imports System.Xml.Serialization
Imports System.Xml
Imports System.Text

Public Class System1
    Dim bf As New betfairapi
    Public username As String
    Public password As String
    Public marketId As Long
    Public SystemState As String

    Public market As BFExchangeService.Market
    Public stake As Double = 2
    Public startingprice As Double = 9
    ' Kept as files of their own by Persist: a Collection can't be serialized.
    <XmlIgnore()> Public mybacks As Collection
    <XmlIgnore()> Public mylays As Collection
    Public offset = 1
    Public path As String
    Public LastError As String
    ''' <summary>
    ''' Tick compares the market time against this value (local time less one hour), not against
    ''' Now.
    ''' </summary>
    Public Function GetNow() As DateTime
        GetNow = DateAdd(DateInterval.Hour, -1, Now)
    End Function

    Public Sub Tick()
        Dim now As DateTime
        Dim trg As Boolean = False
        LastError = ""
        ' Logs in again on every tick, before the market is fetched.
        bf.Login(username, password, 82, "GB")
        Dim mr As BFExchangeService.GetMarketResp
        mr = bf.GetMarket(marketId)

        ' A failed fetch keeps the market from the previous tick, so the tick stops here only if
        ' no market has been fetched yet, and then nothing is persisted.
        If mr.errorCode = BFExchangeService.GetMarketErrorEnum.OK Then
            market = mr.market
        End If
        If market Is Nothing Then
            Exit Sub
        End If

        If Not market Is Nothing Then
            ' Any status other than ACTIVE sets Finished. Nothing resets that state, so every
            ' later tick exits at the next check without changing state or persisting.
            If market.marketStatus <> MarketStatusEnum.ACTIVE Then
                SystemState = "Finished"
            End If
        End If

        If SystemState = "Finished" Then Exit Sub

        now = GetNow()

        ' Example: a market time 120 seconds ahead of GetNow falls under 300 but not under 90, so
        ' this is Phase 1 with offset 2. At 300 seconds or more, SystemState keeps its value,
        ' which starts as "Waiting".
        If DateDiff(DateInterval.Second, now, market.marketTime) < 0 Then
            SystemState = "Phase 3"
            If offset <> 1 Then
                offset = 1
                trg = True
            End If
        ElseIf DateDiff(DateInterval.Second, now, market.marketTime) < 90 Then
            SystemState = "Phase 2"
            If offset <> 1 Then
                offset = 1
                trg = True
            End If
        ElseIf DateDiff(DateInterval.Second, now, market.marketTime) < 300 Then
            SystemState = "Phase 1"
            If offset <> 2 Then
                offset = 2
                trg = True
            End If
        End If

        ' Initial backs are placed only while mybacks is empty. Once any back has been accepted,
        ' later ticks place none, even for runners whose bets were refused.
        If SystemState <> "Waiting" Then
            If mybacks.Count() = 0 Then
                For Each r As Runner In market.runners
                    Dim pr As BFExchangeService.PlaceBetsResp

                    pr = bf.PlaceBet(marketId, stake, startingprice, BetTypeEnum.B, r.selectionId)
                    If pr.errorCode = BFExchangeService.PlaceBetsErrorEnum.OK Then 'success!
                        ' Only the first entry of betResults is checked for the bet on this
                        ' runner.
                        If pr.betResults(0).resultCode = BFExchangeService.PlaceBetsResultEnum.OK Then

                            Dim b As New mybet2
                            b.betResult = pr.betResults(0)
                            b.betId = pr.betResults(0).betId
                            b.selectionID = r.selectionId
                            b.startingprice = Me.startingprice
                            mybacks.Add(b, b.selectionID)
                        Else
                            ' Messages build up one line per refused runner, since LastError is
                            ' cleared only at the start of each tick.
                            LastError = LastError & "Error placing inital back bet (" & pr.betResults(0).resultCode & ")" & vbCrLf
                        End If

                    Else
                        LastError = LastError & "Error placing inital back bet (" & pr.errorCode & ")" & vbCrLf
                    End If
                Next

            End If
        End If
        Persist()
    End Sub

    ''' <summary>
    ''' Backs with some size still unmatched are skipped. A fully matched back makes the result
    ''' False when it has no lay under its key, or when that lay still has size remaining.
    ''' </summary>
    Public Function CheckGB()
        Dim rv As Boolean = True
        For Each b As mybet2 In mybacks
            If b.bet.remainingSize = 0 Then
                If mylays.Contains(b.selectionID) Then
                    If mylays(CStr(b.selectionID)) IsNot Nothing Then
                        Dim m As mybet2 = mylays(CStr(b.selectionID))
                        If m.bet.remainingSize <> 0 Then
                            rv = False
                            Exit For
                        End If
                    End If
                Else
                    rv = False
                    Exit For
                End If
            End If
        Next
        Return rv
    End Function

    Public Function GetPrice(ByVal p As Double) As Double
        Dim i As Integer = Int(p)
        Dim t As Double
        If p >= 1 Then t = 0.01
        If p >= 2.02 Then t = 0.02
        If p >= 3.05 Then t = 0.05
        If p >= 4.1 Then t = 0.1
        If p >= 6.1 Then t = 0.2
        If p >= 10 Then t = 0.5
        If p >= 21 Then t = 1
        If p >= 32 Then t = 2
        If p >= 55 Then t = 5
        If p >= 110 Then t = 10
        ' Starts at the ladder's step at or below p: the whole number below it, less its
        ' remainder by a tick of 1 or more.
        Dim rv As Double = i - i Mod Math.Max(t, 1)
        ' Example: p = 7.35 gives t = 0.2 and a start of 7. The loop steps 7.2, then 7.4 (now
        ' above p), and the step back returns 7.2. For p = 37 (t = 2), it starts at 36, reaches 38
        ' and returns 36.
        Do Until rv > p
            rv += t
        Loop
        rv = rv - t
        ' Formatting to two places rounds off the error that repeated adds of t build up. The text
        ' is converted back to Double on return.
        Return Format$(rv, "0.00")
    End Function

    ''' <summary>
    ''' Files are named by betId, so persisting again overwrites each bet's file rather than adding
    ''' a new one.
    ''' </summary>
    Public Sub Persist()
        Dim mb As mybet2
        CreateDir(path & "\persist")
        CreateDir(path & "\persist\" & Me.marketId)
        CreateDir(path & "\persist\" & Me.marketId & "\lays")
        CreateDir(path & "\persist\" & Me.marketId & "\backs")

        For Each mb In mybacks
            Save(mb.Serialize, path & "\persist\" & Me.marketId & "\backs\" & mb.betId & ".xml")
        Next
        For Each mb In mylays
            Save(mb.Serialize, path & "\persist\" & Me.marketId & "\lays\" & mb.betId & ".xml")
        Next
    End Sub

    Public Sub Save(ByVal x As String, ByVal n As String)
        ' A StreamWriter opened on a path replaces any file already there.
        Dim w As New StreamWriter(n)
        w.Write(x)
        w.Close()
    End Sub
    Private Sub CreateDir(ByVal path As String)
        If Not Directory.Exists(path) Then Directory.CreateDirectory(path)
    End Sub


    Public Function LoadBet(ByVal n As String) As mybet2
        Dim r As New StreamReader(n)
        Dim s As String = r.ReadToEnd
        r.Close()
        LoadBet = DeSerializeBet(s)
    End Function

    Public Function DeSerializeBet(ByVal s As String) As mybet2
        Dim sr As New IO.StringReader(s)
        Dim xtr As New System.Xml.XmlTextReader(sr)
        ' Input containing a DTD raises an error instead of being processed.
        xtr.DtdProcessing = DtdProcessing.Prohibit
        Dim xser As System.Xml.Serialization.XmlSerializer = _
        New System.Xml.Serialization.XmlSerializer(GetType(mybet2))
        'deserialize from the xtr
        DeSerializeBet = xser.Deserialize(xtr)
        'close the reader
        sr.Close()
        xtr.Close()
    End Function

    Public Sub LoadData()
        ' Each Collection is replaced only when its folder exists; otherwise the one in memory is
        ' left as it is.
        If System.IO.Directory.Exists(path & "\persist\" & Me.marketId & "\backs") Then
            mybacks = New Collection
            For Each s As String In System.IO.Directory.GetFiles(path & "\persist\" & Me.marketId & "\backs", "*.xml")
                Dim b As mybet2
                b = LoadBet(s)
                ' Bets are keyed by selection id, so two files with the same selectionID make Add
                ' throw.
                mybacks.Add(b, b.selectionID)
            Next
        End If
        If System.IO.Directory.Exists(path & "\persist\" & Me.marketId & "\lays") Then
            mylays = New Collection
            For Each s As String In System.IO.Directory.GetFiles(path & "\persist\" & Me.marketId & "\lays", "*.xml")
                Dim b As mybet2
                b = LoadBet(s)
                mylays.Add(b, b.selectionID)
            Next
        End If
    End Sub


    ' XmlSerializer, which Serialize uses, needs a constructor without parameters.
    Private Sub New()
    End Sub

    ''' <summary>
    ''' New instances start in "Waiting" with offset 2 and keep their files under the user's
    ''' application data folder.
    ''' </summary>
    Public Sub New(ByVal marketId As Long)
        Me.marketId = marketId
        Me.SystemState = "Waiting"
        mybacks = New Collection
        mylays = New Collection
        path = Application.UserAppDataPath
        Me.offset = 2
    End Sub

    Public Function Serialize() As String
        Dim sw As StringWriter
        Dim xs As System.Xml.Serialization.XmlSerializer
        sw = New System.IO.StringWriter(New System.Text.StringBuilder())
        xs = New System.Xml.Serialization.XmlSerializer(Me.GetType())
        xs.Serialize(sw, Me)
        ' The namespace declarations, the XML header and every xsi:nil attribute are cut out, and
        ' the remaining text is trimmed.
        Serialize = sw.ToString.Replace("xmlns:xsd=""http://www.w3.org/2001/XMLSchema""", "")
        Serialize = Serialize.Replace("xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance""", "")
        Serialize = Serialize.Replace("<?xml version=""1.0"" encoding=""utf-16""?>", "").Trim
        Serialize = Serialize.Replace("xsi:nil=""true""", "")
    End Function


End Class

' Runs a tray-resident monitor for betting-exchange bets and a second timed runner over a list of
' market entries. Timer1 calls Tick, which runs CheckStatus on a pool thread. CheckStatus logs in
' through the shared betfairapi wrapper, refreshes each known bet, merges matched and unmatched
' history, and turns status changes into myalert records. Bets live in mybets as oldbet/newbet
' pairs keyed by bet id, and are persisted as XML under a per-country folder. Back on the UI
' thread, the grids are redrawn, tray balloons are shown, and email or SMS is sent. cboMarket
' feeds StartSystem1, and Timer2 then drives that run.
Imports System.IO
Imports System.Net
Imports System.Web
Public Class Form1
    ''' <summary>
    ''' One wrapper instance is shared by RefreshMarkets and CheckStatus, and each of them logs in
    ''' before calling it.
    ''' </summary>
    Dim bfapi As New betfairapi
    Dim minToTray As clsMinToTray
    ''' <summary>
    ''' Keyed by the bet id as a string: UpdateBet finds pairs by that key, and LoadData re-adds
    ''' them under the same key.
    ''' </summary>
    Dim mybets As New Collection
    ''' <summary>
    ''' Not keyed. Persist names each alert file by its bet id, so a later alert for the same bet on
    ''' the same day replaces the earlier file.
    ''' </summary>
    Dim myalerts As New Collection
    Dim Donate As String
    ''' <summary>
    ''' While True, UpdateBet and UpdateUnmatchedBet raise no balloons or remote notices, so bets
    ''' found during Form1_Load enter mybets silently.
    ''' </summary>
    Dim loading As Boolean
    ''' <summary>
    ''' CheckStatus sets this through SetError on the worker thread, and Tick reads it only after
    ''' EndInvoke.
    ''' </summary>
    Dim LastError As String
    Const ta_clientid As String = "YOUR_TA_CLIENT_ID"
    Const ta_password As String = "YOUR_TA_PASSWORD"

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hides the icon so it does not stay in the tray after exit.
        minToTray.trayIcon.Visible = False
        ' Application.Exit closes this form again under Mono, which would raise this event without end.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Under Mono, the tray's restore recreates the window and raises Load again: its work runs once.
        If minToTray IsNot Nothing Then Exit Sub

        loading = True

        ' Must exist before Tick, because SetStatus writes to its tray icon.
        minToTray = New clsMinToTray(Me, "Betfair Alerts", Me.Icon)

        ' Fills txtUsername before the first Tick. txtPassword is not restored here, so the
        ' startup check stops at the username/password message unless the box already holds text.
        LoadSettings()

        ' Columns come first, because DisplayBets and DisplayAlerts add rows by position: five and
        ' eight values in this column order.
        SetupGrids()
        LoadData()
        DisplayBets()
        DisplayAlerts()

        ' Runs one check at once if Timer1 is already enabled, and does so while loading is still
        ' True.
        Tick()

        WebBrowser1.Navigate("http://www.vendor.example/donate.html")

        loading = False

    End Sub

    ''' <summary>
    ''' Fills cboMarket with "id-time-name" entries for markets that start more than two minutes
    ''' from GetNow, skipping names containing "(FC)" or "(AUS)". StartSystem1 reads the id back as
    ''' the text before the first "-".
    ''' </summary>
    Sub RefreshMarkets(Optional ByVal EventName As String = "Greyhound - Todays Card")

        Dim m As BFGlobalService.MarketSummary
        Dim res As BFGlobalService.GetEventsResp
        Dim markets() As BFGlobalService.MarketSummary

        cboMarket.Items.Clear()

        bfapi.Login("sampleuser", ta_password, 82, "GB")

        res = bfapi.GetEventsByName(EventName)

        markets = res.marketItems
        For Each m In markets
            ' GetNow is one hour behind Now. At 15:00, GetNow is 14:00, so a startTime of 14:05
            ' gives 5 minutes and is kept, while 14:01 gives 1 and is dropped.
            If DateDiff(DateInterval.Minute, GetNow, m.startTime) > 2 Then
                If InStr(m.marketName, "(FC)") = 0 And InStr(m.marketName, "(AUS)") = 0 Then
                    ' GetTime adds the hour back, so that market is listed with the time 15:05.
                    cboMarket.Items.Add(CStr(m.marketId) & "-" & CStr(GetTime(m.startTime)) & "-" & m.marketName)
                End If
            End If
        Next

        ' An empty list leaves nothing chosen.
        If cboMarket.Items.Count > 0 Then cboMarket.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The checkbox Booleans are stored as strings. The password is never saved.
    ''' </summary>
    Private Sub SaveSettings()

        SaveSetting("Betfair Alerts", "Settings", "Username", txtUsername.Text)
        SaveSetting("Betfair Alerts", "Settings", "EmailAlerts", chkEmail.Checked)
        SaveSetting("Betfair Alerts", "Settings", "Email", txtEmail.Text)
        SaveSetting("Betfair Alerts", "Settings", "SMSAlerts", chkSMS.Checked)
        SaveSetting("Betfair Alerts", "Settings", "Mobile", txtMobile.Text)
        SaveSetting("Betfair Alerts", "Settings", "NotifyMatch", chkNotifyMatch.Checked)
        SaveSetting("Betfair Alerts", "Settings", "Country", cboCountry.Text)

    End Sub

    Private Sub LoadSettings()

        txtUsername.Text = GetSetting("Betfair Alerts", "Settings", "Username", "")
        ' GetSetting returns text such as "True", which is converted to Boolean on assignment.
        chkEmail.Checked = GetSetting("Betfair Alerts", "Settings", "EmailAlerts", False)
        txtEmail.Text = GetSetting("Betfair Alerts", "Settings", "Email", "")
        chkSMS.Checked = GetSetting("Betfair Alerts", "Settings", "SMSAlerts", False)
        txtMobile.Text = GetSetting("Betfair Alerts", "Settings", "Mobile", "")
        chkNotifyMatch.Checked = GetSetting("Betfair Alerts", "Settings", "NotifyMatch", False)
        cboCountry.Text = GetSetting("Betfair Alerts", "Settings", "Country", "GB")
        ' Matches the enabled state that the CheckedChanged handlers would set, since loading
        ' values may not raise those events consistently.
        txtEmail.Enabled = chkEmail.Checked
        txtMobile.Enabled = chkSMS.Checked

    End Sub

    Private Sub SetupGrids()

        dgvBets.Columns.Add("Market", "Market")
        dgvBets.Columns.Add("Selection", "Selection")
        dgvBets.Columns.Add("Type", "Type")
        dgvBets.Columns.Add("Price", "Price")
        dgvBets.Columns.Add("Size", "Size")

        dgvAlerts.Columns.Add("Date", "Date")
        dgvAlerts.Columns.Add("Message", "Message")
        dgvAlerts.Columns.Add("Market", "Market")
        dgvAlerts.Columns.Add("Selection", "Selection")
        dgvAlerts.Columns.Add("Type", "Type")
        dgvAlerts.Columns.Add("Price", "Price")
        dgvAlerts.Columns.Add("Size", "Size")
        dgvAlerts.Columns.Add("Profit", "Profit")

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Tick()
    End Sub

    Private Sub Tick()

        ' Disabled for the whole check so the next tick never re-enters a slow one, and a Save
        ' clicked while a check runs leaves that check to finish alone. It is re-enabled after the
        ' Try, so an exception does not stop monitoring.
        If Not Timer1.Enabled Then Exit Sub
        Timer1.Enabled = False
        Try
            ' Checks the text boxes, not saved settings, so a typed password works without
            ' pressing Save.
            If txtUsername.Text = "" Or txtPassword.Text = "" Then
                SetStatus("You must enter a username and password to start monitoring")
            Else
                SetStatus("Checking...")
                ' Lets "Checking..." paint before the long call starts.
                Application.DoEvents()
                Dim cs As New CheckStatus_Delegate(AddressOf CheckStatus)
                SetError("")
                ' CheckStatus runs on a pool thread while this loop keeps the window responsive.
                ' Nothing after the loop runs until it has finished, and EndInvoke passes on its
                ' exception.
                Dim csr As IAsyncResult = cs.BeginInvoke(Nothing, Nothing)
                While (csr.IsCompleted = False)
                    System.Windows.Forms.Application.DoEvents()
                    System.Threading.Thread.Sleep(50)
                End While
                cs.EndInvoke(csr)
                ' SetError("") cleared this before the call, so any text here came from this
                ' check.
                If LastError = "" Then
                    SetStatus(GetBetCount() & " matched, unsettled bets")
                    SetDetail()
                    DisplayBets()
                    DisplayAlerts()
                    SendAlerts()
                Else
                    SetStatus(LastError)
                End If
                ' Called after both success and error paths.
                minToTray.ShowBalloons()
            End If
        Catch ex As Exception
            SetStatus(ex.Message)
        End Try

        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Counts only pairs whose latest status is matched (M). Settled pairs stay in mybets but are
    ''' not counted.
    ''' </summary>
    Private Function GetBetCount() As Integer

        Dim matched As Integer = 0
        For Each b As mybet In mybets
            If b.newbet.betStatus = BFExchangeService.BetStatusEnum.M Then
                matched += 1
            End If
        Next
        Return matched

    End Function

    Private Sub SetError(ByVal s As String)

        LastError = s

    End Sub

    Private Delegate Sub CheckStatus_Delegate()
    ''' <summary>
    ''' Login comes first, then three passes that must keep this order. First, each known bet is
    ''' refreshed by id. Second, matched history adds or updates bets. Third, unmatched history only
    ''' raises expiry balloons and never enters mybets. Finally, old and new statuses are compared
    ''' and everything is persisted. A bet refreshed in the first pass and listed again in the
    ''' second is updated twice, so only the last two updates are compared.
    ''' </summary>
    Private Sub CheckStatus()

        Dim br As BFExchangeService.GetBetHistoryResp
        Dim bresp As BFExchangeService.GetBetResp
        Dim myalert As myalert

        bfapi.Login(txtUsername.Text, txtPassword.Text, 82, GetSetting("Betfair Alerts", "Settings", "Country", "GB"))

        For Each b As mybet In mybets
            bresp = bfapi.GetBet(b.oldbet.betId)
            If bresp.errorCode = BFExchangeService.GetBetErrorEnum.OK Then
                UpdateBet(bresp.bet)
            End If
        Next

        br = bfapi.GetBetHistory(BFExchangeService.BetStatusEnum.M)
        ' NO_RESULTS counts as an empty answer. A throttle error in the header is ignored without
        ' setting LastError, so the status line shows the bet count as usual.
        If br.errorCode = BFExchangeService.GetBetHistoryErrorEnum.OK Then
            UpdateBets(br.betHistoryItems)
        Else
            If br.errorCode = BFExchangeService.GetBetHistoryErrorEnum.NO_RESULTS Then
            Else
                If br.header.errorCode <> BFExchangeService.APIErrorEnum.EXCEEDED_THROTTLE Then
                    SetError("Error - check username/password - retry in 60s")
                End If
            End If
        End If

        br = bfapi.GetBetHistory(BFExchangeService.BetStatusEnum.U)
        If br.errorCode = BFExchangeService.GetBetHistoryErrorEnum.OK Then
            UpdateUnmatchedBets(br.betHistoryItems)
        Else
            If br.errorCode = BFExchangeService.GetBetHistoryErrorEnum.NO_RESULTS Then
            Else
                If br.header.errorCode <> BFExchangeService.APIErrorEnum.EXCEEDED_THROTTLE Then
                    SetError("Error - check username/password - retry in 60s")
                End If
            End If
        End If

        'Changes between settlement and matched states
        For Each b As mybet In mybets
            ' A newly seen bet has oldbet equal to newbet, so it never produces a status alert on
            ' its first pass.
            If b.newbet.betStatus <> b.oldbet.betStatus Then
                myalert = New myalert
                myalert.AlertDate = Now()
                If b.newbet.betStatus = BFExchangeService.BetStatusEnum.S Or b.newbet.betStatus = BFExchangeService.BetStatusEnum.L Then
                    myalert.AlertMessage = "Bet has been settled"
                Else
                    ' CStr on these enum values gives their numeric value, not the member name.
                    myalert.AlertMessage = "Status change from " & CStr(b.oldbet.betStatus) & " to " & CStr(b.newbet.betStatus)
                End If
                myalert.bet = b.newbet
                myalerts.Add(myalert)
            End If
        Next

        ' Runs on the worker thread before Tick redraws anything, so a crash after this point
        ' loses no bet states.
        Persist()

    End Sub

    Sub Save(ByVal x As String, ByVal n As String)
        ' Opening a StreamWriter on a path overwrites any existing file, which Persist relies on
        ' to rewrite bet files each pass.
        Dim sw As New StreamWriter(n)
        sw.Write(x)
        sw.Close()
    End Sub

    Private Sub CreateDir(ByVal path As String)
        If Not System.IO.Directory.Exists(path) Then
            System.IO.Directory.CreateDirectory(path)
        End If
    End Sub

    Private Sub MoveFile(ByVal oldpath As String, ByVal newpath As String)
        File.Move(oldpath, newpath)
        File.Delete(oldpath)
    End Sub

    ''' <summary>
    ''' Layout under UserAppDataPath\persist\&lt;country&gt;: bets\&lt;id&gt;.xml holds open bets,
    ''' bets\settled\&lt;id&gt;.xml holds settled bets, and alerts\&lt;yyyyMMdd&gt;\&lt;id&gt;.xml
    ''' holds alerts. The country is read from saved settings, not cboCountry, so it matches what
    ''' LoadData will read.
    ''' </summary>
    Private Sub Persist()

        Dim directoryName As String = GetSetting("Betfair Alerts", "Settings", "Country", "GB")

        'Setup folders and save bets and alerts
        CreateDir(Application.UserAppDataPath & "\persist\")
        CreateDir(Application.UserAppDataPath & "\persist\" & directoryName)
        CreateDir(Application.UserAppDataPath & "\persist\" & directoryName & "\alerts")
        CreateDir(Application.UserAppDataPath & "\persist\" & directoryName & "\bets")
        CreateDir(Application.UserAppDataPath & "\persist\" & directoryName & "\bets\settled")
        Dim path As String = Application.UserAppDataPath & "\persist\" & directoryName & "\bets"
        If Not System.IO.Directory.Exists(path) Then
            System.IO.Directory.CreateDirectory(path)
        End If
        For Each b As mybet In mybets
            ' A settled bet (S) is written once to settled\ and its open file is removed. Any
            ' other status is rewritten every pass.
            If b.newbet.betStatus = BFExchangeService.BetStatusEnum.S Then
                If Not System.IO.File.Exists(path & "\settled\" & b.newbet.betId & ".xml") Then
                    Save(b.Serialize, path & "\settled\" & b.newbet.betId & ".xml")
                End If
                If System.IO.File.Exists(path & "\" & b.newbet.betId & ".xml") Then
                    System.IO.File.Delete(path & "\" & b.newbet.betId & ".xml")
                End If
            Else
                Save(b.Serialize, path & "\" & b.newbet.betId & ".xml")
            End If
        Next

        path = Application.UserAppDataPath & "\persist\" & directoryName & "\alerts"
        CreateDir(path)
        CreateDir(path & "\" & Format(Now(), "yyyyMMdd"))
        path = path & "\" & Format(Now(), "yyyyMMdd")
        ' Every alert held in memory is written into today's folder, including alerts loaded at
        ' startup.
        For Each b As myalert In myalerts
            Save(b.Serialize, path & "\" & b.bet.betId & ".xml")
        Next

    End Sub

    Function LoadBet(ByVal n As String) As mybet
        Dim sr As New StreamReader(n)
        Dim x As String
        x = sr.ReadToEnd
        sr.Close()
        Return DeSerializeBet(x)
    End Function

    Function DeSerializeBet(ByVal s As String) As mybet

        Dim sr As New StringReader(s)
        Dim xr As New Xml.XmlTextReader(sr)
        ' With no resolver, the reader fetches no external resources named in the document.
        xr.XmlResolver = Nothing
        Dim ser As New Xml.Serialization.XmlSerializer(GetType(mybet))
        Dim x As mybet = ser.Deserialize(xr)
        sr.Close()
        xr.Close()
        Return x

    End Function

    Function LoadAlert(ByVal n As String) As myalert
        Dim sr As New StreamReader(n)
        Dim x As String
        x = sr.ReadToEnd
        sr.Close()
        Return DeSerializeAlert(x)
    End Function

    Function DeSerializeAlert(ByVal s As String) As myalert

        Dim sr As New StringReader(s)
        Dim xr As New Xml.XmlTextReader(sr)
        xr.XmlResolver = Nothing
        Dim ser As New Xml.Serialization.XmlSerializer(GetType(myalert))
        Dim x As myalert = ser.Deserialize(xr)
        sr.Close()
        xr.Close()
        Return x

    End Function

    ''' <summary>
    ''' Each collection is replaced only if its folder exists; otherwise the empty collections from
    ''' the field initialisers stay. GetFiles searches only the top folder, so files in bets\settled
    ''' are not reloaded. Only today's alert folder is read.
    ''' </summary>
    Private Sub LoadData()

        Dim directoryName As String = GetSetting("Betfair Alerts", "Settings", "Country", "GB")
        Dim path As String
        path = Application.UserAppDataPath & "\persist\" & directoryName & "\bets"
        If System.IO.Directory.Exists(path) Then
            mybets = New Collection
            Dim b As mybet
            For Each f As String In IO.Directory.GetFiles(path, "*.xml")
                b = LoadBet(f)
                ' The key must match CStr(betId) as UpdateBet uses it. Adding the same key twice
                ' throws.
                mybets.Add(b, CStr(b.newbet.betId))
            Next
        End If

        path = Application.UserAppDataPath & "\persist\" & directoryName & "\alerts\" & Format(Now(), "yyyyMMdd")
        If System.IO.Directory.Exists(path) Then
            myalerts = New Collection
            Dim b As myalert
            For Each f As String In IO.Directory.GetFiles(path, "*.xml")
                b = LoadAlert(f)
                myalerts.Add(b)
            Next
        End If

    End Sub

    Private Overloads Function GetBetType(ByVal bt As BFExchangeService.BetTypeEnum) As String

        Select Case bt
            Case BFExchangeService.BetTypeEnum.B
                Return "Back"
            Case BFExchangeService.BetTypeEnum.L
                Return "Lay"
            Case Else
                Return "Unknown"
        End Select

    End Function

    ''' <summary>
    ''' showProfit is False for match and expiry messages and True for settlement alerts and the
    ''' detail box.
    ''' </summary>
    Private Function GetBetText(ByVal bet As BFExchangeService.Bet, Optional ByVal showProfit As Boolean = True)

        Dim s As String

        s = "Market: " & bet.fullMarketName & vbCrLf & _
            "Selection: " & bet.selectionName & vbCrLf & _
            "Type: " & GetBetType(bet.betType) & vbCrLf & _
            "Price: " & CStr(bet.avgPrice) & vbCrLf & _
            "Size: " & CStr(bet.matchedSize) & vbCrLf

        If showProfit Then
            s = s & "Profit: " & CStr(bet.profitAndLoss) & vbCrLf
        End If

        Return s

    End Function

    ''' <summary>
    ''' Rebuilt from scratch on each call, showing only pairs whose latest status is M.
    ''' </summary>
    Private Sub DisplayBets()

        dgvBets.Rows.Clear()
        For Each b As mybet In mybets
            If b.newbet.betStatus = BFExchangeService.BetStatusEnum.M Then
                dgvBets.Rows.Add(New Object() {b.newbet.fullMarketName, _
                                               b.newbet.selectionName, _
                                               GetBetType(b.newbet.betType), _
                                               b.newbet.avgPrice, _
                                               b.newbet.matchedSize})
            End If
        Next

    End Sub

    Private Sub DisplayAlerts()

        dgvAlerts.Rows.Clear()
        For Each b As myalert In myalerts
            dgvAlerts.Rows.Add(New Object() {b.AlertDate, _
                                            b.AlertMessage, _
                                            b.bet.fullMarketName, _
                                            b.bet.selectionName, _
                                            GetBetType(b.bet.betType), _
                                            b.bet.avgPrice, _
                                            b.bet.matchedSize, _
                                            b.bet.profitAndLoss})
            ' BalloonShown limits each alert object to one balloon, even though DisplayAlerts runs
            ' after every check.
            If Not b.BalloonShown Then
                minToTray.Balloon(b.AlertMessage, GetBetText(b.bet, True), ToolTipIcon.Info)
                b.BalloonShown = True
            End If
        Next

    End Sub

    ''' <summary>
    ''' Uses the saved Email and Mobile settings, not the text boxes, so edits take effect only
    ''' after Save. RemoteAlertSent is set even when neither channel is enabled, and Persist runs
    ''' for each sent alert so the flag reaches disk at once.
    ''' </summary>
    Private Sub SendAlerts()

        For Each b As myalert In myalerts
            If Not b.RemoteAlertSent Then
                If chkEmail.Checked Then
                    If GetSetting("Betfair Alerts", "Settings", "Email", "") <> "" Then
                        SendMail(GetSetting("Betfair Alerts", "Settings", "Email", ""), b.AlertMessage & vbCrLf & vbCrLf & GetBetText(b.bet, True))
                    End If
                End If
                If chkSMS.Checked Then
                    If GetSetting("Betfair Alerts", "Settings", "Mobile", "") <> "" Then
                        SendSMS(GetSetting("Betfair Alerts", "Settings", "Mobile", ""), b.AlertMessage & vbCrLf & vbCrLf & GetBetText(b.bet, True), CStr(b.bet.betId))
                    End If
                End If
                b.RemoteAlertSent = True
                Persist()
            End If
        Next

    End Sub

    Private Sub SendSMS(ByVal mob As String, ByVal m As String, ByVal client_ref As String)

        Dim ta As New TA_SMS.TextAnywhere_SMS
        ' The leading "+" is added here, so the stored mobile number is kept without one. The
        ' returned text is not inspected.
        Dim a As String = ta.SendSMSEx(ta_clientid, ta_password, client_ref, "BFSMS_Alpha", 2, "BFAlerts", 1, "+" & mob, m, 0, 0, "")

    End Sub

    ''' <summary>
    ''' Sends rec and m URL-encoded in a GET query. t is appended as given: UpdateBet passes "2",
    ''' and SendAlerts passes nothing. Any exception is swallowed, so a failed send never aborts the
    ''' check.
    ''' </summary>
    Private Sub SendMail(ByVal rec As String, ByVal m As String, Optional ByVal t As String = "")

        Dim URL As String
        URL = "http://www.vendor.example/mail.php?to=" & HttpUtility.UrlEncode(rec) & "&m=" & _
              HttpUtility.UrlEncode(m) & "&t=" & t
        Dim req As HttpWebRequest = CType(HttpWebRequest.Create(URL), HttpWebRequest)
        req.Method = "GET"
        Try
            req.GetResponse().Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub UpdateUnmatchedBets(ByVal bets() As BFExchangeService.Bet)

        For Each Bet As BFExchangeService.Bet In bets
            UpdateUnmatchedBet(Bet)
            Application.DoEvents()

        Next

    End Sub

    ''' <summary>
    ''' Reads a time from fullMarketName around its first colon. For "... 14:35 ...", Mid(i-2,3)
    ''' gives "14:" and Mid(i+1,2) gives "35". The result, "14:35", is joined to today's date. Less
    ''' than 120 seconds left, including times already past, gives the 2-minute balloon. 120 to 299
    ''' seconds gives the 5-minute balloon. The balloon repeats on each check while the bet remains
    ''' in that window.
    ''' </summary>
    Private Sub UpdateUnmatchedBet(ByVal bet As BFExchangeService.Bet)

        Dim i As Integer
        Dim t As Date
        Dim s As String

        If Not loading Then
            i = InStr(bet.fullMarketName, ":")
            If i = 0 Then
                'Virtual market
                Exit Sub
            End If

            'Get the expiry time from the full market name
            s = Mid(bet.fullMarketName, i - 2, 3) & Mid(bet.fullMarketName, i + 1, 2)
            t = CDate(Format(Now(), "dd MMM yyyy") & " " & s)

            ' Compares against Now, without the one-hour shift used by GetNow.
            If DateDiff(DateInterval.Second, Now(), t) < 120 Then
                minToTray.Balloon("Unmatched Bet about to expire (2mins)", GetBetText(bet, False), ToolTipIcon.Info)
            Else
                If DateDiff(DateInterval.Second, Now(), t) < 300 Then
                    minToTray.Balloon("Unmatched Bet about to expire (5mins)", GetBetText(bet, False), ToolTipIcon.Info)
                End If
            End If
        End If

    End Sub

    Private Sub UpdateBets(ByVal bets() As BFExchangeService.Bet)

        For Each Bet As BFExchangeService.Bet In bets
            UpdateBet(Bet)
            Application.DoEvents()
        Next

    End Sub

    ''' <summary>
    ''' For a known id, the current newbet shifts into oldbet, which lets CheckStatus compare the
    ''' last two updates. A new id gets the same object in both slots, then a "Bet Matched" balloon,
    ''' and, if NotifyMatch is set, email and SMS. All of these are skipped while loading.
    ''' </summary>
    Private Sub UpdateBet(ByVal bet As BFExchangeService.Bet)

        Dim b As mybet

        If mybets.Contains(CStr(bet.betId)) Then
            b = mybets(CStr(bet.betId))
            b.oldbet = b.newbet
            b.newbet = bet
        Else
            b = New mybet
            b.oldbet = bet
            b.newbet = bet
            mybets.Add(b, CStr(bet.betId))
            If Not loading Then
                minToTray.Balloon("Bet Matched", GetBetText(bet, False), ToolTipIcon.Info)
                If GetSetting("Betfair Alerts", "Settings", "NotifyMatch", False) Then
                    If chkEmail.Checked Then
                        If GetSetting("Betfair Alerts", "Settings", "Email", "") <> "" Then
                            SendMail(GetSetting("Betfair Alerts", "Settings", "Email", ""), "Bet Matched" & vbCrLf & vbCrLf & GetBetText(bet, False), "2")
                        End If
                    End If
                    If chkSMS.Checked Then
                        If GetSetting("Betfair Alerts", "Settings", "Mobile", "") <> "" Then
                            SendSMS(GetSetting("Betfair Alerts", "Settings", "Mobile", ""), "Bet Matched" & vbCrLf & vbCrLf & GetBetText(bet, False), CStr(bet.betId))
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub SetStatus(ByVal s As String)

        ' Cut to 60 characters for the tray tooltip, while the status box gets the full text.
        minToTray.trayIcon.Text = Strings.Left(s, 60)
        txtStatus.Text = s

    End Sub

    ''' <summary>
    ''' Rebuilt on each call from pairs whose latest status is M, with profit included.
    ''' </summary>
    Private Sub SetDetail()

        txtDetail.Text = ""
        For Each b As mybet In mybets
            If b.newbet.betStatus = BFExchangeService.BetStatusEnum.M Then
                txtDetail.Text &= GetBetText(b.newbet, True)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Switches to the first tab and checks at once. If a check is already running, Tick's guard
    ''' makes this call return without starting another.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        SaveSettings()
        Me.TabControl1.SelectTab(0)
        Tick()
    End Sub

    Private Sub chkEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEmail.CheckedChanged
        txtEmail.Enabled = chkEmail.Checked
    End Sub

    Private Sub chkSMS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSMS.CheckedChanged
        txtMobile.Enabled = chkSMS.Checked
    End Sub

    ''' <summary>
    ''' GetNow and GetTime apply opposite one-hour shifts. RefreshMarkets compares start times
    ''' against GetNow and displays them through GetTime.
    ''' </summary>
    Public Function GetNow() As Date
        Return DateAdd(DateInterval.Hour, -1, Now())
    End Function

    Public Function GetTime(ByVal n As Date) As Date
        Return DateAdd(DateInterval.Hour, 1, n)
    End Function

    Private Sub cmdSystem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSystem1.Click
        If cboMarket.SelectedIndex <> -1 Then
            StartSystem1()
        End If
    End Sub

    Dim s1 As System1
    ''' <summary>
    ''' Parses the id from the selected entry. For "12345-15:05-Name", Split gives "12345" first,
    ''' which CInt turns into 12345. A failed parse throws here, before Timer2 is started.
    ''' </summary>
    Sub StartSystem1()

        Dim MarketID As Integer
        Dim arr() As String = Split(cboMarket.Text, "-")
        MarketID = CInt(arr(0))

        s1 = New System1(MarketID)
        s1.startingprice = 10
        s1.username = "sampleuser"
        s1.password = ta_password
        s1.LoadData()
        txtLastError.Text = ""

        Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Timer2 stays off during each pass, so passes never overlap. Each pass's LastError text is
    ''' put in front of the earlier text in txtLastError.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Timer2.Enabled = False
        Me.txtSystem1.Text = "Checking..."
        Application.DoEvents()
        s1.Tick()
        txtLastError.Text = s1.LastError & txtLastError.Text
        txtSystem1.Text = s1.SystemState & " - Backs " & CStr(s1.mybacks.Count) & ", Lays " & CStr(s1.mylays.Count)
        ' Any state other than "Finished" schedules another pass.
        If s1.SystemState <> "Finished" Then
            Timer2.Enabled = True
        Else
            ' When a run finishes, the market list is rebuilt and a new run starts on its first
            ' entry, if there is one.
            RefreshMarkets()
            If cboMarket.SelectedIndex <> -1 Then StartSystem1()
        End If

    End Sub


End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Form1 shown, its controls filled and Save Settings clicked, against the stand-in.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' One greyhound card with a single active market, 1001, and one runner, 11; every bet that
    ''' Harness.Bet builds names that market and runner, so each test puts this card next to its
    ''' bets.
    ''' </summary>
    Private Const Card As String =
        "<eventType id=""4339"" name=""Greyhound - Todays Card""><market id=""1001"" name=""Romford 14:05 A5 480m"" time=""14:05"" status=""ACTIVE"">" &
        "<runner id=""11"" name=""Trap One"" back=""3.5"" lay=""3.6"" /></market></eventType>"

    <Fact>
    Public Sub StartShowsTheTabsAndAsksForAUsernameAndPassword()
        ' Reset removes the stored settings, so the new form has no credentials and is expected to
        ' ask for them.
        Reset(Card)
        Dim f = Open()
        Try
            Assert.Equal("BF Alerts", f.Text)
            Assert.Equal({"Status", "Bets", "Alerts", "Settings"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            Assert.Equal("You must enter a username and password to start monitoring", f.txtStatus.Text)
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub SaveSettingsStoresThemShowsTheStatusTabAndChecksAtOnce()
        Reset(Card & Bet(5001, "M"))
        Dim f = Open()
        Try
            f.chkEmail.Checked = True
            Assert.True(f.txtEmail.Enabled)
            f.chkEmail.Checked = False
            Assert.False(f.txtEmail.Enabled)
            Save(f, "demo", "demo", notify:=True)
            ' After saving, the form should be back on the Status tab (index 0) and should already
            ' have checked, which gives the count for the one matched bet.
            Assert.Equal(0, f.TabControl1.SelectedIndex)
            Assert.Equal("1 matched, unsettled bets", f.txtStatus.Text)
            Assert.Equal("demo", GetSetting("Betfair Alerts", "Settings", "Username"))
            ' The mobile number is stored as typed, without a plus sign, yet the monitoring test
            ' expects texts addressed to +447700900123.
            Assert.Equal("447700900123", GetSetting("Betfair Alerts", "Settings", "Mobile"))
            Assert.Equal("GB", GetSetting("Betfair Alerts", "Settings", "Country"))
        Finally
            Close(f)
        End Try
        ' A second form, opened without Reset, must load the saved settings into its controls and
        ' enable the boxes that were ticked.
        f = Open()
        Try
            Assert.Equal("demo", f.txtUsername.Text)
            Assert.Equal("punter@example.com", f.txtEmail.Text)
            Assert.True(f.chkEmail.Checked And f.chkSMS.Checked And f.chkNotifyMatch.Checked)
            Assert.True(f.txtEmail.Enabled And f.txtMobile.Enabled)
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub MonitoringListsMatchedBetsAndTellsOfANewlyMatchedOne()
        ' On the GB exchange only 5001 and 5002 count here, because 5003 is unmatched and 5009 is
        ' on AUS; that gives two rows and two mails and two texts.
        Reset(Card & Bet(5001, "M") & Bet(5002, "M") & Bet(5003, "U") & Bet(5009, "M", exchange:="AUS"))
        Dim f = Open()
        Try
            Dim shown = Balloons(f)
            Save(f, "demo", "demo", notify:=True)
            Assert.Equal("2 matched, unsettled bets", f.txtStatus.Text)
            Assert.Equal({"Trap 5001", "Trap 5002"}, Rows(f.dgvBets).Select(Function(r) CStr(r.Cells("Selection").Value)))
            Assert.Contains("Selection: Trap 5002", f.txtDetail.Text)
            ' Count works from how much the text shrinks when the part is removed: two
            ' 26-character recipient lines take out 52 characters, and 52 \ 26 = 2.
            Assert.Equal(2, Count(Messages(), "MAIL to punter@example.com"))
            Assert.Equal(2, Count(Messages(), "SMS to +447700900123"))
            ' Only 5003 becomes matched. Deleting the log and clearing the titles leaves only what
            ' this check produces, so bets that were already notified must not be notified again.
            WriteData(Card & Bet(5001, "M") & Bet(5002, "M") & Bet(5003, "M") & Bet(5009, "M", exchange:="AUS"))
            File.Delete(MessagesFile)
            shown.Clear()
            Check(f)
            Assert.Equal("3 matched, unsettled bets", f.txtStatus.Text)
            Assert.Equal({"Bet Matched"}, shown)
            Assert.Equal(1, Count(Messages(), "MAIL to punter@example.com"))
            Assert.Equal(1, Count(Messages(), "SMS to +447700900123"))
            Assert.Contains("Selection: Trap 5003", Messages())
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsAnErrorAndNoBetsAreNone()
        Reset(Card)
        Dim f = Open()
        Try
            ' The data file from WriteData has no account with this password, so the login should
            ' fail and the status should give the retry notice.
            Save(f, "demo", "wrong")
            Assert.Equal("Error - check username/password - retry in 60s", f.txtStatus.Text)
            Save(f, "demo", "demo")
            Assert.Equal("0 matched, unsettled bets", f.txtStatus.Text)
            Dim exchange = BFAlerts.My.MySettings.Default("BFAlerts_BFExchangeService_BFExchangeService")
            ' The test relies on nothing listening on port 1, so the exchange call in the next
            ' check is refused. Finally restores the setting because MySettings.Default is shared
            ' by every later test in the run.
            BFAlerts.My.MySettings.Default("BFAlerts_BFExchangeService_BFExchangeService") = "http://127.0.0.1:1/exchange"
            Try
                Check(f)
            Finally
                BFAlerts.My.MySettings.Default("BFAlerts_BFExchangeService_BFExchangeService") = exchange
            End Try
            Assert.Contains("Connection refused", f.txtStatus.Text)
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub ASettledBetGivesOneAlertBalloonMailAndSmsAndMovesToSettled()
        Reset(Card & Bet(5001, "M") & Bet(5002, "M"))
        ' Bet records are kept per country under UserAppDataPath\persist; Reset deletes that
        ' folder, but the form reopened below must find it there.
        Dim bets = Application.UserAppDataPath & "\persist\GB\bets\"
        Dim f = Open()
        Try
            Save(f, "demo", "demo")
            Assert.True(File.Exists(bets & "5001.xml"))
            File.Delete(MessagesFile)
            ' 5001 settles and 5002 becomes V. Match notification is off, yet each alert is
            ' expected in the grid, as a balloon, and once by mail and once by SMS.
            WriteData(Card & Bet(5001, "S") & Bet(5002, "V"))
            Dim shown = Balloons(f)
            Check(f)
            Assert.Equal({"Bet has been settled", "Status change from 1 to 4"}, Rows(f.dgvAlerts).Select(Function(r) CStr(r.Cells("Message").Value)))
            Assert.Equal({"Bet has been settled", "Status change from 1 to 4"}, shown)
            Assert.Equal(2, Count(Messages(), "MAIL to"))
            Assert.Equal(2, Count(Messages(), "SMS to"))
            Assert.Equal(2, Count(Messages(), "Bet has been settled"))
            Assert.Equal(2, Count(Messages(), "Status change from 1 to 4"))
            Assert.False(File.Exists(bets & "5001.xml"))
            Assert.True(File.Exists(bets & "settled\5001.xml"))
            ' A second check with nothing new must send no more mail; by now the 5001 record has
            ' moved into bets\settled.
            Check(f)
            Assert.Equal(2, Count(Messages(), "MAIL to"))
        Finally
            Close(f)
        End Try
        ' Reopening without Reset should load both alerts from the stored records and show no
        ' balloon or mail for them.
        f = Open()
        Try
            Dim shown = Balloons(f)
            Save(f, "demo", "demo")
            Assert.Equal(2, Rows(f.dgvAlerts).Count)
            Assert.Empty(shown)
            Assert.Equal(2, Count(Messages(), "MAIL to"))
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub UnmatchedBetsWarnFiveThenTwoMinutesBeforeTheirMarket()
        Reset(Card)
        Dim f = Open()
        Try
            Save(f, "demo", "demo")
            ' Each market name carries an HH:mm start 1, 4 or 10 minutes ahead, with the seconds
            ' cut off: at 14:05:40 the first reads 14:06, only 20 seconds away. The bet 10 minutes
            ' away gets no warning.
            WriteData(Card & Bet(5001, "U", "Romford " & Clock(1).Substring(0, 5) & " A5") &
                      Bet(5002, "U", "Romford " & Clock(4).Substring(0, 5) & " A5") &
                      Bet(5003, "U", "Romford " & Clock(10).Substring(0, 5) & " A5"))
            Dim shown = Balloons(f)
            Check(f)
            Assert.Equal({"Unmatched Bet about to expire (2mins)", "Unmatched Bet about to expire (5mins)"}, shown)
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub RecordsAreKeptPerCountryAndReadBackAtTheNextStart()
        Reset(Card & Bet(5001, "M") & Bet(5009, "M", exchange:="AUS"))
        Dim f = Open()
        Try
            ' With AUS chosen, only the AUS bet 5009 is listed and recorded, and no GB folder may
            ' be created.
            Save(f, "demo", "demo", country:="AUS")
            Assert.Equal({"Trap 5009"}, Rows(f.dgvBets).Select(Function(r) CStr(r.Cells("Selection").Value)))
            Assert.True(File.Exists(Application.UserAppDataPath & "\persist\AUS\bets\5009.xml"))
            Assert.False(Directory.Exists(Application.UserAppDataPath & "\persist\GB"))
        Finally
            Close(f)
        End Try
        f = Open()
        Try
            ' Nothing is saved or checked here, so the country and the bet list must come back
            ' from the settings and records alone.
            Assert.Equal("AUS", f.cboCountry.Text)
            Assert.Equal({"Trap 5009"}, Rows(f.dgvBets).Select(Function(r) CStr(r.Cells("Selection").Value)))
        Finally
            Close(f)
        End Try
    End Sub

    <Fact>
    Public Sub MinimisingHidesToTheTrayAndItsMenuRestoresAndCloses()
        Reset(Card)
        Dim f = Open()
        Try
            Dim tray = TrayOf(f)
            f.WindowState = FormWindowState.Minimized
            ' Hiding follows minimising only while messages are pumped, so WaitFor lets the window
            ' run for up to 20 seconds.
            WaitFor(Function() Not f.Visible)
            Assert.False(f.Visible)
            tray.trayMenu.MenuItems(0).PerformClick()
            Assert.True(f.Visible)
            Assert.Equal(FormWindowState.Normal, f.WindowState)
            Application.DoEvents()
            Assert.Equal(5, f.dgvBets.Columns.Count)
            ' Menu item 1 must dispose the form and hide the tray icon; the Close call in Finally
            ' then skips the disposed form.
            tray.trayMenu.MenuItems(1).PerformClick()
            Application.DoEvents()
            Assert.True(f.IsDisposed)
            Assert.False(tray.trayIcon.Visible)
        Finally
            Close(f)
        End Try
    End Sub

End Class

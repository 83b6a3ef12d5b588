Imports System.Reflection
Imports System.Xml

''' <summary>
''' Runs the stand-in for the whole test run, gives each test a fresh data file, settings store and
''' records, and drives Form1 as its user does.
''' </summary>
Public Module Harness

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "bfalerts-tests")
    Public ReadOnly DataFile As String = Path.Combine(Folder, "data.xml")
    Public ReadOnly MessagesFile As String = Path.Combine(Folder, "messages.log")
    Private server As StandIn.StandInServer

    ''' <summary>
    ''' Starts afresh with the given data: no stored settings, records or messages.
    ''' </summary>
    Public Sub Reset(data As String)
        Directory.CreateDirectory(Folder)
        WriteData(data)
        File.Delete(MessagesFile)
        Try
            DeleteSetting("Betfair Alerts")
        Catch ex As ArgumentException
        End Try
        If Directory.Exists(Application.UserAppDataPath & "\persist") Then
            Directory.Delete(Application.UserAppDataPath & "\persist", True)
        End If
        If server Is Nothing Then
            server = New StandIn.StandInServer(DataFile, 8089)
            server.Start()
            UseSettings()
        End If
    End Sub

    ''' <summary>
    ''' Mono reads settings from the runner's configuration, so the program's settings are taken
    ''' from this assembly's own, which points them at the stand-in.
    ''' </summary>
    Private Sub UseSettings()
        Dim config = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(Harness).Assembly.Location)
        Dim section As Configuration.ClientSettingsSection = config.GetSection("applicationSettings/BFAlerts.My.MySettings")
        For Each setting As Configuration.SettingElement In section.Settings
            BFAlerts.My.MySettings.Default(setting.Name) = setting.Value.ValueXml.InnerText
        Next
    End Sub

    Public Sub WriteData(data As String)
        File.WriteAllText(DataFile, "<standin><account username=""demo"" password=""demo"" />" &
                          "<account username=""sampleuser"" password=""YOUR_TA_PASSWORD"" />" & data & "</standin>")
    End Sub

    Public Function Data() As XmlDocument
        Dim d As New XmlDocument
        d.Load(DataFile)
        Return d
    End Function

    ''' <summary>
    ''' A time of day the given minutes from now, as the data file writes it.
    ''' </summary>
    Public Function Clock(minutes As Double) As String
        Return Now.AddMinutes(minutes).ToString("HH:mm:ss")
    End Function

    Public Function Bet(id As Integer, status As String, Optional market As String = "Romford 14:05 A5 480m",
                        Optional exchange As String = "GB") As String
        Return "<bet id=""" & id & """ exchange=""" & exchange & """ market=""1001"" selection=""11"" marketName=""GB / " &
               market & """ selectionName=""Trap " & id & """ type=""B"" status=""" & status &
               """ price=""3.5"" matched=""2"" remaining=""0"" profit=""0"" placed=""00:00"" />"
    End Function

    Public Function Messages() As String
        If Not File.Exists(MessagesFile) Then Return ""
        Return File.ReadAllText(MessagesFile)
    End Function

    Public Function Count(text As String, part As String) As Integer
        Return (text.Length - text.Replace(part, "").Length) \ part.Length
    End Function

    Public Function Open() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Sub Close(f As Form1)
        If Not f.IsDisposed Then
            TrayOf(f).trayIcon.Visible = False
            f.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Fills the Settings tab and clicks Save Settings, which checks at once.
    ''' </summary>
    Public Sub Save(f As Form1, username As String, password As String, Optional notify As Boolean = False,
                    Optional country As String = "GB")
        f.txtUsername.Text = username
        f.txtPassword.Text = password
        f.chkEmail.Checked = True
        f.txtEmail.Text = "punter@example.com"
        f.chkSMS.Checked = True
        f.txtMobile.Text = "447700900123"
        f.chkNotifyMatch.Checked = notify
        f.cboCountry.Text = country
        Check(f)
    End Sub

    ''' <summary>
    ''' Clicks Save Settings on the Settings tab, as its user does to check at once.
    ''' </summary>
    Public Sub Check(f As Form1)
        f.TabControl1.SelectTab(3)
        f.cmdSave.PerformClick()
    End Sub

    Public Function TrayOf(f As Form1) As clsMinToTray
        Return GetType(Form1).GetField("minToTray", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>
    ''' Collects the title of every balloon that the form shows from now on.
    ''' </summary>
    Public Function Balloons(f As Form1) As List(Of String)
        Dim titles As New List(Of String)
        Dim seen As New List(Of Object)
        Dim tray As clsMinToTray = TrayOf(f)
        AddHandler tray.trayIcon.BalloonTipShown,
            Sub()
                For Each b As myballoon In tray.Balloons
                    If Not seen.Contains(b) Then
                        seen.Add(b)
                        titles.Add(b.title)
                    End If
                Next
            End Sub
        Return titles
    End Function

    ''' <summary>
    ''' Lets the window work, its timers included, until the condition holds or 20 seconds pass.
    ''' </summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim until = Now.AddSeconds(20)
        While Not condition() And Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
    End Sub

    Public Function Rows(grid As DataGridView) As List(Of DataGridViewRow)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
    End Function

End Module

Public Class clsMinToTray
  Public WithEvents trayMenu As New ContextMenu
  Public restoreWindowState As FormWindowState = FormWindowState.Normal
  Public WithEvents trayIcon As New NotifyIcon
  Dim WithEvents mainForm As Form
  Public visible As Boolean = True
  Public Balloons As New Collection
  Sub New(theForm As Form, Optional iconText As String = "", Optional icon As Icon = Nothing)

    'get the form
    mainForm = theForm
    'let's create the context menu
    trayMenu.MenuItems.Add("Restore", New EventHandler(AddressOf restore))
    trayMenu.MenuItems.Add("Close", New EventHandler(AddressOf close))
    'add the tray event handler
    AddHandler mainForm.SizeChanged, AddressOf minimiseToTray
    AddHandler trayIcon.DoubleClick, AddressOf restore
    'build the notifyicon object
    With trayIcon
      'assign a visibility property
      .Visible = True
      'set the icons of the trayIcon
      If IsNothing(icon) Then
        .Icon = mainForm.Icon
      Else
        .Icon = icon
      End If
      'assign a text to display
      .Text = iconText
      'set the traymenu
      .ContextMenu = trayMenu
    End With
  End Sub

  Private Sub restore(sender As Object, e As EventArgs)
    mainForm.ShowInTaskbar = True
    mainForm.Visible = True
    'WindowState Normal
    mainForm.WindowState = FormWindowState.Normal
    visible = True
  End Sub

  Private Sub close(sender As Object, e As EventArgs)
    'Close this application
    trayIcon.Visible = False
    mainForm.Close()
  End Sub

  Private Sub minimiseToTray(sender As Object, e As EventArgs)
    ' The flag stops a second hide while the window is already in the tray.
    If (visible = True) Then
      visible = False
      mainForm.ShowInTaskbar = False
      mainForm.Visible = False
      trayIcon.Visible = True
    End If
  End Sub

  Public Sub Balloon(Title As String, Text As String, Icon As ToolTipIcon)
    Dim b As New myballoon
    b.text = Text
    b.title = Title
    b.icon = Icon
    Balloons.Add(b)
  End Sub
  ''' <summary>
  ''' Each balloon blocks the calling thread for 5 seconds. The queue is emptied only after all of
  ''' them have been shown.
  ''' </summary>
  Public Sub ShowBalloons()
    For Each b As myballoon In Balloons
      trayIcon.ShowBalloonTip(5000, b.title, b.text, b.icon)
      ' Under Mono the balloon is painted by this thread, so it paints before the wait.
      Application.DoEvents()
      Threading.Thread.Sleep(5000)
    Next
    Balloons.Clear()
  End Sub
End Class
Public Class myballoon
  Public title As String
  Public text As String
  Public icon As ToolTipIcon
End Class

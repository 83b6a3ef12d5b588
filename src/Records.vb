''' <summary>
''' The program's records, stored as XML by Form1 and System1 and read back with XmlSerializer.
''' </summary>
Public MustInherit Class Record

    Public Function Serialize() As String
        Dim sw As System.IO.StringWriter
        Dim xs As System.Xml.Serialization.XmlSerializer
        sw = New System.IO.StringWriter(New System.Text.StringBuilder())
        xs = New System.Xml.Serialization.XmlSerializer(Me.GetType())
        xs.Serialize(sw, Me)
        Serialize = sw.ToString.Replace("xmlns:xsd=""http://www.w3.org/2001/XMLSchema""", "")
        Serialize = Serialize.Replace("xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance""", "")
        Serialize = Serialize.Replace("<?xml version=""1.0"" encoding=""utf-16""?>", "").Trim
        Serialize = Serialize.Replace("xsi:nil=""true""", "")
    End Function

End Class

''' <summary>
''' A bet that Form1 watches: its state at the last check and at this one.
''' </summary>
Public Class mybet
    Inherits Record
    Public oldbet As BFExchangeService.Bet
    Public newbet As BFExchangeService.Bet
End Class

''' <summary>
''' A change of a bet's status, shown once as a balloon and sent once by e-mail and SMS.
''' </summary>
Public Class myalert
    Inherits Record
    Public AlertDate As Date
    Public AlertMessage As String
    Public bet As BFExchangeService.Bet
    Public BalloonShown As Boolean
    Public RemoteAlertSent As Boolean
End Class

''' <summary>
''' A bet that System1 placed on a runner.
''' </summary>
Public Class mybet2
    Inherits Record
    Public betResult As BFExchangeService.PlaceBetsResult
    Public betId As Long
    Public selectionID As Integer
    Public startingprice As Double
    Public bet As BFExchangeService.Bet
End Class

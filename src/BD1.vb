Public Class BD1

    Public AkFenster As Boolean

    ''' <summary>
    ''' The phone's SOAP client; its address comes from app.config.
    ''' </summary>
    Public Phone As New Phone600.Phone

    Public Sub SteuerePhone(ByVal Taste As Integer)
        Phone.SimulateKey(Taste)
    End Sub
End Class

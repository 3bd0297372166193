Public Class BD1

    Public AkFenster As Boolean

    ''' <summary>
    ''' The phone's SOAP client; its address comes from app.config.
    ''' </summary>
    Public Phone As New Phone600.Phone

    Public Sub SteuerePhone(ByVal Taste As Integer)
        ' A phone that can't be reached is shown, and the program goes on.
        Try
            Phone.SimulateKey(Taste)
        Catch ex As System.Net.WebException
            MsgBox(ex.Message, , "Warning")
        End Try
    End Sub
End Class

''' <summary>
''' Keeps a public trace flag, which TraceON switches on when called.
''' </summary>
Public Class BigDisp

    Public TraceFlag As Boolean

    Public Sub TraceON()
        TraceFlag = True
    End Sub
End Class

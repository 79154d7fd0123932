Public Class CheckOS
    ''' <summary>
    ''' Returns "8", "7", "vista", "xp", or Nothing when no case matches.
    ''' </summary>
    Public Shared Function CheckUsingVersionNumber()
        Dim osVersion As Version = Environment.OSVersion.Version
        ' The first matching case returns, so the higher version thresholds must stay above the
        ' lower ones.
        Select Case osVersion
            Case Is >= New Version("6.2.9200")
                Dim windows8 As String = "8"
                Return windows8
            Case Is >= New Version("6.1.7600")
                Dim windows7 As String = "7"
                Return windows7
            Case Is >= New Version("6.0")
                Dim winvista As String = "vista"
                Return winvista
            Case Is >= New Version("5.1")
                Dim winxp As String = "xp"
                Return winxp
            Case Else
                Return Nothing
        End Select
    End Function
End Class

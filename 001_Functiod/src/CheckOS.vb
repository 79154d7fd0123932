''' <summary>
''' Classifies the running OS version against descending thresholds and returns a short label
''' string, or Nothing for any version below 5.1.
''' </summary>
Public Class CheckOS
    Public Shared Function CheckUsingVersionNumber()
        Dim osVersion As Version = Environment.OSVersion.Version
        Select Case osVersion
            ' Cases are checked from the top down, so any higher version, such as 10.0, also
            ' returns "8".
            Case Is >= New Version("6.2.9200")
                Return "8"
            Case Is >= New Version("6.1.7600")
                Return "7"
            Case Is >= New Version("6.0")
                Return "vista"
            Case Is >= New Version("5.1")
                Return "xp"
            Case Else
                Return Nothing
        End Select
    End Function
End Class

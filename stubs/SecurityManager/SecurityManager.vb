' Stand-in for the maker's licence library (SecurityManager), which is not available. It makes an
' install serial from the time and the machine name; it accepts no key: CheckEpochKey always
' refuses and updateToEpochKey gives no key.
Public Class SecurityManager

    Public Function getEpochSerial() As Int64
        Dim machine As Int64 = 0
        For Each c As Char In Environment.MachineName
            machine = (machine * 31 + AscW(c)) Mod 1000
        Next
        Return DateTimeOffset.UtcNow.ToUnixTimeSeconds() * 1000 + machine
    End Function

    Public Function CheckEpochKey(ByVal key As Int64) As Boolean
        Return False
    End Function

    Public Function updateToEpochKey() As String
        Return ""
    End Function

End Class

' Displays the current Err.Number and the message text for e, then returns 1.
Partial Module Mod8_AVCPublicFunctions
    Function ErrorTrap(ByVal e) As Object
        Dim msg As String
        msg = "Error " & Err.Number & ", " & ErrorToString(e)
        MsgBox(msg)
        Return 1
    End Function
End Module

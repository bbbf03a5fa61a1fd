''' <summary>
''' Declares the frmUserLevelDescriptions class, whose body holds no members.
''' </summary>
Public Class frmUserLevelDescriptions
End Class

''' <summary>
''' Holds one shared Boolean flag, KeyIsValid, visible project-wide as a module member.
''' </summary>
Module Mod5_CommStructures

    Public KeyIsValid As Boolean

End Module

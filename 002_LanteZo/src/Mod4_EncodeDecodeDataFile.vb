' Scramble hides text by shifting each character's code alternately up and down by one and putting
' a random filler character before it; Unscramble reverses this. Both walk the string from its end
' and start with the same toggle state, so each shift is undone exactly when decoding.
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports System.Management
Imports DirectShowLib

Module Mod4_EncodeDecodeDataFile

    Public Function Unscramble(ByRef Original_Black) As String
        On Error Resume Next

        Dim Count_White
        Dim Alpha_Black
        Dim Switch_White

        Unscramble = ""
        Switch_White = False


        ' Scrambled text is made of filler-then-character pairs, so stepping back by two from the
        ' end reads only the shifted characters; for example "r2@r1C" yields 'C' then '@', which
        ' decode to "AB".
        For Count_White = Len(Original_Black) To 2 Step -2
            Alpha_Black = Mid(Original_Black, Count_White, 1)

            If Switch_White Then
                Switch_White = False
                Alpha_Black = Chr(Asc(Alpha_Black) + 1)
            Else
                Switch_White = True
                Alpha_Black = Chr(Asc(Alpha_Black) - 1)
            End If

            Unscramble = Alpha_Black & Unscramble

        Next Count_White


    End Function

    '-------------------------------------------------------------
    ' Function:
    '   Scramble(original As String) as string
    '
    ' Purpose:
    '   The purpose of this routine is to encode messages
    '   that are sent to the screen, that way they can
    '   not be easily read.

    Public Function Scramble(ByRef Original_Clear As String) As String
        On Error Resume Next

        ' Seed the randon number generator

        Randomize

        Dim Count_White
        Dim Alpha_Red
        Dim Alpha_Black
        Dim Switch_White

        Scramble = ""
        Switch_White = False

        For Count_White = Len(Original_Clear) To 1 Step -1
            Alpha_Black = Mid(Original_Clear, Count_White, 1)

            If Switch_White Then
                Switch_White = False
                Alpha_Black = Chr(Asc(Alpha_Black) - 1)
            Else
                Switch_White = True
                Alpha_Black = Chr(Asc(Alpha_Black) + 1)
            End If

            ' Rnd returns a value from 0 up to but not including 1, so filler codes range from 48
            ' to 169.
            Alpha_Red = Chr(Int(122 * Rnd + 48))

            Scramble = Alpha_Red & Alpha_Black & Scramble

        Next Count_White


    End Function

End Module

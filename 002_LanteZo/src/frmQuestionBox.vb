''' <summary>
''' Maps the caption of whichever of the four buttons was clicked to a code from 1 to 6 in
''' QuestionBoxResponse, then closes the form.
''' </summary>
Public Class frmQuestionBox
    Public QuestionBoxResponse

    Private Sub frmQuestionBox_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub buttonClick(sender As System.Object, e As System.EventArgs) Handles btn1QuestionBox.Click, btn2QuestionBox.Click, btn3QuestionBox.Click, btn4QuestionBox.Click
        ' Captions must match exactly; any other caption leaves QuestionBoxResponse unchanged but
        ' still closes the form.
        Select Case sender.Text
            Case "OK"
                QuestionBoxResponse = 1
            Case "Cancel"
                QuestionBoxResponse = 2
            Case "Yes"
                QuestionBoxResponse = 3
            Case "No"
                QuestionBoxResponse = 4
            Case "Previous"
                QuestionBoxResponse = 5
            Case "Standard"
                QuestionBoxResponse = 6

        End Select
        Me.Close()

    End Sub

End Class

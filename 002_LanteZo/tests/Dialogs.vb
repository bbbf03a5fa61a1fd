' Test helper: answers the program's own question boxes and drives the modal dialogs it opens.
Imports System.Windows.Forms
Imports LanteZo
Imports Xunit

Public Module Dialogs
    Public ReadOnly Questions As New List(Of String)
    ''' <summary>While True, question boxes are answered with their last button (No, Cancel) instead.</summary>
    Public AnswerWithLastButton As Boolean
    Private WithEvents Answerer As Timer

    ''' <summary>From now on each question box the program shows is kept in Questions and answered with its first button.</summary>
    Public Sub AnswerQuestions()
        Questions.Clear()
        AnswerWithLastButton = False
        If Answerer Is Nothing Then Answerer = New Timer With {.Interval = 100}
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each q In Application.OpenForms.OfType(Of frmQuestionBox)().ToList()
            If Not q.Visible Then Continue For
            Questions.Add(q.lblQuestionBoxQuestion.Text)
            If AnswerWithLastButton Then q.Controls.OfType(Of Button)().Where(Function(b) b.Visible).OrderBy(Function(b) b.Left).Last().PerformClick() Else q.btn1QuestionBox.PerformClick()
        Next
    End Sub

    ''' <summary>Opens a modal dialog through the program and runs body on it once it shows and no wait of the program is under way (its Load has ended), then closes it;
    ''' with closesItselfWithin the dialog must close by itself within that many milliseconds, else it is closed and the call fails.</summary>
    Public Sub Dialog(Of T As Form)(open As Action, body As Action(Of T), Optional closesItselfWithin As Integer = 0)
        Dim failure As Exception = Nothing
        Dim ran As Boolean = False
        Dim bound As Timer = Nothing
        Dim tick As New Timer With {.Interval = 200}
        AddHandler tick.Tick,
            Sub()
                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                If f Is Nothing Then Return
                Dim stack As New StackTrace()
                If stack.ToString().Contains("WaitTicker") OrElse stack.GetFrames().Any(Function(s) s.GetMethod() IsNot Nothing AndAlso s.GetMethod().DeclaringType Is GetType(T) AndAlso s.GetMethod().Name.EndsWith("_Load")) Then Return
                tick.Stop()
                Try
                    Modal.Pump()
                    body(f)
                Catch ex As Exception
                    failure = ex
                Finally
                    ran = True
                    If closesItselfWithin > 0 AndAlso failure Is Nothing Then
                        bound = New Timer With {.Interval = closesItselfWithin}
                        AddHandler bound.Tick,
                            Sub()
                                bound.Stop()
                                failure = New Exception("did not close by itself")
                                f.Close()
                            End Sub
                        bound.Start()
                    ElseIf Not f.IsDisposed AndAlso f.Visible Then
                        f.Close()
                    End If
                End Try
            End Sub
        tick.Start()
        open()
        Modal.Pump()
        tick.Dispose()
        If bound IsNot Nothing Then bound.Dispose()
        If failure IsNot Nothing Then Throw New Exception(GetType(T).Name & ": " & failure.Message, failure)
        Assert.True(ran, GetType(T).Name & " did not open")
    End Sub
End Module

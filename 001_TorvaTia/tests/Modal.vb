' Test helper: answers the modal windows that the program opens (message boxes, input boxes,
' file dialogs) from a timer on the UI thread, as a user would, and keeps the texts they showed.
Imports System.Reflection
Imports System.Windows.Forms

Public Module Modal
    ''' <summary>Texts of the message boxes shown since the last Reset.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Answers used in order: a DialogResult for a message box, a String for a file dialog or an input box.</summary>
    Public ReadOnly Answers As New Queue(Of Object)
    ''' <summary>The answer when the queue is empty.</summary>
    Public DefaultAnswer As DialogResult = DialogResult.OK
    Private WithEvents watch As Timer

    Public Sub Reset()
        Messages.Clear()
        Answers.Clear()
        DefaultAnswer = DialogResult.OK
        If watch Is Nothing Then watch = New Timer With {.Interval = 100}
        watch.Start()
    End Sub

    ''' <summary>Lets the program's UI run for the given time.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Lets the program's UI run until the condition holds or the bound passes; returns the condition.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 30000) As Boolean
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do Until condition() OrElse Now > until
            Pump(10)
        Loop
        Return condition()
    End Function

    Private Sub watch_Tick(sender As Object, e As EventArgs) Handles watch.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim kind As String = f.GetType().FullName
            If kind.EndsWith("MessageBoxForm") Then
                Messages.Add(CStr(GetField(f, "msgbox_text")))
                f.DialogResult = If(Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is DialogResult, CType(Answers.Dequeue(), DialogResult), DefaultAnswer)
            ElseIf Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is String Then
                Dim text As String = CStr(Answers.Dequeue())
                Dim box As Control = If(kind.Contains("FileDialog") OrElse kind.Contains("CommonDialog"), FileNameBox(f), Find(f, Function(c) TypeOf c Is TextBox AndAlso Not CType(c, TextBox).ReadOnly))
                If box IsNot Nothing Then box.Text = text
                Dim ok As Button = CType(Find(f, Function(c) TypeOf c Is Button AndAlso {"OK", "&OK", "Open", "&Open", "Save", "&Save"}.Contains(c.Text)), Button)
                If ok IsNot Nothing Then ok.PerformClick() Else f.DialogResult = DialogResult.OK
            ElseIf kind.Contains("PrintPreview") OrElse kind.Contains("PrintDialog") OrElse kind.Contains("FileDialog") Then
                Messages.Add(f.Text)
                f.DialogResult = DefaultAnswer
            End If
        Next
    End Sub

    Private Function FileNameBox(f As Form) As Control
        Return Find(f, Function(c) TypeOf c Is ComboBox AndAlso c.Parent Is f AndAlso Not CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList AndAlso c.GetType() Is GetType(ComboBox))
    End Function

    Private Function GetField(o As Object, name As String) As Object
        Dim t As Type = o.GetType()
        Do While t IsNot Nothing
            Dim fi As FieldInfo = t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
            If fi IsNot Nothing Then Return fi.GetValue(o)
            t = t.BaseType
        Loop
        Return Nothing
    End Function

    Public Function Find(root As Control, match As Func(Of Control, Boolean)) As Control
        For Each c As Control In root.Controls
            If match(c) Then Return c
            Dim inner As Control = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function
End Module

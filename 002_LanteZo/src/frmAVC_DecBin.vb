''' <summary>
''' Keeps one 8-bit value consistent across three views: a decimal text box, a hex text box and
''' eight checkboxes, where cb0 through cb7 stand for the bit weights 1, 2, 4 up to 128. Typing in
''' the decimal box sets the checkboxes and the hex box. Typing in the hex box rewrites the decimal
''' box and then the checkboxes. Clicking a checkbox rebuilds the decimal value from every box
''' through CalculateDec, then derives the hex text from that decimal text. A clear button empties
''' all three views, and a zero-base option changes only the checkbox captions.
''' </summary>
Public Class frmAVC_DecBin

    Private Sub txtDec_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDec.KeyUp

        ' Val reads the leading numeric part of the text, so empty or non-numeric input gives 0
        ' and every box is unchecked. Each test masks one bit. For example, 10 is 8 + 2, so only
        ' cb1 and cb3 end up checked. Only the low eight bits are shown: 300 is 256 + 44, so cb2,
        ' cb3 and cb5 are checked while the hex box reads 12C.
        If Val(txtDec.Text) And 1 Then
            cb0.CheckState = CheckState.Checked
        Else
            cb0.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 2 Then
            cb1.CheckState = CheckState.Checked
        Else
            cb1.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 4 Then
            cb2.CheckState = CheckState.Checked
        Else
            cb2.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 8 Then
            cb3.CheckState = CheckState.Checked
        Else
            cb3.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 16 Then
            cb4.CheckState = CheckState.Checked
        Else
            cb4.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 32 Then
            cb5.CheckState = CheckState.Checked
        Else
            cb5.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 64 Then
            cb6.CheckState = CheckState.Checked
        Else
            cb6.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 128 Then
            cb7.CheckState = CheckState.Checked
        Else
            cb7.CheckState = CheckState.Unchecked
        End If

        ' The hex text is recomputed from the full decimal value rather than from the checkboxes,
        ' so it can show more than eight bits. Empty decimal text yields "0".
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb0_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb0.MouseClick

        ' The decimal text comes from the checkbox states, so whatever was typed before is
        ' replaced by the checkbox total. The hex text is then derived from that new decimal text.
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb1.MouseClick

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb2.MouseClick

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb3.MouseClick

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb4_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb4.MouseClick

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb5_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb5.MouseClick

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb6_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb6.MouseClick

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    Private Sub cb7_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb7.MouseClick

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    ''' <summary>
    ''' One handler serves the Click event of all eight checkboxes. It rebuilds the value from every
    ''' box, so it does not matter which box raised the event.
    ''' </summary>
    Private Sub cbBit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb0.Click, cb1.Click, cb2.Click, cb3.Click, cb4.Click, cb5.Click, cb6.Click, cb7.Click

        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    ''' <summary>
    ''' Adds the weight of each checked box, so the result always falls between 0 and 255. For
    ''' example, with cb0, cb2 and cb7 checked the total is 1 + 4 + 128 = 133, which shows as 85 in
    ''' the hex box. The result is an Integer returned as Object, which becomes a string when it is
    ''' assigned to Text.
    ''' </summary>
    Private Function CalculateDec(ByVal total) As Object


        Dim itotal As Integer

        If cb0.CheckState = CheckState.Checked Then
            itotal = itotal + 1
        End If
        If cb1.CheckState = CheckState.Checked Then
            itotal = itotal + 2
        End If
        If cb2.CheckState = CheckState.Checked Then
            itotal = itotal + 4
        End If
        If cb3.CheckState = CheckState.Checked Then
            itotal = itotal + 8
        End If
        If cb4.CheckState = CheckState.Checked Then
            itotal = itotal + 16
        End If
        If cb5.CheckState = CheckState.Checked Then
            itotal = itotal + 32
        End If
        If cb6.CheckState = CheckState.Checked Then
            itotal = itotal + 64
        End If
        If cb7.CheckState = CheckState.Checked Then
            itotal = itotal + 128
        End If

        CalculateDec = itotal

    End Function

    Private Sub txtHex_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHex.KeyUp

        ' Prefixing "&h" makes Val parse the typed text as hexadecimal, so "ff" becomes 255. Text
        ' that is not hex parses as 0. The hex box itself is left as typed so the user's input is
        ' not rewritten while they type.
        txtDec.Text = Val("&h" & txtHex.Text)

        ' Uses the same bit-to-checkbox mapping as the decimal handler, reading from the decimal
        ' text just set above.
        If Val(txtDec.Text) And 1 Then
            cb0.CheckState = CheckState.Checked
        Else
            cb0.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 2 Then
            cb1.CheckState = CheckState.Checked
        Else
            cb1.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 4 Then
            cb2.CheckState = CheckState.Checked
        Else
            cb2.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 8 Then
            cb3.CheckState = CheckState.Checked
        Else
            cb3.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 16 Then
            cb4.CheckState = CheckState.Checked
        Else
            cb4.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 32 Then
            cb5.CheckState = CheckState.Checked
        Else
            cb5.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 64 Then
            cb6.CheckState = CheckState.Checked
        Else
            cb6.CheckState = CheckState.Unchecked
        End If
        If Val(txtDec.Text) And 128 Then
            cb7.CheckState = CheckState.Checked
        Else
            cb7.CheckState = CheckState.Unchecked
        End If

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click

        ' Both text boxes are left empty rather than set to "0". Any later Val of that empty text
        ' gives 0, which matches the all-unchecked boxes.
        txtDec.Text = ""
        cb0.CheckState = CheckState.Unchecked
        cb1.CheckState = CheckState.Unchecked
        cb2.CheckState = CheckState.Unchecked
        cb3.CheckState = CheckState.Unchecked
        cb4.CheckState = CheckState.Unchecked
        cb5.CheckState = CheckState.Unchecked
        cb6.CheckState = CheckState.Unchecked
        cb7.CheckState = CheckState.Unchecked

        txtHex.Text = ""

    End Sub

    ''' <summary>
    ''' Only the captions change between 0–7 and 1–8 numbering. The weights used by CalculateDec and
    ''' the key handlers stay the same, so the computed values do not depend on this option.
    ''' </summary>
    Private Sub chkZeroBase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkZeroBase.CheckedChanged

        If chkZeroBase.CheckState = CheckState.Checked Then
            cb0.Text = "0"
            cb1.Text = "1"
            cb2.Text = "2"
            cb3.Text = "3"
            cb4.Text = "4"
            cb5.Text = "5"
            cb6.Text = "6"
            cb7.Text = "7"
        Else
            cb0.Text = "1"
            cb1.Text = "2"
            cb2.Text = "3"
            cb3.Text = "4"
            cb4.Text = "5"
            cb5.Text = "6"
            cb6.Text = "7"
            cb7.Text = "8"
        End If

    End Sub

    Private Sub frmDecBin1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is placed at the position returned by GetRelativePosition each time it loads.
        Me.Location = GetRelativePosition()
    End Sub

End Class

''' <summary>
''' Keeps a decimal text box, a hexadecimal text box and eight bit checkboxes showing one value.
''' Typing in either text box rebuilds the checkboxes from the low eight bits of the parsed number,
''' and clicking a checkbox rebuilds both texts from the checkboxes. The decimal text is the shared
''' pivot: the hex handler writes it first, and the checkbox and hex updates then read it back
''' through Val. Checkbox states only cover 0 to 255, while the hex text can show larger typed
''' values.
''' </summary>
Public Class FrmHexDecBinCalculator

    ''' <summary>
    ''' Runs after each key release, so the boxes follow every partial entry; Val reads the leading
    ''' digits and gives 0 for empty text.
    ''' </summary>
    Private Sub txtDec_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDec.KeyUp

        ' Each mask tests one bit and sets the matching box; for 10 only &H2 and &H8 are set, so
        ' cb1 and cb3 are checked and the rest are cleared.
        If (Val(txtDec.Text) And &H1) <> 0 Then cb0.CheckState = CheckState.Checked Else cb0.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H2) <> 0 Then cb1.CheckState = CheckState.Checked Else cb1.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H4) <> 0 Then cb2.CheckState = CheckState.Checked Else cb2.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H8) <> 0 Then cb3.CheckState = CheckState.Checked Else cb3.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H10) <> 0 Then cb4.CheckState = CheckState.Checked Else cb4.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H20) <> 0 Then cb5.CheckState = CheckState.Checked Else cb5.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H40) <> 0 Then cb6.CheckState = CheckState.Checked Else cb6.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H80) <> 0 Then cb7.CheckState = CheckState.Checked Else cb7.CheckState = CheckState.Unchecked

        ' The hex text comes from the whole typed number, not just the eight boxes; typing 300
        ' shows 12C, while the boxes show 44 (cb2, cb3, cb5) because bit 256 has no box.
        txtHex.Text = Hex(Val(txtDec.Text))

    End Sub

    ''' <summary>
    ''' This handler and cbBit_Click both handle a mouse click on a box, so the texts are written
    ''' twice; both writes are the same because CalculateDec reads only the current box states.
    ''' </summary>
    Private Sub cb0_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb0.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    Private Sub cb1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb1.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    Private Sub cb2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb2.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    Private Sub cb3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb3.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    Private Sub cb4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb4.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    Private Sub cb5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb5.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    Private Sub cb6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb6.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    Private Sub cb7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cb7.MouseClick
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    ''' <summary>
    ''' Also covers clicks that do not come through MouseClick, so keyboard toggling of a box
    ''' updates the texts too.
    ''' </summary>
    Private Sub cbBit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb0.Click, cb1.Click, cb2.Click, cb3.Click, cb4.Click, cb5.Click, cb6.Click, cb7.Click
        txtDec.Text = CalculateDec(0)
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    ''' <summary>
    ''' Adds the weight of each checked box, 1 for cb0 up to 128 for cb7, so the result is always
    ''' between 0 and 255; cb1 and cb3 checked give 2 + 8 = 10.
    ''' </summary>
    Private Function CalculateDec(ByVal total) As Object
        Dim sum As Integer

        If cb0.CheckState = CheckState.Checked Then sum = sum + 1
        If cb1.CheckState = CheckState.Checked Then sum = sum + 2
        If cb2.CheckState = CheckState.Checked Then sum = sum + 4
        If cb3.CheckState = CheckState.Checked Then sum = sum + 8
        If cb4.CheckState = CheckState.Checked Then sum = sum + 16
        If cb5.CheckState = CheckState.Checked Then sum = sum + 32
        If cb6.CheckState = CheckState.Checked Then sum = sum + 64
        If cb7.CheckState = CheckState.Checked Then sum = sum + 128

        ' Any bits above 255 typed earlier are dropped here, so clicking a box after typing 300
        ' turns the decimal text into a value from the boxes alone.
        CalculateDec = sum
    End Function

    ''' <summary>
    ''' Mirrors txtDec_KeyUp but takes the hex text as its source and writes the decimal text before
    ''' deriving the boxes from it.
    ''' </summary>
    Private Sub txtHex_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHex.KeyUp

        ' Prefixing "&h" makes Val read the text as hexadecimal, so "FF" becomes 255, and empty
        ' text becomes 0, which shows as "0".
        txtDec.Text = Val("&h" & txtHex.Text)

        ' Reads the decimal text just written above, so the boxes reflect the parsed hex value.
        If (Val(txtDec.Text) And &H1) <> 0 Then cb0.CheckState = CheckState.Checked Else cb0.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H2) <> 0 Then cb1.CheckState = CheckState.Checked Else cb1.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H4) <> 0 Then cb2.CheckState = CheckState.Checked Else cb2.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H8) <> 0 Then cb3.CheckState = CheckState.Checked Else cb3.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H10) <> 0 Then cb4.CheckState = CheckState.Checked Else cb4.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H20) <> 0 Then cb5.CheckState = CheckState.Checked Else cb5.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H40) <> 0 Then cb6.CheckState = CheckState.Checked Else cb6.CheckState = CheckState.Unchecked
        If (Val(txtDec.Text) And &H80) <> 0 Then cb7.CheckState = CheckState.Checked Else cb7.CheckState = CheckState.Unchecked

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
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
    ''' Only the labels change between 0 to 7 and 1 to 8 numbering; the weight of each box stays the
    ''' same.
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

    Private Sub FrmHexDecBinCalculator_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The form's start position is whatever GetRelativePosition returns.
        Me.Location = GetRelativePosition()

    End Sub

End Class

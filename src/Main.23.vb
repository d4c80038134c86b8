' Drives a 16-bit programmer-style calculator on the main form and tidies hex bytes typed into a
' CRC text box. Sixteen labels, LabelProCalc0 to LabelProCalc15 inside ProCalcGroupBox, each hold
' one bit, and label 15 is the leftmost character of the bit string. Clicking a label flips its
' bit and rewrites the decimal and hex boxes from the whole string. CalculatorFill works the other
' way and redraws the bits from whichever box the radio buttons make active. Digit buttons append
' to the active box, and the decimal radio handler swaps which box and which letter buttons can be
' used.
Imports System.Text.RegularExpressions

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Proffesional Calculator "
    ''' <summary>
    ''' Flips label 2 between "0" and "1"; any text other than "0" becomes "0". All sixteen labels
    ''' are then read from 15 down to 0 into w, so label 2 lands at character 14 of 16. That is the
    ''' same position CalculatorFill reads it from with Mid(w, 16 - X, 1).
    ''' </summary>
    Private Sub LabelProCalc2_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc2.Click
        If LabelProCalc2.Text = "0" Then
            LabelProCalc2.Text = "1"
        Else
            LabelProCalc2.Text = "0"
        End If
        Dim w As String
        w = ""
        ' Looks each label up by name in ProCalcGroupBox.Controls. All sixteen, LabelProCalc0
        ' through LabelProCalc15, must be direct children of the group box, or the string indexer
        ' returns Nothing and reading Text fails.
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        ' BinToDec turns the bit string into the decimal text, and the hex box is derived from
        ' that same text. For example, if BinToDec returns "10", Val gives 10 and Hex gives "A",
        ' with no leading zeros.
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        ' Returns focus to the box of the active mode and puts the caret after its last character,
        ' so a following digit press or keystroke appends rather than inserts.
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Same toggle and rebuild as for label 2, but this bit is character 13 of w; with only this
    ''' bit set, w is "0000000000001000".
    ''' </summary>
    Private Sub LabelProCalc3_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc3.Click
        If LabelProCalc3.Text = "0" Then
            LabelProCalc3.Text = "1"
        Else
            LabelProCalc3.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips the bit at character 12 of w. Apart from the label it flips, each label handler
    ''' repeats the same rebuild and focus steps, so a change to them has to be made in every
    ''' handler.
    ''' </summary>
    Private Sub LabelProCalc4_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc4.Click
        If LabelProCalc4.Text = "0" Then
            LabelProCalc4.Text = "1"
        Else
            LabelProCalc4.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 5, character 11 of w, and recomputes both boxes from all sixteen labels, not
    ''' just the clicked one, so bits set earlier are kept.
    ''' </summary>
    Private Sub LabelProCalc5_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc5.Click
        If LabelProCalc5.Text = "0" Then
            LabelProCalc5.Text = "1"
        Else
            LabelProCalc5.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 6, which becomes character 10 of w.
    ''' </summary>
    Private Sub LabelProCalc6_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc6.Click
        If LabelProCalc6.Text = "0" Then
            LabelProCalc6.Text = "1"
        Else
            LabelProCalc6.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 7, character 9 of w and the leftmost bit of the low eight.
    ''' </summary>
    Private Sub LabelProCalc7_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc7.Click
        If LabelProCalc7.Text = "0" Then
            LabelProCalc7.Text = "1"
        Else
            LabelProCalc7.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 8, character 8 of w and the rightmost bit of the high eight.
    ''' </summary>
    Private Sub LabelProCalc8_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc8.Click
        If LabelProCalc8.Text = "0" Then
            LabelProCalc8.Text = "1"
        Else
            LabelProCalc8.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 9, character 7 of w.
    ''' </summary>
    Private Sub LabelProCalc9_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc9.Click
        If LabelProCalc9.Text = "0" Then
            LabelProCalc9.Text = "1"
        Else
            LabelProCalc9.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 10, character 6 of w.
    ''' </summary>
    Private Sub LabelProCalc10_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc10.Click
        If LabelProCalc10.Text = "0" Then
            LabelProCalc10.Text = "1"
        Else
            LabelProCalc10.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 11, character 5 of w.
    ''' </summary>
    Private Sub LabelProCalc11_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc11.Click
        If LabelProCalc11.Text = "0" Then
            LabelProCalc11.Text = "1"
        Else
            LabelProCalc11.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 12, character 4 of w.
    ''' </summary>
    Private Sub LabelProCalc12_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc12.Click
        If LabelProCalc12.Text = "0" Then
            LabelProCalc12.Text = "1"
        Else
            LabelProCalc12.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 13, character 3 of w.
    ''' </summary>
    Private Sub LabelProCalc13_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc13.Click
        If LabelProCalc13.Text = "0" Then
            LabelProCalc13.Text = "1"
        Else
            LabelProCalc13.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 14, character 2 of w.
    ''' </summary>
    Private Sub LabelProCalc14_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc14.Click
        If LabelProCalc14.Text = "0" Then
            LabelProCalc14.Text = "1"
        Else
            LabelProCalc14.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Flips label 15, which becomes the first character of w because the loop starts at 15.
    ''' </summary>
    Private Sub LabelProCalc15_Click(sender As System.Object, e As System.EventArgs) Handles LabelProCalc15.Click
        If LabelProCalc15.Text = "0" Then
            LabelProCalc15.Text = "1"
        Else
            LabelProCalc15.Text = "0"
        End If
        Dim w As String
        w = ""
        For X As Integer = 15 To 0 Step -1
            w = w & ProCalcGroupBox.Controls("LabelProCalc" & X).Text
        Next
        CalcDecValue.Text = BinToDec(w)
        CalcHexValue.Text = Hex(Val(BinToDec(w)))
        If CalcHexRadioButton.Checked = True Then
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        Else
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Select Case True runs the first Case whose condition is true, so hex mode wins if both radio
    ''' buttons are checked, and nothing happens if neither is.
    ''' </summary>
    Private Sub CalcButton0_Click(sender As Object, e As EventArgs) Handles CalcButton0.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "0"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                ' In decimal mode a zero is refused while the box is empty, so the decimal text
                ' cannot start with a leading zero. Hex mode has no such check and accepts "0" as
                ' the first digit.
                If CalcDecValue.Text = "" Then Exit Sub
                CalcDecValue.Text = CalcDecValue.Text & "0"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 1 to the active box only; this handler does not call CalculatorFill, so the bit
    ''' labels are not redrawn here.
    ''' </summary>
    Private Sub CalcButton1_Click(sender As Object, e As EventArgs) Handles CalcButton1.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "1"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "1"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 2 to whichever box is active, then moves the caret to the end of it.
    ''' </summary>
    Private Sub CalcButton2_Click(sender As Object, e As EventArgs) Handles CalcButton2.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "2"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "2"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 3 to the active box; if neither radio button is checked, no Case matches and nothing
    ''' changes.
    ''' </summary>
    Private Sub CalcButton3_Click(sender As Object, e As EventArgs) Handles CalcButton3.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "3"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "3"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 4 to the active box.
    ''' </summary>
    Private Sub CalcButton4_Click(sender As Object, e As EventArgs) Handles CalcButton4.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "4"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "4"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 5 to the active box.
    ''' </summary>
    Private Sub CalcButton5_Click(sender As Object, e As EventArgs) Handles CalcButton5.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "5"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "5"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 6 to the active box.
    ''' </summary>
    Private Sub CalcButton6_Click(sender As Object, e As EventArgs) Handles CalcButton6.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "6"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "6"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 7 to the active box.
    ''' </summary>
    Private Sub CalcButton7_Click(sender As Object, e As EventArgs) Handles CalcButton7.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "7"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "7"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 8 to the active box.
    ''' </summary>
    Private Sub CalcButton8_Click(sender As Object, e As EventArgs) Handles CalcButton8.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "8"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "8"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends 9 to the active box.
    ''' </summary>
    Private Sub CalcButton9_Click(sender As Object, e As EventArgs) Handles CalcButton9.Click
        Select Case True
            Case CalcHexRadioButton.Checked = True
                CalcHexValue.Text = CalcHexValue.Text & "9"
                CalcHexValue.Focus()
                CalcHexValue.SelectionStart = CalcHexValue.Text.Length
            Case CalcDecRadioButton.Checked = True
                CalcDecValue.Text = CalcDecValue.Text & "9"
                CalcDecValue.Focus()
                CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        End Select
    End Sub
    ''' <summary>
    ''' Appends A to the hex box without checking the mode. The decimal radio handler disables this
    ''' button and the other letter buttons, and that is what keeps letters out of decimal mode.
    ''' </summary>
    Private Sub CalcButtonA_Click(sender As Object, e As EventArgs) Handles CalcButtonA.Click
        CalcHexValue.Text = CalcHexValue.Text & "A"
        CalcHexValue.Focus()
        CalcHexValue.SelectionStart = CalcHexValue.Text.Length
    End Sub
    ''' <summary>
    ''' Appends B to the hex box without checking the mode.
    ''' </summary>
    Private Sub CalcButtonB_Click(sender As Object, e As EventArgs) Handles CalcButtonB.Click
        CalcHexValue.Text = CalcHexValue.Text & "B"
        CalcHexValue.Focus()
        CalcHexValue.SelectionStart = CalcHexValue.Text.Length
    End Sub
    ''' <summary>
    ''' Appends C to the hex box.
    ''' </summary>
    Private Sub CalcButtonC_Click(sender As Object, e As EventArgs) Handles CalcButtonC.Click
        CalcHexValue.Text = CalcHexValue.Text & "C"
        CalcHexValue.Focus()
        CalcHexValue.SelectionStart = CalcHexValue.Text.Length
    End Sub
    ''' <summary>
    ''' Appends D to the hex box.
    ''' </summary>
    Private Sub CalcButtonD_Click(sender As Object, e As EventArgs) Handles CalcButtonD.Click
        CalcHexValue.Text = CalcHexValue.Text & "D"
        CalcHexValue.Focus()
        CalcHexValue.SelectionStart = CalcHexValue.Text.Length
    End Sub
    ''' <summary>
    ''' Appends E to the hex box.
    ''' </summary>
    Private Sub CalcButtonE_Click(sender As Object, e As EventArgs) Handles CalcButtonE.Click
        CalcHexValue.Text = CalcHexValue.Text & "E"
        CalcHexValue.Focus()
        CalcHexValue.SelectionStart = CalcHexValue.Text.Length
    End Sub
    ''' <summary>
    ''' Appends F to the hex box.
    ''' </summary>
    Private Sub CalcButtonF_Click(sender As Object, e As EventArgs) Handles CalcButtonF.Click
        CalcHexValue.Text = CalcHexValue.Text & "F"
        CalcHexValue.Focus()
        CalcHexValue.SelectionStart = CalcHexValue.Text.Length
    End Sub
    ''' <summary>
    ''' Empties both boxes and CalcValue, then calls CalculatorFill. It reads the empty active box
    ''' as 0 and so sets all sixteen bit labels to "0".
    ''' </summary>
    Private Sub CalcButtonClear_Click(sender As System.Object, e As System.EventArgs) Handles CalcButtonClear.Click
        CalcValue = ""
        CalcHexValue.Text = ""
        CalcDecValue.Text = ""
        CalculatorFill()
    End Sub
    ''' <summary>
    ''' CheckedChanged fires both when the decimal button becomes checked and when it becomes
    ''' unchecked. The Else branch handles the second case by enabling hex entry and the letter
    ''' buttons.
    ''' </summary>
    Private Sub CalcDecRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CalcDecRadioButton.CheckedChanged
        If CalcDecRadioButton.Checked = True Then
            CalcHexValue.Enabled = False
            CalcDecValue.Enabled = True
            CalcButtonA.Enabled = False
            CalcButtonB.Enabled = False
            CalcButtonC.Enabled = False
            CalcButtonD.Enabled = False
            CalcButtonE.Enabled = False
            CalcButtonF.Enabled = False
            ' Gives the hex box the decimal box's current colour before painting the decimal box
            ' pale yellow. Swapping these two lines would leave both boxes yellow.
            CalcHexValue.BackColor = CalcDecValue.BackColor
            CalcDecValue.BackColor = Color.FromArgb(255, 255, 192)
            CalcDecValue.Focus()
            CalcDecValue.SelectionStart = CalcDecValue.Text.Length
        Else
            CalcHexValue.Enabled = True
            CalcDecValue.Enabled = False
            CalcButtonA.Enabled = True
            CalcButtonB.Enabled = True
            CalcButtonC.Enabled = True
            CalcButtonD.Enabled = True
            CalcButtonE.Enabled = True
            CalcButtonF.Enabled = True
            ' Mirror of the step above: the decimal box takes the hex box's colour first, then the
            ' hex box is highlighted.
            CalcDecValue.BackColor = CalcHexValue.BackColor
            CalcHexValue.BackColor = Color.FromArgb(255, 255, 192)
            CalcHexValue.Focus()
            CalcHexValue.SelectionStart = CalcHexValue.Text.Length
        End If
    End Sub
    ''' <summary>
    ''' Redraws the sixteen bit labels from the active box. The text is parsed to a Long and turned
    ''' into binary by repeated halving. It is then left-padded to 16 characters and spread over the
    ''' labels, with the rightmost character on label 0. An empty box counts as 0.
    ''' </summary>
    Public Sub CalculatorFill()
        Dim w As String
        Dim X As Integer
        Dim Y As Long
        w = ""
        Select Case True
            Case CalcHexRadioButton.Checked = True
                If CalcHexValue.Text <> "" Then
                    ' Prefixing "&H" makes CLng parse the box as hexadecimal, so "1F" becomes 31.
                    Y = CLng("&H" & CalcHexValue.Text)
                Else
                    Y = 0
                End If
                ' Builds the binary digits least significant first by prepending Y Mod 2 and
                ' halving. Str puts a leading space before a non-negative number, hence Trim. The
                ' first digit is taken before the loop so that 0 yields "0" rather than an empty
                ' string. For 5 the steps give "1", "01", then "101".
                w = Trim(Str(Y Mod 2))
                Y = Y \ 2
                Do While Y <> 0
                    w = Trim(Str(Y Mod 2)) & w
                    Y = Y \ 2
                Loop
                ' For values from 0 to 65535 the binary string has at most 16 digits, and this
                ' pads it to exactly 16. For example, "101" becomes thirteen zeros followed by
                ' "101".
                Do While Len(w) <> 16
                    w = "0" & w
                Loop
                ' Mid(w, 16 - X, 1) gives label X the X-th character from the right. For
                ' "0000000000000101", labels 0 and 2 get "1" and label 1 gets "0". This reverses
                ' the order in which the label click handlers build w.
                For X = 0 To 15
                    ProCalcGroupBox.Controls("LabelProCalc" & X).Text = Mid(w, 16 - X, 1)
                Next
            Case CalcDecRadioButton.Checked = True
                If CalcDecValue.Text <> "" Then
                    ' Val reads only the leading numeric part of the text, so "12" gives 12, and
                    ' CLng turns the result into a whole number.
                    Y = CLng(Val(CalcDecValue.Text))
                Else
                    Y = 0
                End If
                ' Same halving conversion as in the hex case; 12 gives "0", then "00", "100" and
                ' "1100".
                w = Trim(Str(Y Mod 2))
                Y = Y \ 2
                Do While Y <> 0
                    w = Trim(Str(Y Mod 2)) & w
                    Y = Y \ 2
                Loop
                ' Pads to 16 characters so that Mid(w, 16 - X, 1) finds a character for every
                ' label from 0 to 15.
                Do While Len(w) <> 16
                    w = "0" & w
                Loop
                ' Writes the rightmost character to label 0 and the leftmost to label 15, as in
                ' the hex case.
                For X = 0 To 15
                    ProCalcGroupBox.Controls("LabelProCalc" & X).Text = Mid(w, 16 - X, 1)
                Next
        End Select

    End Sub
#End Region

#Region " CRC BOX "

    ''' <summary>
    ''' Keeps the CRC box to upper-case hex digits separated by single spaces. When a space follows
    ''' a lone digit, it pads that digit to two characters. Assigning a different Text raises
    ''' TextChanged again, so the handler re-enters on its own output.
    ''' </summary>
    Private Sub CRCRichTextBox_TextChanged(sender As Object, e As EventArgs) Handles CRCRichTextBox.TextChanged
        ' Matches any character that is not a hex digit or a space.
        Dim r As New Regex("[^a-fA-F0-9 ]")
        If r.IsMatch(CRCRichTextBox.Text) Then
            Dim Y As Integer
            ' Takes the caret back one place, to where a single typed character sat before it is
            ' stripped. Assigning Text does not keep the caret where it was, so it is saved before
            ' and restored after.
            Y = CRCRichTextBox.SelectionStart - 1
            CRCRichTextBox.Text = r.Replace(CRCRichTextBox.Text, "")
            CRCRichTextBox.SelectionStart = Y
        Else
            Dim X As Integer
            ' Upper-casing hex digits and spaces does not change the text's length, so the caret
            ' index saved here is still valid after the rewrite.
            X = CRCRichTextBox.SelectionStart
            CRCRichTextBox.Text = CRCRichTextBox.Text.ToUpper
            ' A lone space is cleared, so entry never starts with a separator.
            If Len(CRCRichTextBox.Text) = 1 And CRCRichTextBox.Text = " " Then CRCRichTextBox.Text = ""
            If Len(CRCRichTextBox.Text) > 1 Then
                ' When the last two characters are both spaces, the final one is dropped, so a
                ' second space typed at the end leaves a single separator. Doubled spaces
                ' elsewhere in the text are not touched.
                If Mid(CRCRichTextBox.Text, Len(CRCRichTextBox.Text) - 1, 1) = " " And Strings.Right(CRCRichTextBox.Text, 1) = " " Then CRCRichTextBox.Text = Strings.Left(CRCRichTextBox.Text, Len(CRCRichTextBox.Text) - 1)
            End If
            CRCRichTextBox.SelectionStart = X
        End If
        ' Runs after either branch. When the text ends in a space, the token just finished is
        ' checked, and a single-digit token gets a leading zero.
        If Strings.Right(CRCRichTextBox.Text, 1) = " " Then
            Dim TEXTChart As String
            Dim LEFTChart As String
            Dim RIGHTChart As String
            Dim CaretPos As Integer
            TEXTChart = CRCRichTextBox.Text
            ' LEFTChart is everything before the trailing space. Splitting on spaces leaves an
            ' empty last element for that trailing space, so index Count - 2 is the last real
            ' token. For "AB 5 ", LEFTChart is "AB 5" and RIGHTChart is "5".
            LEFTChart = TEXTChart.Substring(0, TEXTChart.LastIndexOf(" "))
            RIGHTChart = Split(TEXTChart, " ")(Split(TEXTChart, " ").Count - 2)
            CaretPos = CRCRichTextBox.SelectionStart
            ' Only a one-character token is padded. The last character of LEFTChart, which is that
            ' digit, is replaced by "0" plus the digit, so "AB 5 " becomes "AB 05 " and "5 "
            ' becomes "05 ". On the pass this assignment triggers, the token is "05", so no
            ' further padding happens.
            If Len(RIGHTChart) = 1 Then
                CRCRichTextBox.Text = Strings.Left(LEFTChart, Len(LEFTChart) - 1) & "0" & RIGHTChart & " "
                ' Moves the caret two places past where it was before the rewrite.
                CRCRichTextBox.SelectionStart = CaretPos + 2
            End If
        End If
    End Sub

#End Region

End Class

' Converts between decimal numbers in the range 1 to 3999 and Roman numerals on a Windows form,
' with two option buttons choosing the direction. The option handlers reset the prompt, input
' length and output, and the key filter limits typing to digits or Roman letters to match. On
' Convert, decimal input is range-checked and passed to ConvertToRoman. Roman input must first
' pass ValidRomanInput, whose rules rely on GetSubstringCount and the two AFollowsB helpers, and
' only then reaches ConvertToDecimal. Any edit to the input clears the previous result.
Option Explicit On

Public Class Form1
	Inherits System.Windows.Forms.Form

	Private Sub optDecimalToRoman_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optDecimalToRoman.CheckedChanged
		
		If optDecimalToRoman.Checked Then
			
			lblPrompt.Text = "Enter a number between 1 and 3999:"
			lblOutputDesc.Text = "Roman Numeral Equivalent:"
			' Clearing the text also raises TextChanged, which blanks the output as well.
			txtInput.Text = ""
			' Four characters hold the largest allowed value, 3999.
			txtInput.MaxLength = 4
			lblOutput.Text = ""
		End If
	End Sub
	
	Private Sub optRomanToDecimal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRomanToDecimal.CheckedChanged
		
		If optRomanToDecimal.Checked Then
			
			lblPrompt.Text = "Enter a Roman Numerals number between I and MMMCMXCIX:"
			lblOutputDesc.Text = "Decimal Equivalent:"
			txtInput.Text = ""
			txtInput.MaxLength = 16
			lblOutput.Text = ""
		End If
	End Sub
	
	Private Sub cmdConvert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdConvert.Click
		
		Dim strErrMsg As String
		Dim strRoman As String
		
		' An empty or non-numeric entry gives Val a value of 0, so it fails the range check below.
		If optDecimalToRoman.Checked Then
			If Val(txtInput.Text) < 1 Or Val(txtInput.Text) > 3999 Then
				
				MsgBox("Number out of range. Please enter a number between 1 and 3999.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Number Out of Range")
				' Focusing the box triggers the GotFocus handler, which selects the whole entry so
				' the user can retype it at once.
				txtInput.Focus()
				Exit Sub
			Else
				' The extra parentheses pass a copy of the text to the ByRef parameter, so the
				' function cannot change the TextBox.
				lblOutput.Text = ConvertToRoman((txtInput.Text))
			End If
		Else
			strRoman = txtInput.Text
			
			' ValidRomanInput sets strErrMsg only when it returns False, so the message is read
			' only on that branch.
			If Not ValidRomanInput(strRoman, strErrMsg) Then
				MsgBox(strErrMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Invalid Roman Numeral String")
				txtInput.Focus()
				Exit Sub
			Else
				lblOutput.Text = ConvertToDecimal(txtInput.Text)
			End If
		End If
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Me.Close()
	End Sub
	
	Private Sub txtInput_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInput.GotFocus
		txtInput.SelectAll()
	End Sub
	
	Private Sub txtInput_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
		' Control characters such as Backspace are let through so the user can still edit in both
		' modes.
		If Asc(eventArgs.KeyChar) < 32 Then
			eventArgs.Handled = False
		ElseIf optDecimalToRoman.Checked Then
			' Setting Handled to True suppresses the key, so only digits reach the box in decimal
			' mode.
			eventArgs.Handled = Not Char.IsDigit(eventArgs.KeyChar)
		Else
			' Letters are checked after converting to upper case, so lower-case Roman letters are
			' also accepted as keystrokes.
			eventArgs.Handled = (InStr("MDCLXVI", Char.ToUpper(eventArgs.KeyChar)) = 0)
		End If
	End Sub
	
	Private Sub txtInput_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInput.TextChanged
		
		' Any edit clears the last result so a stale answer is never shown next to changed input.
		lblOutput.Text = ""
	End Sub
	
	''' <summary>
	''' Builds the numeral one decimal digit at a time, from right to left, and prepends each group.
	''' Within "IXCM" and "VLD", intPosition picks the one and five symbols for units, tens,
	''' hundreds or thousands. Example "1994": 4 gives "IV", 9 at tens gives "XC", 9 at hundreds
	''' gives "CM" and 1 at thousands gives "M", for "MCMXCIV".
	''' </summary>
	Private Function ConvertToRoman(ByRef pstrDecimalNumber As String) As String
		
		Dim intDigitNumber As Short
		Dim intDigitPosition As Short
		Dim strDigitSymbol As String
		Dim strDigitSuffix As String
		Dim strDigitPrefix As String
		
		' position (initial value is 1 = least significant position in number)
		Dim intPosition As Short = 1
		
		' return value which is the Roman numeral string corresponding to pstrDecimalNumber
		ConvertToRoman = ""
		
		' process each digit of the numeric string from least significant to most significant
		For intDigitPosition = Len(pstrDecimalNumber) To 1 Step -1
			
			' intDigitNumber holds the numeric value of the digit at the digit position
			intDigitNumber = Val(Mid(pstrDecimalNumber, intDigitPosition, 1))
			
			' strDigitSymbol holds the Roman numeral for one digit at the digit position
			' get strDigitSymbol for current digit position
			strDigitSymbol = Mid("IXCM", intPosition, 1)
			
			' note that I start by handling all digits 4 and 9 as special cases
			Select Case intDigitNumber
				' Nine is written as the one symbol followed by the next higher one symbol, e.g.
				' IX or XC.
				Case 9
					' nines:
					strDigitPrefix = strDigitSymbol
					strDigitSuffix = Mid("IXCM", intPosition + 1, 1)
				' Handles 5 to 8: the five symbol plus up to three one symbols, e.g. 7 in units
				' gives V then "II". For 5, the suffix is empty.
				Case Is > 4
					' fives, sixes, sevens, and eights:
					strDigitPrefix = Mid("VLD", intPosition, 1)
					strDigitSuffix = New String(CChar(strDigitSymbol), intDigitNumber - 5)
				Case 4
					' fours:
					strDigitPrefix = strDigitSymbol
					strDigitSuffix = Mid("VLD", intPosition, 1)
				' A digit of 0 builds an empty string, so zeros add nothing, e.g. "0050" gives
				' "L". The range check keeps the thousands digit at 3 or below, so thousands
				' always end up here.
				Case Else
					' 1 to 3
					' ones, twos, and threes:
					strDigitPrefix = New String(CChar(strDigitSymbol), intDigitNumber)
					strDigitSuffix = ""
			End Select
			
			' add current symbols to return value
			ConvertToRoman = strDigitPrefix + strDigitSuffix + ConvertToRoman
			
			' increment position
			intPosition = intPosition + 1
		Next intDigitPosition
	End Function
	
	''' <summary>
	''' Maps each symbol to its value, then adds each value that is not smaller than the next one
	''' and subtracts it when it is. Example "MCMXCIV" gives +1000 -100 +1000 -10 +100 -1 +5 = 1994.
	''' </summary>
	Private Function ConvertToDecimal(ByRef pstrRomanNumeral As String) As String
		Dim intLen As Short = Len(pstrRomanNumeral)
		If intLen = 0 Then Return 0
        ' The array is sized intLen, so its indexes run from 0 to intLen. It is used from index 1
        ' to match Mid positions, and index 0 stays unused.
        Dim intSymbolValue(intLen) As Short

		Dim intRomanNumeralValue As Short
		Dim strRomanDigSym As String
		Dim intRNPos As Short
		For intRNPos = 1 To intLen
			
			strRomanDigSym = Mid(pstrRomanNumeral, intRNPos, 1)
			' compare currently selected roman numeral digit to the symbol for the higher
			' position unit to determine what value the digit represents
			If strRomanDigSym = "M" Then
				intSymbolValue(intRNPos) = 1000
			ElseIf strRomanDigSym = "D" Then 
                intSymbolValue(intRNPos) = 500
            ElseIf strRomanDigSym = "C" Then 
                intSymbolValue(intRNPos) = 100
            ElseIf strRomanDigSym = "L" Then 
                intSymbolValue(intRNPos) = 50
            ElseIf strRomanDigSym = "X" Then 
                intSymbolValue(intRNPos) = 10
            ElseIf strRomanDigSym = "V" Then 
                intSymbolValue(intRNPos) = 5
            ElseIf strRomanDigSym = "I" Then 
                intSymbolValue(intRNPos) = 1
            End If
        Next intRNPos

        Dim i As Short
        For i = 1 To intLen
			
            ' if it is the last roman numeral def then add it to decimal value
            If i = intLen Then
                intRomanNumeralValue = intRomanNumeralValue + intSymbolValue(i)
                ' if roman numeral def at pos is >= next position def then add it to decimal value
            ElseIf intSymbolValue(i) >= intSymbolValue(i + 1) Then 
                intRomanNumeralValue = intRomanNumeralValue + intSymbolValue(i)
            Else
                intRomanNumeralValue = intRomanNumeralValue - intSymbolValue(i)
            End If
        Next i
        Return CStr(intRomanNumeralValue)
    End Function

	''' <summary>
	''' Checks the rules in a fixed order and stops at the first one broken, putting its message in
	''' pstrMsg. The result is True only when no rule fires. Example "IIV": the repeat and pair
	''' checks pass, but "IV" is found after the first "I", so the string is rejected.
	''' </summary>
	Private Function ValidRomanInput(ByVal pstrRN As String, ByRef pstrMsg As String) As Boolean
		Dim bolRNStringOK As Boolean
		
		bolRNStringOK = False
		' These are checked as counts, not runs, because five symbols may not repeat even when
		' other symbols separate them.
		If (GetSubstringCount(pstrRN, "D") > 1) Or (GetSubstringCount(pstrRN, "L") > 1) Or (GetSubstringCount(pstrRN, "V") > 1) Then
			pstrMsg = "'D', 'L', or 'V' may only appear at most once."
		ElseIf (InStr(pstrRN, "MMMM") > 0) Or (InStr(pstrRN, "CCCC") > 0) Or (InStr(pstrRN, "XXXX") > 0) Or (InStr(pstrRN, "IIII") > 0) Then 
            pstrMsg = "'M', 'C', 'X', or 'I' may appear no more than three times in a row."
		ElseIf (InStr(pstrRN, "IL") > 0) Or (InStr(pstrRN, "IC") > 0) Or (InStr(pstrRN, "ID") > 0) Or (InStr(pstrRN, "IM") > 0) Or (InStr(pstrRN, "XD") > 0) Or (InStr(pstrRN, "XM") > 0) Or (InStr(pstrRN, "VX") > 0) Or (InStr(pstrRN, "VL") > 0) Or (InStr(pstrRN, "VC") > 0) Or (InStr(pstrRN, "VD") > 0) Or (InStr(pstrRN, "VM") > 0) Or (InStr(pstrRN, "LC") > 0) Or (InStr(pstrRN, "LD") > 0) Or (InStr(pstrRN, "LM") > 0) Or (InStr(pstrRN, "DM") > 0) Then 
            pstrMsg = "The Roman Numeral string contains an illegal sequence of characters."
		ElseIf AFollowsBInCExceptD("C", "CD", pstrRN, "XC") Then 
            pstrMsg = "'C' cannot follow 'CD' except for 'XC'."
        ElseIf AFollowsBInCExceptD("C", "CM", pstrRN, "XC") Then 
            pstrMsg = "'C' cannot follow 'CM' except for 'XC'."
        ElseIf AFollowsBInCExceptD("X", "XL", pstrRN, "IX") Then 
            pstrMsg = "'X' cannot follow 'XL' except for 'IX'."
        ElseIf AFollowsBInCExceptD("X", "XC", pstrRN, "IX") Then 
            pstrMsg = "'X' cannot follow 'XC' except for 'IX'."
        ElseIf AFollowsBInC("I", "IV", pstrRN) Then 
            pstrMsg = "'I' cannot follow 'IV'."
        ElseIf AFollowsBInC("I", "IX", pstrRN) Then 
            pstrMsg = "'I' cannot follow 'IX'."
        ElseIf AFollowsBInC("X", "IX", pstrRN) Then 
            pstrMsg = "'X' cannot follow 'IX'."
        ElseIf AFollowsBInC("V", "IX", pstrRN) Then 
            pstrMsg = "'V' cannot follow 'IX'."
        ElseIf AFollowsBInC("C", "XC", pstrRN) Then 
            pstrMsg = "'C' cannot follow 'XC'."
		ElseIf AFollowsBInC("L", "XC", pstrRN) Then 
            pstrMsg = "'L' cannot follow 'XC'."
		ElseIf AFollowsBInC("M", "CM", pstrRN) Then 
            pstrMsg = "'M' cannot follow 'CM'."
		ElseIf AFollowsBInC("D", "CM", pstrRN) Then 
            pstrMsg = "'D' cannot follow 'CM'."
		ElseIf AFollowsBInC("IV", "I", pstrRN) Then 
            pstrMsg = "'IV' cannot follow 'I'."
		ElseIf AFollowsBInC("IX", "I", pstrRN) Then 
            pstrMsg = "'IX' cannot follow 'I'."
		ElseIf AFollowsBInC("IX", "V", pstrRN) Then 
            pstrMsg = "'IX' cannot follow 'V'."
		ElseIf AFollowsBInC("XL", "X", pstrRN) Then 
            pstrMsg = "'XL' cannot follow 'X'."
		ElseIf AFollowsBInC("XC", "X", pstrRN) Then 
            pstrMsg = "'XC' cannot follow 'X'."
		ElseIf AFollowsBInC("XC", "L", pstrRN) Then 
            pstrMsg = "'XC' cannot follow 'L'."
		ElseIf AFollowsBInC("CD", "C", pstrRN) Then 
            pstrMsg = "'CD' cannot follow 'C'."
		ElseIf AFollowsBInC("CM", "C", pstrRN) Then 
            pstrMsg = "'CM' cannot follow 'C'."
		ElseIf AFollowsBInC("CM", "D", pstrRN) Then 
            pstrMsg = "'CM' cannot follow 'D'."
		Else
			bolRNStringOK = True
		End If
		
		ValidRomanInput = bolRNStringOK
	End Function
	
	''' <summary>
	''' Counts overlapping matches by testing every start position, e.g. "D" in "DD" gives 2. InStr
	''' is used first so strings without a match skip the loop. Near the end, Mid returns a shorter
	''' piece, which cannot match.
	''' </summary>
	Private Function GetSubstringCount(ByVal pstrMainString As String, ByVal pstrSubstring As String) As Integer
		Dim intPos As Integer
		Dim intRetVal As Integer
		Dim intI As Integer
		
		If pstrMainString = "" Then
			GetSubstringCount = 0
		Else
			intPos = InStr(1, pstrMainString, pstrSubstring)
			If intPos = 0 Then
				GetSubstringCount = 0
			Else
				intRetVal = 0
				
				For intI = 1 To Len(pstrMainString)
					If Mid(pstrMainString, intI, Len(pstrSubstring)) = pstrSubstring Then
						intRetVal = intRetVal + 1
					End If
				Next intI
				
				GetSubstringCount = intRetVal
			End If
		End If
	End Function
	
	''' <summary>
	''' Finds only the first occurrence of pstrB, then looks for pstrA anywhere after it, ignoring
	''' case. pstrA does not have to be adjacent to pstrB.
	''' </summary>
	Private Function AFollowsBInC(ByRef pstrA As String, ByRef pstrB As String, ByRef pstrC As String) As Boolean
		
		Dim intStartPos As Integer
		
		intStartPos = InStr(pstrC, pstrB)
		
		
		If intStartPos > 0 Then
			' The search starts just past pstrB so the characters of pstrB itself are not counted
			' as pstrA.
			If InStr(intStartPos + Len(pstrB), pstrC, pstrA, CompareMethod.Text) <> 0 Then
				
				AFollowsBInC = True
			Else
				AFollowsBInC = False
			End If
		Else
			AFollowsBInC = False
		End If
	End Function
	
	''' <summary>
	''' Works like AFollowsBInC, but every occurrence of pstrD is removed from the text after the
	''' first pstrB before pstrA is searched for. This search is case-sensitive.
	''' </summary>
	Private Function AFollowsBInCExceptD(ByVal pstrA As String, ByVal pstrB As String, ByVal pstrC As String, ByVal pstrD As String) As Boolean
		Dim lngStartPos As Long
		Dim strTempC As String
		lngStartPos = InStr(pstrC, pstrB)
		
		
		If lngStartPos = 0 Then
			AFollowsBInCExceptD = False
		Else
			strTempC = Mid(pstrC, lngStartPos + Len(pstrB))
			strTempC = Replace(strTempC, pstrD, "")
			If InStr(strTempC, pstrA) > 0 Then
				AFollowsBInCExceptD = True
			Else
				AFollowsBInCExceptD = False
			End If
		End If
	End Function
	
	Private Sub frmRoman2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
	End Sub
	
	Private Sub lblOutputDesc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblOutputDesc.Click
		
	End Sub
End Class

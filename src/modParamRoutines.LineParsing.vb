Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Module modParamRoutines
	'-------------------------------------------------- fnclGetParamValue
	' PURPOSEGive a string,
	'             get the corresponding value from the string
	' INPUTS
	'             - vrlLine      - line of param file
	'*****************************************************************
	Private Function fnclGetParamValue(ByRef vrlLine As String) As Double
		'Locals
		Dim lintEqualPos As Short
		Dim lstrValue As String
		
		On Error GoTo localError
		
		lintEqualPos = InStr(vrlLine, "=")
		' With no "=" or a leading "=", the result stays 0. Val stops at the first non-numeric
		' character, so "005" gives 5 and "c:" gives 0.
		If lintEqualPos > 1 Then
			lstrValue = Right(vrlLine, Len(vrlLine) - lintEqualPos)
			fnclGetParamValue = Val(lstrValue)
		End If
		
		On Error GoTo 0
		Exit Function
localError: 
		' Choice 0 retries the failing line, 1 skips past it, 2 returns whatever has been assigned
		' so far, and 3 ends the whole application.
		Select Case fncgDisplayError("modParamRoutines:fnclGetParamValue", vrlLine, False, False, False, False)
			Case 0
				Resume
			Case 1
				Resume Next
			Case 2
				Exit Function
			Case 3
				End
		End Select
		On Error GoTo 0
	End Function
	'-------------------------------------------------- fnclGetCountNum
	' PURPOSEGives a value of 2 digits that are in the middle of the array.
	' example: a line "PAR_08_LD1=c:"
	' returns 8
	'
	' INPUTS
	'             - VrlName     - string from which to read
	'*****************************************************************
	Private Function fnclGetCountNum(ByRef vrlLine As String) As Short
		'Locals
		Dim lintUnderscorePos As Short
		Dim lstrNum As String
		Dim lintSkip_First_Char As Short
		
		On Error GoTo localError
		
		
		' For ANA_O and DIG_O names the search starts at position 5, past the underscore at
		' position 4, so the count is read after the next underscore.
		If UCase(Left(vrlLine, 5)) = "ANA_O" Or UCase(Left(vrlLine, 5)) = "DIG_O" Then
			lintSkip_First_Char = 5
		Else
			lintSkip_First_Char = 1
		End If
		lintUnderscorePos = InStr(lintSkip_First_Char, vrlLine, "_")
		If lintUnderscorePos > 1 Then
			' Only the two characters after the underscore are read. "08" gives 8, "7_" gives 7,
			' and non-digits give 0.
			lstrNum = Mid(vrlLine, lintUnderscorePos + 1, 2)
			fnclGetCountNum = Val(lstrNum)
		End If
		
		On Error GoTo 0
		Exit Function
localError: 
		Select Case fncgDisplayError("modParamRoutines:fnclGetCountNum", vrlLine, False, False, False, False)
			Case 0
				Resume
			Case 1
				Resume Next
			Case 2
				Exit Function
			Case 3
				End
		End Select
		On Error GoTo 0
	End Function
	'-------------------------------------------------- fnclGetParamName
	' PURPOSEGives the name of the parameter.
	' example: "PAR_07_LD2=n:"
	' returns the name of the parameter - "PAR_07_LD2"
	' INPUTS
	'             - VrlName     - string from which to read
	'*****************************************************************
	Private Function fnclGetParamName(ByRef vrlLine As String, Optional ByRef vrlNumIncluded As Boolean = False) As String
		'
		'Locals
		Dim lintEqualPos As Short
		
		On Error GoTo localError
		
		lintEqualPos = InStr(vrlLine, "=")
		' With no "=" or a leading "=", Nothing is returned.
		If lintEqualPos > 1 Then
			fnclGetParamName = Left(vrlLine, lintEqualPos - 1)
		End If
		
		On Error GoTo 0
		Exit Function
localError: 
		Select Case fncgDisplayError("modParamRoutines:fnclGetParamName", vrlLine, False, False, False, False)
			Case 0
				Resume
			Case 1
				Resume Next
			Case 2
				Exit Function
			Case 3
				End
		End Select
		On Error GoTo 0
	End Function
	'-------------------------------------------------- fnclGetParamRightPart
	' PURPOSEGet value of parameter by string.
	' Example: "PAR_07_LD23=005"
	' returns "LD23"
	'
	' INPUTS
	'             - vrlLine     - string to be analyzed
	'*****************************************************************
	Private Function fnclGetParamRightPart(ByRef vrlLine As String) As String
		'Locals
		Dim lintFirst_ As Short
		Dim lintSecondUnderscorePos As Short
		Dim lintEqualPos As Short
		Dim lintSkipFirstChar As Short
		      
		On Error GoTo localError
		
		If UCase(Left(vrlLine, 5)) = "ANA_O" Or UCase(Left(vrlLine, 5)) = "DIG_O" Then
			lintSkipFirstChar = 5
		Else
			lintSkipFirstChar = 1
		End If
		
		
		lintFirst_ = InStr(lintSkipFirstChar, vrlLine, "_")
		If lintFirst_ <> 0 Then
			lintSecondUnderscorePos = InStr(lintFirst_ + 1, vrlLine, "_")
			If lintSecondUnderscorePos <> 0 Then
				lintEqualPos = InStr(vrlLine, "=")
				If lintEqualPos <> 0 Then
					' For "PAR_07_LD23=005" the second underscore is at 7 and "=" at 12, so Mid(8,
					' 4) gives "LD23".
					fnclGetParamRightPart = Mid(vrlLine, lintSecondUnderscorePos + 1, lintEqualPos - lintSecondUnderscorePos - 1)
				Else
					
					MsgBox(fncgGetMes(133) & " " & vrlLine, MsgBoxStyle.Critical)
				End If
			Else
				
				MsgBox(fncgGetMes(133) & " " & vrlLine, MsgBoxStyle.Critical)
			End If
		Else
			
			MsgBox(fncgGetMes(133) & " " & vrlLine, MsgBoxStyle.Critical)
		End If
		
		On Error GoTo 0
		Exit Function
localError: 
		Select Case fncgDisplayError("modParamRoutines:fnclGetParamRightPart", vrlLine, False, False, False, False)
			Case 0
				Resume
			Case 1
				Resume Next
			Case 2
				Exit Function
			Case 3
				End
		End Select
		On Error GoTo 0
	End Function
	'-------------------------------------------------- fnclGetParamLeftPart
	' PURPOSEGet the left part of the parameter name (up to the first underscore).
	' Example: "PAR_07_LD23"
	' returns "PAR"
	' INPUTS
	'             - VrlLine      - string to be analyzed
	'*****************************************************************
	Private Function fnclGetParamLeftPart(ByRef vrlLine As String) As String
		'Locals
		Dim lintFirst_ As Short
		
		On Error GoTo localError
		
		lintFirst_ = InStr(vrlLine, "_")
		' A leading underscore counts as malformed, like a missing one.
		If lintFirst_ > 1 Then
			fnclGetParamLeftPart = Left(vrlLine, lintFirst_ - 1)
		Else
			
			MsgBox(fncgGetMes(133) & " " & vrlLine, MsgBoxStyle.Critical)
		End If
		
		On Error GoTo 0
		Exit Function
localError: 
		Select Case fncgDisplayError("modParamRoutines:fnclGetParamLeftPart", vrlLine, False, False, False, False)
			Case 0
				Resume
			Case 1
				Resume Next
			Case 2
				Exit Function
			Case 3
				End
		End Select
		On Error GoTo 0
	End Function
	
	Private Function fnclGetNumInHeader(ByRef vrlHeader As String) As Short
		Dim lstrNum As String
		
		' This reads the two characters before the last one. For "ABC12]" (length 6) it takes Mid
		' from 4, giving "12". Headers shorter than 3 characters make Mid raise an error, and with
		' no handler here it reaches the caller.
		lstrNum = Mid(vrlHeader, Len(vrlHeader) - 2, 2)
		fnclGetNumInHeader = Val(lstrNum)
	End Function
End Module

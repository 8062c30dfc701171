' Writes a parameter file's per-section blocks: options, temperature, pressure, level, speed,
' measuring paths and analog outputs. Each writer emits a header and then key/value lines through
' fnclAddAndPrint and fnclPrintParamLine. All the writers read the shared array vrgCurSections
' through a zero-based section index, and that index plus one forms the header suffix. The options
' writer also prints raw text to the file number vrmFileNum, so that file must be open before it
' runs. The input-based writers look up inputs by type code and write an all-zero group when none
' matches, and the order of calls sets the order of blocks in the file.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module modParamRoutines
	''' <summary>
	''' Emits the [OPTIONS] block. WRITETRENDS is read from section 0 whatever section number is
	''' passed, and the stored free-text options follow it.
	''' </summary>
	Private Function fnclWriteOptions(ByRef vrlSectionNum As Short) As Boolean
		Dim vrlStringNum, vrlInputNum, vrlLevelNum, vrlPathNum, vrlAoutNum As Short
		Dim vrlNumString As String

		' Defaults are loaded only when no options text is stored yet.
		If vrgOPTIONSParam.OPTIONS = "" Then fncgLoadOptionDefaults()
		fnclPrintParamLine("[OPTIONS]")
		fnclAddAndPrint("WRITETRENDS", vrgCurSections(0).WRITETRENDS.ToString)
		' When the stored text contains WRITETRENDS anywhere, its first 15 characters are dropped,
		' so that entry does not follow the one just written. The global text is shortened in
		' place and keeps the trimmed form afterwards.
		If vrgOPTIONSParam.OPTIONS.Contains("WRITETRENDS") Then
			vrgOPTIONSParam.OPTIONS = vrgOPTIONSParam.OPTIONS.Remove(0, 15)
		End If
		With vrgOPTIONSParam
			' Copies the text one character at a time with the 1-based Mid, skipping carriage
			' returns, so CR LF line ends reach the file as bare LF.
			For vrlStringNum = 1 To Len(.OPTIONS)
				If Mid(.OPTIONS, vrlStringNum, 1) <> vbCr Then
					Print(vrmFileNum, Mid(.OPTIONS, vrlStringNum, 1))
				End If
			Next
		End With
		' Ends the block with a final line feed.
		Print(vrmFileNum, vbLf)
	End Function

	''' <summary>
	''' Writes the TEMPERATURE block in two passes over the section's inputs. The first pass only
	''' counts inputs of type 2. The second writes an INP/MIN/MAX/CONSTANT/CONSTANT_VALUE group for
	''' each of them, so those keys repeat once per matching input.
	''' </summary>
	Private Function fnclWriteTemp(ByRef vrlSectionNum As Short) As Boolean
		Dim vrlNumString As String
		Dim vrlStringNum, vrlInputNum, vrlTempNum As Short

		' The header suffix comes from the one-based section number, so section index 0 builds its
		' string from 1 with two places.
		vrlNumString = fnclMakeNumString((vrlSectionNum + 1), 2)
		fnclPrintParamLine(fnclMakeHeader("TEMPERATURE_" & vrlNumString))
		vrlTempNum = 0
		For vrlInputNum = 0 To vrgCurSections(vrlSectionNum).InpCOUNT - 1
			With vrgCurSections(vrlSectionNum).INPUTS(vrlInputNum)
				If .InpTYP = 2 Then
					vrlTempNum = vrlTempNum + 1
				End If
			End With
		Next vrlInputNum
		' With no type-2 input, a single all-zero group is written so the block still carries
		' every key. Str puts a leading space before non-negative numbers, so 0 is written as "
		' 0".
		If vrlTempNum = 0 Then
			fnclAddAndPrint("INP", Str(0))
			fnclAddAndPrint("MIN", Str(0))
			fnclAddAndPrint("MAX", Str(0))
			fnclAddAndPrint("CONSTANT", Str(0))
			fnclAddAndPrint("CONSTANT_VALUE", Str(0))
		Else
			vrlTempNum = 0
			For vrlInputNum = 0 To vrgCurSections(vrlSectionNum).InpCOUNT - 1
				With vrgCurSections(vrlSectionNum).INPUTS(vrlInputNum)
					If .InpTYP = 2 Then
						vrlTempNum = vrlTempNum + 1
						fnclAddAndPrint("INP", Str(.INPNum))
						fnclAddAndPrint("MIN", Str(.InpMIN))
						fnclAddAndPrint("MAX", Str(.InpMAX))
						' CONSTANT is 1 only when InpKONSTUse is exactly 1. Any other value writes
						' 0 for both keys and leaves the stored constant out.
						If .InpKONSTUse = 1 Then
							fnclAddAndPrint("CONSTANT", Str(1))
							fnclAddAndPrint("CONSTANT_VALUE", Str(.InpKONST))
						Else
							fnclAddAndPrint("CONSTANT", Str(0))
							fnclAddAndPrint("CONSTANT_VALUE", Str(0))
						End If
					End If
				End With
			Next vrlInputNum
		End If
	End Function

	''' <summary>
	''' Uses the same two-pass layout as the temperature writer, but selects inputs of type 3 under
	''' a PRESSURE header.
	''' </summary>
	Private Function fnclWritePressure(ByRef vrlSectionNum As Short) As Boolean
		Dim vrlNumString As String
		Dim vrlStringNum, vrlInputNum, vrlPressureNum As Short

		vrlNumString = fnclMakeNumString((vrlSectionNum + 1), 2)
		fnclPrintParamLine(fnclMakeHeader("PRESSURE_" & vrlNumString))

		vrlPressureNum = 0
		For vrlInputNum = 0 To vrgCurSections(vrlSectionNum).InpCOUNT - 1
			With vrgCurSections(vrlSectionNum).INPUTS(vrlInputNum)
				If .InpTYP = 3 Then
					vrlPressureNum = vrlPressureNum + 1
				End If
			End With
		Next vrlInputNum
		' With no type-3 input, one all-zero group keeps the keys present.
		If vrlPressureNum = 0 Then
			fnclAddAndPrint("INP", Str(0))
			fnclAddAndPrint("MIN", Str(0))
			fnclAddAndPrint("MAX", Str(0))
			fnclAddAndPrint("CONSTANT", Str(0))
			fnclAddAndPrint("CONSTANT_VALUE", Str(0))
		Else
			vrlPressureNum = 0
			For vrlInputNum = 0 To vrgCurSections(vrlSectionNum).InpCOUNT - 1
				With vrgCurSections(vrlSectionNum).INPUTS(vrlInputNum)
					If .InpTYP = 3 Then
						vrlPressureNum = vrlPressureNum + 1
						fnclAddAndPrint("INP", Str(.INPNum))
						fnclAddAndPrint("MIN", Str(.InpMIN))
						fnclAddAndPrint("MAX", Str(.InpMAX))
						If .InpKONSTUse = 1 Then
							fnclAddAndPrint("CONSTANT", Str(1))
							fnclAddAndPrint("CONSTANT_VALUE", Str(.InpKONST))
						Else
							fnclAddAndPrint("CONSTANT", Str(0))
							fnclAddAndPrint("CONSTANT_VALUE", Str(0))
						End If
					End If
				End With
			Next vrlInputNum
		End If
	End Function

	''' <summary>
	''' Writes the PEGEL block. If no input of type 1 is in use, it writes zeros for the constant
	''' keys and one zero PEGEL group. Otherwise it writes the section-wide constant settings once,
	''' followed by one PEGEL_INP/MIN/MAX/DEFAULT_BY_ERROR group per level input.
	''' </summary>
	Private Function fnclWriteLevel(ByRef vrlSectionNum As Short) As Boolean
		Dim vrlNumString As String
		Dim vrlStringNum, vrlInputNum, vrlLevelNum As Short

		vrlNumString = fnclMakeNumString((vrlSectionNum + 1), 2)
		fnclPrintParamLine(fnclMakeHeader("PEGEL_" & vrlNumString))
		vrlLevelNum = 0
		For vrlInputNum = 0 To vrgCurSections(vrlSectionNum).InpCOUNT - 1
			With vrgCurSections(vrlSectionNum).INPUTS(vrlInputNum)
				If .InpTYP = 1 And .InpInUse = 1 Then
					vrlLevelNum = vrlLevelNum + 1
				End If
			End With
		Next vrlInputNum
		If vrlLevelNum = 0 Then
      fnclAddAndPrint("CONSTANT", Str(0))
			fnclAddAndPrint("CONSTANT_VALUE", Str(0))
			vrlNumString = fnclMakeNumString(1, 2)
			fnclAddAndPrint("PEGEL_INP", Str(0))
			fnclAddAndPrint("PEGEL_MIN", Str(0))
			fnclAddAndPrint("PEGEL_MAX", Str(0))
			fnclAddAndPrint("DEFAULT_BY_ERROR", Str(0))
		Else
      ' CONSTANT and CONSTANT_VALUE come from section fields, not from any single input, so they
      ' appear once ahead of the per-input groups.
      fnclAddAndPrint("CONSTANT", Str(vrgCurSections(vrlSectionNum).LevelConst))
			fnclAddAndPrint("CONSTANT_VALUE", Str(vrgCurSections(vrlSectionNum).LevelConstValue))
			vrlLevelNum = 0
			For vrlInputNum = 0 To vrgCurSections(vrlSectionNum).InpCOUNT - 1
				With vrgCurSections(vrlSectionNum).INPUTS(vrlInputNum)
					If .InpTYP = 1 Then
						vrlLevelNum = vrlLevelNum + 1
						vrlNumString = fnclMakeNumString(vrlLevelNum, 2)
						fnclAddAndPrint("PEGEL_INP", Str(.INPNum))
						fnclAddAndPrint("PEGEL_MIN", Str(.InpMIN))
						fnclAddAndPrint("PEGEL_MAX", Str(.InpMAX))
						fnclAddAndPrint("DEFAULT_BY_ERROR", Str(.InpDefaultByError))
					End If
				End With
			Next vrlInputNum
		End If
	End Function
	''' <summary>
	''' Writes the SPEED block from at most one input: the first input that has type 4 and is in
	''' use. The scan covers indices 0 to 31 whatever InpCOUNT holds, so INPUTS needs at least 32
	''' entries.
	''' </summary>
	Private Function fnclWriteSpeed(ByRef vrlSectionNum As Short) As Boolean
		Dim vrlIMPInputNum, vrlInputNum, vrlSpeedInput, vrlStringNum As Short
		Dim vrlSpeedInputFound As Boolean
		Dim vrlNumString As String
		With vrgCurSections(vrlSectionNum)
			vrlNumString = fnclMakeNumString((vrlSectionNum + 1), 2)
			fnclPrintParamLine(fnclMakeHeader("SPEED_" & vrlNumString))
			vrlSpeedInput = 0
			vrlSpeedInputFound = False
			vrlInputNum = 0
			Do
				With vrgCurSections(vrlSectionNum).INPUTS(vrlInputNum)
					' Exit Do keeps the first match, so later type-4 inputs have no effect.
					If .InpTYP = 4 And .InpInUse = 1 Then
						vrlSpeedInput = vrlInputNum
						vrlSpeedInputFound = True
						Exit Do
					End If
				End With
				vrlInputNum = vrlInputNum + 1
			Loop Until vrlInputNum > 31
			' When no input matches, an all-zero group with ENABLED 0 is written.
			If vrlSpeedInputFound = False Then
				fnclAddAndPrint("ENABLED", Str(0))
				fnclAddAndPrint("INP", Str(0))
				fnclAddAndPrint("MIN", Str(0))
				fnclAddAndPrint("MAX", Str(0))
				fnclAddAndPrint("LEVEL", Str(0))
				fnclAddAndPrint("DEAD_BAND", Str(0))
      Else
        With vrgCurSections(vrlSectionNum).INPUTS(vrlSpeedInput)
          ' ENABLED carries InpInUse, which the search has already required to be 1.
          fnclAddAndPrint("ENABLED", Str(.InpInUse))
          fnclAddAndPrint("INP", Str(.INPNum))
          fnclAddAndPrint("MIN", Str(.InpMIN))
          fnclAddAndPrint("MAX", Str(.InpMAX))
          fnclAddAndPrint("LEVEL", Str(.InpLEVEL))
          fnclAddAndPrint("DEAD_BAND", Str(.InpDEADBAND))
        End With
			End If
		End With
	End Function
	''' <summary>
	''' Writes the PATH block. COUNT comes first, then one group of PATH_nn_ keys per configured
	''' path, where nn is the one-based path index; PATHS(0), for example, uses the string built
	''' from 1.
	''' </summary>
	Private Function fnclWritePath(ByRef vrlSectionNum As Short) As Boolean
		Dim vrlStringNum, vrlInputNum, VrlPathNum As Short
		Dim vrlNumString As String

		vrlNumString = fnclMakeNumString((vrlSectionNum + 1), 2)
		fnclPrintParamLine(fnclMakeHeader("PATH_" & vrlNumString))
		fnclAddAndPrint("COUNT", Str(vrgCurSections(vrlSectionNum).PathCOUNT))
		' With no paths, one placeholder group under number 1 is written. Its SIGNAL is the
		' literal 000000, and DT_OFFSET_NS uses CStr, so that value lacks the leading space that
		' Str gives the others.
		If vrgCurSections(vrlSectionNum).PathCOUNT = 0 Then
			vrlNumString = fnclMakeNumString(1, 2)
			fnclAddAndPrint("PATH_" & vrlNumString & "_INP", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_LEVEL", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_DISTANCE", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_ANGLE", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_DELAY_US", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_SIGNAL", "000000")
			fnclAddAndPrint("PATH_" & vrlNumString & "_FREQUENCY", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_FILTER_LOW", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_FILTER_HIGH", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_INVERS", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_DT_OFFSET_NS", CStr(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_GAIN", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_GAIN_MAX", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_CQMIN", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_AGC", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_ADC", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_AUTOWINDOW", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_CALFACTOR", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_SAMPLES", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_SENSORTYPE", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_WEIGHT", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_PATH_RATIO", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_ENABLE", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_TRIGGER", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_BEFORE_TRIGGER", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_AFTER_TRIGGER", Str(0))
			fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_FILTER", Str(0))
		Else
			' PATHS is read at indices 0 to PathCOUNT - 1, so PathCOUNT must not exceed the
			' array's size.
			For vrlInputNum = 0 To vrgCurSections(vrlSectionNum).PathCOUNT - 1
				With vrgCurSections(vrlSectionNum).PATHS(vrlInputNum)
					VrlPathNum = vrlInputNum + 1
					vrlNumString = fnclMakeNumString(VrlPathNum, 2)
					fnclAddAndPrint("PATH_" & vrlNumString & "_INP", Str(.PathNUM))
					fnclAddAndPrint("PATH_" & vrlNumString & "_LEVEL", Str(.PathLEVEL))
					fnclAddAndPrint("PATH_" & vrlNumString & "_DISTANCE", Str(.PathDISTANCE))
					fnclAddAndPrint("PATH_" & vrlNumString & "_ANGLE", Str(.PathANGLE))
					fnclAddAndPrint("PATH_" & vrlNumString & "_DELAY_US", Str(.PathDELAY_US))
					fnclAddAndPrint("PATH_" & vrlNumString & "_SIGNAL", .PathSIGNAL)
					fnclAddAndPrint("PATH_" & vrlNumString & "_FREQUENCY", Str(.PathFREQUENCY))
					fnclAddAndPrint("PATH_" & vrlNumString & "_FILTER_LOW", Str(.PathFILTER_LOW))
					fnclAddAndPrint("PATH_" & vrlNumString & "_FILTER_HIGH", Str(.PathFILTER_HIGH))
					fnclAddAndPrint("PATH_" & vrlNumString & "_INVERS", Str(.PathINVERS))
					fnclAddAndPrint("PATH_" & vrlNumString & "_DT_OFFSET_NS", Str(.PathDT_OFFSET_NS))
					fnclAddAndPrint("PATH_" & vrlNumString & "_GAIN", Str(.PathGAIN))
					fnclAddAndPrint("PATH_" & vrlNumString & "_GAIN_MAX", Str(.PathMaxGain))
					fnclAddAndPrint("PATH_" & vrlNumString & "_CQMIN", Str(.PathCQMIN))
					fnclAddAndPrint("PATH_" & vrlNumString & "_ADC", Str(.PathADC))
					fnclAddAndPrint("PATH_" & vrlNumString & "_AGC", Str(.PathAGC))
					fnclAddAndPrint("PATH_" & vrlNumString & "_SIGNAL_MIN", Str(.PathSIGNAL_MIN))
					fnclAddAndPrint("PATH_" & vrlNumString & "_SIGNAL_MAX", Str(.PathSIGNAL_MAX))
					fnclAddAndPrint("PATH_" & vrlNumString & "_AUTOWINDOW", Str(.PathAUTOWINDOW))
					fnclAddAndPrint("PATH_" & vrlNumString & "_CALFACTOR", Str(.PathCALFACTOR))
					fnclAddAndPrint("PATH_" & vrlNumString & "_SAMPLES", Str(.PathSamples))
					fnclAddAndPrint("PATH_" & vrlNumString & "_SENSORTYPE", Str(.PathSensorType))
					fnclAddAndPrint("PATH_" & vrlNumString & "_WEIGHT", Str(.PathWEIGHT))
					fnclAddAndPrint("PATH_" & vrlNumString & "_PATH_RATIO", Str(.PathRATIO))
					fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_ENABLE", Str(.PathCutOffEnable))
					fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_TRIGGER", Str(.PathCutOffTrigger))
					fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_BEFORE_TRIGGER", Str(.PathCutOffBeforeTrigger))
					fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_AFTER_TRIGGER", Str(.PathCutOffAfterTrigger))
					fnclAddAndPrint("PATH_" & vrlNumString & "_CUTOFF_FILTER", Str(.PathCutOffFilter))
					' A blank line follows each path group and separates consecutive paths.
					fnclPrintParamLine("")
				End With
			Next vrlInputNum
		End If
	End Function
	''' <summary>
	''' Writes ANA_OUT with one slot per output number, from 1 to vrgNumOfAOUTsIO. Each slot takes
	''' the first section output whose AOutNum equals the slot number, or else a default group with
	''' TYP 5 and zeros. For example, with two slots and one output numbered 2, slot 01 gets
	''' defaults and slot 02 gets that output. Outputs numbered outside that range are never
	''' written.
	''' </summary>
	Private Function fnclWriteAOut(ByRef vrlSectionNum As Short) As Boolean
		Dim vrlInputNum, vrlStringNum, vrlAoutNum, vraoutcnt As Short
		Dim vrlNumString As String

		vrlNumString = fnclMakeNumString((vrlSectionNum + 1), 2)
		fnclPrintParamLine(fnclMakeHeader("ANA_OUT_" & vrlNumString))
		' A blank line separates the header from the first slot.
		fnclPrintParamLine("")
		For vraoutcnt = 0 To vrgNumOfAOUTsIO - 1
			For vrlAoutNum = 0 To vrgCurSections(vrlSectionNum).AOutCOUNT - 1
				If vrgCurSections(vrlSectionNum).AOUTPUTS(vrlAoutNum).AOutNum = (vraoutcnt + 1) Then
					With vrgCurSections(vrlSectionNum).AOUTPUTS(vrlAoutNum)
						vrlNumString = fnclMakeNumString((vraoutcnt + 1), 2)
						fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_OUT", Str(.AOutNum))
						fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_TYP", Str(.AOutTYP))
						fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_MIN", Str(.AOutMIN))
						fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_MAX", Str(.AOutMAX))
						fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_ERR", Str(.AOutERR))
					End With
					' The jump skips the default group, so each slot is written once even when
					' several outputs share the number.
					GoTo Print_FCN_Splitter
				End If
			Next vrlAoutNum
			' This point is reached only when no section output carries this slot's number.
			vrlNumString = fnclMakeNumString((vraoutcnt + 1), 2)
			fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_OUT", Str(0))
			fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_TYP", Str(5))
			fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_MIN", Str(0))
			fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_MAX", Str(0))
			fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_ERR", Str(0))
' Every slot ends with a blank line, whether it was matched or filled with defaults.
Print_FCN_Splitter: fnclPrintParamLine("")
		Next vraoutcnt
	End Function

	''' <summary>
	''' Writes a default analog-output group for the given number suffix: TYP 5, zero MIN, MAX and
	''' ERR, then a blank line. Unlike the fallback in fnclWriteAOut, it writes no _OUT key.
	''' </summary>
	Private Sub PrintDefaultAOut(ByVal vrlNumString As String)

		fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_TYP", Str(5))
		fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_MIN", Str(0))
		fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_MAX", Str(0))
		fnclAddAndPrint("ANA_OUT_" & vrlNumString & "_ERR", Str(0))
		fnclPrintParamLine("")
	End Sub

End Module

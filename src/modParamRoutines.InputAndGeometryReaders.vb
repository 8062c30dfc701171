' Reads lines of the .par parameter file into the current section record
' vrgCurSections(vrgCurSection), with one routine each for damping, temperature inputs, pressure
' inputs, Pegel inputs and geometry. Each routine splits a line into name and value with the fncl
' helpers and picks the target field by name. For names it does not know, it sets vrmErrOccur and
' appends a fncgGetMes message plus the name to vrmErrInfo instead of stopping. The input routines
' share the module cursors vrmCurInp and vrmNoInp, so lines must arrive in file order: an input's
' INP line before its MIN, MAX and CONSTANT lines. Runtime errors go to fncgDisplayError, whose
' answer decides whether to retry, skip, leave or end.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module modParamRoutines


    '################################################################################
    '#  Dieses Programm holt alle notwendigen Paramter aus dem File .par
    '#
    '################################################################################

    '###################################################################################
    '#Suchen der Dämperparamter und speichern in den RAM.
    '###################################################################################

    Private Sub sublFindDampParam(ByRef vrlLine As String)
        ' Stores TYP and TIME of the damping block in the current section's DAMPS. The name match
        ' ignores case through UCase, and any other name is recorded with message 125 without
        ' changing the section.
        Dim vrlParamName As String
        Dim vrlParamValue As Double

        On Error GoTo ERROR_sublFindDampParam

        vrlParamName = fnclGetParamName(vrlLine, False)

        vrlParamValue = fnclGetParamValue(vrlLine)

        Select Case UCase(vrlParamName)
            Case "TYP"
                vrgCurSections(vrgCurSection).DAMPS.TYP = vrlParamValue

            Case "TIME"
                vrgCurSections(vrgCurSection).DAMPS.D_TIME = vrlParamValue

            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(125) & " " & vrlParamName & vbCrLf

        End Select

        On Error GoTo 0
        Exit Sub

ERROR_sublFindDampParam:
        ' fncgDisplayError gets the routine name and the offending line. A result of 0 retries the
        ' failing statement, 1 continues after it, 2 leaves the routine and 3 ends the whole
        ' program; every routine here uses the same scheme.
        Select Case fncgDisplayError("modParamRoutines:sublFindDampParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select

        On Error GoTo 0

    End Sub

    '###################################################################################
    '#Suchen de Temperaturparamter und speichern in den RAM.
    '###################################################################################

    Private Sub sublFindTempParam(ByRef vrlLine As String)

        ' Fills the temperature inputs (InpTYP 2) of the current section. vrmCurInp points at the
        ' last input slot claimed, and vrmNoInp is 0 or 1. After INP = 0 it is 1, so the following
        ' field lines land in the spare slot vrmCurInp + 1, marked unused, instead of overwriting
        ' the last real input.
        Dim vrlParamName As String
        Dim vrlParamValue As Double

        On Error GoTo ERROR_sublFindTempParam

        vrlParamName = fnclGetParamName(vrlLine, False)
        vrlParamValue = fnclGetParamValue(vrlLine)

        Select Case UCase(vrlParamName)
            Case "INP"

                ' INP = 0 claims no slot and leaves InpCOUNT unchanged. Example: with vrmCurInp =
                ' 2, INP = 0 marks INPUTS(3) unused and a following MIN goes to INPUTS(3). A later
                ' INP = 5 resets vrmNoInp and claims INPUTS(3) as input number 5.
                If vrlParamValue = 0 Then
                    vrmNoInp = 1
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpInUse = 0
                Else
                    vrmNoInp = 0
                    vrmCurInp = vrmCurInp + 1
                    vrgCurSections(vrgCurSection).InpCOUNT += 1

                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).INPNum = vrlParamValue
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpInUse = 1
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpTYP = 2
                End If

            Case "MIN"
                ' Every field line writes into slot vrmCurInp + vrmNoInp, so it belongs to the
                ' most recent INP line.
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpMIN = vrlParamValue

            Case "MAX"
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpMAX = vrlParamValue

            Case "CONSTANT"
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONSTUse = vrlParamValue

            ' The value is kept only when this slot's CONSTANT flag is already 1, and is stored as
            ' 0 otherwise. CONSTANT must therefore precede CONSTANT_VALUE in the file, or the
            ' value is lost.
            Case "CONSTANT_VALUE"
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONST = vrlParamValue
                If vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONSTUse = 1 Then
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONST = vrlParamValue
                Else
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONST = 0
                End If

            Case "DEFAULT_BY_ERROR"
                vrlParamValue = fnclGetParamValue(vrlLine)
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpDefaultByError = vrlParamValue

            ' Unknown names are reported with message 126, which the pressure routine uses as
            ' well.
            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(126) & " " & vrlParamName & vbCrLf

        End Select

        On Error GoTo 0
        Exit Sub

ERROR_sublFindTempParam:

        Select Case fncgDisplayError("modParamRoutines:sublFindTempParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select

        On Error GoTo 0

    End Sub

    '###################################################################################
    '#Suchen de Druckparamter und speichern in den RAM.
    '###################################################################################

    Private Sub sublFindPressParam(ByRef vrlLine As String)
        ' Uses the same cursor scheme as the temperature routine, for pressure inputs (InpTYP 3),
        ' with two extra rules. INP = 0 steps past a spare slot that already holds an input, and
        ' input number 1 is placed in slot 0 when slot 0 is already taken.
        Dim vrlParamName As String
        Dim vrlParamValue As Double
        Dim vrlInpHelp As typINPUT
        On Error GoTo ERROR_sublFindPressParam

        vrlParamName = fnclGetParamName(vrlLine, False)

        vrlParamValue = fnclGetParamValue(vrlLine)
        Select Case UCase(vrlParamName)
            Case "INP"

                ' When slot vrmCurInp + 1 already holds an input, vrmCurInp is advanced first. The
                ' unused marker then goes one slot further instead of clearing that input's
                ' InpInUse.
                If vrlParamValue = 0 Then
                    vrmNoInp = 1
                    If vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpInUse = 1 Then
                        vrmCurInp = vrmCurInp + 1
                    End If
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpInUse = 0
                Else
                    ' And evaluates both sides, so INPUTS(vrlParamValue - 1) is read for any
                    ' nonzero value, with Option Strict Off converting the Double index. Only
                    ' value 1 with INPUTS(0) in use takes this branch.
                    If vrlParamValue = 1 And vrgCurSections(vrgCurSection).INPUTS(vrlParamValue - 1).InpInUse = 1 Then
                        ' Slot 0 is assigned from slot vrmCurInp and slot 1 receives what slot 0
                        ' held before. Slot 0 then gets number 1, the in-use flag and type 3, so
                        ' its other fields, such as MIN and MAX, come from INPUTS(vrmCurInp).
                        vrlInpHelp = vrgCurSections(vrgCurSection).INPUTS(vrlParamValue - 1)
                        vrgCurSections(vrgCurSection).INPUTS(0) = vrgCurSections(vrgCurSection).INPUTS(vrmCurInp)
                        vrgCurSections(vrgCurSection).INPUTS(1) = vrlInpHelp
                        vrgCurSections(vrgCurSection).InpCOUNT += 1
                        vrgCurSections(vrgCurSection).INPUTS(0).INPNum = vrlParamValue
                        vrgCurSections(vrgCurSection).INPUTS(0).InpInUse = 1
                        vrgCurSections(vrgCurSection).INPUTS(0).InpTYP = 3
                        ' Resetting both cursors sends the following MIN, MAX and CONSTANT lines
                        ' to slot 0, the new input.
                        vrmCurInp = 0
                        vrmNoInp = 0
                    Else
                        vrmNoInp = 0
                        vrmCurInp = vrmCurInp + 1
                        vrgCurSections(vrgCurSection).InpCOUNT += 1
                        vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).INPNum = vrlParamValue
                        vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpInUse = 1
                        vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpTYP = 3
                    End If
                End If

            Case "MIN"
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpMIN = vrlParamValue

            Case "MAX"
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpMAX = vrlParamValue

            Case "CONSTANT"
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONSTUse = vrlParamValue

            Case "CONSTANT_VALUE"
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONST = vrlParamValue
                If vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONSTUse = 1 Then
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONST = vrlParamValue
                Else
                    vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONST = 0
                End If

            Case Else
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(126) & " " & vrlParamName & vbCrLf

        End Select

        On Error GoTo 0
        Exit Sub

ERROR_sublFindPressParam:
        Select Case fncgDisplayError("modParamRoutines:sublFindPressParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select

        On Error GoTo 0

    End Sub

    '###################################################################################
    '#Suchen de Pegelparamter und speichern in den RAM.
    '###################################################################################

    Private Sub sublFindPegelParam(ByRef vrlLine As String)

        ' Reads Pegel settings, dispatching on the first five characters of the line. CONST and
        ' COUNT lines set section-wide values, and DEFAU sets the error default of the current
        ' slot. PEGEL lines are per-input settings whose group number from fnclGetCountNum decides
        ' when a new slot is claimed.
        Dim vrlParamName As String
        Dim vrlParamValue As Double
        Dim vrlCountNum As Short

        On Error GoTo ERROR_sublFindPegelParam

        Select Case UCase(VB.Left(vrlLine, 5))
            Case "CONST"
                vrlParamName = fnclGetParamName(vrlLine, False)
                vrlParamValue = fnclGetParamValue(vrlLine)


                ' This comparison has no UCase, so only the exact upper-case name CONSTANT sets
                ' LevelConst, and every other name starting with CONST goes to LevelConstValue.
                ' PEGEL_INP assigns both to its slot, so these lines must come before it.
                If vrlParamName = "CONSTANT" Then

                    vrgCurSections(vrgCurSection).LevelConst = vrlParamValue
                Else
                    vrgCurSections(vrgCurSection).LevelConstValue = vrlParamValue
                End If

            Case "COUNT"
                vrlParamValue = fnclGetParamValue(vrlLine)

                ' COUNT sets InpCOUNT outright rather than adding to it. A count of 0 only sets
                ' vrmNoInp, so later field lines go to the spare slot.
                If vrlParamValue = 0 Then
                    vrmNoInp = 1
                Else
                    vrmNoInp = 0
                    vrgCurSections(vrgCurSection).InpCOUNT = vrlParamValue
                End If

            Case "DEFAU"
                vrlParamValue = fnclGetParamValue(vrlLine)
                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpDefaultByError = vrlParamValue

            Case "PEGEL"
                vrlParamName = fnclGetParamName(vrlLine, False)

                vrlParamValue = fnclGetParamValue(vrlLine)

                vrlCountNum = fnclGetCountNum(vrlLine)

                ' A new slot is claimed when the group number changes, but vrmOldCount moves by
                ' one each time rather than to the number read. Example: with vrmOldCount = 0 and
                ' two lines of group 1, the first advances vrmCurInp by 1 and vrmOldCount to 1,
                ' and the second leaves both alone.
                If vrmOldCount <> vrlCountNum Then
                    vrmCurInp = vrmCurInp + 1
                    vrmOldCount = vrmOldCount + 1
                End If


                Select Case UCase(vrlParamName)
                    Case "PEGEL_INP"
                        ' INP = 0 takes back the slot just claimed by the group change. It
                        ' re-advances only if the next slot already holds an input, then marks the
                        ' spare slot vrmCurInp + 1 unused.
                        If vrlParamValue = 0 Then
                            vrmNoInp = 1
                            vrmCurInp = vrmCurInp - 1
                            If vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpInUse = 1 Then
                                vrmCurInp = vrmCurInp + 1
                            End If
                            vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpInUse = 0
                        Else
                            ' Same slot 0 exchange as the pressure routine, with InpTYP 1 and the
                            ' section's LevelConstValue and LevelConst assigned to the slot's
                            ' constant value and flag.
                            If vrlParamValue = 1 And vrgCurSections(vrgCurSection).INPUTS(vrlParamValue - 1).InpInUse = 1 Then
                                Dim vrlInpHelp As typINPUT

                                vrlInpHelp = vrgCurSections(vrgCurSection).INPUTS(vrlParamValue - 1)
                                vrgCurSections(vrgCurSection).INPUTS(0) = vrgCurSections(vrgCurSection).INPUTS(vrmCurInp)
                                vrgCurSections(vrgCurSection).INPUTS(1) = vrlInpHelp
                                vrgCurSections(vrgCurSection).InpCOUNT += 1
                                vrgCurSections(vrgCurSection).INPUTS(0).INPNum = vrlParamValue
                                vrgCurSections(vrgCurSection).INPUTS(0).InpInUse = 1
                                vrgCurSections(vrgCurSection).INPUTS(0).InpKONST = vrgCurSections(vrgCurSection).LevelConstValue
                                vrgCurSections(vrgCurSection).INPUTS(0).InpKONSTUse = vrgCurSections(vrgCurSection).LevelConst
                                vrgCurSections(vrgCurSection).INPUTS(0).InpTYP = 1
                                vrmCurInp = 0
                                vrmNoInp = 0
                            Else
                                ' vrmCurInp is not incremented here, because the group change
                                ' above already claimed the slot.
                                vrmNoInp = 0
                                vrgCurSections(vrgCurSection).InpCOUNT += 1
                                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).INPNum = vrlParamValue
                                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpInUse = 1
                                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpKONST = vrgCurSections(vrgCurSection).LevelConstValue
                                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpKONSTUse = vrgCurSections(vrgCurSection).LevelConst
                                vrgCurSections(vrgCurSection).INPUTS(vrmCurInp).InpTYP = 1
                            End If
                        End If

                    Case "PEGEL_MIN"
                        vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpMIN = vrlParamValue

                    Case "PEGEL_MAX"
                        vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpMAX = vrlParamValue

                    Case "CONSTANT"
                        vrgCurSections(vrgCurSection).INPUTS(vrmCurInp + vrmNoInp).InpKONSTUse = vrlParamValue

                    Case Else
                        vrmErrOccur = True
                        vrmErrInfo = vrmErrInfo & fncgGetMes(127) & " " & vrlParamName & vbCrLf

                End Select

            ' Message 127 reports unknown names both for other line prefixes and for unknown PEGEL
            ' names.
            Case Else
                vrlParamName = fnclGetParamName(vrlLine, False)
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(127) & " " & vrlParamName & vbCrLf

        End Select

        On Error GoTo 0
        Exit Sub

ERROR_sublFindPegelParam:
        Select Case fncgDisplayError("modParamRoutines:sublFindPegelParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select

        On Error GoTo 0

    End Sub


    '###################################################################################
    'Suchen der Geometrieparamter und speichern in den RAM.
    '###################################################################################

    Private Sub sublFindGeometryParam(ByRef vrlLine As String)
        ' Reads geometry settings, dispatching on the first three characters of the line. E_TYP
        ' decides which lines take effect: the diameter applies only to types 0 and 1, and COUNT
        ' and LEVEL/DISTANCE lines only to types 2 and 3. Lines for other types are skipped
        ' without an error, so TYP must come before them.
        Dim vrlParamName As String
        Dim vrlParamValue As Double
        Dim vrlCountNum As Short

        On Error GoTo ERROR_sublFindGeometryParam

        Select Case UCase(VB.Left(vrlLine, 3))
            Case "TYP"
                vrlParamValue = fnclGetParamValue(vrlLine)
                vrgCurSections(vrgCurSection).E_TYP = vrlParamValue

            Case "COU"
                ' COUNT seeds vrmGeoCount, which the LEVEL/DISTANCE groups then count down. For
                ' any other type, E_COUNT is forced to 0 and vrmGeoCount keeps its previous value.
                If vrgCurSections(vrgCurSection).E_TYP = 2 Or vrgCurSections(vrgCurSection).E_TYP = 3 Then
                    vrlParamValue = fnclGetParamValue(vrlLine)
                    vrgCurSections(vrgCurSection).E_COUNT = vrlParamValue
                    vrmGeoCount = vrlParamValue
                Else
                    vrgCurSections(vrgCurSection).E_COUNT = 0
                End If

            Case "DIA"
                If vrgCurSections(vrgCurSection).E_TYP = 0 Or vrgCurSections(vrgCurSection).E_TYP = 1 Then
                    vrlParamValue = fnclGetParamValue(vrlLine)
                    vrgCurSections(vrgCurSection).E_DIAMETER = vrlParamValue
                End If

            Case "LEV", "DIS"
                If vrgCurSections(vrgCurSection).E_TYP = 2 Or vrgCurSections(vrgCurSection).E_TYP = 3 Then
                    vrlParamName = fnclGetParamLeftPart(vrlLine)
                    vrlParamValue = fnclGetParamValue(vrlLine)
                    ' The group number is lowered by one before it is compared with
                    ' vrmCurGeometry.
                    vrlCountNum = fnclGetCountNum(vrlLine) - 1
                    ' Each change of group number decrements vrmGeoCount and marks that elevation
                    ' in use, so groups fill ELEVATIONS from index COUNT - 1 downward. Example:
                    ' COUNT = 3 gives vrmGeoCount 3, then the first new group goes to
                    ' ELEVATIONS(2), the next to 1 and the last to 0. LEVEL and DISTANCE lines
                    ' with the same number share one slot.
                    If vrmCurGeometry <> vrlCountNum Then
                        vrmCurGeometry = vrlCountNum
                        vrmGeoCount = vrmGeoCount - 1

                        vrgCurSections(vrgCurSection).ELEVATIONS(vrmGeoCount).InUse = 1

                    End If
                    ' Only the left parts LEVEL and DISTANCE are accepted. Anything else starting
                    ' with LEV or DIS is reported with message 129 after the group slot may
                    ' already have been claimed.
                    Select Case UCase(vrlParamName)
                        Case "LEVEL"

                            vrgCurSections(vrgCurSection).ELEVATIONS(vrmGeoCount).Elevation = vrlParamValue

                        Case "DISTANCE"
                            vrgCurSections(vrgCurSection).ELEVATIONS(vrmGeoCount).WidthOnElevation = vrlParamValue

                        Case Else
                            vrmErrOccur = True
                            vrmErrInfo = vrmErrInfo & fncgGetMes(129) & " " & vrlParamName & vbCrLf

                    End Select
                End If

            ' Lines with any other three-letter prefix are reported with the same message 129,
            ' using the name from fnclGetParamName.
            Case Else
                vrlParamName = fnclGetParamName(vrlLine, False)
                vrmErrOccur = True
                vrmErrInfo = vrmErrInfo & fncgGetMes(129) & " " & vrlParamName & vbCrLf


        End Select

        On Error GoTo 0
        Exit Sub

ERROR_sublFindGeometryParam:
        Select Case fncgDisplayError("modParamRoutines:sublFindGeometryParam", vrlLine, False, False, False, False)
            Case 0
                Resume
            Case 1
                Resume Next
            Case 2
                Exit Sub
            Case 3
                End
        End Select

        On Error GoTo 0

    End Sub

End Module

Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------------------------------------
    '-MACHE EINE KOPIE ALLER EINGESTELLTEM DATEN FUR DIE EINZELNEN SECTIONEN FÄLS GLOBAL-------
    Private Sub sublMoveVarToLocal()
        ' Copies every field of each configured section from vrgCurSections into vrgSections. A
        ' field added to the section structures has to be added here and in sublSaveValues, or it
        ' will not survive an edit and save.
        Dim vbxl As Short
        ' vbxs walks the configured sections, while vbxl, declared above, walks the slots of
        ' whichever array of the current section is being copied and is reused by every inner
        ' loop.
        Dim vbxs As Short
        ' vbxm is the write index for the Mannings flow points only; it is reset to 0 before that
        ' loop, so its value from the previous section never carries over.
        Dim vbxm As Short
        ' Only NumOfSections is read from vrgCurUnitConfig here. Inside the nested With below, a
        ' leading dot binds to the section element, not to the unit config, so any unit-level
        ' value needed in there has to be written out in full.
        With vrgCurUnitConfig
            ' With NumOfSections at 0 the loop body never runs and the working copy is left as it
            ' was.
            For vbxs = 0 To (.NumOfSections - 1)
                ' Both vrgSections and vrgCurSections must have an upper bound of at least
                ' NumOfSections - 1, or indexing raises an exception part way and leaves the
                ' earlier sections already copied. The With names the array element itself, so the
                ' assignments below change vrgSections in place.
                With vrgSections(vbxs)
                    ' The working copy is always marked in use here, whatever InUse holds in the
                    ' stored copy.
                    .InUse = 1
                    ' The count is copied as stored and is not rebuilt from the InpInUse flags, so
                    ' any mismatch between the two in vrgCurSections carries over unchanged.
                    .InpCOUNT = vrgCurSections(vbxs).InpCOUNT
                    ' All 32 input slots are copied, not just InpCOUNT of them, so slots past the
                    ' count still match the stored data. The same holds for the 16 analog, 16
                    ' digital, 16 path and 64 elevation slots below.
                    For vbxl = 0 To 31
                        ' Each slot is copied member by member into the working copy's existing
                        ' elements, so a member left out of this list keeps whatever the working
                        ' copy held before rather than the stored value. Each input slot has ten
                        ' members to copy.
                        .INPUTS(vbxl).InpInUse = vrgCurSections(vbxs).INPUTS(vbxl).InpInUse
                        .INPUTS(vbxl).InpKONST = vrgCurSections(vbxs).INPUTS(vbxl).InpKONST
                        .INPUTS(vbxl).InpKONSTUse = vrgCurSections(vbxs).INPUTS(vbxl).InpKONSTUse
                        .INPUTS(vbxl).InpMAX = vrgCurSections(vbxs).INPUTS(vbxl).InpMAX
                        .INPUTS(vbxl).InpMIN = vrgCurSections(vbxs).INPUTS(vbxl).InpMIN
                        .INPUTS(vbxl).INPNum = vrgCurSections(vbxs).INPUTS(vbxl).INPNum
                        .INPUTS(vbxl).InpTYP = vrgCurSections(vbxs).INPUTS(vbxl).InpTYP
                        .INPUTS(vbxl).InpLEVEL = vrgCurSections(vbxs).INPUTS(vbxl).InpLEVEL
                        .INPUTS(vbxl).InpDEADBAND = vrgCurSections(vbxs).INPUTS(vbxl).InpDEADBAND
                        .INPUTS(vbxl).InpDefaultByError = vrgCurSections(vbxs).INPUTS(vbxl).InpDefaultByError
                    Next
                    ' As with inputs, AOutCOUNT is taken as stored and is not checked against the
                    ' 16 analog slots.
                    .AOutCOUNT = vrgCurSections(vbxs).AOutCOUNT
                    ' The bounds 31, 15 and 63 in these loops are literals; if an array in the
                    ' section type is resized, the matching literal has to change here and in
                    ' sublSaveValues, or slots go uncopied or indexing fails.
                    For vbxl = 0 To 15
                        .AOUTPUTS(vbxl).AOutERR = vrgCurSections(vbxs).AOUTPUTS(vbxl).AOutERR
                        .AOUTPUTS(vbxl).AOutInUse = vrgCurSections(vbxs).AOUTPUTS(vbxl).AOutInUse
                        .AOUTPUTS(vbxl).AOutMAX = vrgCurSections(vbxs).AOUTPUTS(vbxl).AOutMAX
                        .AOUTPUTS(vbxl).AOutMIN = vrgCurSections(vbxs).AOUTPUTS(vbxl).AOutMIN
                        .AOUTPUTS(vbxl).AOutNum = vrgCurSections(vbxs).AOUTPUTS(vbxl).AOutNum
                        .AOUTPUTS(vbxl).AOutTYP = vrgCurSections(vbxs).AOUTPUTS(vbxl).AOutTYP
                    Next
                    ' DOutCOUNT likewise is not compared with the number of digital slots that
                    ' have DOutInUse set.
                    .DOutCOUNT = vrgCurSections(vbxs).DOutCOUNT
                    ' Digital outputs carry ten members against six for analog ones, and each of
                    ' the ten must appear both here and in sublSaveValues.
                    For vbxl = 0 To 15
                        .DOUTPUTS(vbxl).DOutInUse = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutInUse
                        .DOUTPUTS(vbxl).DOutINV = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutINV
                        .DOUTPUTS(vbxl).DOutMAX = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutMAX
                        .DOUTPUTS(vbxl).DOutMIN = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutMIN
                        .DOUTPUTS(vbxl).DOutNum = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutNum
                        .DOUTPUTS(vbxl).DOutTOT = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutTOT
                        .DOUTPUTS(vbxl).DOutPulseLen = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutPulseLen
                        .DOUTPUTS(vbxl).DOutTYP = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutTYP
                        .DOUTPUTS(vbxl).DOutMAXFREQ = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutMAXFREQ
                        .DOUTPUTS(vbxl).DOutMINFREQ = vrgCurSections(vbxs).DOUTPUTS(vbxl).DOutMINFREQ
                    Next
                    ' The scalar section settings from here to WRITETRENDS do not depend on one
                    ' another, so their order in this list has no effect on the result.
                    .BURNOUT = vrgCurSections(vbxs).BURNOUT
                    .LOWFLOWCUTOFF = vrgCurSections(vbxs).LOWFLOWCUTOFF
                    .LOWLEVELCUTOFF = vrgCurSections(vbxs).LOWLEVELCUTOFF
                    .MEANSECTION_KR = vrgCurSections(vbxs).MEANSECTION_KR
                    .MEANSECTION_KS = vrgCurSections(vbxs).MEANSECTION_KS
                    .TYP = vrgCurSections(vbxs).TYP
                    .METHODE = vrgCurSections(vbxs).METHODE
                    .MIDSECTION_KR = vrgCurSections(vbxs).MIDSECTION_KR
                    .P_SENSOR = vrgCurSections(vbxs).P_SENSOR
                    .SPLINE_CORR = vrgCurSections(vbxs).SPLINE_CORR
                    .SPLINE_KR = vrgCurSections(vbxs).SPLINE_KR
                    .TEMP_OFFSET = vrgCurSections(vbxs).TEMP_OFFSET
                    ' PathCOUNT is copied before the path slots but does not limit the path loop,
                    ' which copies all 16 slots whatever the count holds.
                    .PathCOUNT = vrgCurSections(vbxs).PathCOUNT
                    .VSL_MAX = vrgCurSections(vbxs).VSL_MAX
                    .VSL_MIN = vrgCurSections(vbxs).VSL_MIN
                    .SQMIN = vrgCurSections(vbxs).SQMIN
                    .VF_MIN = vrgCurSections(vbxs).VF_MIN
                    .VF_MAX = vrgCurSections(vbxs).VF_MAX
                    .MIN_GOOD_PATH = vrgCurSections(vbxs).MIN_GOOD_PATH
                    .PIPE_SWITCH_OFF = vrgCurSections(vbxs).PIPE_SWITCH_OFF
                    .PATHSUBSTITUTION = vrgCurSections(vbxs).PATHSUBSTITUTION
                    .LevelConst = vrgCurSections(vbxs).LevelConst
                    .LevelConstValue = vrgCurSections(vbxs).LevelConstValue
                    .WRITETRENDS = vrgCurSections(vbxs).WRITETRENDS
                    ' Each path has 31 members. Their order here differs from sublSaveValues,
                    ' where PathDELAY_US comes before PathCQMIN; each member is assigned once
                    ' either way, so only its presence in both lists matters, not its position.
                    For vbxl = 0 To 15
                        .PATHS(vbxl).PathAGC = vrgCurSections(vbxs).PATHS(vbxl).PathAGC
                        .PATHS(vbxl).PathADC = vrgCurSections(vbxs).PATHS(vbxl).PathADC
                        .PATHS(vbxl).PathANGLE = vrgCurSections(vbxs).PATHS(vbxl).PathANGLE
                        .PATHS(vbxl).PathCQMIN = vrgCurSections(vbxs).PATHS(vbxl).PathCQMIN
                        .PATHS(vbxl).PathDELAY_US = vrgCurSections(vbxs).PATHS(vbxl).PathDELAY_US
                        .PATHS(vbxl).PathDISTANCE = vrgCurSections(vbxs).PATHS(vbxl).PathDISTANCE
                        .PATHS(vbxl).PathDT_OFFSET_NS = vrgCurSections(vbxs).PATHS(vbxl).PathDT_OFFSET_NS
                        .PATHS(vbxl).PathFILTER_LOW = vrgCurSections(vbxs).PATHS(vbxl).PathFILTER_LOW
                        .PATHS(vbxl).PathFILTER_HIGH = vrgCurSections(vbxs).PATHS(vbxl).PathFILTER_HIGH
                        .PATHS(vbxl).PathSIGNAL_MAX = vrgCurSections(vbxs).PATHS(vbxl).PathSIGNAL_MAX
                        .PATHS(vbxl).PathAUTOWINDOW = vrgCurSections(vbxs).PATHS(vbxl).PathAUTOWINDOW
                        .PATHS(vbxl).PathCALFACTOR = vrgCurSections(vbxs).PATHS(vbxl).PathCALFACTOR
                        .PATHS(vbxl).PathFREQUENCY = vrgCurSections(vbxs).PATHS(vbxl).PathFREQUENCY
                        .PATHS(vbxl).PathGAIN = vrgCurSections(vbxs).PATHS(vbxl).PathGAIN
                        .PATHS(vbxl).PathMaxGain = vrgCurSections(vbxs).PATHS(vbxl).PathMaxGain
                        .PATHS(vbxl).PathInUse = vrgCurSections(vbxs).PATHS(vbxl).PathInUse
                        .PATHS(vbxl).PathINVERS = vrgCurSections(vbxs).PATHS(vbxl).PathINVERS
                        .PATHS(vbxl).PathLEVEL = vrgCurSections(vbxs).PATHS(vbxl).PathLEVEL
                        .PATHS(vbxl).PathSIGNAL_MIN = vrgCurSections(vbxs).PATHS(vbxl).PathSIGNAL_MIN
                        .PATHS(vbxl).PathNUM = vrgCurSections(vbxs).PATHS(vbxl).PathNUM
                        .PATHS(vbxl).PathSIGNAL = vrgCurSections(vbxs).PATHS(vbxl).PathSIGNAL
                        .PATHS(vbxl).PathTYP = vrgCurSections(vbxs).PATHS(vbxl).PathTYP
                        .PATHS(vbxl).PathSamples = vrgCurSections(vbxs).PATHS(vbxl).PathSamples
                        .PATHS(vbxl).PathSensorType = vrgCurSections(vbxs).PATHS(vbxl).PathSensorType
                        .PATHS(vbxl).PathWEIGHT = vrgCurSections(vbxs).PATHS(vbxl).PathWEIGHT
                        .PATHS(vbxl).PathRATIO = vrgCurSections(vbxs).PATHS(vbxl).PathRATIO
                        ' The five cut-off members belong together per path; if one were missing
                        ' from this list, a path would end up with some cut-off settings from the
                        ' stored copy and others from earlier edits.
                        .PATHS(vbxl).PathCutOffEnable = vrgCurSections(vbxs).PATHS(vbxl).PathCutOffEnable
                        .PATHS(vbxl).PathCutOffTrigger = vrgCurSections(vbxs).PATHS(vbxl).PathCutOffTrigger
                        .PATHS(vbxl).PathCutOffBeforeTrigger = vrgCurSections(vbxs).PATHS(vbxl).PathCutOffBeforeTrigger
                        .PATHS(vbxl).PathCutOffAfterTrigger = vrgCurSections(vbxs).PATHS(vbxl).PathCutOffAfterTrigger
                        .PATHS(vbxl).PathCutOffFilter = vrgCurSections(vbxs).PATHS(vbxl).PathCutOffFilter
                    Next
                    ' MEDIUM and the later MANNINGS and DAMPS groups are copied member by member
                    ' through the section's With, in the same way as the top-level fields.
                    .MEDIUM.TYP = vrgCurSections(vbxs).MEDIUM.TYP
                    .MEDIUM.VISC = vrgCurSections(vbxs).MEDIUM.VISC
                    .MEDIUM.VSL = vrgCurSections(vbxs).MEDIUM.VSL
                    'Ab Version 2.097
                    .MANNINGS.FACTOR_N = vrgCurSections(vbxs).MANNINGS.FACTOR_N
                    .MANNINGS.FACTOR_S = vrgCurSections(vbxs).MANNINGS.FACTOR_S
                    .MANNINGS.H_MAX = vrgCurSections(vbxs).MANNINGS.H_MAX
                    ' The factors are copied whatever M_ENABLED holds, so they stay in the working
                    ' copy even while the flag is off.
                    .MANNINGS.M_ENABLED = vrgCurSections(vbxs).MANNINGS.M_ENABLED
                    'ab 2.09
                    .MANNINGS.FLOW_ELEV_COUNT = vrgCurSections(vbxs).MANNINGS.FLOW_ELEV_COUNT
                    ' FLOW_ELEV_COUNT must not exceed the upper bound of FLOW_ELEVATIONS in either
                    ' copy, or the index raises an exception. Points past the count are not copied
                    ' and keep their old values in the working copy.
                    If Not .MANNINGS.FLOW_ELEV_COUNT = 0 Then
                        ' vbxm starts at 0 and steps together with vbxl, so each flow point lands
                        ' at the same index it came from.
                        vbxm = 0
                        ' The loop bound reads FLOW_ELEV_COUNT from the working copy, which the
                        ' assignment above the If has already set to the stored count; moving that
                        ' assignment below the loop would bound it by the previous count instead.
                        ' For a count of 3, indexes 0, 1 and 2 are copied and vbxm ends at 3.
                        For vbxl = 0 To (.MANNINGS.FLOW_ELEV_COUNT - 1)
                            .MANNINGS.FLOW_ELEVATIONS(vbxm).H = vrgCurSections(vbxs).MANNINGS.FLOW_ELEVATIONS(vbxl).H
                            .MANNINGS.FLOW_ELEVATIONS(vbxm).Q = vrgCurSections(vbxs).MANNINGS.FLOW_ELEVATIONS(vbxl).Q
                            ' vbxm is advanced only after both H and Q are written, which keeps
                            ' each H and Q pair at one index.
                            vbxm += 1
                        Next
                    End If
                    '*************
                    .DAMPS.D_TIME = vrgCurSections(vbxs).DAMPS.D_TIME
                    ' D_TIME and TYP are copied as stored, with no conversion or range check in
                    ' this method.
                    .DAMPS.TYP = vrgCurSections(vbxs).DAMPS.TYP
                    .E_DIAMETER = vrgCurSections(vbxs).E_DIAMETER
                    ' E_COUNT, like the other counts, is copied as stored; the elevation loop
                    ' below still copies all 64 entries, and each entry's own InUse flag travels
                    ' with it.
                    .E_COUNT = vrgCurSections(vbxs).E_COUNT
                    For vbxl = 0 To 63
                        .ELEVATIONS(vbxl).Elevation = vrgCurSections(vbxs).ELEVATIONS(vbxl).Elevation
                        .ELEVATIONS(vbxl).InUse = vrgCurSections(vbxs).ELEVATIONS(vbxl).InUse
                        .ELEVATIONS(vbxl).WidthOnElevation = vrgCurSections(vbxs).ELEVATIONS(vbxl).WidthOnElevation
                    Next
                    ' E_TYP is the last member written for a section. After the last section the
                    ' method returns without touching vrmChanged, unlike sublSaveValues.
                    .E_TYP = vrgCurSections(vbxs).E_TYP
                End With
            Next vbxs
        End With
    End Sub

    ''' <summary>
    ''' Writes the working copy back into vrgCurSections field for field for every configured
    ''' section. It is the mirror of sublMoveVarToLocal, and both field lists must stay in step.
    ''' </summary>
    Private Sub sublSaveValues()
        ' vbxs indexes sections and vbxp the slots inside them. The direction is the reverse of
        ' sublMoveVarToLocal: vrgSections is the source and vrgCurSections the target.
        Dim vbxs As Short
        Dim vbxp As Short

        ' This loop runs over the whole stored array, not just the configured count, so every
        ' section past NumOfSections ends with InUse 0 while its other fields keep their earlier
        ' values. With UBound 7 and NumOfSections 3, indexes 0 to 7 are cleared here and 0 to 2
        ' are set back to 1 below, leaving 3 to 7 marked unused. It has to run before the copy
        ' loop, or it would clear the sections just saved.
        For vbxs = 0 To UBound(vrgCurSections)
            vrgCurSections(vbxs).InUse = 0
        Next
        ' The bound is evaluated once at loop entry. If NumOfSections - 1 exceeds the upper bound
        ' of either array, an exception stops the loop after the clearing loop has already set
        ' every InUse to 0 and only some sections have been set back to 1.
        For vbxs = 0 To vrgCurUnitConfig.NumOfSections - 1
            ' The With names the stored element itself, so the assignments below change
            ' vrgCurSections in place.
            With vrgCurSections(vbxs)
                ' This sets InUse back to 1 for the configured indexes the loop above set to 0, so
                ' every configured section is saved as in use.
                .InUse = 1
                ' Counts are written back as found in the working copy; nothing here checks them
                ' against the 32, 16, 16 or 64 slots.
                .InpCOUNT = vrgSections(vbxs).InpCOUNT
                ' All 32 input slots are written, including those past InpCOUNT, so the stored
                ' copy matches the working copy slot for slot.
                For vbxp = 0 To 31
                    .INPUTS(vbxp).InpInUse = vrgSections(vbxs).INPUTS(vbxp).InpInUse
                    .INPUTS(vbxp).InpKONST = vrgSections(vbxs).INPUTS(vbxp).InpKONST
                    .INPUTS(vbxp).InpKONSTUse = vrgSections(vbxs).INPUTS(vbxp).InpKONSTUse
                    .INPUTS(vbxp).InpMAX = vrgSections(vbxs).INPUTS(vbxp).InpMAX
                    .INPUTS(vbxp).InpMIN = vrgSections(vbxs).INPUTS(vbxp).InpMIN
                    .INPUTS(vbxp).INPNum = vrgSections(vbxs).INPUTS(vbxp).INPNum
                    .INPUTS(vbxp).InpTYP = vrgSections(vbxs).INPUTS(vbxp).InpTYP
                    .INPUTS(vbxp).InpLEVEL = vrgSections(vbxs).INPUTS(vbxp).InpLEVEL
                    .INPUTS(vbxp).InpDEADBAND = vrgSections(vbxs).INPUTS(vbxp).InpDEADBAND
                    .INPUTS(vbxp).InpDefaultByError = vrgSections(vbxs).INPUTS(vbxp).InpDefaultByError
                Next
                .AOutCOUNT = vrgSections(vbxs).AOutCOUNT
                ' Analog outputs, digital outputs and paths are each written in full, 16 slots
                ' apiece, whatever their counts hold.
                For vbxp = 0 To 15
                    .AOUTPUTS(vbxp).AOutERR = vrgSections(vbxs).AOUTPUTS(vbxp).AOutERR
                    .AOUTPUTS(vbxp).AOutInUse = vrgSections(vbxs).AOUTPUTS(vbxp).AOutInUse
                    .AOUTPUTS(vbxp).AOutMAX = vrgSections(vbxs).AOUTPUTS(vbxp).AOutMAX
                    .AOUTPUTS(vbxp).AOutMIN = vrgSections(vbxs).AOUTPUTS(vbxp).AOutMIN
                    .AOUTPUTS(vbxp).AOutNum = vrgSections(vbxs).AOUTPUTS(vbxp).AOutNum
                    .AOUTPUTS(vbxp).AOutTYP = vrgSections(vbxs).AOUTPUTS(vbxp).AOutTYP
                Next
                .DOutCOUNT = vrgSections(vbxs).DOutCOUNT
                For vbxp = 0 To 15
                    .DOUTPUTS(vbxp).DOutInUse = vrgSections(vbxs).DOUTPUTS(vbxp).DOutInUse
                    .DOUTPUTS(vbxp).DOutINV = vrgSections(vbxs).DOUTPUTS(vbxp).DOutINV
                    .DOUTPUTS(vbxp).DOutMAX = vrgSections(vbxs).DOUTPUTS(vbxp).DOutMAX
                    .DOUTPUTS(vbxp).DOutMIN = vrgSections(vbxs).DOUTPUTS(vbxp).DOutMIN
                    .DOUTPUTS(vbxp).DOutNum = vrgSections(vbxs).DOUTPUTS(vbxp).DOutNum
                    .DOUTPUTS(vbxp).DOutTOT = vrgSections(vbxs).DOUTPUTS(vbxp).DOutTOT
                    .DOUTPUTS(vbxp).DOutPulseLen = vrgSections(vbxs).DOUTPUTS(vbxp).DOutPulseLen
                    .DOUTPUTS(vbxp).DOutTYP = vrgSections(vbxs).DOUTPUTS(vbxp).DOutTYP
                    .DOUTPUTS(vbxp).DOutMAXFREQ = vrgSections(vbxs).DOUTPUTS(vbxp).DOutMAXFREQ
                    .DOUTPUTS(vbxp).DOutMINFREQ = vrgSections(vbxs).DOUTPUTS(vbxp).DOutMINFREQ
                Next
                ' These scalar settings match the list in sublMoveVarToLocal one for one. A member
                ' present in only one of the two lists would either never be saved or never be
                ' loaded into the working copy.
                .BURNOUT = vrgSections(vbxs).BURNOUT
                .LOWFLOWCUTOFF = vrgSections(vbxs).LOWFLOWCUTOFF
                .LOWLEVELCUTOFF = vrgSections(vbxs).LOWLEVELCUTOFF
                .MEANSECTION_KR = vrgSections(vbxs).MEANSECTION_KR
                .MEANSECTION_KS = vrgSections(vbxs).MEANSECTION_KS
                .TYP = vrgSections(vbxs).TYP
                .METHODE = vrgSections(vbxs).METHODE
                .MIDSECTION_KR = vrgSections(vbxs).MIDSECTION_KR
                .P_SENSOR = vrgSections(vbxs).P_SENSOR
                .SPLINE_CORR = vrgSections(vbxs).SPLINE_CORR
                .SPLINE_KR = vrgSections(vbxs).SPLINE_KR
                .TEMP_OFFSET = vrgSections(vbxs).TEMP_OFFSET
                .PathCOUNT = vrgSections(vbxs).PathCOUNT
                .VSL_MAX = vrgSections(vbxs).VSL_MAX
                .VSL_MIN = vrgSections(vbxs).VSL_MIN
                .SQMIN = vrgSections(vbxs).SQMIN
                .VF_MIN = vrgSections(vbxs).VF_MIN
                .VF_MAX = vrgSections(vbxs).VF_MAX
                .MIN_GOOD_PATH = vrgSections(vbxs).MIN_GOOD_PATH
                .PIPE_SWITCH_OFF = vrgSections(vbxs).PIPE_SWITCH_OFF
                .PATHSUBSTITUTION = vrgSections(vbxs).PATHSUBSTITUTION
                .LevelConst = vrgSections(vbxs).LevelConst
                .LevelConstValue = vrgSections(vbxs).LevelConstValue
                .WRITETRENDS = vrgSections(vbxs).WRITETRENDS
                ' All 31 path members are written for each of the 16 paths, so this list and the
                ' one in sublMoveVarToLocal must hold the same 31 members.
                For vbxp = 0 To 15
                    .PATHS(vbxp).PathAGC = vrgSections(vbxs).PATHS(vbxp).PathAGC
                    .PATHS(vbxp).PathADC = vrgSections(vbxs).PATHS(vbxp).PathADC
                    .PATHS(vbxp).PathANGLE = vrgSections(vbxs).PATHS(vbxp).PathANGLE
                    .PATHS(vbxp).PathDELAY_US = vrgSections(vbxs).PATHS(vbxp).PathDELAY_US
                    .PATHS(vbxp).PathCQMIN = vrgSections(vbxs).PATHS(vbxp).PathCQMIN
                    .PATHS(vbxp).PathDISTANCE = vrgSections(vbxs).PATHS(vbxp).PathDISTANCE
                    .PATHS(vbxp).PathDT_OFFSET_NS = vrgSections(vbxs).PATHS(vbxp).PathDT_OFFSET_NS
                    .PATHS(vbxp).PathFILTER_LOW = vrgSections(vbxs).PATHS(vbxp).PathFILTER_LOW
                    .PATHS(vbxp).PathFILTER_HIGH = vrgSections(vbxs).PATHS(vbxp).PathFILTER_HIGH
                    .PATHS(vbxp).PathSIGNAL_MAX = vrgSections(vbxs).PATHS(vbxp).PathSIGNAL_MAX
                    .PATHS(vbxp).PathAUTOWINDOW = vrgSections(vbxs).PATHS(vbxp).PathAUTOWINDOW
                    .PATHS(vbxp).PathCALFACTOR = vrgSections(vbxs).PATHS(vbxp).PathCALFACTOR
                    .PATHS(vbxp).PathFREQUENCY = vrgSections(vbxs).PATHS(vbxp).PathFREQUENCY
                    .PATHS(vbxp).PathGAIN = vrgSections(vbxs).PATHS(vbxp).PathGAIN
                    .PATHS(vbxp).PathMaxGain = vrgSections(vbxs).PATHS(vbxp).PathMaxGain
                    .PATHS(vbxp).PathInUse = vrgSections(vbxs).PATHS(vbxp).PathInUse
                    .PATHS(vbxp).PathINVERS = vrgSections(vbxs).PATHS(vbxp).PathINVERS
                    .PATHS(vbxp).PathLEVEL = vrgSections(vbxs).PATHS(vbxp).PathLEVEL
                    .PATHS(vbxp).PathSIGNAL_MIN = vrgSections(vbxs).PATHS(vbxp).PathSIGNAL_MIN
                    .PATHS(vbxp).PathNUM = vrgSections(vbxs).PATHS(vbxp).PathNUM
                    .PATHS(vbxp).PathSIGNAL = vrgSections(vbxs).PATHS(vbxp).PathSIGNAL
                    .PATHS(vbxp).PathTYP = vrgSections(vbxs).PATHS(vbxp).PathTYP
                    .PATHS(vbxp).PathSamples = vrgSections(vbxs).PATHS(vbxp).PathSamples
                    .PATHS(vbxp).PathSensorType = vrgSections(vbxs).PATHS(vbxp).PathSensorType
                    .PATHS(vbxp).PathWEIGHT = vrgSections(vbxs).PATHS(vbxp).PathWEIGHT
                    .PATHS(vbxp).PathRATIO = vrgSections(vbxs).PATHS(vbxp).PathRATIO
                    .PATHS(vbxp).PathCutOffEnable = vrgSections(vbxs).PATHS(vbxp).PathCutOffEnable
                    .PATHS(vbxp).PathCutOffTrigger = vrgSections(vbxs).PATHS(vbxp).PathCutOffTrigger
                    .PATHS(vbxp).PathCutOffBeforeTrigger = vrgSections(vbxs).PATHS(vbxp).PathCutOffBeforeTrigger
                    .PATHS(vbxp).PathCutOffAfterTrigger = vrgSections(vbxs).PATHS(vbxp).PathCutOffAfterTrigger
                    .PATHS(vbxp).PathCutOffFilter = vrgSections(vbxs).PATHS(vbxp).PathCutOffFilter
                Next
                .MEDIUM.TYP = vrgSections(vbxs).MEDIUM.TYP
                .MEDIUM.VISC = vrgSections(vbxs).MEDIUM.VISC
                .MEDIUM.VSL = vrgSections(vbxs).MEDIUM.VSL
                'Ab Version 2.097
                .MANNINGS.FACTOR_N = vrgSections(vbxs).MANNINGS.FACTOR_N
                .MANNINGS.FACTOR_S = vrgSections(vbxs).MANNINGS.FACTOR_S
                .MANNINGS.H_MAX = vrgSections(vbxs).MANNINGS.H_MAX
                .MANNINGS.M_ENABLED = vrgSections(vbxs).MANNINGS.M_ENABLED
                'ab 2.09
                .MANNINGS.FLOW_ELEV_COUNT = vrgSections(vbxs).MANNINGS.FLOW_ELEV_COUNT
                ' With FLOW_ELEV_COUNT at 0 the range is 0 To -1 and the body never runs. Points
                ' past the count in vrgCurSections keep their earlier values.
                For vbxp = 0 To (.MANNINGS.FLOW_ELEV_COUNT - 1)
                    ' Unlike the load, which steps a separate write index, the same vbxp serves
                    ' both sides here. For a count of 2, only points 0 and 1 are written.
                    .MANNINGS.FLOW_ELEVATIONS(vbxp).H = vrgSections(vbxs).MANNINGS.FLOW_ELEVATIONS(vbxp).H
                    .MANNINGS.FLOW_ELEVATIONS(vbxp).Q = vrgSections(vbxs).MANNINGS.FLOW_ELEVATIONS(vbxp).Q
                Next
                '******************
                .DAMPS.D_TIME = vrgSections(vbxs).DAMPS.D_TIME
                .DAMPS.TYP = vrgSections(vbxs).DAMPS.TYP
                .E_DIAMETER = vrgSections(vbxs).E_DIAMETER
                ' E_COUNT is stored as found; the loop below writes all 64 elevation entries
                ' regardless of it.
                .E_COUNT = vrgSections(vbxs).E_COUNT
                For vbxp = 0 To 63
                    .ELEVATIONS(vbxp).Elevation = vrgSections(vbxs).ELEVATIONS(vbxp).Elevation
                    .ELEVATIONS(vbxp).InUse = vrgSections(vbxs).ELEVATIONS(vbxp).InUse
                    .ELEVATIONS(vbxp).WidthOnElevation = vrgSections(vbxs).ELEVATIONS(vbxp).WidthOnElevation
                Next
                .E_TYP = vrgSections(vbxs).E_TYP
            End With
        Next vbxs
        ' Reached only after every section has been copied. An exception part way through leaves
        ' the flag as it was.
        vrmChanged = False
    End Sub

    ''' <summary>
    ''' Rebuilds the tab strip so it shows exactly one page per configured section, in section
    ''' order.
    ''' </summary>
    Private Sub ShowHideSectiontabs()
        ' vbxs indexes both the section count and the page array, so tab position n always shows
        ' tabSwitchSectionsPages(n).
        Dim vbxs As Short
        ' Clearing first means a lower section count drops the surplus tabs and re-adding never
        ' shows a page twice. The pages stay in tabSwitchSectionsPages for later calls.
        tabSwitchSections.TabPages.Clear()
        ' The bound is read once at loop entry, so the strip reflects the count at the time of the
        ' call, and a later change to NumOfSections needs another call. With NumOfSections 3,
        ' pages 0, 1 and 2 are added in that order; with 0 the strip is left empty.
        For vbxs = 0 To (vrgCurUnitConfig.NumOfSections - 1)
            ' tabSwitchSectionsPages must hold at least NumOfSections pages. A shorter array
            ' raises an exception part way, leaving only the pages added so far.
            tabSwitchSections.TabPages.Add(tabSwitchSectionsPages(vbxs))
        Next
    End Sub

End Class

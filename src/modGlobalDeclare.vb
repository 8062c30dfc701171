Option Strict On
Option Explicit On

''' <summary>
''' Shared settings and data for the whole editor. Every Public member of this module exists once
''' per process and can be used from any code in the namespace without qualification.
''' </summary>
Module modGlobalDeclare

#Region "Dateitype, Directories and Default Names"

    ''' <summary>
    ''' These folder names are relative and have no leading or trailing backslash. Nested ones such
    ''' as cngPCBsDir use a backslash inside the name.
    ''' </summary>
    Public Const cngParamsDir = "params"    'default directory for data files
    Public Const cngUnitsDir = "units"      'substitute directory for data files
    Public Const cngSysDir = "sys"          'location for sys build strucutres
    Public Const cngPCBsDir = "sys\pcbs"
    Public Const cngLangDir = "sys\lang"      'location for language definitions
    Public Const cngBackupDir = "sys\backups" 'directory for backups
    Public Const cngCommentDir = "sys\comments"
    Public Const cngAvailPCBFile = "AvailPCB.cfg"
    Public Const cngAppSettingsFile = "General.cfg"
    Public Const cngMeasureTypeFile = "measuretype.cfg"
    Public Const cngCalcTypeFile = "calculationtype.cfg"
    Public Const cngDampTypeFile = "damptype.cfg"
    Public Const cngMediumTypeFile = "mediumtype.cfg"
    Public Const cngGeometryTypeFile = "geometrytype.cfg"
    Public Const cngInputTypeFile = "inputtype.cfg"
    Public Const cngAOutTypeFile = "aouttype.cfg"
    Public Const cngDOutTypeFile = "douttype.cfg"
    Public Const cngExpertParamFile = "expertsettings.cfg"
    Public Const cngADCTypeFile = "adc.cfg"
    Public Const cngTrendTypeFile = "writetrendstype.cfg"

    '*** Possible Header comments
    Public Const cngHeaderCommentFile = "header.cmt"
    Public Const cngHeaderCommentFileENGLISH = "headerENGLISH.cmt"
    Public Const cngAnaOutCommentFile = "anaout.cmt"
    Public Const cngDigiOutCommentFile = "digiout.cmt"
    Public Const cngDampCommentFile = "damp.cmt"
    Public Const cngGeometryCommentFile = "geometry.cmt"
    Public Const cngManningCommentFile = "manning.cmt"
    Public Const cngMediumCommentFile = "medium.cmt"
    Public Const cngPathCommentFile = "path.cmt"
    Public Const cngPegelCommentFile = "pegel.cmt"
    Public Const cngSpeedCommentFile = "speed.cmt"
    Public Const cngSectionCommentFile = "section.cmt"
    Public Const cngUnitConfigCommentFile = "ubitconfig.cmt"
    Public Const cngTemperatureCommentFile = "temperature.cmt"
    Public Const cngPressureCommentFile = "pressure.cmt"

#End Region 'Dateitype Extensions and Default Names


#Region "Program wide Declares"
    ''' <summary>
    ''' The value ends in a space, so text appended to it needs no separator of its own.
    ''' </summary>
    Public Const cngAppName As String = "Branotix - Delta2Wave Parameter "
    Public Const cngNewFile As String = "NewFile.par"
    ''' <summary>
    ''' Unlike cngProjectFileExt, this extension has no leading dot. Add one when joining it to a
    ''' name, e.g. "name" &amp; "." &amp; cngUnitExt gives "name.unt".
    ''' </summary>
    Public Const cngUnitExt As String = "unt"   'extension for system configuration files

#Region "Unit/Hardware - Param File relevant"
    ''' <summary>
    ''' VB array bounds are inclusive, so an array declared with one of these counts as its upper
    ''' bound has one extra element. For example, vrgSections(cngNumOfSections) holds indexes 0 to
    ''' 4.
    ''' </summary>
    Public Const cngNumOfSections As Short = 4 'total number of sections (Wave, MIC, AD, DA)
    Public Const cngNumOfSensors As Short = 4 'maximum number of sensors per PCB
    Public Const cngNumOfSlots As Short = 4
    'number of parameter settings in additional sections (input (OnBoard and PCB)
    Public Const cngPATHsPerPCB As Short = 4   'number of paths per sensorPCB
    Public Const cngINPsIOPerPCB As Short = 2  'number of inputs per IO PCB
    Public Const cngAOUTsIOPerPCB As Short = 2  'number of analog outputs per IO PCB
    Public Const cngDOUTsIOPerPCB As Short = 3  'number of digital outputs per IO PCB
    Public Const cngNumOfInputs As Short = 32 'number of inputs in system
    Public Const cngNumOfAOuts As Short = 16 'number of AA (2x4 + 2x4)
    Public Const cngNumOfDOuts As Short = 16
    ''' <summary>
    ''' This equals cngPATHsPerPCB times cngNumOfSlots (4 x 4 = 16). Keep it in step if either of
    ''' those changes.
    ''' </summary>
    Public Const cngNumOfPaths As Short = 16 'number of paths per section (4 x 4)

    Public Const cngMaxNumOfElevations As Short = 64  'Obsolete: number of elevation (2 Sections x 12 elev + 1 section x 40 elev)
    ''' <summary>
    ''' Arrays sized with this hold 16 entries, indexes 0 to 15. The fallback text for message 190
    ''' states a limit of 15.
    ''' </summary>
    Public Const cngMaxNumOfFlowElevations As Short = 15  'maximum number of flow elevations

#End Region
#End Region 'Program wide Declares


#Region "General Param File relevant constants"

    Public Const cngNONEtype As String = "NONE"  'contents of constant name (do not change)
    Public Const cngPATHType As String = "PATH"  'contents of constant name (do not change)
    Public Const cngIOType As String = "IO"  'contents of constant name (do not change)

    ''' <summary>
    ''' These colours are plain Integer values, not Color objects. Under Option Strict they have to
    ''' be converted before use as a Color.
    ''' </summary>
    Public Const cngUsedColor As Integer = &H8080FF  'indicates orange (or red)
    Public Const cngAvailColor As Integer = &HA1A1A1        'disables -> grey
    ''' <summary>
    ''' The checked-state colours for paths, inputs and outputs are separate constants that happen
    ''' to share one value, so one can change without affecting the others.
    ''' </summary>
    Public Const cngPATHCheckedColor As Integer = &HFB902  'green
    Public Const cngINPIOCheckedColor As Integer = &HFB902  'green
    Public Const cngAOUTIOCheckedColor As Integer = &HFB902  'green
    Public Const cngDOUTIOCheckedColor As Integer = &HFB902  'green
    ''' <summary>
    ''' This holds the ten digits only. Neither a minus sign nor a decimal separator is included.
    ''' </summary>
    Public Const cngNumericString As String = "1234567890"  'for numbers only
#End Region 'General Param File relevant constants

#Region "Parmeterfile Handling"

    'Type of input
    Public Const cngTempType As Short = 2
    ''' <summary>
    ''' Only values 1 to 4 are assigned, and 0 belongs to no type, so an input whose type was never
    ''' set matches none of them.
    ''' </summary>
    Public Const cngLevelType As Short = 1
    Public Const cngPressureType As Short = 3
    Public Const cngSpeedSensorType As Short = 4

    'param file structure definitions
    Public Const cngCommentChar = ";"       'start of a comment line
    Public Const cngHeaderLineStart = "["   'start of new section header

    'header lines - do not change contents
    Public Const cngUNITHead = "[CONF"
    ''' <summary>
    ''' Every header constant is "[" plus four characters, five in all, with no closing bracket.
    ''' </summary>
    Public Const cngDAMPHead = "[DAMP"
    Public Const cngPEGELHead = "[PEGE"
    Public Const cngPATHHead = "[PATH"
    Public Const cngSECTIONHead = "[SECT"
    Public Const cngMANNINGHead = "[MANN"
    Public Const cngTEMPHead = "[TEMP"
    Public Const cngGEOMETRYHead = "[GEOM"
    Public Const cngPRESSHead = "[PRES"
    Public Const cngAOUTHead = "[ANA_"
    Public Const cngDOUTHead = "[DIG_"
    Public Const cngOPTIONSHead = "[OPTI"
    Public Const cngMEDIUMHead = "[MEDI"
    Public Const cngSPEEDHead = "[SPEE"
    Public Const cngHARDWAREHead = "[HARD"

    'read code for parameterfile
    Public Const cngInNeutral As Short = 0
    ''' <summary>
    ''' The read codes 0 to 15 must stay distinct. 0 is also the value of any unset Short, so a
    ''' state that was never assigned reads as neutral.
    ''' </summary>
    Public Const cngInSection As Short = 1
    Public Const cngInManning As Short = 2
    Public Const cngInDamp As Short = 3
    Public Const cngInPegel As Short = 4
    Public Const cngInTemp As Short = 5
    Public Const cngInPress As Short = 6
    Public Const cngInGeometry As Short = 7
    Public Const cngInPath As Short = 8
    Public Const cngInAOUT As Short = 9
    Public Const cngInDOUT As Short = 10
    Public Const cngInMEDIUM As Short = 11
    Public Const cngInOPTIONS As Short = 12
    Public Const cngInUnitConfig As Short = 13
    Public Const cngInSpeed As Short = 14
    Public Const cngInHardware As Short = 15

    'Inputcheck relevant constants
    Public Const cngNoInpCheck As Short = 0
    ''' <summary>
    ''' vrgInpCheckType starts at 0, which is cngNoInpCheck, until something assigns it.
    ''' </summary>
    Public Const cngInpInfoCheck As Short = 1
    Public Const cngInpCorrectCheck As Short = 2

#End Region 'Parmeterfile Handling

#Region "Application config file extensions"
    Public Const cngProjectFileExt = ".MLP"
    Public Const cngProjectName = "DELTAWAVE"
#End Region

#Region "Global Variables and data structures"

#Region "Global Variables - not set in ModMainMod - should be initialized here no when used"

    ''' <summary>
    ''' Boolean fields in this module start as False and numeric ones as 0 without any explicit
    ''' assignment.
    ''' </summary>
    Public vrgNewFile As Boolean 'indicating newly created param file i.e. not saved

    ' *** Indicating init of a unit - used in MediumInput -> Init
    Public vrgInitUnit As Boolean

    ' *** Settings for defining the inputches check level
    Public vrgInpCheckType As Short


    ' *** system wide flag to block screen access before an instrument configuration was not selected
    Public vrgInstrumentSelected As Boolean

    'moved from ModMainMod
    Public vrgLoadParamFile As Boolean

    '*** NOTE: No longer needed to have additional data structures for Input checks
    'Currently Loaded unit in system
    Public vrgCurParamFile As String
    Public vrgChanged As Boolean

    'previous settings - check not more needed
    Public vrgInit As Boolean

    ' *** current unit configuration
    Structure typUnitConfig
        Dim UnitName As String
        ''' <summary>
        ''' VBFixedArray only describes the size for VB file I/O; it does not create the array.
        ''' Slot, SlotIndex and InUse stay Nothing until Initialize runs.
        ''' </summary>
        <VBFixedArray(cngNumOfSections)> Dim Slot() As String
        <VBFixedArray(cngNumOfSections)> Dim SlotIndex() As Short
        <VBFixedArray(cngNumOfSections)> Dim InUse() As Boolean
        Dim NumOfSections As Short
        ''' <summary>
        ''' ReDim with cngNumOfSections gives five elements, indexes 0 to 4, which matches the
        ''' attribute's upper bound. Calling it again discards the current contents.
        ''' </summary>
        Public Sub Initialize()
            ReDim Slot(cngNumOfSections)
            ReDim SlotIndex(cngNumOfSections)
            ReDim InUse(cngNumOfSections)
        End Sub
    End Structure
    ''' <summary>
    ''' This is declared without calling Initialize, so its arrays stay Nothing until Initialize is
    ''' called on it.
    ''' </summary>
    Public vrgCurUnitConfig As typUnitConfig

    Structure typAvailablePCBs
        Dim ModuleName As String
        Dim LangName() As String
        Dim ModuleColor As Double
        Public Sub Initialize()
            ' This gives three entries, indexes 0 to 2.
            ReDim LangName(2)
        End Sub
    End Structure
    ''' <summary>
    ''' No bounds are given, so this stays Nothing until a ReDim. The same holds for vrgLimits.
    ''' </summary>
    Public vrgAvailPCBs() As typAvailablePCBs

    'Current Path definition in env code
    Public vrgNumOfPATHs As Short

    'Current Aout Definition in env code
    Public vrgNumOfAOUTsIO As Short

    'Current Dout Definition in env code
    Public vrgNumOfDOUTsIO As Short

    Public vrgNumOfINPsIO As Short

    'current input
    Public vrgCurSection As Short
    Public vrgCurPath As Short
    Public vrgCurInput As Short

#End Region '#Region "Global Variables - not set in ModMainMod - should be initialized here no when used"

    'param file handling of params - final version to be migrated to *.param
    Public vrgELEVATIONS As typGeometry
    Public vrgMANNING As typMANNING
    ''' <summary>
    ''' typINPUT, typAOUT and typDOUT contain no arrays, so elements of these arrays can be used
    ''' without any Initialize call.
    ''' </summary>
    Public vrgINPUTS(cngNumOfInputs) As typINPUT    'array of input definitions
    Public vrgAOUTPUTS(cngNumOfAOuts) As typAOUT
    Public vrgDOUTPUTS(cngNumOfDOuts) As typDOUT
    Public vrgPATHS(cngNumOfPaths) As typPATH   'Definition of measuuring paths, must be stored in oder of generation above
    ''' <summary>
    ''' Each typSECTION element starts with INPUTS, PATHS and its other arrays set to Nothing, so
    ''' Initialize must run on each element before those arrays are indexed. Assigning one section
    ''' to another copies only the array references, so both sections then share the same arrays.
    ''' </summary>
    Public vrgCurSections(cngNumOfSections) As typSECTION 'current section configuration
    Public vrgSections(cngNumOfSections) As typSECTION   'sections configuration (must start with 1, hence offset by +1

    Public vrgOPTIONSParam As typOPTIONSParam

    'Expert Param Settings
    Public vrgExpertParam(cngNumOfSections) As tyExpert

    'System configured
    Public vrgSysIsConfigured As Boolean

    'System error handling
    Public vrgErrorNextStep As Short

    '*** data needed for error handling and multilanguage support
    Public vrgLang As New clsLanguageHandling
    Public vrgCurLang As String 'current language
    Public vrgLangIndex As Short

    'Limits and default values
    Public vrgLimits() As typLIMITS 'limits structure for parameter verifying
    Public vrgCheckLimits As Short
    Public vrgLimitIndex As Short
    Public vrgSpeedIndex As Short
    ''' <summary>
    ''' TYP is set to 2 here. Every other field in this module starts at its type default.
    ''' </summary>
    Public vrgHardware As typHARDWARE = New typHARDWARE With {.TYP = 2}
    ''' <summary>
    ''' This is declared without New, so it is Nothing until an instance is assigned.
    ''' </summary>
    Public vrgFSys As Scripting.FileSystemObject

#End Region 'Global Variables and data structures


#Region "ModGlobalDeclare - Data Structures"

    'definition for DefaulValues File
    Structure typADCCombo
        Dim ADCValue As Double
        Dim ADCValueDesc As String
    End Structure

    'definition for Limits File
    Structure typLIMITS
        Dim PARAMNAME As String
        Dim NEGS As Short
        Dim DECS As Short
        Dim HIGH As Double
        Dim LOW As Double
    End Structure

    Structure typHARDWARE
        Dim TYP As Short
    End Structure

    'Port definition
    Structure typPATH
        'path definitions
        Dim PathTYP As Short 'Typ des Pfades IO, IL...
        Dim PathNUM As Short 'nummer 0-20 array definition
        Dim PathLEVEL As Double
        Dim PathDISTANCE As Double ' Länge der Strecke zwischen den Schallköpfen
        Dim PathANGLE As Double 'Strömungsgeschwindigkeit des Messkanals
        Dim PathINVERS As Short 'Fließrichtung des Messkanals
        Dim PathSIGNAL_MIN As Double 'minimale Signalstärke (Cutoff)
        Dim PathDELAY_US As Double 'Zeitoffset vor dem Senden der Wandlerpulse
        Dim PathSIGNAL As String 'Senderpulsform
        Dim PathFREQUENCY As Double 'Senderfrequenz
        Dim PathFILTER_LOW As Double 'Bandpassfilter unterer Wert
        Dim PathFILTER_HIGH As Double 'Bandpassfilter oberer Wert
        Dim PathDT_OFFSET_NS As Double 'EXPERTEN Laufzeit Offset
        Dim PathGAIN As Double 'Manuelle Verstärkung der Eingangsignale
        Dim PathMaxGain As Double 'maximum gain for manual gain control
        Dim PathAGC As Double 'automatische Verstärkungsregulierung
        Dim PathADC As Double 'Analog-Digital Umsetzer multiplier - note: must be double typed to avoid overun
        Dim PathSIGNAL_MAX As Double 'Maximale Signalstärke (Settings could be different for continous and triggered settings; UV has no Max)
        Dim PathCQMIN As Double    'minimum cross correlation level
        Dim PathInUse As Short 'info if the path is already in use
        Dim PathSamples As Short 'number of samples in a single path
        Dim PathCALFACTOR As Double 'calibration factor for flow
        Dim PathAUTOWINDOW As Short 'automatic window function on or off
        ' RUV Settings
        Dim PathSensorType As Short
        Dim PathWEIGHT As Double   'weight factor between 0 and 1D for path weighing on level flow mode
        Dim PathRATIO As Double
        'v1.09 Additional Setting needed to activate cut off and tweak the cutoff function
        Dim PathCutOffEnable As Short
        Dim PathCutOffTrigger As Double 'number of samples between cutoffs
        Dim PathCutOffBeforeTrigger As Double 'number of samples to record before cutoff
        Dim PathCutOffAfterTrigger As Double 'number of samples to record after  cutoff trigger
        Dim PathCutOffFilter As Short
    End Structure

    Structure typOPTIONSParam
        Dim OPTIONS As String
    End Structure


    'damp definition
    Structure typDAMP
        Dim TYP As Short          'mode (0=FIXED, 1=ADAPTIVE)
        Dim D_TIME As Double      'time
    End Structure

    Structure typMedium
        Dim TYP As Short ' Water or Oil
        Dim VSL As Double 'Speed of Sound depending from Temp
        Dim VISC As Double 'Flow resistance
    End Structure

    'geometry
    Structure typElevation
        Dim Elevation As Double
        Dim WidthOnElevation As Double
        Dim InUse As Short
    End Structure

    Structure typFlowElevation
        Dim H As Double ' Level
        Dim Q As Double ' flow
        Dim InUse As Short
    End Structure

    Structure typGeometry
        Dim TYP As Short  'type of geometry (0= Round, 1=Square, 2=Trapez)
        Dim DIAMETER As Double 'drai diameter
        Dim E_COUNT As Short 'number of elevations
        ''' <summary>
        ''' Initialize gives 65 entries, indexes 0 to 64. E_COUNT is a separate field and does not
        ''' follow the array length.
        ''' </summary>
        <VBFixedArray(cngMaxNumOfElevations)> Dim ELEVATIONS() As typElevation
        Public Sub Initialize()
            ReDim ELEVATIONS(cngMaxNumOfElevations)
        End Sub
    End Structure


    'MANNING
    Structure typMANNING
        Dim M_ENABLED As Short
        Dim FACTOR_N As Double
        Dim FACTOR_S As Double
        Dim H_MAX As Double
        Dim FLOW_ELEV_COUNT As Short
        ''' <summary>
        ''' Initialize gives 16 entries, indexes 0 to 15. FLOW_ELEV_COUNT is a separate field and
        ''' does not follow the array length.
        ''' </summary>
        <VBFixedArray(cngMaxNumOfFlowElevations)> Dim FLOW_ELEVATIONS() As typFlowElevation
        Public Sub Initialize()
            ReDim FLOW_ELEVATIONS(cngMaxNumOfFlowElevations)
        End Sub
    End Structure

    'v1.09 removed min good path from Curve
    'v1.08 Section Data Structure
    '      Overall changes v1.08.003 = 1.08 Final
    Structure typSECTION
        Dim InpCOUNT As Short
        Dim INPUTS() As typINPUT
        Dim AOutCOUNT As Short
        Dim AOUTPUTS() As typAOUT
        Dim DOutCOUNT As Short
        ''' <summary>
        ''' Only DOUTPUTS carries VBFixedArray, but every array here still gets its size from
        ''' Initialize alone.
        ''' </summary>
        <VBFixedArray(cngNumOfDOuts)> Dim DOUTPUTS() As typDOUT
        Dim InUse As Short
        Dim DAMPS As typDAMP
        Dim E_DIAMETER As Double
        Dim E_COUNT As Short
        Dim E_TYP As Short
        Dim ELEVATIONS() As typElevation
        Dim MANNINGS As typMANNING
        Dim PathCOUNT As Short
        Dim PATHS() As typPATH
        Dim TYP As Short 'type of drain (0 - normal, 1 - U, 2 - Square)
        Dim METHODE As Short 'calculation mode  (0- Parabel, 1 - Zweifelder, 2 - Spline)
        Dim MIDSECTION_KR As Double
        Dim MEANSECTION_KR As Double
        Dim MEANSECTION_KS As Double
        Dim SPLINE_KR As Double
        Dim SPLINE_CORR As Short
        Dim P_SENSOR As Double
        Dim LOWFLOWCUTOFF As Double
        Dim LOWLEVELCUTOFF As Double
        Dim TEMP_OFFSET As Double
        Dim MEDIUM As typMedium
        Dim BURNOUT As Double

        Dim VSL_MIN As Double   'min allowed speed of sound
        Dim VSL_MAX As Double   'max allowed speed of sound
        Dim SQMIN As Double 'min Signal Quality value
        Dim VF_MIN As Double        'min flow speed
        Dim VF_MAX As Double        'max flow speed
        Dim MIN_GOOD_PATH As Short      'min number of working paths
        Dim PIPE_SWITCH_OFF As Double
        Dim PATHSUBSTITUTION As Short
        Dim LevelConst As Short     'constant level definition (selection box)
        Dim LevelConstValue As Double   'constant level value
        Dim WRITETRENDS As Double       'trend memory for the section types 0,2 (values (TEMP (MIC Sections only), PRESS (AD sensor), DEICE))
        ''' <summary>
        ''' This allocates all arrays and also calls MANNINGS.Initialize, so the nested flow
        ''' elevations are ready too. Calling it again replaces every array with a new
        ''' default-filled one.
        ''' </summary>
        Public Sub Initialize()
            ReDim INPUTS(cngNumOfInputs)
            ReDim AOUTPUTS(cngNumOfAOuts)
            ReDim DOUTPUTS(cngNumOfDOuts)
            ReDim ELEVATIONS(cngMaxNumOfElevations)
            MANNINGS.Initialize()
            ReDim PATHS(cngNumOfPaths)
        End Sub
    End Structure

    Structure tyExpert
        Dim SensorName As String
        Dim DELAY_US As Double
        Dim SIGNAL As String
        Dim FREQUENCY As Double
        Dim FILTER_LOW As Double
        Dim FILTER_HIGH As Double
        Dim PathSamples As Short
    End Structure

    'analog outs
    Structure typAOUT
        Dim AOutTYP As Short        '0 - ERROR, 1 - PEGEL, 2 - MENGE, 3 - GESCHWINDIGKEIT
        Dim AOutNum As Short
        Dim AOutERR As Double       'Error in %
        Dim AOutMIN As Double
        Dim AOutMAX As Double
        Dim AOutInUse As Short
    End Structure

    'digital outs
    Structure typDOUT
        Dim DOutTYP As Short            '0 - Relais, 1 - Error,
        Dim DOutNum As Short
        Dim DOutTOT As Double
        Dim DOutINV As Short
        Dim DOutMIN As Double
        Dim DOutMAX As Double
        Dim DOutMINFREQ As Double
        Dim DOutMAXFREQ As Double
        Dim DOutInUse As Short
        Dim DOutPulseLen As Short
    End Structure

    'input
    Structure typINPUT
        Dim InpTYP As Short
        Dim INPNum As Short
        Dim InpKONSTUse As Short
        Dim InpKONST As Double
        Dim InpMIN As Double
        Dim InpMAX As Double
        Dim InpInUse As Short
        Dim InpDefaultByError As Double
        Dim InpLEVEL As Double
        Dim InpFail As Short
        Dim InpUPPER As Double
        Dim InpLOWER As Double
        Dim InpDEADBAND As Double
    End Structure

#End Region 'ModGlobalDeclare - Data Structures


End Module

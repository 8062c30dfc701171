' Turns numeric message IDs into display text. fncgGetMes asks the shared vrgLang object for the
' text. If that returns an empty string, it falls back to the built-in English table in
' fnclReplaceMes, then renames one legacy label before returning. subgInitTexts re-points vrgLang:
' it closes any open access, sets the language folder under the application directory, picks the
' language name from vrgCurLang or "ORIG", and reopens message access. Both routines work only
' through the single global vrgLang declared in modGlobalDeclare, so a language switch made by
' subgInitTexts is seen by every later fncgGetMes call.
Option Strict On
Option Explicit On 

Imports System.IO

''' <summary>
''' Holds no state of its own; every lookup and setting goes to the one vrgLang instance created
''' with New at module load in modGlobalDeclare.
''' </summary>
Module modLanguage

    ' *** Provide Language Access for the Progammers
    '     relay all flow for messages and titles to the language class

    '     Alternative solution would be to make the language class the global
    '      variablewide accessible.

    ' Function for replacing old message access against this new one
    Public Function fncgGetMes(ByRef vrlIndex As Integer) As String

        'get message access and message text from language class
        Dim vllCurMes As String
        ' The With block works on the global instance itself, so nothing here creates or copies a
        ' language object.
        With vrgLang
            ' The same numeric ID is used by the language file and by the fallback table below, so
            ' an ID must mean the same text in both. An ID missing from the file only gets a
            ' fallback if it lies between 1 and 212.
            vllCurMes = .GetMessageText(vrlIndex)

            ' *** if text could not be found - use replacement lists
            '     should not be needed since all mes texts are now in language file
            If vllCurMes = "" Then vllCurMes = fnclReplaceMes(vrlIndex)

            '1.08 has a changed text ID
            If vllCurMes = "Unit Path #:" Then vllCurMes = "Unit Input Path #:"

            ' Returns the text after both corrections. For example, ID 31 with no language-file
            ' entry becomes "Unit Path #:" from the fallback table, and the legacy check then
            ' turns it into "Unit Input Path #:". The same rewrite applies when the language file
            ' itself still holds the old wording.
            fncgGetMes = vllCurMes
        End With

    End Function

    'Replacement procedure for none existing texts in language files
    Private Function fnclReplaceMes(ByRef vrlMesID As Integer) As String


        ' There is no Case Else. For an ID outside 1 to 212 the function result is never assigned,
        ' so it keeps the String default of Nothing. The caller's comparison with "" treats
        ' Nothing as equal, and fncgGetMes then returns Nothing.
        Select Case vrlMesID
            ' IDs 1 to 29 are labels for the section, drain, damping and Manning settings screens,
            ' in the order they are numbered in the language files.
            Case 1 : fnclReplaceMes = "Path Activation"
            Case 2 : fnclReplaceMes = "I/O Input Activation"
            Case 3 : fnclReplaceMes = "Basic Settings"
            Case 4 : fnclReplaceMes = "Basic Parameter"
            Case 5 : fnclReplaceMes = "Dry weather flow"
            Case 6 : fnclReplaceMes = "Drain"
            Case 7 : fnclReplaceMes = "Section"
            Case 8 : fnclReplaceMes = "Show Path Parameter"
            Case 9 : fnclReplaceMes = "Show Input Parameter"
            Case 10 : fnclReplaceMes = "Drain Type"
            Case 11 : fnclReplaceMes = "Calculation Model"
            Case 12 : fnclReplaceMes = "Weight Factor KB"
            Case 13 : fnclReplaceMes = "Weight Factor KS"
            Case 14 : fnclReplaceMes = "Friction Coefficient K"
            Case 15 : fnclReplaceMes = "Dynamic Spline Correction"
            Case 16 : fnclReplaceMes = "Minimal Sensor Surcharge"
            Case 17 : fnclReplaceMes = "Low Flow Cut Off"
            Case 18 : fnclReplaceMes = "Low Level Cut Off"
            Case 19 : fnclReplaceMes = "Temperature Offset"
            Case 20 : fnclReplaceMes = "Damping Mode"
            Case 21 : fnclReplaceMes = "Damping Time"
            Case 22 : fnclReplaceMes = "Use Manning-Strickler’s equation"
            Case 23 : fnclReplaceMes = "Friction Coefficient"
            Case 24 : fnclReplaceMes = "Energy Slope"
            Case 25 : fnclReplaceMes = "Max Manning Level"
            Case 26 : fnclReplaceMes = "Drain Form"
            Case 27 : fnclReplaceMes = "Diameter"
            Case 28 : fnclReplaceMes = "Define Levels"
            Case 29 : fnclReplaceMes = "Sensor Type"
            Case 30 : fnclReplaceMes = "Path"
            ' This fallback text is still the old wording; fncgGetMes rewrites it on return, so
            ' callers never see "Unit Path #:" from this entry.
            Case 31 : fnclReplaceMes = "Unit Path #:"
            Case 32 : fnclReplaceMes = "Path Elevation"
            Case 33 : fnclReplaceMes = "Path Length"
            Case 34 : fnclReplaceMes = "Path Angle"
            Case 35 : fnclReplaceMes = "Invert Path"
            Case 36 : fnclReplaceMes = "Zero Offset"
            Case 37 : fnclReplaceMes = "Expert Settings"
            Case 38 : fnclReplaceMes = "Inp."
            Case 39 : fnclReplaceMes = "Input"
            Case 40 : fnclReplaceMes = "Unit Input #:"
            Case 41 : fnclReplaceMes = "Define Variable"
            Case 42 : fnclReplaceMes = "Constant Value"
            Case 43 : fnclReplaceMes = "Define Constant Temperature"
            ' IDs 44 and 45 return the same texts as 94 and 95. The input and analog output
            ' screens keep separate IDs, so each can be translated on its own.
            Case 44 : fnclReplaceMes = "Value at 4mA"
            Case 45 : fnclReplaceMes = "Value at 20mA"
            Case 46 : fnclReplaceMes = "Signal Max"
            Case 47 : fnclReplaceMes = "Sensor Delay"
            Case 48 : fnclReplaceMes = "Signal Sequence"
            Case 49 : fnclReplaceMes = "Frequency"
            Case 50 : fnclReplaceMes = "Frequency Filter Low"
            Case 51 : fnclReplaceMes = "Frequency Filter High"
            Case 52 : fnclReplaceMes = "Automatic Gain Control (AGC)"
            Case 53 : fnclReplaceMes = "Manual Gain"
            Case 54 : fnclReplaceMes = "Signal Min"
            Case 55 : fnclReplaceMes = "Section / Define Path / Expert Settings"
            Case 56 : fnclReplaceMes = "Section - Drain Form"
            Case 57 : fnclReplaceMes = "Section - Display Current Drain Form"
            Case 58 : fnclReplaceMes = "Path:"
            Case 59 : fnclReplaceMes = "Inst. - Level:"
            Case 60 : fnclReplaceMes = "Path Length:"
            Case 61 : fnclReplaceMes = "System Parameter"
            Case 62 : fnclReplaceMes = "Section / Define Inputs"
            Case 63 : fnclReplaceMes = "Section / Define Paths"
            Case 64 : fnclReplaceMes = "Section Parameter"
            Case 65 : fnclReplaceMes = "Error Message"
            ' IDs 66 to 91 are mostly prompts, confirmations and error-dialog labels rather than
            ' field captions.
            Case 66 : fnclReplaceMes = "You need to enter the unit ID first!"
            Case 67 : fnclReplaceMes = "You need to occupy minimum one slot!"
            Case 68 : fnclReplaceMes = "changed"
            Case 69 : fnclReplaceMes = "You need to enter a unit ID!"
            Case 70 : fnclReplaceMes = "Changes are not saved! Continue closing?"
            Case 71 : fnclReplaceMes = "Exit Application"
            Case 72 : fnclReplaceMes = "Attention: Input configuration does not match with the system configuration!"
            Case 73 : fnclReplaceMes = "Attention: Path configuration does not match with the system configuration!"
            Case 74 : fnclReplaceMes = "Close Section Parameter Window"
            Case 75 : fnclReplaceMes = "Current parameter file was not saved! - save now?"
            Case 76 : fnclReplaceMes = "Create new parameter file"
            Case 77 : fnclReplaceMes = "Open parameter file"
            Case 78 : fnclReplaceMes = "Select parameter file to open"
            Case 79 : fnclReplaceMes = "You need to load or define a system configuration before!"
            Case 80 : fnclReplaceMes = "Please enter new parameter file name to save"
            Case 81 : fnclReplaceMes = "Close Path Configuration Window"
            Case 82 : fnclReplaceMes = "Close Expert Path Configuration Window"
            Case 83 : fnclReplaceMes = "Close Input Configuration Window"
            Case 84 : fnclReplaceMes = "Elev.:"
            Case 85 : fnclReplaceMes = "Width:"
            Case 86 : fnclReplaceMes = "Level Count"
            ' IDs 87 to 90 are the four caption parts of an error report: module, number, message
            ' and additional information.
            Case 87 : fnclReplaceMes = "An error occurred in module:"
            Case 88 : fnclReplaceMes = "Error number:"
            Case 89 : fnclReplaceMes = "Error message:"
            Case 90 : fnclReplaceMes = "Additional Information:"
            Case 91 : fnclReplaceMes = "Please select one of the options"
            Case 92 : fnclReplaceMes = "Section / Define Analog Output"
            Case 93 : fnclReplaceMes = "Analog Output Type"
            Case 94 : fnclReplaceMes = "Value at 4mA"
            Case 95 : fnclReplaceMes = "Value at 20mA"
            Case 96 : fnclReplaceMes = "Error Current in Percent"
            Case 97 : fnclReplaceMes = "Out."
            Case 98 : fnclReplaceMes = "Analog Output"
            Case 99 : fnclReplaceMes = "Unit Analog Output #:"
            Case 100 : fnclReplaceMes = "Attention: Analog Output configuration does not match with the system configuration!"
            Case 101 : fnclReplaceMes = "Attention: Digital Output configuration does not match with the system configuration!"
            Case 102 : fnclReplaceMes = "Digital Output"
            ' IDs 102 to 110 cover the digital output screen; 105 refers to a counter value used
            ' only by digital output type 2.
            Case 103 : fnclReplaceMes = "Unit Digital Output #:"
            Case 104 : fnclReplaceMes = "Digital Output Type"
            Case 105 : fnclReplaceMes = "Counter Value for Type 2"
            Case 106 : fnclReplaceMes = "Invert Output"
            Case 107 : fnclReplaceMes = "Min Switch Value - Unit selected Type"
            Case 108 : fnclReplaceMes = "Max Switch Value - Unit selected Type"
            Case 109 : fnclReplaceMes = "Show Analog Output Parameter"
            Case 110 : fnclReplaceMes = "Show Digital Output Parameter"
            Case 111 : fnclReplaceMes = "Value out of Limits!"
            Case 112 : fnclReplaceMes = "Limits for Parameter:"
            Case 113 : fnclReplaceMes = "Unit / Unit Parameter"
            Case 114 : fnclReplaceMes = "Application Settings"
            Case 115 : fnclReplaceMes = "Combination of Drain Type and Drain Form invalid!"
            Case 116 : fnclReplaceMes = "Correction is done automatically."
            ' IDs 117 to 135 are parameter-file load and write errors. The "Unknown parameter"
            ' entries match the bracketed section headers defined in modGlobalDeclare, such as
            ' [MANN, [MEDI and [PEGE.
            Case 117 : fnclReplaceMes = "Could not write parameter line!"
            Case 118 : fnclReplaceMes = "Following errors happened during parameter file loading:"
            Case 119 : fnclReplaceMes = "Parameter file is not open."
            Case 120 : fnclReplaceMes = "Unknown header type found in file:"
            Case 121 : fnclReplaceMes = "Unknown parameter in section area found:"
            Case 122 : fnclReplaceMes = "Unknown parameter in Manning area found:"
            Case 123 : fnclReplaceMes = "Unknown parameter in Medium area found:"
            Case 124 : fnclReplaceMes = "Unknown parameter in Options area found:"
            Case 125 : fnclReplaceMes = "Unknown parameter in Damp area found:"
            Case 126 : fnclReplaceMes = "Unknown parameter in Temp area found:"
            Case 127 : fnclReplaceMes = "Unknown parameter in Pegel area found:"
            Case 128 : fnclReplaceMes = "Unknown parameter in Pressure area found:"
            Case 129 : fnclReplaceMes = "Unknown parameter in Geometry  area found:"
            Case 130 : fnclReplaceMes = "Unknown parameter in Path area found:"
            Case 131 : fnclReplaceMes = "Unknown parameter in Analog Output area found:"
            Case 132 : fnclReplaceMes = "Unknown parameter in Digital Output area found:"
            Case 133 : fnclReplaceMes = "Parameter line is assembled incorrect:"
            Case 134 : fnclReplaceMes = "Error while opening default values file!"
            Case 135 : fnclReplaceMes = "Error while opening limits values file!"
            Case 136 : fnclReplaceMes = "Media definition"
            Case 137 : fnclReplaceMes = "Media type"
            Case 138 : fnclReplaceMes = "Media sonic velocity in m/s"
            Case 139 : fnclReplaceMes = "Media viscosity in mm²/s"
            Case 140 : fnclReplaceMes = "Spline KR"
            ' The "already exists" and "only one per section" pairs for temperature (141/142),
            ' pressure (149/150) and external speed sensor (197/198) share the same wording
            ' pattern.
            Case 141 : fnclReplaceMes = "Temperature input does already exist in this section!"
            Case 142 : fnclReplaceMes = "Only one temperature input per section is allowed!"
            Case 143 : fnclReplaceMes = "Caution - current parameter settings will be deleted! Continue?"
            Case 144 : fnclReplaceMes = "Change System Parameter"
            Case 145 : fnclReplaceMes = "Auto Window"
            Case 146 : fnclReplaceMes = "Cal Factor"
            Case 147 : fnclReplaceMes = "Min Frequency"
            Case 148 : fnclReplaceMes = "Max Frequency"
            Case 149 : fnclReplaceMes = "Pressure input does already exist in this section!"
            Case 150 : fnclReplaceMes = "Only one pressure input per section is allowed!"
            Case 151 : fnclReplaceMes = "Define constant temperature"
            Case 152 : fnclReplaceMes = "Define constant level"
            Case 153 : fnclReplaceMes = "Define constant pressure"
            Case 154 : fnclReplaceMes = "Section / Define Digital Output"
            Case 155 : fnclReplaceMes = "Burnout"
            Case 156 : fnclReplaceMes = "min. speed of sound"
            Case 157 : fnclReplaceMes = "max. speed of sound"
            Case 158 : fnclReplaceMes = "min. Signal Quality"
            ' ID 159 asks for confirmation before every level in the current section is replaced
            ' by a constant; 160 is the matching dialog title.
            Case 159 : fnclReplaceMes = "This selection will change all levels in the current section to the constant value. Really continue?"
            Case 160 : fnclReplaceMes = "Changes of level values to constant values"
            Case 161 : fnclReplaceMes = "min. Flow Speed"
            Case 162 : fnclReplaceMes = "max. Flow Speed"
            Case 163 : fnclReplaceMes = "min. Number of working Path"
            Case 164 : fnclReplaceMes = "max. Level"
            Case 165 : fnclReplaceMes = "Path Substitution"
            Case 166 : fnclReplaceMes = "Path Weight"
            Case 167 : fnclReplaceMes = "Path Ratio"
            Case 168 : fnclReplaceMes = "Signal Plausibility"
            Case 169 : fnclReplaceMes = "Activate CutOff"
            Case 170 : fnclReplaceMes = "CutOff Trigger"
            Case 171 : fnclReplaceMes = "Samples before CutOff"
            Case 172 : fnclReplaceMes = "Samples after CutOff"
            Case 173 : fnclReplaceMes = "CutOff Filter"
            Case 174 : fnclReplaceMes = "Error Value"
            Case 175 : fnclReplaceMes = "Correlation Quality"
            Case 176 : fnclReplaceMes = "Sample Rate"
            Case 177 : fnclReplaceMes = "Maximum Gain"
            Case 178 : fnclReplaceMes = "Define individual discharge curve"
            Case 179 : fnclReplaceMes = "Define Curve"
            Case 180 : fnclReplaceMes = "Change Values"
            Case 181 : fnclReplaceMes = "Flow:"
            ' ID 182 returns the same text as 178, so either ID gives an identical caption when
            ' the language file has no entry.
            Case 182 : fnclReplaceMes = "Define individual discharge curve"
            Case 183 : fnclReplaceMes = "Cancel"
            Case 184 : fnclReplaceMes = "Add"
            Case 185 : fnclReplaceMes = "Delete"
            Case 186 : fnclReplaceMes = "Level (Meter)"
            Case 187 : fnclReplaceMes = "Flow (m3/s)"
            Case 188 : fnclReplaceMes = "Save actual level values"
            Case 189 : fnclReplaceMes = "Define individual discharge curve - Level Parameter"
            ' The limit of 15 in this text matches cngMaxNumOfFlowElevations in modGlobalDeclare.
            ' If that constant changes, this fallback text no longer matches it.
            Case 190 : fnclReplaceMes = "Max. number of entries reached (ma. 15)!"
            ' ID 191 ends with a space and ID 192 starts with one, so they can be joined around
            ' another string to form one sentence.
            Case 191 : fnclReplaceMes = "Values for Level "
            Case 192 : fnclReplaceMes = " have changed!"
            Case 193 : fnclReplaceMes = "Save Values?"
            Case 194 : fnclReplaceMes = "Values not saved!"
            Case 195 : fnclReplaceMes = "Definition of individual discharge curve"
            Case 196 : fnclReplaceMes = "Configure external speed sensor"
            Case 197 : fnclReplaceMes = "External speed sensor does already exist in this section!"
            Case 198 : fnclReplaceMes = "Only one external speed sensor per section is allowed!"
            Case 199 : fnclReplaceMes = "Here you can define your external speed sensor which will replace the ultrasonic measurement in case of malfunction. Please check user manual."
            Case 200 : fnclReplaceMes = "Section / External speed sensor"
            Case 201 : fnclReplaceMes = "Speed value at 4mA [m/s]"
            Case 202 : fnclReplaceMes = "Speed value at 20mA [m/s]"
            Case 203 : fnclReplaceMes = "Level [m]"
            Case 204 : fnclReplaceMes = "Fail"
            Case 205 : fnclReplaceMes = "Upper [m/s]"
            Case 206 : fnclReplaceMes = "Lower [m/s]"
            Case 207 : fnclReplaceMes = "Dead Band [m/s]"
            Case 208 : fnclReplaceMes = "Define Manning-Strickler Discharge Equation"
            Case 209 : fnclReplaceMes = "Output Settings - Digital Outputs"
            ' ID 210 deliberately returns an empty string. The caller cannot tell this from a
            ' missing entry, so a language-file text for 210 is the only way it shows anything.
            Case 210 : fnclReplaceMes = ""
            Case 211 : fnclReplaceMes = "Output Settings - Analog Outputs"
            ' IDs 211 and 212 return identical fallback text.
            Case 212 : fnclReplaceMes = "Output Settings - Analog Outputs"
        End Select

    End Function

    ''' <summary>
    ''' Must run before message texts are needed in a given language, and again after vrgCurLang
    ''' changes. fncgGetMes does not open or switch languages itself.
    ''' </summary>
    Public Sub subgInitTexts()

        'access to display data
        With vrgLang
            ' The name is assigned here before access is closed, and assigned again below once the
            ' empty-name case has been handled.
            .LanguageCurName = vrgCurLang
            ' Message and UI access are both closed before the file location changes. Only message
            ' access is reopened at the end, so UI access stays closed after this routine.
            .CloseMsgAccess()
            .CloseUIAccess()
            ' The language folder is the application's install directory joined with cngLangDir
            ' ("sys\lang"), each part passed through fncgCheckBackSlash before concatenation.
            .FilesLocation = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & fncgCheckBackSlash(cngLangDir)
            ' An empty vrgCurLang shows a message box and uses "ORIG" for this load only.
            ' vrgCurLang itself is left empty, so each later call shows the message again.
            If vrgCurLang = "" Then
                MsgBox("No language defined - using ORIG!")
                .LanguageCurName = "ORIG"
            Else
                .LanguageCurName = vrgCurLang
            End If
            ' The project name comes from cngProjectName ("DELTAWAVE") in modGlobalDeclare and is
            ' set on every call, not only the first.
            .ProjectName = cngProjectName
            ' Opened last, after language name, folder and project name are all set, so the newly
            ' opened access uses the values just assigned.
            .OpenMsgAccess()
        End With

    End Sub

End Module

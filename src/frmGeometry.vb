Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
''' <summary>
''' Edits a working copy, vrgELEVATIONS, of the current section's points. Only OK writes it back to
''' vrgSections(vrgCurSection), so Cancel leaves the section untouched.
''' </summary>
Friend Class frmGeometry
	Inherits System.Windows.Forms.Form

	
	'**** LOCAL VALUES ***************************
	
	Private vrmElevInit As Boolean
    ''' <summary>
    ''' vrmElevChanged: the shown point's text boxes were edited and not yet saved. vrmChanged: the
    ''' working copy differs from the section. vrmElevInit, above, blocks the change handlers while
    ''' code sets the controls.
    ''' </summary>
    Private vrmElevChanged As Boolean
    Private vrmChanged As Boolean

    ''' <summary>
    ''' List index of the point whose values are shown in the text boxes.
    ''' </summary>
    Private vrmLastClick As Short
    ''' <summary>
    ''' Number of level/width points the dialog holds.
    ''' </summary>
    Private Const NumOfElevEntries As Short = cngMaxNumOfElevations
    '**** EVENTS *********************************
	
    Private Sub sublChangeUI()

        Dim i As Object
        With vrgLang
            .OpenUIAccess()
            For i = 1 To .NumOfUIEntries Step 1
                .UIIndex = i
                Select Case UCase(.UIFormName)
                    ' Form names are compared case-insensitively.
                    Case UCase(Me.Name)
                        ' A control name from the language table that is not on this form makes
                        ' Find return an empty array; the resulting error is skipped and the next
                        ' entry is processed.
                        On Error Resume Next


                        If .UIText <> "" Then Me.Controls.Find(.UIControlName, True)(0).Text = .UIText

                        If Err.Number <> 0 Then
                            UCase(.UIControlName)
                        End If

                        If .TTText <> "" Then
                            .TTText = Trim(.TTText)
                            ToolTip1.SetToolTip(Me.Controls.Item(.UIControlName), .TTText)
                        End If

                        On Error GoTo 0

                End Select
            Next i
            .CloseUIAccess()
        End With

        ' Set after the loop so message 56 overrides any table text for the title and the frame.
        Me.Text = fncgGetMes(56)
        Me.fraElevation.Text = fncgGetMes(56)
    End Sub

    '****************************************
    '** FUNCTIONS ***********************************
    '****************************************

    Private Function fnclCheckElevValuesForInc() As Short

        ' ************************
        ' ** DESCRIPTION
        '
        '       Checks if the values of the local array are increasing with height
        '
        ' ************************
        ' ** IN
        '
        ' ************************
        ' ** OUT
        '
        '       vrlFalseElevVal:        Array index of Elev. with error (first value is 0, last is vrmElevCount-1 )
        '
        ' ** RETURNS (function value)
        '
        '       Array index of the first elevation with error, -1 if all values are OK
        '
        ' ************************
        ' ** EXECUTION
        '
        '       Start
        '           Check if Elevation is greater than Elevation of next higher point
        '               No:     Return Elev-No in ArrayPosition and -1
        '               Yes:    Check if Width is greater than Width of next point
        '                   No:     Return Elev-No in ArrayPosition and -1
        '                   Yes:    vrlFalseElevVal = -1
        '           Exit Function
        '
        ' ************************


        Dim vrlFalseElevVal As Short
        Dim vrlErrMes As String
        Dim i As Short

        'Start
        'Check every point except the last one

        vrlFalseElevVal = -1

        For i = 0 To lstElevations.Items.Count - 1

            With vrgELEVATIONS
                ' When i reaches Count - 1, i + 1 is the end marker slot with InUse = 0, so the
                ' last point is never compared with anything.
                If .ELEVATIONS(i + 1).InUse = 1 Then
                    ' Points are stored from highest to lowest: each index needs a strictly
                    ' greater level and width than the next one. Equal values fail, e.g. levels
                    ' 3.0 then 3.0.
                    If .ELEVATIONS(i).Elevation <= .ELEVATIONS(i + 1).Elevation Then
                        vrlErrMes = "Fehler bei den Stützstellenwerten!" & vbCr & "Werte des Pegels müssen aufsteigend sein!" & vbCr & "Pegel für Stützstelle " & Trim(Str(i + 1)) & " ist kleiner oder gleich Höhe für Ebene " & Trim(Str(i + 2))
                        MsgBox(vrlErrMes, MsgBoxStyle.Exclamation)
                        vrlFalseElevVal = i
                        Exit For
                    End If
                    If .ELEVATIONS(i).WidthOnElevation <= .ELEVATIONS(i + 1).WidthOnElevation Then
                        vrlErrMes = "Fehler bei den Stützstellenwerten!" & vbCr & "Werte der Breite müssen aufsteigend sein!" & vbCr & "Breite für Stützstelle " & Trim(Str(i + 1)) & " ist kleiner oder gleich Breite für Ebene " & Trim(Str(i + 2))
                        MsgBox(vrlErrMes, MsgBoxStyle.Exclamation)
                        vrlFalseElevVal = i
                        Exit For
                    End If
                End If
            End With

        Next

        fnclCheckElevValuesForInc = vrlFalseElevVal

    End Function

    ''' <summary>
    ''' vrlCurElev must be a valid list index; the values of both text boxes are written to that
    ''' array slot and its list line is rewritten.
    ''' </summary>
    Private Function fnclSaveElevAndCheckValues(ByRef vrlCurElev As Short) As Short

        ' ************************
        ' ** DESCRIPTION
        '
        '       Updates values of the current elevation
        '
        ' ************************
        ' ** IN
        '
        '
        ' ************************
        ' ** OUT
        '
        '       vrlCurElev : element no (array) of the current elevation
        '
        ' ** RETURNS (function value)
        '
        '       fnclSaveElevAndCheckValues = element no of elevation with wrong values (index number)
        '                       -1                       if everything is OK                  (element no)
        '
        ' ************************
        ' ** EXECUTION
        '
        '       Start
        '           Check for , in input values and replace it with .
        '           Update values in vrgELEVATIONS
        '           Update listbox
        '           Check the order of all points
        '           Reset element no of current elevation
        '       Exit function
        '
        '
        ' ************************
        '** VARIABLES


        Dim vrlListText As String
        Dim vrlReturnVal As Short = -1

        ' ************************
        ' ** EXECUTION
        '
        '       Start
        '           Check for , in input values and replace it with .
        If txtElevationLEVEL.Text.Contains(",") Then txtElevationLEVEL.Text = txtElevationLEVEL.Text.Replace(",", ".")
        ' Val only accepts a period as decimal separator, so "1,5" would read as 1; after the
        ' replacement it reads 1.5. Changing Text here raises TextChanged, which sets
        ' vrmElevChanged again unless vrmElevInit is set.
        If txtElevationDISTANCE.Text.Contains(",") Then txtElevationDISTANCE.Text = txtElevationDISTANCE.Text.Replace(",", ".")
        '           Update values in vrgELEVATIONS
        vrgELEVATIONS.ELEVATIONS(vrlCurElev).Elevation = Val(txtElevationLEVEL.Text)
        vrgELEVATIONS.ELEVATIONS(vrlCurElev).WidthOnElevation = Val(txtElevationDISTANCE.Text)
        '           Update listbox
        vrlListText = "L " & Trim(Str(lstElevations.Items.Count - vrlCurElev)) & "   " & fncgGetMes(84) & " " & Trim(Str(vrgELEVATIONS.ELEVATIONS(vrlCurElev).Elevation)) & " / " & fncgGetMes(85) & " " & Trim(Str(vrgELEVATIONS.ELEVATIONS(vrlCurElev).WidthOnElevation))
        ' Uses the same bottom-up number as sublAddAndUpdateList, Count - index: index 0 of 4
        ' items is "L 4".
        lstElevations.Items.Item(vrlCurElev) = vrlListText
        '           Check the order of all points
        vrlReturnVal = fnclCheckElevValuesForInc()
        '           Reset element no of current elevation

        If vrlReturnVal = -1 Then
        Else
            vrmElevInit = True
            vrlCurElev = vrlReturnVal

            txtElevationLEVEL.Text = vrgELEVATIONS.ELEVATIONS(vrlReturnVal).Elevation
            txtElevationDISTANCE.Text = vrgELEVATIONS.ELEVATIONS(vrlReturnVal).WidthOnElevation

            txtElevationLEVEL.Text = txtElevationLEVEL.Text.Replace(",", ".")
            txtElevationDISTANCE.Text = txtElevationDISTANCE.Text.Replace(",", ".")

            vrmElevInit = False
        End If
        fnclSaveElevAndCheckValues = vrlReturnVal

    End Function

    '****************************************
    '** SUBROUTINES ***********************************
    '****************************************

    Private Sub sublAddAndUpdateList(Optional ByRef vrlAdd As Boolean = False)

        ' ************************
        ' ** DESCRIPTION
        '
        '       Cleans and updates elevation listbox and renumbers elevations in local array
        '
        ' ************************
        ' ** IN
        '
        '       vrlAdd:
        '                   False       -   Just update listbox
        '                   True        -   Refill listbox with vrgELEVATIONS.E_COUNT items.
        ' ************************
        ' ** OUT
        '
        '       None
        '
        ' ************************
        ' ** EXECUTION
        '
        '       Start
        '           Add new items if necessary (vrlAdd = TRUE)
        '       Update list and renumber elevations in structure array
        '       Set InUse 0 for next item
        '       Copy element number to vrgELEVATIONS.E_COUNT
        '       Exit Sub
        '
        ' ************************

        '** VARIABLES ************************

        Dim i As Short
        Dim lstCount As Short

        ' ************************
        ' ** EXECUTION
        '
        '   Start
        '       Add new items if necessary (vrlAdd = TRUE)
        If vrlAdd Then
            '           Initialise all elements
            With lstElevations
                .Items.Clear()
                For i = 0 To vrgELEVATIONS.E_COUNT - 1
                    .Items.Add("MYLIST")
                Next
            End With
        End If
        ' Array index and list index are the same. Indices 0 to Count - 1 are flagged InUse = 1
        ' and index Count gets InUse = 0, the end marker other loops stop on. E_COUNT is kept
        ' equal to the list count.
        With lstElevations
            '       Update listbox and renumber elevations in array structure
            lstCount = 1

            For i = .Items.Count - 1 To 0 Step -1
                vrgELEVATIONS.ELEVATIONS(i).InUse = 1

                ' Labels count upward from the bottom of the list: with 3 items, index 2 reads "L
                ' 1" and index 0 reads "L 3". Trim drops the leading blank Str puts before
                ' positive numbers, e.g. Str(2.5) gives " 2.5".
                VB6.SetItemString(lstElevations, i, "L " & Trim(Str(lstCount)) & "   " & fncgGetMes(84) & " " & fncgAddLeftOfDec(Trim(Str(vrgELEVATIONS.ELEVATIONS(i).Elevation))) & " / " & fncgGetMes(85) & " " & fncgAddLeftOfDec(Trim(Str(vrgELEVATIONS.ELEVATIONS(i).WidthOnElevation))))
                lstCount = lstCount + 1
            Next i

            'We set the IN_USE flag to zero for every elevation not in the list
            vrgELEVATIONS.ELEVATIONS(.Items.Count).InUse = 0
            '       Copy element number to vrgELEVATIONS.E_COUNT
            vrgELEVATIONS.E_COUNT = .Items.Count
            '       Update number on top of listbox
            lblElevCount.Text = fncgGetMes(86) & " " & Trim(Str(vrgELEVATIONS.E_COUNT))

        End With

    End Sub

    Private Sub sublSaveValues()

        ' ************************
        ' ** DESCRIPTION
        '
        '       Move local array to global structure array
        '
        ' ************************
        ' ** IN
        '
        '       local array
        '           Variable vrgELEVATIONS.E_COUNT
        '           Variable Values
        '               Variable vrgELEVATIONS.ELEVATIONS(i).Elevation
        '               Variable vrgELEVATIONS.ELEVATIONS(i).WidthOnElevation
        '               Variable vrgELEVATIONS.ELEVATIONS(i).InUse
        ' ************************
        ' ** OUT
        ' ************************
        ' ** SUB'S
        ' ************************
        ' ** EXECUTION
        '
        '       Start
        '           Copy all values from local array to global structure array
        '
        '           Reset changed flag
        '
        '       Exit Sub
        '


        '** VARIABLES ************************
        Dim h As Short

        '       Start
        '           Copy all values from local array to global structure array
        vrgSections(vrgCurSection).E_COUNT = vrgELEVATIONS.E_COUNT

        ' Copies slots 0 to NumOfElevEntries - 1 including the InUse flags, so the section keeps
        ' the same end marker. The extra local slot is not copied.
        For h = 0 To NumOfElevEntries - 1
            With vrgSections(vrgCurSection).ELEVATIONS(h)
                .Elevation = vrgELEVATIONS.ELEVATIONS(h).Elevation
                .WidthOnElevation = vrgELEVATIONS.ELEVATIONS(h).WidthOnElevation
                .InUse = vrgELEVATIONS.ELEVATIONS(h).InUse
            End With
        Next

        '           Reset changed flag
        vrmChanged = False

    End Sub

    Private Sub sublCleanLocalArray()

        'This sub doesn't have any header. Sorry!

        '** VARIABLES ************************
        Dim vrlI As Short

        For vrlI = 0 To NumOfElevEntries - 1
            With vrgELEVATIONS.ELEVATIONS(vrlI)

                .InUse = 0
                .Elevation = 0
                .WidthOnElevation = 0

            End With
        Next

        vrgELEVATIONS.E_COUNT = 0

    End Sub

    Private Sub sublMoveVarToLocal()

        ' ************************
        ' ** DESCRIPTION
        '
        '       Moves values from global structure array to local used array
        '
        ' ************************
        ' ** IN
        '
        '       CurSection
        ' ************************
        ' ** OUT
        '
        '       local used array
        '           Variable vrgELEVATIONS.E_COUNT
        '           Variable Values
        '               Variable vrgELEVATIONS.ELEVATIONS(i).Elevation
        '               Variable vrgELEVATIONS.ELEVATIONS(i).WidthOnElevation
        '               Variable vrgELEVATIONS.ELEVATIONS(i).InUse
        '
        '
        '
        ' ************************
        '** EXECUTION
        '
        '   Start
        '       Initialize local array to 0
        Dim i As Short

        sublCleanLocalArray()

        '       Move values from variable to local array
        If vrgSections(vrgCurSection).E_COUNT = 0 Then
            ' A section with no points starts with two points, both 0/0 and in use, so the list
            ' never opens empty.
            vrgELEVATIONS.E_COUNT = 2
            vrgELEVATIONS.ELEVATIONS(0).InUse = 1
            vrgELEVATIONS.ELEVATIONS(1).InUse = 1
        Else
            ' Copies every slot, used or not; InUse carries the end marker along.
            vrgELEVATIONS.E_COUNT = vrgSections(vrgCurSection).E_COUNT
            For i = 0 To NumOfElevEntries - 1
                With vrgSections(vrgCurSection).ELEVATIONS(i)

                    vrgELEVATIONS.ELEVATIONS(i).Elevation = .Elevation
                    vrgELEVATIONS.ELEVATIONS(i).WidthOnElevation = .WidthOnElevation
                    vrgELEVATIONS.ELEVATIONS(i).InUse = .InUse

                End With
            Next

        End If

    End Sub

    '****************************************
    '** EVENTS ***********************************
    '****************************************
    Private Sub cmdAddElevation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddElevation.Click

        ' ************************
        ' ** DESCRIPTION
        '
        '       Computations of values for new elevation
        '
        ' ************************
        ' ** IN
        '
        '       Current selected Index
        '       vrgELEVATIONS.ELEVATIONS - structure array
        '
        ' ************************
        ' ** OUT
        '
        '       None
        '
        ' ************************
        ' ** EXECUTION
        '
        '       Start
        '           If max. elevation values exceeded            then show error mes.
        '           Else
        '               If value of last activated elevation changed in list than update list
        '               If nothing is selected                    then take 0 as source for new element (Idx:=0)
        '               else                                          use selected index to create new element
        '               Shift higher values in array by one
        '               Set values of selected elevation position to zero (0.0/0.0)
        '               Update listbox by calling sublAddAndUpdateList
        '               Save new number in vrgELEVATIONS.E_COUNT
        '               If a new element is added not after the first element
        '                   then select item before
        '               else select item at Index 0
        '               Switch on change flag
        '               Switch off initialize flag
        '           Exit Sub
        ' ************************

        '** VARIABLES ************************

        Dim i As Short
        Dim vrlActSectionIndex As Short
        Dim vrlNewIndex As Short
        Dim vrlErrMes As String
        Dim vrlResult As Short
        Dim vrlWasOK As Boolean

        ' ************************
        ' ** EXECUTION
        '
        '   Start
        '       If max. elevation values exceeded       then show error mes.
        '       Else

        With lstElevations
            ' Count must stay below NumOfElevEntries because the shift below writes to index Count
            ' + 1.
            If .Items.Count >= NumOfElevEntries Then
                MsgBox("Es ist die maximale Anzahl von Ebenen erreicht (64)!!", MsgBoxStyle.Information)
            Else

                '           If value of last activated elevation changed in list than update list
                If vrmElevChanged And .Items.Count <> 0 Then
                    vrlErrMes = "Werte für Ebene " & Trim(Str(vrmLastClick + 1)) & " haben sich geändert!" & vbCr & "Möchten Sie Änderungen speichern?"
                    vrlResult = MsgBox(vrlErrMes, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Werte noch nicht gespeichert")
                    If vrlResult = MsgBoxResult.Yes Then
                        vrlWasOK = fnclSaveElevAndCheckValues(lstElevations.SelectedIndex)
                        vrmChanged = True
                    End If
                    ' Cleared after the save for the same reason: the save's comma replacement may
                    ' have set it again through TextChanged.
                    vrmElevChanged = False
                End If

                vrmElevInit = True

                'If nothing is selected            then take 0 as source for new element (Idx:=0)
                '           else                          use selected index to create new element
                If .SelectedIndex = -1 Then
                    vrlActSectionIndex = 0
                Else
                    vrlActSectionIndex = .SelectedIndex
                End If

                '           Shift higher values in array by one
                If .Items.Count > 0 Then
                    ' Runs from the top down so each slot is copied before it is overwritten. It
                    ' starts at Count, moving the end marker slot into Count + 1; this stays in
                    ' bounds because Count is below NumOfElevEntries here. InUse is not shifted,
                    ' sublAddAndUpdateList resets it afterwards.
                    For i = .Items.Count To vrlActSectionIndex Step -1
                        vrgELEVATIONS.ELEVATIONS(i + 1).Elevation = vrgELEVATIONS.ELEVATIONS(i).Elevation
                        vrgELEVATIONS.ELEVATIONS(i + 1).WidthOnElevation = vrgELEVATIONS.ELEVATIONS(i).WidthOnElevation
                    Next
                Else
                    vrgELEVATIONS.ELEVATIONS(0).Elevation = 0
                    vrgELEVATIONS.ELEVATIONS(0).WidthOnElevation = 0
                End If

                '           Set values of selected elevation position to zero (0.0/0.0)
                vrgELEVATIONS.ELEVATIONS(vrlActSectionIndex).Elevation = 0
                vrgELEVATIONS.ELEVATIONS(vrlActSectionIndex).WidthOnElevation = 0

                lblElevCount.Text = fncgGetMes(86) & " " & Trim(Str(vrgELEVATIONS.E_COUNT))

                '           If a new element is added not after the first element
                '               then select item before and mark it as last activated element
                '           else select item at Index 0 and mark it as last activated element
                If lstElevations.SelectedIndex > -1 Then
                    lstElevations.Items.Insert(lstElevations.SelectedIndex, "S " & Trim(Str(lstElevations.SelectedIndex)))
                    vrlActSectionIndex = vrlActSectionIndex + 1
                Else
                    lstElevations.Items.Insert(0, "S 0")
                    vrlActSectionIndex = 0
                End If

                vrlNewIndex = 1

                sublAddAndUpdateList()

                'Update number
                vrgELEVATIONS.E_COUNT = .Items.Count

                If vrlActSectionIndex > 0 Then
                    ' Setting SelectedIndex in code does not raise Click, so the text boxes are
                    ' set to the new point's 0/0 directly below.
                    .SelectedIndex = vrlActSectionIndex - 1
                Else
                    .SelectedIndex = 0
                End If

                txtElevationLEVEL.Text = "0"
                txtElevationDISTANCE.Text = "0"
                vrmChanged = True

                '           Switch off initialize flag
                vrmElevInit = False

                '       Exit Sub
            End If

        End With

    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click


        ' Saving clears vrmChanged, so the close below goes through without the unsaved-changes
        ' prompt.
        sublSaveValues()

        ' Tells the parent dialog that section data changed.
        frmSectionsConfig.chkChanged.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Close()

    End Sub

    Private Sub cmdRemoveElevation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRemoveElevation.Click

        Dim vrlCurItem As Short
        Dim vrlI As Short

        If lstElevations.SelectedIndex = -1 Then
            MsgBox("Es ist keine Stützstelle in der Liste zum entfernen ausgewählt!" & vbCr & "Bitte eine Stützstelle in Liste auswählen und dann Entfernen anwählen.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Runs upward so each slot is read before it is overwritten. The last pass copies from
        ' index Count, the end marker slot, which always exists in the array.
        For vrlI = lstElevations.SelectedIndex To lstElevations.Items.Count - 1
            vrgELEVATIONS.ELEVATIONS(vrlI).Elevation = vrgELEVATIONS.ELEVATIONS(vrlI + 1).Elevation
            vrgELEVATIONS.ELEVATIONS(vrlI).WidthOnElevation = vrgELEVATIONS.ELEVATIONS(vrlI + 1).WidthOnElevation
        Next

        vrmElevInit = True

        vrlCurItem = lstElevations.SelectedIndex
        lstElevations.Items.RemoveAt(lstElevations.SelectedIndex)
        sublAddAndUpdateList()
        ' Removing the last item moves the selection to the new last item, e.g. removing index 4
        ' of 5 selects index 3.
        If vrlCurItem > (lstElevations.Items.Count - 1) Then vrlCurItem = vrlCurItem - 1

        vrmElevInit = False
        ' Any unsaved edit belonged to the removed point and is dropped.
        vrmElevChanged = False

        If lstElevations.Items.Count > 0 Then
            lstElevations.SelectedIndex = vrlCurItem
            vrmLastClick = vrlCurItem
        Else
            ' With no points left, the text boxes are reset under the guard so this does not count
            ' as an edit.
            vrmElevInit = True
            txtElevationLEVEL.Text = "0"
            txtElevationDISTANCE.Text = "0"
            vrmElevInit = False
        End If
        vrmChanged = True

    End Sub

    Private Sub cmdSaveElevation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveElevation.Click
        Dim vrlWasOK As Boolean
        If lstElevations.SelectedIndex = -1 Then
            MsgBox("Es ist keine Stützstelle in der Liste ausgewählt!" & vbCr & "Bitte eine Stützstelle in Liste auswählen und dann Werte eingeben.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            vrlWasOK = fnclSaveElevAndCheckValues(lstElevations.SelectedIndex)
            vrmChanged = True
            ' Must follow the save: the comma replacement inside it can raise TextChanged and set
            ' vrmElevChanged back to True.
            vrmElevChanged = False
        End If
    End Sub

    Private Sub cmdShowGeometryForm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdShowGeometryForm.Click
        Dim geomForm As New frmShowGeometry
        geomForm.ShowDialog()
    End Sub

    Private Sub frmGeometry_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim vrlResult As Short

        If vrmChanged Then
            ' DefaultButton2 makes No the default, so pressing Enter keeps the dialog open.
            vrlResult = MsgBox("Änderungen wurden noch nicht gespeichert - Trotzdem Fenster schliessen?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Schliessen des Gerinneformfensters")
            If vrlResult = MsgBoxResult.No Then
                Cancel = True
            Else
                vrmChanged = False
            End If
        End If

        eventArgs.Cancel = Cancel
    End Sub

    Private Sub lstElevations_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstElevations.Click

        Dim vrlErrMes As String
        Dim vrlResult As Short
        Dim vrlReturnVal As Boolean

        If vrmElevInit Then
            Exit Sub
        End If

        ' Setting the text boxes below raises TextChanged; with this flag set those handlers exit
        ' at once instead of marking the point as edited.
        vrmElevInit = True


        If vrmElevChanged And lstElevations.Items.Count <> 0 Then
            vrlErrMes = "Werte für Ebene " & Trim(Str(vrmLastClick + 1)) & " haben sich geändert!" & vbCr & "Möchten Sie Änderungen speichern?"
            vrlResult = MsgBox(vrlErrMes, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Werte noch nicht gespeichert")
            If vrlResult = MsgBoxResult.Yes Then
                ' Saves to vrmLastClick, not SelectedIndex: by the time Click runs the selection
                ' already points at the newly clicked item, while the text boxes still hold the
                ' previous point's values.
                vrlReturnVal = fnclSaveElevAndCheckValues(vrmLastClick)
                vrmChanged = True
            End If
            vrmElevChanged = False
        End If


        If lstElevations.SelectedIndex > -1 Then
            txtElevationLEVEL.Text = fncgAddLeftOfDec(Trim(Str(vrgELEVATIONS.ELEVATIONS(lstElevations.SelectedIndex).Elevation)))
            txtElevationDISTANCE.Text = fncgAddLeftOfDec(Trim(Str(vrgELEVATIONS.ELEVATIONS(lstElevations.SelectedIndex).WidthOnElevation)))

            vrmLastClick = lstElevations.SelectedIndex
        End If

        vrmElevInit = False

    End Sub

    Private Sub txtElevationDISTANCE_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationDISTANCE.Enter
        With txtElevationDISTANCE
            ' Selecting the whole text makes typing replace the value rather than append to it.
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Private Sub txtElevationLEVEL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationLEVEL.TextChanged
        If vrmElevInit Then Exit Sub
        vrmElevInit = True

        ' Typing into an empty list first creates a point at index 0, so the value has a slot to
        ' go to.
        If lstElevations.Items.Count = 0 Then
            Dim vrlTyped As String = txtElevationLEVEL.Text
            cmdAddElevation_Click(cmdAddElevation, New System.EventArgs())
            lstElevations.SelectedIndex = 0
            vrmElevInit = True
            txtElevationLEVEL.Text = vrlTyped
            txtElevationLEVEL.SelectionStart = Len(vrlTyped)
        End If


        fncgNumericInputHandle(txtElevationLEVEL, 5, 0)

        vrmElevInit = False
        vrmElevChanged = True

    End Sub

    Private Sub txtElevationDISTANCE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationDISTANCE.TextChanged
        If vrmElevInit Then Exit Sub
        vrmElevInit = True


        ' Same as for the level box: an empty list gets a point at index 0 first.
        If lstElevations.Items.Count = 0 Then
            Dim vrlTyped As String = txtElevationDISTANCE.Text
            cmdAddElevation_Click(cmdAddElevation, New System.EventArgs())
            lstElevations.SelectedIndex = 0
            vrmElevInit = True
            txtElevationDISTANCE.Text = vrlTyped
            txtElevationDISTANCE.SelectionStart = Len(vrlTyped)
        End If

        fncgNumericInputHandle(txtElevationDISTANCE, 5, 0)
        vrmElevInit = False
        vrmElevChanged = True

    End Sub

    Private Sub frmGeometry_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Size the first status bar panel to the form width
        With barInfo
            ' Panel 1 gets the form width minus panel 2 and a fixed margin, worked out in twips
            ' and converted back to pixels.
            .Items(0).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 500 - VB6.PixelsToTwipsX(.Items(1).Width))
        End With

        ' VB array bounds are inclusive, so this gives NumOfElevEntries + 1 slots, 0 to
        ' NumOfElevEntries. The extra slot lets index Items.Count be addressed as the InUse = 0
        ' end marker even when the list is full.
        ReDim vrgELEVATIONS.ELEVATIONS(NumOfElevEntries)

        ' Suppresses the text box and list handlers while the list is filled.
        vrmElevInit = True
        sublMoveVarToLocal()

        'Add to list and redraw list
        sublAddAndUpdateList(True)

        vrmElevInit = False

        'Set initial values
        If lstElevations.Items.Count Then
            lstElevations.SelectedIndex = 0
            ' Setting SelectedIndex in code does not raise Click, so the handler is called
            ' directly to load the first point into the text boxes.
            lstElevations_Click(lstElevations, eventArgs)
        End If

        sublChangeUI()

        'Nothing has been changed yet
        vrmChanged = False

    End Sub

    Private Sub lstElevations_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstElevations.SelectedIndexChanged

    End Sub

    Private Sub txtElevationLEVEL_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtElevationLEVEL.Enter
        With txtElevationLEVEL
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub
End Class

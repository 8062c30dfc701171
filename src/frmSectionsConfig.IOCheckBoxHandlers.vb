' Handles check-state changes for the form's rows of analog output, digital output and input check
' boxes, plus the per-section individual curve boxes. Each I/O handler first redraws the four
' boxes that share the changed box's index: checking a box hides and disables the other three, and
' unchecking makes all four visible and enabled again in grey. Unless vrmInit is True, it then
' rebuilds the matching list of the current section, vrgSections(vrgCurSection), from the changed
' array alone. It clears the in-use flags, packs the checked boxes into consecutive slots in index
' order, stores the count and sets vrmChanged. The curve handler instead switches which Manning or
' curve controls are usable and writes M_ENABLED for the section whose number equals the box's
' index.
Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Runs for any box of the chkAOUT_2 array. GetIndex maps the sender back to its position, and
    ''' that position picks the same column in chkAOUT_1, chkAOUT_3 and chkAOUT_4, which this
    ''' handler keeps mutually exclusive on screen.
    ''' </summary>
    Private Sub chkAOUT_2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAOUT_2.CheckStateChanged
        Dim Index As Short = chkAOUT_2.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ' Str puts a leading space before a non-negative number, so Trim is needed to get a bare
        ' caption: Index 0 gives "1" and Index 15 gives "16".
        ID = Trim(Str(Index + 1))
        ' Only CheckState 1 (Checked) takes this branch. An Indeterminate box (2) falls into Else
        ' and restores the whole column, just as an unchecked one does.
        If chkAOUT_2(Index).CheckState = 1 Then
            '------------------------
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' Emptying, disabling and hiding the chkAOUT_1 box at this index stops the user from
            ' also ticking it while the chkAOUT_2 box is checked.
            chkAOUT_1(Index).Text = ""
            chkAOUT_1(Index).Enabled = False
            chkAOUT_1(Index).Visible = False
            '------------------------
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            ' FromOle reads its argument as BGR, so the &H8080FF just applied is a light red. This
            ' marks the checked box, which keeps its caption and stays usable so it can be
            ' unchecked.
            chkAOUT_2(Index).Text = ID
            chkAOUT_2(Index).Enabled = True
            chkAOUT_2(Index).Visible = True
            '------------------------
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_3(Index).Text = ""
            chkAOUT_3(Index).Enabled = False
            chkAOUT_3(Index).Visible = False
            '------------------------
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_4(Index).Text = ""
            chkAOUT_4(Index).Enabled = False
            chkAOUT_4(Index).Visible = False
            '------------------------
        Else
            '------------------------
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' Unchecking restores the column: all four boxes get the grey &HA1A1A1, the index
            ' caption and Enabled/Visible True, so any of the four can be chosen next.
            chkAOUT_1(Index).Text = ID
            chkAOUT_1(Index).Enabled = True
            chkAOUT_1(Index).Visible = True
            '------------------------
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_2(Index).Text = ID
            chkAOUT_2(Index).Enabled = True
            chkAOUT_2(Index).Visible = True
            '------------------------
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_3(Index).Text = ID
            chkAOUT_3(Index).Enabled = True
            chkAOUT_3(Index).Visible = True
            '------------------------
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_4(Index).Text = ID
            chkAOUT_4(Index).Enabled = True
            chkAOUT_4(Index).Visible = True
            '------------------------
        End If
        ' While vrmInit is True only the boxes are redrawn. Check changes made in that state leave
        ' the section data and vrmChanged untouched.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 15
                ' All 16 flags are cleared before repacking, because the loop below only ever sets
                ' flags to 1. Without this, a slot freed by an unchecked box would stay marked in
                ' use. AOutNum values in freed slots are left as they were.
                vrgSections(vrgCurSection).AOUTPUTS(I).AOutInUse = 0
            Next
            Dim CID As Short = 0
            ' Walking the array in index order packs checked outputs into the lowest slots, and
            ' only chkAOUT_2 boxes count here. Example: with only indices 1 and 4 checked, slot 0
            ' gets AOutNum 2, slot 1 gets AOutNum 5, and CID ends at 2.
            For I = 0 To chkAOUT_2.Count - 1
                If chkAOUT_2(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).AOUTPUTS(CID).AOutInUse = 1
                    vrgSections(vrgCurSection).AOUTPUTS(CID).AOutNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' CID is the number of checked boxes found, so with none checked AOutCOUNT becomes 0
            ' and every slot flag stays 0.
            vrgSections(vrgCurSection).AOutCOUNT = CID
            ' Set on every rebuild, even when the packed list equals the one it replaced.
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Same scheme as the chkAOUT_2 handler, but chkAOUT_3 is the box that stays shown when checked
    ''' and the only array read when the list is rebuilt.
    ''' </summary>
    Private Sub chkAOUT_3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAOUT_3.CheckStateChanged
        Dim Index As Short = chkAOUT_3.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' When checked, column Index shows only this chkAOUT_3 box with its number. The chkAOUT_1,
        ' chkAOUT_2 and chkAOUT_4 boxes at that index are emptied, disabled and hidden.
        If chkAOUT_3(Index).CheckState = 1 Then
            '------------------------
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' Clearing the caption as well as hiding means the box shows no number if another path
            ' makes it visible without resetting Text.
            chkAOUT_1(Index).Text = ""
            chkAOUT_1(Index).Enabled = False
            chkAOUT_1(Index).Visible = False
            '------------------------
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_2(Index).Text = ""
            chkAOUT_2(Index).Enabled = False
            chkAOUT_2(Index).Visible = False
            '------------------------
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_3(Index).Text = ID
            chkAOUT_3(Index).Enabled = True
            chkAOUT_3(Index).Visible = True
            '------------------------
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_4(Index).Text = ""
            chkAOUT_4(Index).Enabled = False
            chkAOUT_4(Index).Visible = False
            '------------------------
        Else
            '------------------------
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' Unchecking brings back all four boxes of the column in grey, each captioned with the
            ' 1-based index.
            chkAOUT_1(Index).Text = ID
            chkAOUT_1(Index).Enabled = True
            chkAOUT_1(Index).Visible = True
            '------------------------
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_2(Index).Text = ID
            chkAOUT_2(Index).Enabled = True
            chkAOUT_2(Index).Visible = True
            '------------------------
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_3(Index).Text = ID
            chkAOUT_3(Index).Enabled = True
            chkAOUT_3(Index).Visible = True
            '------------------------
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_4(Index).Text = ID
            chkAOUT_4(Index).Enabled = True
            chkAOUT_4(Index).Visible = True
            '------------------------
        End If
        ' The data rebuild is skipped while vrmInit is True, so the redraw above still happens on
        ' its own.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 15
                ' The 16 AOUTPUTS flags are reset first; the repack below depends on starting from
                ' all zeros.
                vrgSections(vrgCurSection).AOUTPUTS(I).AOutInUse = 0
            Next
            Dim CID As Short = 0
            ' Example: if chkAOUT_3 boxes at indices 0 and 3 are checked, AOUTPUTS(0).AOutNum is
            ' 1, AOUTPUTS(1).AOutNum is 4, and AOutCOUNT ends as 2.
            For I = 0 To chkAOUT_3.Count - 1
                If chkAOUT_3(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).AOUTPUTS(CID).AOutInUse = 1
                    vrgSections(vrgCurSection).AOUTPUTS(CID).AOutNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' The stored count tells readers of AOUTPUTS how many leading slots are valid.
            vrgSections(vrgCurSection).AOutCOUNT = CID
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Variant for the chkAOUT_4 array. The checked box stays visible in light red, and its column
    ''' partners in chkAOUT_1 to chkAOUT_3 are hidden.
    ''' </summary>
    Private Sub chkAOUT_4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAOUT_4.CheckStateChanged
        Dim Index As Short = chkAOUT_4.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' Checked is CheckState 1. Any other state, including Indeterminate, takes the restoring
        ' Else branch.
        If chkAOUT_4(Index).CheckState = 1 Then
            '------------------------
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' The hidden partners lose their caption, so only the chkAOUT_4 box shows the output
            ' number.
            chkAOUT_1(Index).Text = ""
            chkAOUT_1(Index).Enabled = False
            chkAOUT_1(Index).Visible = False
            '------------------------
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_2(Index).Text = ""
            chkAOUT_2(Index).Enabled = False
            chkAOUT_2(Index).Visible = False
            '------------------------
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_3(Index).Text = ""
            chkAOUT_3(Index).Enabled = False
            chkAOUT_3(Index).Visible = False
            '------------------------
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkAOUT_4(Index).Text = ID
            chkAOUT_4(Index).Enabled = True
            chkAOUT_4(Index).Visible = True
            '------------------------
        Else
            '------------------------
            chkAOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' Restoring gives every box in the column the same grey colour and caption, so no
            ' alternative looks preselected.
            chkAOUT_1(Index).Text = ID
            chkAOUT_1(Index).Enabled = True
            chkAOUT_1(Index).Visible = True
            '------------------------
            chkAOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_2(Index).Text = ID
            chkAOUT_2(Index).Enabled = True
            chkAOUT_2(Index).Visible = True
            '------------------------
            chkAOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_3(Index).Text = ID
            chkAOUT_3(Index).Enabled = True
            chkAOUT_3(Index).Visible = True
            '------------------------
            chkAOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkAOUT_4(Index).Text = ID
            chkAOUT_4(Index).Enabled = True
            chkAOUT_4(Index).Visible = True
            '------------------------
        End If
        ' The list is rebuilt only outside initialisation; during it, AOUTPUTS and vrmChanged keep
        ' their prior values.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 15
                ' Reset all 16 slots so a shrinking selection leaves no stale in-use flags behind.
                vrgSections(vrgCurSection).AOUTPUTS(I).AOutInUse = 0
            Next
            Dim CID As Short = 0
            ' Each checked chkAOUT_4 box claims the next free slot. With indices 2, 5 and 9
            ' checked, AOutNum becomes 3, 6 and 10 in slots 0 to 2.
            For I = 0 To chkAOUT_4.Count - 1
                If chkAOUT_4(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).AOUTPUTS(CID).AOutInUse = 1
                    vrgSections(vrgCurSection).AOUTPUTS(CID).AOutNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' Here CID equals the count of checked chkAOUT_4 boxes.
            vrgSections(vrgCurSection).AOutCOUNT = CID
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Digital-output version of the column logic, with chkDOUT_1 as the changed array. Neither
    ''' branch writes chkDOUT_1's own Text, so that box keeps whatever caption it already has.
    ''' </summary>
    Private Sub chkDOUT_1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDOUT_1.CheckStateChanged
        Dim Index As Short = chkDOUT_1.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' Only the Checked state hides the partner boxes; anything else restores the column.
        If chkDOUT_1(Index).CheckState = 1 Then
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' The checked chkDOUT_1 box has just been painted &HFB902, a green when read as BGR.
            ' The other DOUT handlers use the light red &H8080FF for their checked box.
            chkDOUT_1(Index).Enabled = True
            chkDOUT_1(Index).Visible = True
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            ' The chkDOUT_2, chkDOUT_3 and chkDOUT_4 boxes in this column are emptied, disabled
            ' and hidden so only chkDOUT_1 remains selectable.
            chkDOUT_2(Index).Text = ""
            chkDOUT_2(Index).Enabled = False
            chkDOUT_2(Index).Visible = False
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_3(Index).Text = ""
            chkDOUT_3(Index).Enabled = False
            chkDOUT_3(Index).Visible = False
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_4(Index).Text = ""
            chkDOUT_4(Index).Enabled = False
            chkDOUT_4(Index).Visible = False
            '------------------------
        Else
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' When unchecked, the column is shown again in grey; boxes 2 to 4 get the index
            ' caption.
            chkDOUT_1(Index).Enabled = True
            chkDOUT_1(Index).Visible = True
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_2(Index).Text = ID
            chkDOUT_2(Index).Enabled = True
            chkDOUT_2(Index).Visible = True
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_3(Index).Text = ID
            chkDOUT_3(Index).Enabled = True
            chkDOUT_3(Index).Visible = True
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_4(Index).Text = ID
            chkDOUT_4(Index).Enabled = True
            chkDOUT_4(Index).Visible = True
            '------------------------
        End If
        ' Outside initialisation the section's digital output list is rebuilt from chkDOUT_1
        ' alone.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 15
                ' DOUTPUTS also has 16 slots whose flags are zeroed before repacking.
                vrgSections(vrgCurSection).DOUTPUTS(I).DOutInUse = 0
            Next
            Dim CID As Short = 0
            ' Example: checked indices 0 and 6 give DOUTPUTS(0).DOutNum 1 and DOUTPUTS(1).DOutNum
            ' 7, with CID ending at 2.
            For I = 0 To chkDOUT_1.Count - 1
                If chkDOUT_1(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutInUse = 1
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' DOutCOUNT holds how many leading DOUTPUTS slots are in use.
            vrgSections(vrgCurSection).DOutCOUNT = CID
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Same column logic for the chkDOUT_2 array. Its checked box is light red and captioned, while
    ''' the chkDOUT_1, chkDOUT_3 and chkDOUT_4 boxes at that index are hidden.
    ''' </summary>
    Private Sub chkDOUT_2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDOUT_2.CheckStateChanged
        Dim Index As Short = chkDOUT_2.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' CheckState 1 only; Indeterminate falls into the restoring branch.
        If chkDOUT_2(Index).CheckState = 1 Then
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' The chkDOUT_1 partner is emptied and hidden, though it was just painted green.
            chkDOUT_1(Index).Text = ""
            chkDOUT_1(Index).Enabled = False
            chkDOUT_1(Index).Visible = False
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_2(Index).Text = ID
            chkDOUT_2(Index).Enabled = True
            chkDOUT_2(Index).Visible = True
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_3(Index).Text = ""
            chkDOUT_3(Index).Enabled = False
            chkDOUT_3(Index).Visible = False
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_4(Index).Text = ""
            chkDOUT_4(Index).Enabled = False
            chkDOUT_4(Index).Visible = False
            '------------------------
        Else
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' Restoring gives all four boxes the grey colour and the 1-based index caption.
            chkDOUT_1(Index).Text = ID
            chkDOUT_1(Index).Enabled = True
            chkDOUT_1(Index).Visible = True
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_2(Index).Text = ID
            chkDOUT_2(Index).Enabled = True
            chkDOUT_2(Index).Visible = True
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_3(Index).Text = ID
            chkDOUT_3(Index).Enabled = True
            chkDOUT_3(Index).Visible = True
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_4(Index).Text = ID
            chkDOUT_4(Index).Enabled = True
            chkDOUT_4(Index).Visible = True
            '------------------------
        End If
        ' Skipped while vrmInit is True, so redraws made during initialisation do not touch
        ' DOUTPUTS.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 15
                ' Zero all 16 DOutInUse flags so that only boxes checked now end up marked.
                vrgSections(vrgCurSection).DOUTPUTS(I).DOutInUse = 0
            Next
            Dim CID As Short = 0
            ' Only chkDOUT_2 boxes feed this list. If indices 3 and 4 are checked, slots 0 and 1
            ' get DOutNum 4 and 5.
            For I = 0 To chkDOUT_2.Count - 1
                If chkDOUT_2(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutInUse = 1
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' The number of checked chkDOUT_2 boxes becomes DOutCOUNT.
            vrgSections(vrgCurSection).DOutCOUNT = CID
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Same scheme for chkDOUT_3, which stays shown when checked while its column partners are
    ''' hidden.
    ''' </summary>
    Private Sub chkDOUT_3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDOUT_3.CheckStateChanged
        Dim Index As Short = chkDOUT_3.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' Checked is the only state that hides the partners.
        If chkDOUT_3(Index).CheckState = 1 Then
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' Clearing and hiding chkDOUT_1 at this index keeps the user from selecting it
            ' alongside chkDOUT_3.
            chkDOUT_1(Index).Text = ""
            chkDOUT_1(Index).Enabled = False
            chkDOUT_1(Index).Visible = False
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_2(Index).Text = ""
            chkDOUT_2(Index).Enabled = False
            chkDOUT_2(Index).Visible = False
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_3(Index).Text = ID
            chkDOUT_3(Index).Enabled = True
            chkDOUT_3(Index).Visible = True
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_4(Index).Text = ""
            chkDOUT_4(Index).Enabled = False
            chkDOUT_4(Index).Visible = False
            '------------------------
        Else
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' Unchecking restores all four boxes in grey with the index caption.
            chkDOUT_1(Index).Text = ID
            chkDOUT_1(Index).Enabled = True
            chkDOUT_1(Index).Visible = True
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_2(Index).Text = ID
            chkDOUT_2(Index).Enabled = True
            chkDOUT_2(Index).Visible = True
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_3(Index).Text = ID
            chkDOUT_3(Index).Enabled = True
            chkDOUT_3(Index).Visible = True
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_4(Index).Text = ID
            chkDOUT_4(Index).Enabled = True
            chkDOUT_4(Index).Visible = True
            '------------------------
        End If
        ' The digital output list is only rebuilt outside initialisation.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 15
                ' Start from a clean set of 16 flags before repacking.
                vrgSections(vrgCurSection).DOUTPUTS(I).DOutInUse = 0
            Next
            Dim CID As Short = 0
            ' Example: a single checked box at index 12 gives DOUTPUTS(0).DOutNum 13 and a count
            ' of 1.
            For I = 0 To chkDOUT_3.Count - 1
                If chkDOUT_3(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutInUse = 1
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' CID now counts the checked chkDOUT_3 boxes.
            vrgSections(vrgCurSection).DOutCOUNT = CID
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Handler for chkDOUT_4. When checked it leaves only this box visible in its column and
    ''' rebuilds DOUTPUTS from chkDOUT_4.
    ''' </summary>
    Private Sub chkDOUT_4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDOUT_4.CheckStateChanged
        Dim Index As Short = chkDOUT_4.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' Only CheckState 1 hides the partners; Unchecked and Indeterminate restore them.
        If chkDOUT_4(Index).CheckState = 1 Then
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' The column partners are emptied, disabled and hidden so they cannot be ticked as
            ' well.
            chkDOUT_1(Index).Text = ""
            chkDOUT_1(Index).Enabled = False
            chkDOUT_1(Index).Visible = False
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_2(Index).Text = ""
            chkDOUT_2(Index).Enabled = False
            chkDOUT_2(Index).Visible = False
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_3(Index).Text = ""
            chkDOUT_3(Index).Enabled = False
            chkDOUT_3(Index).Visible = False
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkDOUT_4(Index).Text = ID
            chkDOUT_4(Index).Enabled = True
            chkDOUT_4(Index).Visible = True
            '------------------------
        Else
            '------------------------
            chkDOUT_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' The restoring branch makes the whole column selectable again in grey.
            chkDOUT_1(Index).Text = ID
            chkDOUT_1(Index).Enabled = True
            chkDOUT_1(Index).Visible = True
            '------------------------
            chkDOUT_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_2(Index).Text = ID
            chkDOUT_2(Index).Enabled = True
            chkDOUT_2(Index).Visible = True
            '------------------------
            chkDOUT_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_3(Index).Text = ID
            chkDOUT_3(Index).Enabled = True
            chkDOUT_3(Index).Visible = True
            '------------------------
            chkDOUT_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkDOUT_4(Index).Text = ID
            chkDOUT_4(Index).Enabled = True
            chkDOUT_4(Index).Visible = True
            '------------------------
        End If
        ' No data rebuild happens while vrmInit is True.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 15
                ' All 16 digital output flags are cleared before repacking.
                vrgSections(vrgCurSection).DOUTPUTS(I).DOutInUse = 0
            Next
            Dim CID As Short = 0
            ' With indices 0, 1 and 15 checked, DOutNum becomes 1, 2 and 16 in slots 0 to 2.
            For I = 0 To chkDOUT_4.Count - 1
                If chkDOUT_4(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutInUse = 1
                    vrgSections(vrgCurSection).DOUTPUTS(CID).DOutNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' DOutCOUNT ends equal to the number of checked chkDOUT_4 boxes.
            vrgSections(vrgCurSection).DOutCOUNT = CID
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Unlike the I/O handlers, this one uses the box's own index as the section number, writing
    ''' vrgSections(Index) rather than vrgSections(vrgCurSection). It does nothing at all while
    ''' vrmInit is True, not even a control update.
    ''' </summary>
    Private Sub chkIndividualCurve_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIndividualCurve.CheckStateChanged
        Dim Index As Short = chkIndividualCurve.GetIndex(eventSender)
        If vrmInit = False Then
            ' Checking moves the section to curve mode. The Manning controls at the same index are
            ' shut off, and M_ENABLED gets 2 rather than the 0 written when the box is unchecked.
            If chkIndividualCurve(Index).CheckState = 1 Then
                txtManningH_MAX(Index).Enabled = False
                ' Unchecking the Manning box at the same index keeps both modes from showing as on
                ' at once.
                chkManningENABLED(Index).CheckState = 0
                cmdSetManningValues(Index).Enabled = False
                cmdSetCurveValues(Index).Enabled = True
                ' M_ENABLED records the mode: 2 for individual curve here, 0 in the unchecked
                ' branch.
                vrgSections(Index).MANNINGS.M_ENABLED = 2
                vrmChanged = True
            Else
                ' Unchecking re-enables txtManningH_MAX, disables the curve button and writes 0.
                ' cmdSetManningValues and chkManningENABLED are not changed in this branch.
                txtManningH_MAX(Index).Enabled = True
                cmdSetCurveValues(Index).Enabled = False
                vrgSections(Index).MANNINGS.M_ENABLED = 0
                vrmChanged = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Input version of the column logic. INPUTS has 32 slots, and this handler rebuilds the list
    ''' from chkINP_1.
    ''' </summary>
    Private Sub chkINP_1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkINP_1.CheckStateChanged
        Dim Index As Short = chkINP_1.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' Only the Checked state hides the column partners.
        If chkINP_1(Index).CheckState = 1 Then
            '------------------------
            chkINP_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' The checked chkINP_1 box is painted green (&HFB902 read as BGR) and captioned with
            ' its 1-based number.
            chkINP_1(Index).Text = ID
            chkINP_1(Index).Enabled = True
            chkINP_1(Index).Visible = True
            '------------------------
            chkINP_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            ' The chkINP_2, chkINP_3 and chkINP_4 boxes at this index are emptied, disabled and
            ' hidden.
            chkINP_2(Index).Text = ""
            chkINP_2(Index).Enabled = False
            chkINP_2(Index).Visible = False
            '------------------------
            chkINP_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkINP_3(Index).Text = ""
            chkINP_3(Index).Enabled = False
            chkINP_3(Index).Visible = False
            '------------------------
            chkINP_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkINP_4(Index).Text = ""
            chkINP_4(Index).Enabled = False
            chkINP_4(Index).Visible = False
            '------------------------
        Else
            '------------------------
            chkINP_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' On uncheck, every box in the column returns in grey with the index caption.
            chkINP_1(Index).Text = ID
            chkINP_1(Index).Enabled = True
            chkINP_1(Index).Visible = True
            '------------------------
            chkINP_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkINP_2(Index).Text = ID
            chkINP_2(Index).Enabled = True
            chkINP_2(Index).Visible = True
            '------------------------
            chkINP_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkINP_3(Index).Text = ID
            chkINP_3(Index).Enabled = True
            chkINP_3(Index).Visible = True
            '------------------------
            chkINP_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkINP_4(Index).Text = ID
            chkINP_4(Index).Enabled = True
            chkINP_4(Index).Visible = True
            '------------------------
        End If
        ' The input list is rebuilt only outside initialisation.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 31
                ' Inputs have 32 flags to clear, twice the 16 used for each output list.
                vrgSections(vrgCurSection).INPUTS(I).InpInUse = 0
            Next
            Dim CID As Short = 0
            ' Example: checked indices 0, 7 and 20 put INPNum 1, 8 and 21 into INPUTS(0) to
            ' INPUTS(2), and CID ends at 3.
            For I = 0 To chkINP_1.Count - 1
                If chkINP_1(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).INPUTS(CID).InpInUse = 1
                    vrgSections(vrgCurSection).INPUTS(CID).INPNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' InpCOUNT tells how many leading INPUTS slots are valid.
            vrgSections(vrgCurSection).InpCOUNT = CID
            vrmChanged = True
        End If
    End Sub
    ''' <summary>
    ''' Same scheme for chkINP_2. The checked box stays visible in light red and the list is rebuilt
    ''' from chkINP_2 only.
    ''' </summary>
    Private Sub chkINP_2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkINP_2.CheckStateChanged
        Dim Index As Short = chkINP_2.GetIndex(eventSender)
        Dim I As Short
        Dim ID As String
        ID = Trim(Str(Index + 1))
        ' CheckState 1 only; any other state restores the column.
        If chkINP_2(Index).CheckState = 1 Then
            '------------------------
            chkINP_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HFB902)
            ' The chkINP_1 partner is emptied and hidden, even though it was just painted green.
            chkINP_1(Index).Text = ""
            chkINP_1(Index).Enabled = False
            chkINP_1(Index).Visible = False
            '------------------------
            chkINP_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkINP_2(Index).Text = ID
            chkINP_2(Index).Enabled = True
            chkINP_2(Index).Visible = True
            '------------------------
            chkINP_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkINP_3(Index).Text = ""
            chkINP_3(Index).Enabled = False
            chkINP_3(Index).Visible = False
            '------------------------
            chkINP_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            chkINP_4(Index).Text = ""
            chkINP_4(Index).Enabled = False
            chkINP_4(Index).Visible = False
            '------------------------
        Else
            '------------------------
            chkINP_1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            ' Restoring makes all four input boxes in the column visible, enabled and grey.
            chkINP_1(Index).Text = ID
            chkINP_1(Index).Enabled = True
            chkINP_1(Index).Visible = True
            '------------------------
            chkINP_2(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkINP_2(Index).Text = ID
            chkINP_2(Index).Enabled = True
            chkINP_2(Index).Visible = True
            '------------------------
            chkINP_3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkINP_3(Index).Text = ID
            chkINP_3(Index).Enabled = True
            chkINP_3(Index).Visible = True
            '------------------------
            chkINP_4(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HA1A1A1)
            chkINP_4(Index).Text = ID
            chkINP_4(Index).Enabled = True
            chkINP_4(Index).Visible = True
            '------------------------
        End If
        ' Skipped while vrmInit is True, leaving INPUTS and vrmChanged as they were.
        If vrmInit = False Then
            '------------------------------------------
            For I = 0 To 31
                ' All 32 InpInUse flags are cleared so that inputs unchecked since the last
                ' rebuild drop out.
                vrgSections(vrgCurSection).INPUTS(I).InpInUse = 0
            Next
            Dim CID As Short = 0
            ' Only chkINP_2 boxes are read here. A single checked box at index 31 gives
            ' INPUTS(0).INPNum 32 and a count of 1.
            For I = 0 To chkINP_2.Count - 1
                If chkINP_2(I).CheckState = 1 Then
                    vrgSections(vrgCurSection).INPUTS(CID).InpInUse = 1
                    vrgSections(vrgCurSection).INPUTS(CID).INPNum = I + 1
                    CID = CID + 1
                End If
            Next
            ' The count of checked chkINP_2 boxes becomes InpCOUNT.
            vrgSections(vrgCurSection).InpCOUNT = CID
            vrmChanged = True
        End If
    End Sub
End Class

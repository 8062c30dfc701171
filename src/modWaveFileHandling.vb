' Lets the user pick a WAV file, reads its RIFF header and finds its data chunk, then walks the
' sample frames, writing each one to samples.csv and to vrgWaveSamples. fncgGetValidWaveFile
' drives the whole path: it sets up the shared OpenSaveDLG, then calls fnclReadShortWaveHeader and
' after it fnclGetWaveDataInfo. That order matters because the second routine copies block align,
' channels and sample rate from the vrgWaveHeaderShort the first one fills. The routines pass
' results mainly through the module-level vrg variables. Each frame is read as two 16-bit values,
' stepping by the header's block align.
Imports Microsoft.VisualBasic.Compatibility

Module modWaveFileHandling

    ''' <summary>
    ''' Turns seconds into microseconds, so the times in the CSV and in TimeScale are in
    ''' microseconds.
    ''' </summary>
    Public Const cngMicroFactor As Integer = 1000000

    ''' <summary>
    ''' Filled by fnclReadShortWaveHeader and read afterwards by fnclGetWaveDataInfo.
    ''' </summary>
    Public vrgWaveHeaderShort As typWaveHeaderShort
    Public vrgActualWaveFile As String
    Public vrgShortHeaderString As String
    ''' <summary>
    ''' Filled by fnclGetWaveDataInfo; its DataStartPos and BlockSize drive the sample loop.
    ''' </summary>
    Public vrgWaveDataInfo As typWaveDataInfo
    Public vrgSample As typWaveData16Stereo
    ''' <summary>
    ''' After n frames are stored, the upper bound is n, with entries 0 to n-1 filled.
    ''' </summary>
    Public vrgWaveSamples() As typWaveData16Stereo
    'vrgSample in Time across

    Public vrgDialog As OpenSaveDLG = New OpenSaveDLG

    ''' <summary>
    ''' The fields add up to 36 bytes (4+4+4+4+4+2+2+4+4+2+2), which matches the start of a
    ''' canonical RIFF/WAVE file, so one FileGet at byte 1 fills the whole structure.
    ''' </summary>
    Structure typWaveHeaderShort
        <VBFixedString(4)> Public RiffIdent As String       '      = "RIFF"
        Public FileSize As Integer 'Filesize - 8
        <VBFixedString(4)> Public WaveType As String 'WaveRIFF header, = "WAVE"
        <VBFixedString(4)> Public FmtChunk As String '= "fmt "    '=format header- includes space after fmt
        Public FmtSize As Integer '= format size 16, 18, 40, 48
        Public FmtFormat As Short   'usually PCM 1 = Pulse Code Modulation
        Public FmtChannels As Short 'number of channels, 1 = mono, 2 = stereo
        Public FmtSampleRate As Integer ' = 11025, 22050, 44100...
        Public FmtSBytesPerSecond As Integer  'bytes per second  = sample rate * channels * 2
        Public FmtBlockAlign As Short    '= data block align = channels*bits per sample/8 - number of bytes per one sample for all channels
        Public FmtBitsPerSample As Short 'bits per sample=8 or 16
    End Structure

    Structure typWaveDataInfo
        Public LengthOfData As Integer
        Public DataStartPos As Integer
        Public Channels As Short
        Public SamplesPerSecond As Integer
        Public SecondsPerSample As Double
        Public NumOfSamples As Integer
        Public TotalSampleTime As Double
        Public BlockSize As Short '= block align
    End Structure

    ''' <summary>
    ''' One frame, two signed 16-bit channel values and its timestamp in microseconds.
    ''' </summary>
    Structure typWaveData16Stereo
        Public TimeScale As Double
        Public Channel_1 As Short
        Public Channel_2 As Short
    End Structure

    ''' <summary>
    ''' Shows the open dialog and then, if a path came back, reads the header, locates the data and
    ''' exports every frame that lies wholly inside the file.
    ''' </summary>
    Function fncgGetValidWaveFile() As Boolean
        Dim vrlFileName As String
        Dim vrlKanal As Byte
        Dim vrlPosOfBlock As Integer
        Dim vrlFileZahl As Short
        ' Passed to Show; 0 selects GetOpenFileName rather than the save dialog.
        Dim vrlCounter As Short = 0
        Dim vrlTime As Double
        Dim vrlActDimSamples As Integer
        Dim vrlFileSamples As Short

        '--------------------------------------------------------------------------
        With vrgDialog
            .DialogTitle = fncgGetMes(78)
            ' Common dialog filters are description/pattern pairs separated by null characters.
            .Filter_Renamed = "Wave Files (*.wav)" & Chr(0) & "*.wav"
            .InitDir = fncgCheckBackSlash(My.Application.Info.DirectoryPath) & "params"
            .Owner = My.Forms.frmStatMainForm.Handle.ToInt32
            ' Makes Show add OFN_READONLY; with ShortFileName False, ReturnPath gives the trimmed
            ' full path rather than the short form.
            .ReadOnly_Renamed = True
            .ShortFileName = False
            .OldStyle = False
            ' The Boolean result is ignored; the outcome is read from ReturnPath, which Show sets
            ' to an empty string on cancel.
            .Show(vrlCounter)
            ' CancelError is never set here, so this always moves on to the ReturnPath check.
            If Not .CancelError Then
                If .ReturnPath <> "" Then
                    vrlFileName = .ReturnPath
                    Debug.Print(.ReturnPath)
                    Debug.Print(.FileName)
                Else
                    GoTo EndFncgGetWaveFile
                End If
            Else
                GoTo EndFncgGetWaveFile
            End If
        End With

        'GET HEADER INFORMATION OF SELECTED FILE
        'GET READ INFO FOR WAVE FILE
        fnclReadShortWaveHeader(vrlFileName)
        ' Must follow the header read, since it copies fields out of vrgWaveHeaderShort.
        fnclGetWaveDataInfo(vrlFileName)

        'READ DATA IN LIKE THIS
        vrlPosOfBlock = vrgWaveDataInfo.DataStartPos  'Give position from where to read in

        ' Time is raised before each frame is written, so at 44100 Hz the first frame is stamped
        ' about 22.68 rather than 0.
        vrlTime = 0.0#
        vrlActDimSamples = 1 'first calculated sample 
        ReDim vrgWaveSamples(0)
        vrlFileSamples = FreeFile()
        ' Binary mode, so positions given to FileGet are 1-based byte offsets.
        FileOpen(vrlFileSamples, vrlFileName, OpenMode.Binary, OpenAccess.Default, OpenShare.Default, Len(vrgSample))

        vrlFileZahl = FreeFile()
        ' Output mode replaces any earlier samples.csv in the application folder; columns are
        ' semicolon-separated.
        FileOpen(vrlFileZahl, fncgCheckBackSlash(My.Application.Info.DirectoryPath) & "samples.csv", OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
        PrintLine(vrlFileZahl, "Time;Ch1;Ch2")
        Do
            'vrgSample in Time across
            FileGet(vrlFileSamples, vrgSample.Channel_1, vrlPosOfBlock)
            ' No position is given, so this reads the 2 bytes that directly follow Channel_1.
            FileGet(vrlFileSamples, vrgSample.Channel_2)

            ' EOF is already True once the last frame is read, so a frame is stored when it lies
            ' wholly within the file; a read past the end is not stored.
            If vrlPosOfBlock + vrgWaveDataInfo.BlockSize - 1 <= LOF(vrlFileSamples) Then
                ' For example, at 22050 Hz each frame adds 1/22050 * 1000000 ≈ 45.35 microseconds.
                vrlTime = vrlTime + (vrgWaveDataInfo.SecondsPerSample * cngMicroFactor)
                PrintLine(vrlFileZahl, vrlTime & ";" & vrgSample.Channel_1 & ";" & vrgSample.Channel_2)
                ' Grows the array by one slot before filling index vrlActDimSamples-1.
                ReDim Preserve vrgWaveSamples(vrlActDimSamples)
                vrgWaveSamples(vrlActDimSamples - 1).TimeScale = vrlTime
                vrgWaveSamples(vrlActDimSamples - 1).Channel_1 = vrgSample.Channel_1
                vrgWaveSamples(vrlActDimSamples - 1).Channel_2 = vrgSample.Channel_2
            End If
            ' Advances on every pass, whether or not the frame was stored.
            vrlActDimSamples = vrlActDimSamples + 1
            ' For 16-bit stereo the block align is 4, so frames are read at DataStartPos, +4, +8
            ' and so on.
            vrlPosOfBlock = vrlPosOfBlock + vrgWaveDataInfo.BlockSize
        Loop Until EOF(vrlFileSamples)

        FileClose(vrlFileSamples)
        FileClose(vrlFileZahl)

' Reached when no path was returned; no file is opened and vrgWaveSamples is left unchanged.
EndFncgGetWaveFile:
    End Function

    ''' <summary>
    ''' Returns and stores a label/value text, split by carriage returns, for each header field; if
    ''' the file is missing, it returns an empty string and shows a message.
    ''' </summary>
    Private Function fnclReadShortWaveHeader(ByRef vrlFileName As String) As String
        Dim vrlFileNumb As Short
        If vrgFileSys.FileExists(vrlFileName) Then
            vrlFileNumb = FreeFile()
            FileOpen(vrlFileNumb, vrlFileName, OpenMode.Binary, OpenAccess.Default, OpenShare.Default, Len(vrgWaveHeaderShort))
            FileGet(vrlFileNumb, vrgWaveHeaderShort, 1) 'Achtung - begin counting at the first byte (not index 0)
            FileClose(vrlFileNumb)

            ' Cleared so that text from an earlier file is not carried over.
            vrgShortHeaderString = ""
            With vrgWaveHeaderShort
                vrgShortHeaderString = vrgShortHeaderString & "Must be 'RIFF'" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & CStr(.RiffIdent) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "* Filesize - 8*" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FileSize)) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "Must be 'WAVE'" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & CStr(.WaveType) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "Must be 'fmt ' included space" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & CStr(.FmtChunk) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "*Format size 16, 18, 40, 48 *" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FmtSize)) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "* Format usually 1 - PCM = Pulse Code Modulation*" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FmtFormat)) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "* Number of channels 1 = mono / 2 = stereo*" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FmtChannels)) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "* Samples per second: 11025, 22050, 44100 .... *" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FmtSampleRate)) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "* Bytes per second = sample rate * channels *" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FmtSBytesPerSecond)) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "* Data block align = bits per sample (8 or 16) * channels *" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FmtBlockAlign)) & vbCr
                vrgShortHeaderString = vrgShortHeaderString & "* bits per sample - 8 or 16 *" & vbCr
                vrgShortHeaderString = vrgShortHeaderString & Trim(Str(.FmtBitsPerSample)) & vbCr

                fnclReadShortWaveHeader = vrgShortHeaderString
                Debug.Print(vrgShortHeaderString) 'Debug print
            End With
        Else
            vrgShortHeaderString = ""
            fnclReadShortWaveHeader = vrgShortHeaderString
            MsgBox("Wave file not found")
        End If
    End Function

    Private Function fnclGetWaveDataInfo(ByRef vrlFileName As String) As Boolean
        Dim vrlFileNumb As Short
        ' Holds the last four characters read, a sliding window used to spot the "data" chunk ID.
        Dim vrlString As New VB6.FixedLengthString(4)
        Dim vrlChar As Byte
        Dim viCounter As Short
        Dim vrlData As Integer

        vrlFileNumb = FreeFile()
        FileOpen(vrlFileNumb, vrlFileName, OpenMode.Binary, OpenAccess.Default, OpenShare.Default, Len(vrlChar))
        viCounter = 1
        Do
            FileGet(vrlFileNumb, vrlChar, viCounter)
            Debug.Print(VB6.TabLayout(vrlChar, Chr(vrlChar)))
            ' Drops the oldest character and appends the new one; for example, "xdat" followed by
            ' 'a' becomes "data".
            vrlString.Value = Right(vrlString.Value, 3) & Trim(CStr(Chr(vrlChar)))
            If vrlString.Value = "data" Then
                Exit Do
            End If
            viCounter = viCounter + 1
        Loop Until EOF(vrlFileNumb)
        FileClose(vrlFileNumb)

        vrlFileNumb = FreeFile()
        FileOpen(vrlFileNumb, vrlFileName, OpenMode.Binary, OpenAccess.Default, OpenShare.Default, Len(vrlData))
        ' The 4-byte little-endian chunk length sits directly after the ID; in a 44-byte canonical
        ' header, "data" occupies bytes 37-40 and the length bytes 41-44.
        FileGet(vrlFileNumb, vrlData, viCounter + 1)
        FileClose(vrlFileNumb)

        ' Skips that length field, so in the canonical case the samples start at byte 45 (40 + 5).
        viCounter = viCounter + 5
        With vrgWaveDataInfo
            .DataStartPos = viCounter
            .LengthOfData = vrlData
            .BlockSize = vrgWaveHeaderShort.FmtBlockAlign
            Debug.Print(.BlockSize)
            .Channels = vrgWaveHeaderShort.FmtChannels
            Debug.Print(.Channels)
            ' The byte length divided by block align; for example, 176400 / 4 = 44100 frames,
            ' which at 44100 Hz gives a TotalSampleTime of 1 second.
            .NumOfSamples = .LengthOfData / .BlockSize
            Debug.Print(.NumOfSamples)
            .SamplesPerSecond = vrgWaveHeaderShort.FmtSampleRate
            Debug.Print(.SamplesPerSecond)
            .SecondsPerSample = 1 / .SamplesPerSecond
            Debug.Print(.SecondsPerSample)
            .TotalSampleTime = .SecondsPerSample * .NumOfSamples
            Debug.Print(.TotalSampleTime)
        End With
    End Function

End Module

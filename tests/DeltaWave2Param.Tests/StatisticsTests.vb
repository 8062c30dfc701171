''' <summary>Statistics form: trend browsing and wave data export, as its buttons run them.</summary>
Public Class StatisticsTests

    <Fact>
    Public Sub TrendFileLinesAndFieldsGoToDebugOutput()
        Dim vrlTrend As String = Path.Combine(Path.GetTempPath(), "statistics.trend")
        ' The first line ends in ";", which gives it an empty third field.
        File.WriteAllText(vrlTrend, "t1;4.5;" & vbCrLf & "2024-03-01 08:00;12.50;1480;A1")
        Dim vrlOutput As New StringWriter
        ' Debug output reaches Trace.Listeners, so this writer captures what the form prints.
        Dim vrlListener As New TextWriterTraceListener(vrlOutput)
        Trace.Listeners.Add(vrlListener)
        Using vrlForm As New frmStatMainForm
            vrlForm.Show()
            ' The dialog answer is arranged before the click that opens the dialog.
            ParamFileTests.AnswerDialog(fncgGetMes(78), vrlTrend)
            vrlForm.cmdBrowseData.PerformClick()
        End Using
        ' The listener is removed so later tests do not write into this writer.
        Trace.Listeners.Remove(vrlListener)
        File.Delete(vrlTrend)
        ' Each line is printed, followed by its fields one per line, and the path comes last.
        Assert.Contains(String.Join(Environment.NewLine, {"t1;4.5;", "t1", "4.5", "", "2024-03-01 08:00;12.50;1480;A1", "2024-03-01 08:00", "12.50", "1480", "A1", vrlTrend}), vrlOutput.ToString())
    End Sub

    <Fact>
    Public Sub WaveFileGivesItsFramesInSamplesCsv()
        Dim vrlWave As String = Path.Combine(Path.GetTempPath(), "statistics.wav")
        Dim vrlFrames As Short(,) = {{1, -2}, {300, -400}, {32767, -32768}}
        Using vrlWriter As New BinaryWriter(File.Create(vrlWave))
            ' The RIFF size of 48 is 4 for "WAVE", plus 24 for the fmt chunk, plus 8 for the data
            ' header, plus 12 data bytes.
            vrlWriter.Write("RIFF".ToCharArray()) : vrlWriter.Write(36 + 12)
            vrlWriter.Write("WAVEfmt ".ToCharArray()) : vrlWriter.Write(16)
            ' PCM with 2 channels at 1000 samples per second; the byte rate of 4000 is 1000 × 4.
            vrlWriter.Write(1S) : vrlWriter.Write(2S) : vrlWriter.Write(1000) : vrlWriter.Write(4000)
            ' The block align of 4 is 2 channels × 2 bytes of 16-bit sample.
            vrlWriter.Write(4S) : vrlWriter.Write(16S)
            ' The data size of 12 is 3 frames × 4 bytes.
            vrlWriter.Write("data".ToCharArray()) : vrlWriter.Write(12)
            For vrlIndex As Integer = 0 To 2
                vrlWriter.Write(vrlFrames(vrlIndex, 0)) : vrlWriter.Write(vrlFrames(vrlIndex, 1))
            Next
        End Using
        Using vrlForm As New frmStatMainForm
            vrlForm.Show()
            ParamFileTests.AnswerDialog(fncgGetMes(78), vrlWave)
            vrlForm.cmdShowWaveData.PerformClick()
        End Using
        Dim vrlCsv As String = Path.Combine(Path.GetDirectoryName(GetType(frmStatMainForm).Assembly.Location), "samples.csv")
        Dim vrlLines() As String = File.ReadAllLines(vrlCsv)
        File.Delete(vrlCsv)
        File.Delete(vrlWave)
        ' The first column rises by 1000 per frame, starting at 1000, and Ch1 and Ch2 keep the
        ' written order, including both Short extremes.
        Assert.Equal({"Time;Ch1;Ch2", "1000;1;-2", "2000;300;-400", "3000;32767;-32768"}, vrlLines)
    End Sub
End Class

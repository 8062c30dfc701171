<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The program's start and File > New, as Sub Main and the main window run them.</summary>
Public Class StartTests

    <Fact>
    Public Sub Placeholder()
    End Sub
End Class

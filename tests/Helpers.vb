<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new temporary working directory (the program keeps its files there), with the
''' recording espeak-ng script of this folder first on PATH.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly WorkDir As String = Path.Combine(Path.GetTempPath(), "pelmelio-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldDir As String = Environment.CurrentDirectory
    Private ReadOnly oldPath As String = Environment.GetEnvironmentVariable("PATH")

    Protected Sub New()
        Directory.CreateDirectory(WorkDir)
        Environment.CurrentDirectory = WorkDir
        Environment.SetEnvironmentVariable("PATH", AppDomain.CurrentDomain.BaseDirectory & ":" & oldPath)
    End Sub

    Protected ReadOnly Property SpeechLog As String
        Get
            Return Path.Combine(WorkDir, "speech.log")
        End Get
    End Property

    ''' <summary>Waits for the texts espeak-ng was handed, each as "arguments|text".</summary>
    Protected Function Spoken(Optional ByVal expected As Integer = 1) As String()
        Dim lines As String() = {}
        For i As Integer = 1 To 100
            If File.Exists(SpeechLog) Then lines = File.ReadAllLines(SpeechLog)
            If lines.Length >= expected Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return lines
    End Function

    Protected Function SpokenTexts(Optional ByVal expected As Integer = 1) As String()
        Return Spoken(expected).Select(Function(l) l.Substring(l.IndexOf("|"c) + 1)).ToArray()
    End Function

    ''' <summary>Closes the next modal dialog or message box once it is open.</summary>
    Protected Shared Sub CloseNextDialog(ByVal onOpen As Action(Of Form))
        Dim closer As New Timer With {.Interval = 200}
        Dim starter As Form = If(Application.OpenForms.Count > 0, Application.OpenForms(Application.OpenForms.Count - 1), Nothing)
        AddHandler closer.Tick, Sub()
                                    Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                    If top Is starter Then Return
                                    closer.Stop()
                                    onOpen(top)
                                    top.Close()
                                End Sub
        closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        Environment.SetEnvironmentVariable("PATH", oldPath)
        Environment.CurrentDirectory = oldDir
        Directory.Delete(WorkDir, True)
    End Sub
End Class

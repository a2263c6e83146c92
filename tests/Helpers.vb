''' <summary>
''' Answers the program's modal windows while a test drives it: each message box's text is recorded
''' and the box closed; file and folder dialogs, whose FileName or SelectedPath the test sets before
''' they open, are closed as they are.
''' </summary>
Friend Class Answerer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private WithEvents Ticker As New Timer With {.Interval = 100}

    Public Sub New()
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Lets the program's timers and message boxes run until the condition holds.</summary>
    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 60) As Boolean
        Dim until = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return True
    End Function

    ''' <summary>A new empty folder holding empty files of the given names.</summary>
    Public Shared Function NewFolder(ByVal ParamArray names As String()) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "signapk-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name In names
            File.WriteAllText(Path.Combine(folder, name), "")
        Next
        Return folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class

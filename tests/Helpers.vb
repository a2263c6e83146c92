''' <summary>
''' Answers the program's modal windows while a test drives it: each message box's text is recorded
''' and the box closed; file and folder dialogs, whose FileName or SelectedPath the test sets before
''' they open, are closed as they are, with OK unless the test sets another DialogAnswer.
''' </summary>
Friend Class Answerer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public DialogAnswer As DialogResult = DialogResult.OK
    Private WithEvents Ticker As New Timer With {.Interval = 100}

    ''' <summary>Also puts the test where start.sh starts the program: in stubs/.</summary>
    Public Sub New()
        Environment.CurrentDirectory = Tiny.Stubs
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                If text IsNot Nothing Then
                    Messages.Add(CStr(text.GetValue(f)))
                    f.Close()
                Else
                    f.DialogResult = DialogAnswer
                End If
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

''' <summary>
''' What the jobs work on: the tiny apktool project in data/tiny, the APK that apktool b builds from
''' it once, and a folder with signapk.jar and the test key pair that the certs-server also serves.
''' </summary>
Friend Module Tiny

    Private ReadOnly Built As New Lazy(Of String)(
        Function()
            Dim project = TinyProject()
            Process.Start(New ProcessStartInfo("apktool", "b") With {.WorkingDirectory = project, .UseShellExecute = False}).WaitForExit()
            Return Path.Combine(project, "dist", "tiny.apk")
        End Function)

    Public ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))

    Public ReadOnly ServedFiles As New Dictionary(Of String, String) From {
        {"signapk.jar", "/usr/share/signapk/signapk.jar"},
        {"testkey.pk8", Path.Combine(Stubs, "certs", "testkey.pk8")},
        {"testkey.x509.pem", Path.Combine(Stubs, "certs", "testkey.x509.pem")}}

    ''' <summary>A copy of the tiny apktool project in a new folder.</summary>
    Public Function TinyProject() As String
        Dim project = Answerer.NewFolder()
        Dim data = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "tiny")
        For Each source In Directory.GetFiles(data, "*", SearchOption.AllDirectories)
            Dim target = Path.Combine(project, source.Substring(data.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.Copy(source, target)
        Next
        Return project
    End Function

    ''' <summary>Puts tiny.apk into the folder and gives its path.</summary>
    Public Function TinyApk(ByVal folder As String) As String
        Dim apk = Path.Combine(folder, "tiny.apk")
        File.Copy(Built.Value, apk)
        Return apk
    End Function

    ''' <summary>A new folder holding the three files that signing needs.</summary>
    Public Function CertificatesFolder() As String
        Dim folder = Answerer.NewFolder()
        For Each served In ServedFiles
            File.Copy(served.Value, Path.Combine(folder, served.Key))
        Next
        Return folder
    End Function

    ''' <summary>The entry names of a zip file; none while it is missing or still being written.</summary>
    Public Function Entries(ByVal zip As String) As String()
        Try
            Using archive = IO.Compression.ZipFile.OpenRead(zip)
                Return archive.Entries.Select(Function(entry) entry.FullName).ToArray()
            End Using
        Catch ex As Exception When TypeOf ex Is IOException Or TypeOf ex Is InvalidDataException
            Return {}
        End Try
    End Function

End Module

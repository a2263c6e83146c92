''' <summary>
''' Runs Form1's external-tool jobs end to end against the tiny apktool project: signing, unpacking,
''' packing with optional signing, dex2jar, the translation editor and certificate download. Each
''' test presets a dialog's FileName or SelectedPath before clicking the button that opens the
''' dialog. It then starts the job and polls with WaitFor for the file or message the job produces,
''' because the work completes after the click returns.
''' </summary>
Public Class JobsTests

    <Fact>
    Public Sub Sign_WritesSignNameWithSignatureEntries()
        Using answers As New Answerer, form As New Form1
            form.Show()
            Dim folder = Tiny.CertificatesFolder()
            ' The APK is copied into the certificates folder because Button1 checks the APK's own
            ' folder for the signing files, as the next test shows.
            form.OpenFileDialog1.FileName = Tiny.TinyApk(folder)
            form.Button1.PerformClick()
            ' Button1 splits the chosen path into folder and file name and proposes the output
            ' name by adding a sign_ prefix.
            Assert.Equal({folder, "tiny.apk", "sign_tiny.apk"}, {form.TextBox1.Text, form.TextBox2.Text, form.TextBox5.Text})
            Assert.True(form.Button3.Enabled)
            form.Button3.PerformClick()
            ' The success message ends with a space that Contains must match exactly. WaitFor
            ' keeps the message loop running so the box can appear and be answered.
            Assert.True(Answerer.WaitFor(Function() answers.Messages.Contains("Файл tiny.apk подписан. ")))
            ' The file can exist before it is complete. Entries returns nothing until the zip
            ' opens, so this waits for a readable archive that has a manifest.
            Assert.True(Answerer.WaitFor(Function() Tiny.Entries(Path.Combine(folder, "sign_tiny.apk")).Contains("META-INF/MANIFEST.MF")))
            ' A .SF signature file under META-INF shows that the archive was actually signed.
            Assert.Contains(Tiny.Entries(Path.Combine(folder, "sign_tiny.apk")), Function(entry) entry.StartsWith("META-INF/") And entry.EndsWith(".SF"))
        End Using
    End Sub

    <Fact>
    Public Sub Sign_RefusesAFolderWithoutCertificatesAndABadOutputName_AndReportsAFailedSigning()
        Using answers As New Answerer, form As New Form1
            form.Show()
            ' This folder lacks testkey.pk8, so choosing the APK must warn and leave Button3
            ' disabled.
            form.OpenFileDialog1.FileName = Path.Combine(Answerer.NewFolder("signapk.jar", "testkey.x509.pem", "app.apk"), "app.apk")
            form.Button1.PerformClick()
            Assert.StartsWith("В данной директории отсутствуют файл подписи и сертификаты.", answers.Messages.Last())
            Assert.False(form.Button3.Enabled)
            form.OpenFileDialog1.FileName = Path.Combine(Answerer.NewFolder("signapk.jar", "testkey.pk8", "testkey.x509.pem", "other.apk"), "other.apk")
            form.Button1.PerformClick()
            ' An output name equal to the input name must be rejected by the duplicate-name check
            ' before any signing starts.
            form.TextBox5.Text = "other.apk"
            form.Button3.PerformClick()
            Assert.Equal("Название файлов не могут совпадать", answers.Messages.Last())
            form.TextBox5.Text = ""
            form.Button3.PerformClick()
            Assert.Equal("Дайте имя выходящему файлу", answers.Messages.Last())
            ' The signing files here are empty files, so signing runs and fails. The form must
            ' then report the failure and re-enable both buttons.
            form.TextBox5.Text = "sign_other.apk"
            form.Button3.PerformClick()
            Assert.True(Answerer.WaitFor(Function() answers.Messages.Contains("Файл other.apk не подписан. ")))
            Assert.True(form.Button1.Enabled And form.Button3.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Unpack_RunsApktoolDIntoAFolderBesideTheApk()
        Using answers As New Answerer, form As New Form1
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage2
            ' RadioButton1 selects unpacking, Button5 takes the APK from OpenFileDialog2, and
            ' Button8 starts the selected mode.
            form.RadioButton1.PerformClick()
            Dim folder = Answerer.NewFolder()
            form.OpenFileDialog2.FileName = Tiny.TinyApk(folder)
            form.Button5.PerformClick()
            form.Button8.PerformClick()
            ' apktool d writes next to the APK into a folder named after the APK without its
            ' extension. apktool.yml appears there once the job is done.
            Assert.True(Answerer.WaitFor(Function() File.Exists(Path.Combine(folder, "tiny", "apktool.yml"))))
        End Using
    End Sub

    <Fact>
    Public Sub Pack_RunsApktoolBIntoTheProjectsDist()
        Using answers As New Answerer, form As New Form1
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage2
            form.RadioButton2.PerformClick()
            Dim project = Tiny.TinyProject()
            ' Pack mode is given the project's apktool.yml, and the project folder is taken from
            ' that path.
            form.OpenFileDialog3.FileName = Path.Combine(project, "apktool.yml")
            form.Button6.PerformClick()
            form.Button8.PerformClick()
            ' apktool b writes tiny.apk under dist, and the classes.dex entry shows that the smali
            ' sources were assembled.
            Assert.True(Answerer.WaitFor(Function() Tiny.Entries(Path.Combine(project, "dist", "tiny.apk")).Contains("classes.dex")))
        End Using
    End Sub

    <Fact>
    Public Sub PackAndSign_SignsTheBuiltApkInTheCertificatesFolder()
        Using answers As New Answerer, form As New Form1
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage2
            form.RadioButton2.PerformClick()
            Dim project = Tiny.TinyProject()
            form.OpenFileDialog3.FileName = Path.Combine(project, "apktool.yml")
            form.Button6.PerformClick()
            ' Checking CheckBox1 switches Button8 to packing and then signing, as its changed
            ' caption shows.
            form.CheckBox1.Checked = True
            Assert.Equal("Запоковать APK и подписать его", form.Button8.Text)
            form.FolderBrowserDialog2.SelectedPath = Answerer.NewFolder("signapk.jar", "testkey.pk8")
            form.Button9.PerformClick()
            ' A certificates folder without testkey.x509.pem must be refused with exactly one
            ' message and must keep Button8 disabled.
            Assert.StartsWith("В данной директории отсутствуют файл подписи и сертификаты.", answers.Messages.Single())
            Assert.False(form.Button8.Enabled)
            Dim certificates = Tiny.CertificatesFolder()
            form.FolderBrowserDialog2.SelectedPath = certificates
            form.Button9.PerformClick()
            form.Button8.PerformClick()
            ' Success means the signed APK is in the certificates folder and no ok folder remains
            ' in the project.
            Assert.True(Answerer.WaitFor(Function() Tiny.Entries(Path.Combine(certificates, "sign_tiny.apk")).Contains("META-INF/MANIFEST.MF") And Not Directory.Exists(Path.Combine(project, "ok"))))
            form.Button10.PerformClick()
            form.FolderBrowserDialog2.SelectedPath = Answerer.NewFolder()
            ' After Button10, choosing a new empty folder with Button11 must leave a copy of
            ' tiny.apk in that folder.
            form.Button11.PerformClick()
            Assert.True(File.Exists(Path.Combine(form.FolderBrowserDialog2.SelectedPath, "tiny.apk")))
        End Using
    End Sub

    <Fact>
    Public Sub Dex2jar_WritesAJarWithTheSmaliClass()
        Using answers As New Answerer, form As New Form1
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage3
            Dim folder = Answerer.NewFolder()
            form.OpenFileDialog4.FileName = Tiny.TinyApk(folder)
            ' Button12 takes the APK from OpenFileDialog4 and Button13 runs dex2jar, which writes
            ' the jar beside the APK with a _dex2jar suffix.
            form.Button12.PerformClick()
            form.Button13.PerformClick()
            ' Hello.class in the jar shows that the tiny project's smali class was converted to
            ' Java bytecode.
            Assert.True(Answerer.WaitFor(Function() Tiny.Entries(Path.Combine(folder, "tiny_dex2jar.jar")).Contains("example/tiny/Hello.class")))
        End Using
    End Sub

    <Fact>
    Public Sub TranslationEditor_ShowsOnlyBesideItsProgramAndStartsIt()
        Using answers As New Answerer
            Using form As New Form1
                form.Show()
                ' In the Stubs working folder the translation-editor item is offered, and clicking
                ' it must minimise the form within ten seconds.
                Assert.True(form.ATE.Available)
                form.ATE.PerformClick()
                Assert.True(Answerer.WaitFor(Function() form.WindowState = FormWindowState.Minimized, 10))
            End Using
            ' From an empty working folder the same item must be hidden, so its availability
            ' depends on the current directory when the form is created.
            Environment.CurrentDirectory = Answerer.NewFolder()
            Using form As New Form1
                form.Show()
                Assert.False(form.ATE.Available)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CertificateDownload_FetchesTheServedFilesHereOrIntoTheChosenFolder()
        Using answers As New Answerer, form As New Form1
            form.Show()
            Dim here = Answerer.NewFolder()
            ' The download item for this folder writes to the current directory, so the directory
            ' is switched to an empty folder and put back to Stubs straight after.
            Environment.CurrentDirectory = here
            form.ВЭтуПапкуToolStripMenuItem3.PerformClick()
            Environment.CurrentDirectory = Tiny.Stubs
            Dim other = Answerer.NewFolder()
            form.FolderBrowserDialog1.SelectedPath = other
            form.ВДругуюToolStripMenuItem.PerformClick()
            ' Cancelling the folder dialog must leave the chosen folder empty and add no message.
            answers.DialogAnswer = DialogResult.Cancel
            Dim cancelled = Answerer.NewFolder()
            form.FolderBrowserDialog1.SelectedPath = cancelled
            form.ВДругуюToolStripMenuItem.PerformClick()
            Assert.Empty(Directory.GetFiles(cancelled))
            For Each folder In {here, other}
                For Each served In Tiny.ServedFiles
                    ' Both downloads must match the served files byte for byte.
                    Assert.Equal(File.ReadAllBytes(served.Value), File.ReadAllBytes(Path.Combine(folder, served.Key)))
                Next
            Next
            ' Exactly two success messages show that the cancelled attempt reported nothing.
            Assert.Equal({"Сертификаты скачены и установлены", "Сертификаты скачены и установлены"}, answers.Messages)
        End Using
    End Sub

End Class

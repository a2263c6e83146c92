<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 through its start-up checks, the certificate-folder check and the help menu,
''' reading results from the form's controls and from the messages the Answerer records.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Start_OpensTheTabsAndEnablesApktoolModesOnlyWhenWindirHoldsAllThreeFiles()
        ' The current windir value is kept so that Finally restores it even when an assertion
        ' fails, and later tests do not start with a temporary folder.
        Dim windir = Environment.GetEnvironmentVariable("windir")
        Try
            Using answers As New Answerer
                ' With all three files in the windir folder, both apktool radio buttons must be
                ' enabled and no message box may appear.
                Environment.SetEnvironmentVariable("windir", Answerer.NewFolder("aapt.exe", "apktool.bat", "apktool.jar"))
                Using form As New Form1
                    form.Show()
                    Assert.Equal("SmartApkTool", form.Text.Trim())
                    Assert.Equal({"Подписать", "Распаковать / Запаковать", "dex2jar"}, form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
                    Assert.True(form.RadioButton1.Enabled And form.RadioButton2.Enabled)
                    Assert.Empty(answers.Messages)
                End Using
                ' Leaving out apktool.bat must disable both modes and give exactly one warning;
                ' Single fails if no message or more than one was recorded.
                Environment.SetEnvironmentVariable("windir", Answerer.NewFolder("aapt.exe", "apktool.jar"))
                Using form As New Form1
                    form.Show()
                    Assert.False(form.RadioButton1.Enabled Or form.RadioButton2.Enabled)
                    Assert.StartsWith("apktool не полностью установлен", answers.Messages.Single())
                End Using
            End Using
        Finally
            Environment.SetEnvironmentVariable("windir", windir)
        End Try
    End Sub

    <Fact>
    Public Sub CertificateCheck_AnswersWhetherTheFolderHoldsAllThreeFiles()
        Using answers As New Answerer, form As New Form1
            form.Show()
            ' Only the selected path is preset, so the Answerer closes the folder dialog with OK
            ' and the check reads this folder.
            form.FolderBrowserDialog3.SelectedPath = Answerer.NewFolder("signapk.jar", "testkey.pk8", "testkey.x509.pem")
            form.ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem.PerformClick()
            Assert.Equal("В данной папке сертификаты присутствуют.", answers.Messages.Last())
            ' The missing testkey.pk8 alone must turn the answer negative; Last takes the newest
            ' message because the list keeps the earlier ones.
            form.FolderBrowserDialog3.SelectedPath = Answerer.NewFolder("signapk.jar", "testkey.x509.pem")
            form.ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem.PerformClick()
            Assert.Equal("В данной папке сертификаты отсутствуют.", answers.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsNameAndVersionAndOkCloses()
        Using answers As New Answerer, form As New Form1
            form.Show()
            form.ОПрограммеToolStripMenuItem3.PerformClick()
            ' The about box is looked up among the open forms, and Single also asserts that only
            ' one instance is open.
            Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
            Assert.Equal("О программе", about.Text)
            ' The label is filled from the application title at load, so this checks the
            ' assembly's title and not designer text.
            Assert.Equal("SignAPK", about.LabelProductName.Text)
            Assert.Contains("1.0.0.0", about.LabelVersion.Text)
            about.OKButton.PerformClick()
            ' IsDisposed is true only for a box shown modelessly, because Close disposes such a
            ' form but only hides a modal one.
            Assert.True(about.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Exit_EndsTheProgram()
        Using answers As New Answerer
            ' The form is not in a Using block because the exit item disposes it; the empty
            ' OpenForms shows that no other window survives.
            Dim form As New Form1
            form.Show()
            form.ВыходToolStripMenuItem3.PerformClick()
            Assert.True(form.IsDisposed)
            Assert.Empty(Application.OpenForms)
            ' Application.Exit also posts a quit message; taking it here keeps later message boxes open.
            Application.DoEvents()
        End Using
    End Sub

End Class

' Drives a Windows Forms front end for command-line Android APK tools. It signs an APK with
' signapk.jar and the test key pair, unpacks or rebuilds one with apktool, and runs dex2jar on
' one. Each action builds a cmd /C line from paths held in text boxes and launches it with Shell,
' which returns at once, so timers poll the file system with Dir to find when work has finished.
' Text boxes carry the shared state: dialogs fill them, TextChanged handlers enable the action
' buttons, and the action and timer handlers read them back. Build-and-sign runs through Button9,
' Button8, Timer4, then Timer2 and Timer3; sign-only runs through Button1, Button3, Timer5.
Imports System.IO


Public Class Form1

    ' The id of the cmd that Button3 starts to sign, so Timer5 can tell when it has ended.
    Private signId As Integer
   



    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ВыходToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВыходToolStripMenuItem3.Click
        Application.Exit()
    End Sub

    Private Sub ОПрограммеToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОПрограммеToolStripMenuItem3.Click
        AboutBox1.Show()
    End Sub

    Private Sub ВДругуюToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВДругуюToolStripMenuItem.Click
        ' Cancelling the folder dialog exits before any download, so nothing is written. Otherwise
        ' the three files the signing commands expect are saved into the chosen folder, where
        ' Button1 and Button9 look for them.
        If Me.FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        My.Computer.Network.DownloadFile("http://certs.example/wp-content/cert/signapk.jar", Me.FolderBrowserDialog1.SelectedPath + "/signapk.jar")
        My.Computer.Network.DownloadFile("http://certs.example/wp-content/cert/testkey.pk8", Me.FolderBrowserDialog1.SelectedPath + "/testkey.pk8")
        My.Computer.Network.DownloadFile("http://certs.example/wp-content/cert/testkey.x509.pem", Me.FolderBrowserDialog1.SelectedPath + "/testkey.x509.pem")
        MsgBox("Сертификаты скачены и установлены", vbInformation)

    End Sub

    Private Sub ВЭтуПапкуToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ВЭтуПапкуToolStripMenuItem3.Click

        ' Relative target names put the three files in the process's current directory, with no
        ' folder dialog, unlike the other menu item.
        My.Computer.Network.DownloadFile("http://certs.example/wp-content/cert/signapk.jar", "signapk.jar")
        My.Computer.Network.DownloadFile("http://certs.example/wp-content/cert/testkey.pk8", "testkey.pk8")
        My.Computer.Network.DownloadFile("http://certs.example/wp-content/cert/testkey.x509.pem", "testkey.x509.pem")
        MsgBox("Сертификаты скачены и установлены", vbInformation)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.TextBox3.Text = "cd /d """ + Me.TextBox1.Text + """"
        Me.TextBox3.Text = Me.TextBox3.Text + vbCrLf + "java -jar signapk.jar testkey.x509.pem testkey.pk8 """ + Me.TextBox2.Text + """ """ + Me.TextBox5.Text + """"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Joins the two preview lines with && so java runs only after a successful cd; the window
        ' stays visible and nothing polls for the result. If TextBox3 has fewer than two lines,
        ' indexing Lines raises an exception, so Button2 must fill it first.
        Shell("CMD /C " + Me.TextBox3.Lines(0) + "&&" + Me.TextBox3.Lines(1), vbNormalFocus)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Shell("explorer.exe c:\sdk", vbNormalFocus)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.OpenFileDialog1.ShowDialog()

        ' An empty FileName is taken to mean that nothing was chosen.
        If OpenFileDialog1.FileName <> "" Then
            Try

                Me.TextBox4.Text = Me.OpenFileDialog1.FileName
                ' Setting TextBox2 fires TextBox2_TextChanged, which enables Button3 and TextBox5.
                ' The missing-file branches below disable them again, so those checks must stay
                ' after this assignment.
                Me.TextBox2.Text = Me.OpenFileDialog1.SafeFileName

                Dim folder As String
                Dim signapkJar As String
                Dim testkeyPk8 As String

                ' The folder of the picked file becomes the working folder, where both the
                ' certificate files and the signed output are expected. For C:\apps\app.apk it is
                ' C:\apps, and the default output name is sign_app.apk.
                folder = My.Computer.FileSystem.GetFileInfo(Me.TextBox4.Text).DirectoryName
                Me.TextBox1.Text = folder
                Me.TextBox5.Text = "sign_" + Me.OpenFileDialog1.SafeFileName

                ' Dir returns the matched name, or an empty string when nothing matches. Comparing
                ' a String to Nothing with = treats Nothing as empty, so each check below is true
                ' when its file is absent; the checks stop at the first missing file.
                signapkJar = Dir(folder + "/signapk.jar")
                testkeyPk8 = Dir(folder + "/testkey.pk8")
                Dim testkeyPem As String
                testkeyPem = Dir(folder + "/testkey.x509.pem")
                If signapkJar = Nothing Then
                    MsgBox("В данной директории отсутствуют файл подписи и сертификаты.Скачать файл попдписи и сертификаты Вы " + _
                           " можете по ссылке http://tools.example/cer/SignAPK.zip", vbCritical)
                    Me.Button3.Enabled = False
                    Me.TextBox5.Enabled = False
                    Exit Sub
                End If
                If testkeyPk8 = Nothing Then
                    MsgBox("В данной директории отсутствуют файл подписи и сертификаты.Скачать файл попдписи и сертификаты Вы " + _
                           " можете по ссылке http://tools.example/cer/SignAPK.zip", vbCritical)
                    Me.Button3.Enabled = False
                    Me.TextBox5.Enabled = False
                    Exit Sub
                End If

                If testkeyPem = Nothing Then
                    MsgBox("В данной директории отсутствуют файл подписи и сертификаты.Скачать файл попдписи и сертификаты Вы " + _
                           " можете по ссылке http://tools.example/cer/SignAPK.zip", vbCritical)
                    Me.Button3.Enabled = False
                    Me.TextBox5.Enabled = False
                    Exit Sub
                End If
            Catch
                MsgBox("Ошибка открытия файла.")
            End Try
        End If
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Refuses an output name equal to the input name, since signapk would then write to the
        ' file it is reading, and also refuses an empty output name.
        If Me.TextBox2.Text = Me.TextBox5.Text Then
            MsgBox("Название файлов не могут совпадать", vbCritical)
        Else

            If Me.TextBox5.Text = "" Then
                MsgBox("Дайте имя выходящему файлу", vbInformation)
            Else
                Button1.Enabled = False
                Button3.Enabled = False
                Me.TextBox5.Enabled = False

                Me.TextBox3.Text = "cd /d """ + Me.TextBox1.Text + """"
                Me.TextBox3.Text = Me.TextBox3.Text + vbCrLf + "java -jar signapk.jar testkey.x509.pem testkey.pk8 """ + Me.TextBox2.Text + """ """ + Me.TextBox5.Text + """"
                ' Shell returns as soon as cmd starts, and the window is hidden. Completion is
                ' detected by Timer5 polling for the output file and for the end of cmd. The "&&"
                ' runs java only if the cd, which /d lets change the drive too, succeeded.
                signId = Shell("CMD /C " + Me.TextBox3.Lines(0) + "&&" + Me.TextBox3.Lines(1), vbHide)
                ' Timer5 re-enables Button1, Button3 and TextBox5 once TextBox1 + "/" + TextBox5
                ' exists, or cmd has ended without it. Until then the three stay disabled, so a
                ' second signing cannot start.
                Timer5.Start()


            End If
        End If
    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Fires each time Button1 puts a different file name in TextBox2, re-enabling signing. If
        ' the name is unchanged, no event fires and the previous enabled state stays.
        Me.TextBox5.Enabled = True
        Button3.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Unpack mode: only the APK picker Button5 is usable. Clearing CheckBox1 fires
        ' CheckBox1_CheckedChanged, which resets Button8's label, so the unpack label must be set
        ' afterwards to win.
        Me.Button5.Enabled = True
        Me.Button6.Enabled = False
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Checked = False
        Me.Button8.Text = "Распоковать APK"

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Pack mode: the project picker Button6 and the sign option become usable.
        Me.Button5.Enabled = False
        Me.Button6.Enabled = True
        Me.CheckBox1.Enabled = True
        Me.Button8.Text = "Запоковать APK"
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Appends the sign suffix to the current label instead of setting a fixed text, so Button8
        ' must already show the pack label. Unchecking restores that label and disables the
        ' certificate folder button Button9.
        If Me.CheckBox1.Checked = True Then
            Me.Button9.Enabled = True
            Me.Button8.Text = Me.Button8.Text + " и подписать его"
        Else
            Me.Button9.Enabled = False
            Me.Button8.Text = "Запоковать APK"
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        ' Either picker filling its path enables Button8; the mode controls decide which command
        ' it runs.
        Me.Button8.Enabled = True

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        Me.Button8.Enabled = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        OpenFileDialog2.ShowDialog()

        If OpenFileDialog2.FileName <> "" Then
            Try


                Me.TextBox6.Text = OpenFileDialog2.FileName
                Me.TextBox8.Text = OpenFileDialog2.SafeFileName

                ' TextBox9 holds the APK's folder and TextBox8 its bare name; Button8 changes into
                ' that folder and passes only the name to apktool d.
                Me.TextBox9.Text = My.Computer.FileSystem.GetFileInfo(Me.TextBox6.Text).DirectoryName
            Catch
                MsgBox("Ошибка открытия файла.")
            End Try
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Me.CheckBox1.Checked = True Then
            ' Build-and-sign starts here: cmd builds the project in TextBox10 and, only if apktool
            ' b succeeds, creates an ok folder there. Timer4 watches for that folder because Shell
            ' returns before the build ends. This test comes first, so it takes precedence over
            ' the radio buttons.
            Shell("CMD /C cd /d """ + Me.TextBox10.Text + """&&apktool b &&mkdir ok", vbNormalFocus)
            Me.Timer4.Enabled = True


        ElseIf Me.RadioButton1.Checked = True Then
            ' Unpacks next to the APK, waits on pause so the output stays readable, then opens the
            ' folder. start takes its first quoted argument as a window title, hence the empty
            ' pair before the quoted path.
            Shell("CMD /C cd /d """ + Me.TextBox9.Text + """&&apktool d """ + Me.TextBox8.Text + """&&@echo Выполнено ;)&&pause&&start """" """ + Me.TextBox9.Text + """", vbNormalFocus)
        ElseIf Me.RadioButton2.Checked = True Then
            ' apktool b with no path builds the current folder, which cd has set to the folder of
            ' the file picked with Button6.
            Shell("CMD /C cd /d """ + Me.TextBox10.Text + """&&apktool b &&@echo Выполнено ;)&&pause&&start """" """ + Me.TextBox10.Text + """", vbNormalFocus)

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        OpenFileDialog3.ShowDialog()
        If OpenFileDialog3.FileName <> "" Then
            Try


                Me.TextBox7.Text = OpenFileDialog3.FileName
                Me.TextBox11.Text = OpenFileDialog3.SafeFileName

                ' TextBox10 is the project folder used by every build step; the dist output folder
                ' and the ok marker are both found under it.
                Me.TextBox10.Text = My.Computer.FileSystem.GetFileInfo(Me.TextBox7.Text).DirectoryName
            Catch
                MsgBox("Ошибка открытия файла.")
            End Try
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.TextBox12.Text = ""
        Dim filename As String()
        ' Concatenates the full paths of all files in dist into TextBox12 with no separator, then
        ' puts the name part into TextBox13. With one file, C:\proj\dist\app.apk, TextBox12 is
        ' that path and TextBox13 is app.apk. GetFiles throws if dist does not exist.
        filename = System.IO.Directory.GetFiles(TextBox10.Text + "\dist\")

        Dim i As Integer
        For i = 0 To filename.Length - 1
            Me.TextBox12.Text = Me.TextBox12.Text + filename(i)
        Next
        Me.TextBox13.Text = My.Computer.FileSystem.GetFileInfo(Me.TextBox12.Text).Name

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The chosen folder must hold the three signing files. Timer2 copies the built APK into
        ' this same SelectedPath and Timer3 signs it there, so the dialog's value is shared state
        ' read later.
        Me.FolderBrowserDialog2.ShowDialog()
        Dim testkeyPem As String
        Dim testkeyPk8 As String
        Dim signapkJar As String
        signapkJar = Dir(Me.FolderBrowserDialog2.SelectedPath + "/signapk.jar")
        testkeyPk8 = Dir(Me.FolderBrowserDialog2.SelectedPath + "/testkey.pk8")
        testkeyPem = Dir(Me.FolderBrowserDialog2.SelectedPath + "/testkey.x509.pem")
        ' Button8 is enabled only when all three files are found; a folder with signapk.jar and
        ' testkey.pk8 but no .pem still disables it.
        If signapkJar = "" Then
            MsgBox("В данной директории отсутствуют файл подписи и сертификаты.Скачать файл попдписи и сертификаты Вы " + _
                   " можете по ссылке http://tools.example/cer/SignAPK.zip", vbCritical)
            Me.Button8.Enabled = False
        ElseIf testkeyPk8 = "" Then
            MsgBox("В данной директории отсутствуют файл подписи и сертификаты.Скачать файл попдписи и сертификаты Вы " + _
                   " можете по ссылке http://tools.example/cer/SignAPK.zip", vbCritical)
            Me.Button8.Enabled = False
        ElseIf testkeyPem = "" Then
            MsgBox("В данной директории отсутствуют файл подписи и сертификаты.Скачать файл попдписи и сертификаты Вы " + _
                   " можете по ссылке http://tools.example/cer/SignAPK.zip", vbCritical)
            Me.Button8.Enabled = False
        Else
            Me.Button8.Enabled = True
        End If

    End Sub

    Private Sub ATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ATE.Click
        ' The relative path is resolved against the current directory, like the check in
        ' Form1_Load that decides whether this button is shown.
        Shell("ATE.snapshot/ATE.snapshot.exe", vbNormalFocus)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim builtApk As String
        ' Polls until the built APK named in TextBox13 is in dist, then stops itself and copies it
        ' once into the certificate folder chosen with Button9.
        builtApk = Dir(TextBox10.Text + "\dist\" + TextBox13.Text)
        If builtApk <> "" Then
            Timer2.Enabled = False
            FileCopy(TextBox12.Text, FolderBrowserDialog2.SelectedPath + "/" + TextBox13.Text)
        End If
    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Does by hand the same copy that Timer2 makes, with the same source and destination.
        FileCopy(TextBox12.Text, FolderBrowserDialog2.SelectedPath + "/" + TextBox13.Text)

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim copiedApk As String
        copiedApk = Dir(FolderBrowserDialog2.SelectedPath + "\" + TextBox13.Text)
        If copiedApk <> "" Then
            Timer3.Enabled = False
            ' Waits for Timer2's copy, then signs it in place into sign_ plus its name, removes
            ' the ok marker, pauses and opens the folder. Every step is joined with &&, so the
            ' marker is removed only after signing succeeds; Timer4 then cannot see a stale marker
            ' as a finished build.
            Shell("CMD /C cd /d """ + FolderBrowserDialog2.SelectedPath + """&&java -jar signapk.jar testkey.x509.pem testkey.pk8 """ + TextBox13.Text + """ ""sign_" + TextBox13.Text + """&&rmdir """ + TextBox10.Text + "\ok""&&pause&&start """" """ + FolderBrowserDialog2.SelectedPath + """", vbNormalFocus)

        End If


    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Dim okMarker As String
        ' The ok folder exists only after apktool b has succeeded, because Button8 creates it with
        ' && after the build. Once the folder is seen, this timer stops, reads the output name
        ' from dist as Button10 does, and arms Timer2 and Timer3, which copy and then sign.
        okMarker = Dir(TextBox10.Text + "\ok", FileAttribute.Directory)
        If okMarker <> "" Then
            Timer4.Enabled = False
            Me.TextBox12.Text = ""
            Dim filename As String()
            filename = System.IO.Directory.GetFiles(TextBox10.Text + "\dist")

            Dim i As Integer
            For i = 0 To filename.Length - 1
                Me.TextBox12.Text = Me.TextBox12.Text + filename(i)
            Next
            Me.TextBox13.Text = My.Computer.FileSystem.GetFileInfo(Me.TextBox12.Text).Name
            Me.Timer2.Enabled = True
            Me.Timer3.Enabled = True
        End If
    End Sub

    Private Sub ПропатчитьApkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПропатчитьApkToolStripMenuItem.Click
        Patch.Show()
    End Sub

    ''' <summary>
    ''' Polls for the signed output, for example "C:\apps/sign_app.apk". It keeps the timer running
    ''' until that file appears, or until cmd has ended without it, then reports and restores the
    ''' controls.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Dim signedApk As String
        ' Read before the file, so that a cmd that ends after writing it still counts as signed.
        Dim running As Boolean = Process.GetProcesses().Any(Function(p) p.Id = signId)
        signedApk = Dir(TextBox1.Text + "/" + TextBox5.Text)
        If signedApk <> "" Then
            Timer5.Stop()
            MsgBox("Файл " + TextBox2.Text + " подписан. ", vbInformation)

            Button1.Enabled = True
            Button3.Enabled = True
            Me.TextBox5.Enabled = True
        ElseIf running Then
            ' cmd is still alive and no output exists yet, so polling continues.
            Timer5.Start()
        Else
            ' cmd has ended and no output exists, for example when cd failed so && skipped java,
            ' or java stopped on an error.
            Timer5.Stop()
            MsgBox("Файл " + TextBox2.Text + " не подписан. ", vbCritical)

            Button1.Enabled = True
            Button3.Enabled = True
            Me.TextBox5.Enabled = True
        End If
    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ateExe As String
        ' Shows the ATE button only when its executable exists relative to the current directory.
        ateExe = Dir("ATE.snapshot/ATE.snapshot.exe")
        If ateExe <> "" Then
            Me.ATE.Visible = True
        Else
            Me.ATE.Visible = False
        End If
        ' Proverka serves as a counter. With loose typing, "0" + 1 evaluates to 1 and is stored
        ' back as "1", so after all three files are found it reads "3".
        Proverka.Text = "0"
        Dim aapt As String
        ' Looks for each tool file in the Windows folder named by the windir environment variable;
        ' each of aapt.exe, apktool.bat and apktool.jar that is found adds one.
        aapt = Dir(Environ$("windir") & "\aapt.exe", FileAttribute.Normal)
        If aapt <> "" Then
            Proverka.Text = Proverka.Text + 1
        End If
        Dim apktoolbat As String
        apktoolbat = Dir(Environ$("windir") & "\apktool.bat", FileAttribute.Normal)
        If apktoolbat <> "" Then
            Proverka.Text = Proverka.Text + 1
        End If
        Dim apktooljar As String
        apktooljar = Dir(Environ$("windir") & "\apktool.jar", FileAttribute.Normal)
        If apktooljar <> "" Then
            Proverka.Text = Proverka.Text + 1
        End If
        ' All three must be present to enable the apktool modes; any lower count, such as 2,
        ' disables them and shows a warning.
        If Proverka.Text = "3" Then
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            CheckBox1.Enabled = True
        Else
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            CheckBox1.Enabled = False
            MsgBox("apktool не полностью установлен на Вашем компьютере или не установлен вообще. Для установки или переустановки apktool перейдите на официальный сайт http://code.google.com/p/android-apktool/", MsgBoxStyle.Exclamation)
        End If

       

    End Sub

    Private Sub ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПроверитьНаличиеСертификатовВПапкеToolStripMenuItem.Click
        ' Uses the same counter technique as Form1_Load, reset to "0" on each run so repeated
        ' checks do not accumulate.
        proverkacer.Text = "0"
        FolderBrowserDialog3.ShowDialog()
        Dim signapkJar As String
        signapkJar = Dir(FolderBrowserDialog3.SelectedPath + "\signapk.jar", FileAttribute.Normal)
        If signapkJar <> "" Then
            proverkacer.Text = proverkacer.Text + 1
        End If
        Dim testkeyPk8 As String
        testkeyPk8 = Dir(FolderBrowserDialog3.SelectedPath + "\testkey.pk8", FileAttribute.Normal)
        If testkeyPk8 <> "" Then
            proverkacer.Text = proverkacer.Text + 1
        End If
        Dim testkeyPem As String
        testkeyPem = Dir(FolderBrowserDialog3.SelectedPath + "\testkey.x509.pem", FileAttribute.Normal)
        If testkeyPem <> "" Then
            proverkacer.Text = proverkacer.Text + 1
        End If
        ' Only a count of 3 reports success; the message does not say which file is missing.
        If proverkacer.Text = "3" Then
            MsgBox("В данной папке сертификаты присутствуют.", vbInformation)
        Else
            MsgBox("В данной папке сертификаты отсутствуют.", vbInformation)
        End If

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        OpenFileDialog4.ShowDialog()

        If OpenFileDialog4.FileName <> "" Then
            Try

                ' Setting TextBox14 fires TextBox14_TextChanged, which enables Button13; TextBox15
                ' keeps the full path that is passed to dex2jar.
                Me.TextBox14.Text = Me.OpenFileDialog4.SafeFileName
                Me.TextBox15.Text = Me.OpenFileDialog4.FileName
            Catch
                MsgBox("Ошибка открытия файла.")
            End Try
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Changes into a dex2jar folder relative to the current directory and runs its batch file
        ' on the full path from TextBox15; Pause keeps the window open.
        Shell("CMD /Ccd dex2jar&&dex2jar.bat """ + TextBox15.Text + """&&Pause", vbNormalFocus)
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        Button13.Enabled = True
    End Sub
End Class

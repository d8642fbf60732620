''' <summary>
''' Exercises MainForm through its controls and public methods, with each test building fresh forms.
''' The APK test enters bad input step by step and checks each refusal message, then makes a valid
''' debug build and opens the archive to check the manifest, properties, web page and signature
''' file. The project test copies saved text into a second form and checks that the field values and
''' loaded keys carry over.
''' </summary>
Public Class MainFormTests
    <Fact> Sub MakeApkRefusesThenBuildsATestApk()
        ' Appending d to a fresh temp file name gives a directory path unique to this run.
        Dim form As New MainForm, site = Directory.CreateDirectory(Path.GetTempFileName() & "d").FullName
        Dim refusal = Function(release As Boolean) Assert.Throws(Of ApplicationException)(Function() form.MakeApk(release)).Message
        File.WriteAllText(site & "/index.html", "<h1>Hi</h1>")
        Assert.Equal("Enter the app name.", refusal(False))
        form.TextBox8.Text = "Demo" : form.TextBox6.Text = "9lives" : form.TextBox7.Text = "demo"
        ' The package part 9lives is refused here, and setting TextBox6 to example below lets the
        ' build go ahead.
        Assert.StartsWith("Each part of the package", refusal(False))
        form.TextBox6.Text = "example" : form.TextBox1.Text = site : form.TextBox2.Text = Path.GetTempPath()
        ' Only the release build asks for a keystore; the debug build below succeeds without one.
        Assert.StartsWith("Set the signing keystore", refusal(True))
        Using apk = Compression.ZipFile.OpenRead(form.MakeApk(False))
            Dim read = Function(name As String) New StreamReader(apk.GetEntry(name).Open()).ReadToEnd()
            Assert.Contains("package=""com.example.demo"" android:versionCode=""1"" android:versionName=""1.0""", read("AndroidManifest.xml"))
            Assert.Contains("TextBox8=Demo", read("assets/app.properties"))
            Assert.Contains("<h1>Hi</h1>", read("assets/www/index.html"))
            Assert.Contains(apk.Entries, Function(entry) entry.FullName Like "META-INF/*.SF")
        End Using
    End Sub

    <Fact> Sub ProjectOpensInANewForm()
        Dim saved As New MainForm, opened As New MainForm
        saved.web.Checked = True : saved.fullscreen.Checked = True : saved.ComboBox3.SelectedIndex = 4
        saved.LoadProject("TextBox3=example.org" & vbLf & "adUnitId=ca-app-pub-1")
        opened.LoadProject(saved.ProjectText())
        Assert.Equal(saved.ProjectText(), opened.ProjectText())
        Assert.Contains("adUnitId=ca-app-pub-1", opened.ProjectText())
        Assert.Equal({"example.org", "26 (Android 8.0)"}, {opened.TextBox3.Text, opened.ComboBox3.Text})
        Assert.True(opened.TextBox3.Enabled And opened.fullscreen.Checked)
    End Sub

    <Fact> Sub PackageAndVersionTextIsCleaned()
        Dim form As New MainForm
        form.TextBox5.Text = "Co-M_1!" : form.TextBox9.Text = "1.2b" : form.TextBox11.Text = "3x"
        ' Each box is cleaned as it is set: Co-M_1! loses its capitals and symbols to give com_1,
        ' and 1.2b and 3x keep only their leading digits.
        Assert.Equal({"com_1", "1.2", "3"}, {form.TextBox5.Text, form.TextBox9.Text, form.TextBox11.Text})
    End Sub

    <Fact> Sub LicenceServerRefusesAKey()
        Assert.False(New MainForm().Activate("ABCD-1234"))
    End Sub
End Class

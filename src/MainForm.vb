' Windows Forms editor that collects settings for wrapping a website into an Android APK, where
' the site is either a local folder holding index.html or a web address. It saves and reopens
' those settings as project text, and it builds and signs the package. Most handlers keep enabled
' states consistent and filter typed text; project state lives in the controls plus two string
' fields. ProjectText and LoadProject move that state to and from text by reflection, and the
' blank and saved snapshots let New, Open, Save and closing detect unsaved edits. MakeApk
' validates the inputs, stages a manifest, assets and icons in a temp folder, zips it and signs it
' with keytool and jarsigner, while Report turns any exception into a message box.
Partial Public NotInheritable Class MainForm
    ''' <summary>
    ''' InitializeComponent must run first, because it creates the controls these handlers attach
    ''' to; attaching before it would throw on a Nothing field.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler Me.FormClosing, AddressOf MainForm_FormClosing
        ' Load is raised after the constructor returns, when the form is first shown, so attaching
        ' it here is early enough.
        AddHandler Me.Load, AddressOf MainForm_Load
        AddHandler Button1.Click, AddressOf Button1_Click
        AddHandler Button2.Click, AddressOf Button2_Click
        ' CheckedChanged fires both on the radio button being checked and on the one being
        ' unchecked, and also when Checked is set from code.
        AddHandler RadioButton1.CheckedChanged, AddressOf RadioButton1_CheckedChanged
        ' local and web form a pair, so checking one raises CheckedChanged on both, and each
        ' handler only toggles the controls of its own source.
        AddHandler local.CheckedChanged, AddressOf local_CheckedChanged
        AddHandler web.CheckedChanged, AddressOf web_CheckedChanged
        AddHandler RadioButton6.CheckedChanged, AddressOf RadioButton6_CheckedChanged
        AddHandler RadioButton5.CheckedChanged, AddressOf RadioButton5_CheckedChanged
        AddHandler RadioButton4.CheckedChanged, AddressOf RadioButton4_CheckedChanged
        AddHandler Button5.Click, AddressOf Button5_Click
        AddHandler TextBox6.TextChanged, AddressOf TextBox6_TextChanged
        AddHandler TextBox7.TextChanged, AddressOf TextBox7_TextChanged
        AddHandler TextBox5.TextChanged, AddressOf TextBox5_TextChanged
        AddHandler TextBox8.TextChanged, AddressOf TextBox8_TextChanged
        AddHandler TextBox8.Leave, AddressOf TextBox8_Leave
        AddHandler TextBox9.TextChanged, AddressOf TextBox9_TextChanged
        AddHandler Button6.Click, AddressOf Button6_Click
        ' PictureBox4 acts as a test-build button: Click builds, and the two mouse handlers give
        ' it a hover colour.
        AddHandler PictureBox4.Click, AddressOf PictureBox4_Click
        AddHandler PictureBox4.MouseEnter, AddressOf PictureBox4_MouseEnter
        AddHandler PictureBox4.MouseLeave, AddressOf PictureBox4_MouseLeave
        AddHandler Button4.Click, AddressOf Button4_Click
        AddHandler Button7.Click, AddressOf Button7_Click
        AddHandler RadioButton7.CheckedChanged, AddressOf RadioButton7_CheckedChanged
        AddHandler RadioButton9.CheckedChanged, AddressOf RadioButton9_CheckedChanged
        AddHandler Button8.Click, AddressOf Button8_Click
        AddHandler ComboBox1.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
        AddHandler PictureBox10.Click, AddressOf PictureBox10_Click
        AddHandler PictureBox11.Click, AddressOf PictureBox11_Click
        AddHandler TextBox11.TextChanged, AddressOf TextBox11_TextChanged
        ' TextBox11 gets both handlers because KeyPress blocks typed characters while TextChanged
        ' strips anything that arrives by pasting.
        AddHandler TextBox11.KeyPress, AddressOf TextBox11_KeyPress
        AddHandler AboutToolStripMenuItem1.Click, AddressOf AboutToolStripMenuItem1_Click
        AddHandler TestToolStripMenuItem.Click, AddressOf TestToolStripMenuItem_Click
        AddHandler ReleaseToolStripMenuItem.Click, AddressOf ReleaseToolStripMenuItem_Click
        AddHandler Button3.Click, AddressOf Button3_Click
        AddHandler Button9.Click, AddressOf Button9_Click
        ' Click fires only on a user click or PerformClick, not when Checked is set from code.
        AddHandler RadioButton14.Click, AddressOf RadioButton14_Click
        AddHandler RadioButton15.Click, AddressOf RadioButton15_Click
        AddHandler PictureBox13.MouseEnter, AddressOf PictureBox13_MouseEnter
        AddHandler PictureBox13.MouseLeave, AddressOf PictureBox13_MouseLeave
        AddHandler PictureBox13.Click, AddressOf PictureBox13_Click
        AddHandler duration.KeyPress, AddressOf duration_KeyPress
        AddHandler BuyProToolStripMenuItem.Click, AddressOf BuyProToolStripMenuItem_Click
        AddHandler ActivateNowToolStripMenuItem.Click, AddressOf ActivateNowToolStripMenuItem_Click
        AddHandler NewToolStripMenuItem.Click, AddressOf NewToolStripMenuItem_Click
        AddHandler ExitToolStripMenuItem.Click, AddressOf ExitToolStripMenuItem_Click
        AddHandler OnlineHelpToolStripMenuItem1.Click, AddressOf OnlineHelpToolStripMenuItem1_Click
        AddHandler WriteToUsToolStripMenuItem.Click, AddressOf WriteToUsToolStripMenuItem_Click
        AddHandler OnlineFAQsToolStripMenuItem.Click, AddressOf OnlineFAQsToolStripMenuItem_Click
        AddHandler SaveToolStripMenuItem.Click, AddressOf SaveToolStripMenuItem_Click
        AddHandler OpenToolStripMenuItem.Click, AddressOf OpenToolStripMenuItem_Click
        AddHandler CheckForUpdatesToolStripMenuItem1.Click, AddressOf CheckForUpdatesToolStripMenuItem1_Click
        AddHandler CommunityForumsToolStripMenuItem.Click, AddressOf CommunityForumsToolStripMenuItem_Click
        AddHandler pushbtn0.Click, AddressOf pushbtn0_Click
        AddHandler pushbtn1.Click, AddressOf pushbtn1_Click
        AddHandler pushproicon.Click, AddressOf pushproicon_Click
        AddHandler pushconfbtn.Click, AddressOf pushconfbtn_Click
        AddHandler SigningKeystoreToolStripMenuItem.Click, AddressOf SigningKeystoreToolStripMenuItem_Click
        AddHandler DocumentationToolStripMenuItem.Click, AddressOf DocumentationToolStripMenuItem_Click
    End Sub
    ''' <summary>
    ''' Set to True only by a successful Activate and never saved, so each run starts in the free
    ''' edition; it gates the push notification settings.
    ''' </summary>
    Private pro As Boolean
    ''' <summary>
    ''' Kept outside the controls, so ProjectText appends them by hand and LoadProject reads them
    ''' back by name.
    ''' </summary>
    Private adUnitId, pushAppId As String
    ''' <summary>
    ''' blank is the form's default project text captured at Load; saved is the text last written or
    ''' opened, compared against ProjectText to detect unsaved edits. The keystore values are plain
    ''' fields, which GetProperties never returns, so they stay out of the project text.
    ''' </summary>
    Private blank, saved, keystore, keyAlias, keyPassword As String
    Private ReadOnly website As String = Configuration.ConfigurationManager.AppSettings("Website")
    ''' <summary>
    ''' DeclaredOnly limits the reflection in ProjectText and LoadProject to MainForm's own
    ''' non-public members, so inherited Form properties are never serialized.
    ''' </summary>
    Private Const Fields = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly

    Private Sub MainForm_Load()
        ' Runs after the designer has set every control's default, so blank is the text that New
        ' restores.
        blank = ProjectText()
        saved = blank
    End Sub

    Private Sub MainForm_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' Equal text means nothing changed since the last save or open, so the form closes with no
        ' prompt.
        If ProjectText() = saved Then Return
        Dim answer = MessageBox.Show("Save changes to this project?", Text, MessageBoxButtons.YesNoCancel)
        If answer = DialogResult.Yes Then SaveToolStripMenuItem_Click()
        ' No lets the close proceed. Yes cancels only if the save dialog was dismissed, because
        ' saved is then still stale. Cancel always keeps the form open, because reaching this line
        ' means the text differs from saved.
        e.Cancel = answer <> DialogResult.No And ProjectText() <> saved
    End Sub

    Private Sub Explore(target As String)
        ' Explorer opens a folder in a window, a file with its associated program, and a URL in
        ' the default browser.
        Process.Start("explorer.exe", target)
    End Sub

    Private Sub Page(name As String)
        ' The name is appended directly, so the Website app setting must already end with the
        ' separator the pages need.
        Explore(website & name)
    End Sub

    ''' <summary>
    ''' Late-bound on Object so one helper serves folder and file dialogs. On Cancel the caller's
    ''' current value is returned, so the target stays unchanged.
    ''' </summary>
    Private Function Chosen(dialog As Object, current As String) As String
        If dialog.ShowDialog() <> DialogResult.OK Then Return current
        Return If(TypeOf dialog Is FolderBrowserDialog, dialog.SelectedPath, dialog.FileName)
    End Function

    Private Sub Keep(box As TextBox, pattern As String)
        ' Lower-cases first, then removes every character the pattern matches; for example, "My
        ' App" with [^a-z0-9_] becomes "myapp".
        Dim clean = System.Text.RegularExpressions.Regex.Replace(box.Text.ToLower(), pattern, "")
        ' Assigning Text raises TextChanged again, but the second pass finds nothing to remove and
        ' stops. The caret is moved to the end because assigning Text puts it back at the start.
        If clean <> box.Text Then box.Text = clean : box.SelectionStart = clean.Length
    End Sub

    Private Sub Button1_Click()
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' Only a folder with index.html at its root is accepted, because Site and the built app
        ' both start from that file.
        If File.Exists(FolderBrowserDialog1.SelectedPath & "/index.html") Then TextBox1.Text = FolderBrowserDialog1.SelectedPath Else MessageBox.Show("This folder has no index.html.")
    End Sub

    Private Sub local_CheckedChanged()
        TextBox1.Enabled = local.Checked
        Button1.Enabled = local.Checked
    End Sub

    Private Sub web_CheckedChanged()
        TextBox3.Enabled = web.Checked
        GroupBox2.Enabled = web.Checked
    End Sub

    Private Sub Button3_Click()
        ' Site throws ApplicationException when a source is missing, and Report turns that into a
        ' message instead of a crash.
        Report(Sub() Explore(Site()))
    End Sub

    Private Function Site() As String
        ' Each Refuse throws at the first missing input, so at most one message is shown.
        Refuse(local.Checked And TextBox1.Text = "", "Choose the website folder first.")
        Refuse(web.Checked And TextBox3.Text = "", "Enter the website address first.")
        Return If(local.Checked, Path.Combine(TextBox1.Text, "index.html"), If(http.Checked, "http://", "https://") & TextBox3.Text)
    End Function

    Private Sub Report(job As Action)
        Try
            job()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TextBox8_TextChanged()
        ' The window title follows the app name, and an empty name falls back to the bare product
        ' title.
        Text = If(TextBox8.Text = "", "AppSingletons", TextBox8.Text & " - AppSingletons")
    End Sub

    Private Sub TextBox8_Leave()
        ' Fills the third package part from the app name only if it is still empty; TextBox7's own
        ' handler then strips the copy to lower-case letters, digits and underscores.
        If TextBox7.Text = "" Then TextBox7.Text = TextBox8.Text
    End Sub

    Private Sub TextBox5_TextChanged()
        Keep(TextBox5, "[^a-z0-9_]")
    End Sub

    Private Sub TextBox6_TextChanged()
        Keep(TextBox6, "[^a-z0-9_]")
    End Sub

    Private Sub TextBox7_TextChanged()
        Keep(TextBox7, "[^a-z0-9_]")
    End Sub

    Private Sub TextBox9_TextChanged()
        ' Digits and dots only, which suits the version name written to the manifest.
        Keep(TextBox9, "[^0-9.]")
    End Sub

    Private Sub TextBox11_TextChanged()
        Keep(TextBox11, "[^0-9]")
    End Sub

    Private Sub TextBox11_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Rejects any typed character that is neither a digit nor a control key, so Backspace and
        ' shortcuts such as Ctrl+V still work.
        e.Handled = Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar)
    End Sub

    Private Sub duration_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' duration shares TextBox11's digits-only rule.
        TextBox11_KeyPress(sender, e)
    End Sub

    Private Sub Button4_Click()
        ' Cancelling the dialog returns the current location, so all six previews keep the same
        ' icon.
        Dim icon = Chosen(OpenFileDialog1, PictureBox2.ImageLocation)
        For Each box In {PictureBox2, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9}
            box.ImageLocation = icon
        Next
    End Sub

    Private Sub RadioButton4_CheckedChanged()
        TextBox4.Enabled = RadioButton4.Checked
        Button5.Enabled = RadioButton4.Checked
    End Sub

    Private Sub RadioButton6_CheckedChanged()
        ' Switching to RadioButton6 or RadioButton5 clears TextBox4, so a chosen file is only kept
        ' while RadioButton4 is checked, which is what MakeApk requires before copying it as
        ' offline.html.
        If RadioButton6.Checked Then TextBox4.Text = ""
    End Sub

    Private Sub RadioButton5_CheckedChanged()
        If RadioButton5.Checked Then TextBox4.Text = ""
    End Sub

    Private Sub Button5_Click()
        TextBox4.Text = Chosen(OpenFileDialog2, TextBox4.Text)
    End Sub

    Private Sub RadioButton7_CheckedChanged()
        splashgroup.Enabled = RadioButton7.Checked
    End Sub

    Private Sub RadioButton9_CheckedChanged()
        playbox.Enabled = Not RadioButton9.Checked
    End Sub

    Private Sub Button7_Click()
        TextBox10.Text = Chosen(OpenFileDialog3, TextBox10.Text)
        ' The preview follows the text box, including when the dialog is cancelled and the old
        ' path comes back.
        splashbox.ImageLocation = TextBox10.Text
    End Sub

    Private Sub PictureBox13_Click()
        If TextBox10.Text = "" Then MessageBox.Show("Choose a splash image first.") Else Explore(TextBox10.Text)
    End Sub

    Private Sub PictureBox13_MouseEnter()
        PictureBox13.BackColor = Color.MediumSeaGreen
    End Sub

    Private Sub PictureBox13_MouseLeave()
        PictureBox13.BackColor = Color.SeaGreen
    End Sub

    Private Sub RadioButton1_CheckedChanged()
        progressbox.Enabled = RadioButton1.Checked
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged()
        ' Only the third entry needs a custom image; MakeApk copies wheel.gif under the same
        ' index-2 check.
        Button8.Enabled = ComboBox1.SelectedIndex = 2
        wheelbox.Visible = Button8.Enabled
    End Sub

    Private Sub PictureBox10_Click()
        ' Steps back one entry: from 0 to 2, from 1 to 0, from 2 to 1, and from -1 (no selection)
        ' to 1. This needs at least three items, or setting the index throws.
        ComboBox1.SelectedIndex = (ComboBox1.SelectedIndex + 2) Mod 3
    End Sub

    Private Sub PictureBox11_Click()
        ' Steps forward one entry: from 2 wraps to 0, and from -1 (no selection) goes to 0.
        ComboBox1.SelectedIndex = (ComboBox1.SelectedIndex + 1) Mod 3
    End Sub

    Private Sub Button8_Click()
        wheelbox.ImageLocation = Chosen(wheelchoose, wheelbox.ImageLocation)
    End Sub

    Private Sub Button9_Click()
        ' InputBox returns an empty string on Cancel, so cancelling clears the ID and the two
        ' lines below then check RadioButton14.
        adUnitId = InputBox("AdMob ad unit ID:", , adUnitId)
        ' Setting Checked from code does not raise Click, so these lines do not re-enter
        ' RadioButton15_Click or RadioButton14_Click.
        RadioButton15.Checked = adUnitId <> ""
        RadioButton14.Checked = adUnitId = ""
    End Sub

    Private Sub RadioButton15_Click()
        ' Choosing the ad option with no ID opens the prompt; if the prompt is cancelled,
        ' Button9_Click checks RadioButton14 again.
        If adUnitId = "" Then Button9_Click()
    End Sub

    Private Sub RadioButton14_Click()
        adUnitId = ""
    End Sub

    Private Sub pushbtn1_Click()
        ' In the free edition, or with no app ID yet, this goes through the configuration prompt,
        ' which puts the radio pair back in line with pushAppId.
        If Not pro Or pushAppId = "" Then pushconfbtn_Click()
    End Sub

    Private Sub pushconfbtn_Click()
        ' In the free edition pushAppId is left unchanged, so the checks below only restore the
        ' pair to match it.
        If pro Then pushAppId = InputBox("Push service app ID:", , pushAppId) Else MessageBox.Show("Push notifications are part of Pro.")
        pushbtn1.Checked = pushAppId <> ""
        pushbtn0.Checked = pushAppId = ""
    End Sub

    Private Sub pushbtn0_Click()
        pushAppId = ""
    End Sub

    Private Sub Button2_Click()
        TextBox2.Text = Chosen(FolderBrowserDialog2, TextBox2.Text)
    End Sub

    Private Sub Button6_Click()
        If Directory.Exists(TextBox2.Text) Then Explore(TextBox2.Text) Else MessageBox.Show("Choose the output folder first.")
    End Sub

    Private Sub Build(release As Boolean)
        ' The message shows the APK path that MakeApk returns; any validation, file or tool
        ' failure is shown through Report instead.
        Report(Sub() MessageBox.Show("The APK is ready: " & MakeApk(release)))
    End Sub

    Private Sub TestToolStripMenuItem_Click()
        Build(False)
    End Sub

    Private Sub PictureBox4_Click()
        Build(False)
    End Sub

    Private Sub ReleaseToolStripMenuItem_Click()
        Build(True)
    End Sub

    Private Sub PictureBox4_MouseEnter()
        PictureBox4.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub PictureBox4_MouseLeave()
        PictureBox4.BackColor = Color.SteelBlue
    End Sub

    Private Sub Tool(name As String, arguments As String)
        ' Redirected output needs UseShellExecute off; the tool is then looked up by name like any
        ' other program.
        Dim p = Process.Start(New ProcessStartInfo(name, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' All output is read before WaitForExit, because waiting first can stall a tool that fills
        ' the output pipe while nobody reads it.
        Dim output = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        ' A non-zero exit code becomes an exception carrying the tool's output, which Report then
        ' shows.
        If p.ExitCode <> 0 Then Throw New ApplicationException(name & ": " & output)
    End Sub

    Private Sub NewKey(store As String, name As String, password As String, owner As String)
        ' Creates an RSA key pair valid for 10000 days, using one password for both the store and
        ' the key, with the owner as the certificate's common name.
        Tool("keytool", $"-genkeypair -keystore ""{store}"" -alias ""{name}"" -storepass ""{password}"" -keypass ""{password}"" -keyalg RSA -validity 10000 -dname ""CN={owner}""")
    End Sub

    Private Sub SigningKeystoreToolStripMenuItem_Click()
        ' CheckFileExists is off so a new file name can be typed, which is then created below.
        Dim dialog As New OpenFileDialog With {.Filter = "Keystore|*.keystore;*.jks", .CheckFileExists = False}
        If dialog.ShowDialog() <> DialogResult.OK Then Return
        ' An empty alias skips the password prompt, and the empty password makes the next line
        ' leave without changing anything.
        Dim name = InputBox("Key alias:", , "release"), password = If(name = "", "", InputBox("Keystore password:"))
        If password = "" Then Return
        If Not File.Exists(dialog.FileName) Then Report(Sub() NewKey(dialog.FileName, name, password, TextBox8.Text))
        ' The keystore is remembered only if the file now exists, so a failed keytool run keeps
        ' the previous settings.
        If File.Exists(dialog.FileName) Then keystore = dialog.FileName : keyAlias = name : keyPassword = password
    End Sub

    Private Sub Refuse(fault As Boolean, message As String)
        If fault Then Throw New ApplicationException(message)
    End Sub

    Friend Function MakeApk(release As Boolean) As String
        Dim name = TextBox8.Text, package = TextBox5.Text & "." & TextBox6.Text & "." & TextBox7.Text
        ' The random name gives each build its own staging folder under the temp path, so earlier
        ' builds never mix in.
        Dim dir = Path.GetTempPath() & Path.GetRandomFileName() & "/", assets = dir & "assets/"
        Refuse(name = "", "Enter the app name.")
        ' Wrapping the package in dots makes each part follow a dot, and the pattern matches a dot
        ' followed by anything but a-z. For example, "com.1x.app" fails at ".1", and an empty part
        ' such as "com..app" fails at "..". A trailing dot has no character after it, so it never
        ' matches.
        Refuse(("." & package & ".") Like "*.[!a-z]*", "Each part of the package name must start with a letter.")
        ' Called only for its checks; the site path or address itself is not used here.
        Site()
        Refuse(Not Directory.Exists(TextBox2.Text), "Choose the output folder first.")
        Refuse(release And keystore = "", "Set the signing keystore first (Build > Signing keystore).")
        ' Created only after every Refuse has passed, so a rejected build leaves nothing on disk.
        Directory.CreateDirectory(assets)
        ' Val takes the leading number of the combo text, so "21 text" gives 21 and text with no
        ' leading number gives 0.
        Dim manifest = <manifest xmlns:android="http://schemas.android.com/apk/res/android" package=<%= package %>
            android:versionCode=<%= TextBox11.Text %> android:versionName=<%= TextBox9.Text %>>
            <uses-sdk android:minSdkVersion=<%= Val(ComboBox3.Text) %>/>
            <uses-permission android:name="android.permission.INTERNET"/>
            <uses-permission android:name="android.permission.ACCESS_FINE_LOCATION"/>
            <application android:label=<%= name %> android:icon="@mipmap/ic_launcher">
                <activity android:name=".MainActivity" android:screenOrientation=<%= If(portrait.Checked, "portrait", If(landscape.Checked, "landscape", "unspecified")) %>/>
            </application>
        </manifest>
        ' Index 1 is the second uses-permission in the literal, the location one, so this depends
        ' on the order written above.
        If Not gpsPromptCheck.Checked Then manifest.<uses-permission>(1).Remove()
        manifest.Save(dir & "AndroidManifest.xml")
        ' The app receives every project setting, including the ad and push IDs, as a properties
        ' file in its assets.
        File.WriteAllText(assets & "app.properties", ProjectText())
        If local.Checked Then FileIO.FileSystem.CopyDirectory(TextBox1.Text, assets & "www")
        ' The splash image keeps its own extension, so "image.png" becomes splash.png.
        If RadioButton7.Checked And TextBox10.Text <> "" Then File.Copy(TextBox10.Text, assets & "splash" & Path.GetExtension(TextBox10.Text))
        If ComboBox1.SelectedIndex = 2 And wheelbox.ImageLocation <> "" Then File.Copy(wheelbox.ImageLocation, assets & "wheel.gif")
        If RadioButton4.Checked And TextBox4.Text <> "" Then File.Copy(TextBox4.Text, assets & "offline.html")
        If PictureBox2.ImageLocation <> "" Then
            Using icon = Image.FromFile(PictureBox2.ImageLocation)
                ' Each pass writes one square icon: i = 2, for example, gives 96 × 96 pixels in
                ' res/mipmap-xhdpi/ic_launcher.png. The Using block releases the source file after
                ' the loop.
                For i = 0 To 4
                    Dim size = {48, 72, 96, 144, 192}(i), folder = dir & "res/mipmap-" & {"m", "h", "xh", "xxh", "xxxh"}(i) & "dpi/"
                    Directory.CreateDirectory(folder)
                    Call New Bitmap(icon, size, size).Save(folder & "ic_launcher.png")
                Next
            End Using
        End If
        ' A release build of "Demo" is saved as Demo.apk, and a test build as Demo-test.apk, in
        ' the output folder.
        Dim apk = Path.Combine(TextBox2.Text, name & If(release, "", "-test") & ".apk")
        ' CreateFromDirectory throws if the target exists, and File.Delete does nothing when the
        ' file is missing, so rebuilding overwrites.
        File.Delete(apk)
        Compression.ZipFile.CreateFromDirectory(dir, apk)
        Dim store = keystore, account = keyAlias, password = keyPassword
        If Not release Then
            ' Test builds use a per-user debug keystore with fixed credentials, generated on first
            ' use so no setup is needed.
            store = Path.Combine(Application.UserAppDataPath, "debug.keystore") : account = "androiddebugkey" : password = "android"
            If Not File.Exists(store) Then NewKey(store, account, password, "Android Debug")
        End If
        ' jarsigner signs the archive in place, and a failure throws through Tool before the path
        ' is returned.
        Tool("jarsigner", $"-keystore ""{store}"" -storepass ""{password}"" -keypass ""{password}"" ""{apk}"" ""{account}""")
        Return apk
    End Function

    Friend Function ProjectText() As String
        Dim text = ""
        For Each field In GetType(MainForm).GetProperties(Fields)
            ' Each line is Name=value. Checked is written as True or False, and a property whose
            ' type has no Setting is skipped.
            If Setting(field) <> "" Then text &= field.Name & "=" & CallByName(field.GetValue(Me), Setting(field), CallType.Get) & vbLf
        Next
        ' The two ID lines come last, with no trailing line feed.
        Return text & "adUnitId=" & adUnitId & vbLf & "pushAppId=" & pushAppId
    End Function

    Private Function Setting(field As Reflection.PropertyInfo) As String
        ' Matches on the simple type name, so only these five control types are serialized. The
        ' null-conditional makes an unknown name, for which GetProperty returns Nothing, fall
        ' through to "".
        Select Case field?.PropertyType.Name
            Case "TextBox", "ComboBox" : Return "Text"
            Case "CheckBox", "RadioButton" : Return "Checked"
            Case "PictureBox" : Return "ImageLocation"
        End Select
        Return ""
    End Function

    Friend Sub LoadProject(text As String)
        For Each line In text.Split(vbLf)
            ' Splits at the first "=" only, so values may contain "=". Names such as adUnitId find
            ' no control property, and Setting returns "" for them.
            Dim pair = line.Split({"="c}, 2), field = GetType(MainForm).GetProperty(pair(0), Fields)
            ' The picture is cleared before ImageLocation is set, so what the box shows comes only
            ' from the loaded location.
            If Setting(field) = "ImageLocation" Then field.GetValue(Me).Image = Nothing
            ' Late binding turns "True" or "False" back into Boolean for Checked. These
            ' assignments raise the same change events as user edits, so enabled states and text
            ' filters follow the loaded values.
            If Setting(field) <> "" Then CallByName(field.GetValue(Me), Setting(field), CallType.Let, pair(1))
            If pair(0) = "adUnitId" Then adUnitId = pair(1)
            If pair(0) = "pushAppId" Then pushAppId = pair(1)
        Next
    End Sub

    Private Sub NewToolStripMenuItem_Click()
        LoadProject(blank)
        saved = blank
    End Sub

    Private Sub OpenToolStripMenuItem_Click()
        If open_project_dialog.ShowDialog() <> DialogResult.OK Then Return
        LoadProject(File.ReadAllText(open_project_dialog.FileName))
        ' saved is rebuilt from the controls rather than taken from the file, because the text
        ' filters may change values on load and closing compares against ProjectText.
        saved = ProjectText()
    End Sub

    Private Sub SaveToolStripMenuItem_Click()
        If save_project_dialog.ShowDialog() <> DialogResult.OK Then Return
        ' saved is taken before the write so it matches exactly what goes to disk.
        saved = ProjectText()
        File.WriteAllText(save_project_dialog.FileName, saved)
    End Sub

    Private Sub ExitToolStripMenuItem_Click()
        Close()
    End Sub

    Private Sub OnlineHelpToolStripMenuItem1_Click()
        Page("help")
    End Sub

    Private Sub DocumentationToolStripMenuItem_Click()
        Page("docs")
    End Sub

    Private Sub OnlineFAQsToolStripMenuItem_Click()
        Page("faq")
    End Sub

    Private Sub CommunityForumsToolStripMenuItem_Click()
        Page("forum")
    End Sub

    Private Sub WriteToUsToolStripMenuItem_Click()
        Page("contact")
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem1_Click()
        ' The running version is sent as a query parameter, so the page can compare it with the
        ' latest one.
        Page("update?version=" & Application.ProductVersion)
    End Sub

    Private Sub BuyProToolStripMenuItem_Click()
        Page("buy")
    End Sub

    Private Sub pushproicon_Click()
        Page("buy")
    End Sub

    Private Sub AboutToolStripMenuItem1_Click()
        MessageBox.Show(Application.ProductName & " " & Application.ProductVersion & vbLf & If(pro, "Pro edition", "Free edition"))
    End Sub

    Private Sub ActivateNowToolStripMenuItem_Click()
        Dim key = InputBox("Licence key:")
        MessageBox.Show(If(key = "", "Enter your licence key.", If(Activate(key), "Pro is active.", "This licence key is not valid.")))
    End Sub

    Friend Overloads Function Activate(key As String) As Boolean
        Try
            ' Only a response body of exactly "valid" turns Pro on; the key is escaped so any
            ' characters survive the query string.
            If New Net.WebClient().DownloadString(website & "licence?key=" & Uri.EscapeDataString(key)) = "valid" Then pro = True : Return True
        Catch
        End Try
        Return False
    End Function
End Class

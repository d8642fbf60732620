<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents timercopy As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents local As System.Windows.Forms.RadioButton
    Friend WithEvents web As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents https As System.Windows.Forms.RadioButton
    Friend WithEvents http As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents pname As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dot As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents titlecheck As System.Windows.Forms.CheckBox
    Friend WithEvents zoomcheck As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents splashbox As System.Windows.Forms.PictureBox
    Friend WithEvents splashgroup As System.Windows.Forms.GroupBox
    Friend WithEvents progressbox As System.Windows.Forms.GroupBox
    Friend WithEvents wheelbox As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents wheelchoose As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents metadata As System.Windows.Forms.GroupBox
    Friend WithEvents autorotate As System.Windows.Forms.RadioButton
    Friend WithEvents landscape As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents portrait As System.Windows.Forms.RadioButton
    Friend WithEvents appinfo As System.Windows.Forms.GroupBox
    Friend WithEvents adbox As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents playbox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents duration As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents highcache As System.Windows.Forms.RadioButton
    Friend WithEvents defaultcache As System.Windows.Forms.RadioButton
    Friend WithEvents nocache As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BuyProToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteToUsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineFAQsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exitmode0 As System.Windows.Forms.RadioButton
    Friend WithEvents exitmode2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents selectcheck As System.Windows.Forms.CheckBox
    Friend WithEvents scrollcheck As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents open_project_dialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents save_project_dialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents formdatacheck As System.Windows.Forms.CheckBox
    Friend WithEvents longclickcheck As System.Windows.Forms.CheckBox
    Friend WithEvents wideviewcheck As System.Windows.Forms.CheckBox
    Friend WithEvents flashcheck As System.Windows.Forms.CheckBox
    Friend WithEvents fullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents extlinkcheck As System.Windows.Forms.CheckBox
    Friend WithEvents overviewmodecheck As System.Windows.Forms.CheckBox
    Friend WithEvents confexitcheck As System.Windows.Forms.CheckBox
    Friend WithEvents sharetext As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents gesturezoom As System.Windows.Forms.CheckBox
    Friend WithEvents CommunityForumsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pushbox As System.Windows.Forms.GroupBox
    Friend WithEvents pushbtn0 As System.Windows.Forms.RadioButton
    Friend WithEvents pushbtn1 As System.Windows.Forms.RadioButton
    Friend WithEvents pushproicon As System.Windows.Forms.PictureBox
    Friend WithEvents pushconfbtn As System.Windows.Forms.Button
    Friend WithEvents gpsPromptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SigningKeystoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        'Every control field starts as a new control with its defaults; what differs is set below.
        For Each field In GetType(MainForm).GetProperties(Fields)
            field.SetValue(Me, Activator.CreateInstance(field.PropertyType))
        Next
        components = New ComponentModel.Container
        timercopy = New Timer(components)
        OpenFileDialog1.Filter = "PNG|*.png"
        OpenFileDialog2.Filter = "HTML|*.html;*.htm"
        OpenFileDialog3.Filter = "Image|*.png;*.jpg;*.jpeg"
        wheelchoose.Filter = "GIF|*.gif"
        open_project_dialog.Filter = "AppSingletons project|*.asproj"
        save_project_dialog.Filter = open_project_dialog.Filter
        With MenuStrip1.Items
            FileToolStripMenuItem = .Add("File")
            BuildToolStripMenuItem = .Add("Build")
            HelpToolStripMenuItem = .Add("Help")
            CheckForUpdatesToolStripMenuItem = .Add("Updates")
            AboutToolStripMenuItem = .Add("About")
            BuyProToolStripMenuItem = .Add("Buy Pro")
            ActivateNowToolStripMenuItem = .Add("Activate now")
        End With
        With FileToolStripMenuItem.DropDownItems
            NewToolStripMenuItem = .Add("New project")
            OpenToolStripMenuItem = .Add("Open project...")
            SaveToolStripMenuItem = .Add("Save project...")
            ExitToolStripMenuItem = .Add("Exit")
        End With
        With BuildToolStripMenuItem.DropDownItems
            TestToolStripMenuItem = .Add("Test APK")
            ReleaseToolStripMenuItem = .Add("Release APK")
            SigningKeystoreToolStripMenuItem = .Add("Signing keystore...")
        End With
        With HelpToolStripMenuItem.DropDownItems
            OnlineHelpToolStripMenuItem1 = .Add("Online help")
            DocumentationToolStripMenuItem = .Add("Documentation")
            OnlineFAQsToolStripMenuItem = .Add("Online FAQs")
            CommunityForumsToolStripMenuItem = .Add("Community forums")
            WriteToUsToolStripMenuItem = .Add("Write to us")
        End With
        CheckForUpdatesToolStripMenuItem1 = CheckForUpdatesToolStripMenuItem.DropDownItems.Add("Check for updates")
        AboutToolStripMenuItem1 = AboutToolStripMenuItem.DropDownItems.Add("About AppSingletons")

        GroupBox1.Text = "Website"
        Label5.Text = "Source:"
        local.Text = "Local folder"
        local.Checked = True
        web.Text = "Online website"
        Label1.Text = "Folder:"
        TextBox1.ReadOnly = True
        TextBox1.Width = 270
        Button1.Text = "Browse..."
        Label3.Text = "Address:"
        TextBox3.Enabled = False
        TextBox3.Width = 262
        Button3.Text = "Preview"
        GroupBox2.Text = "Protocol"
        GroupBox2.Enabled = False
        GroupBox2.Size = New Size(200, 42)
        http.Text = "http://"
        https.Text = "https://"
        https.Checked = True

        appinfo.Text = "App"
        Label12.Text = "App name:"
        TextBox8.Width = 250
        pname.Text = "Package name:"
        TextBox5.Text = "com"
        TextBox5.Width = 60
        Label11.Text = "."
        dot.Text = "."
        Label13.Text = "Version name, code:"
        TextBox9.Text = "1.0"
        TextBox9.Width = 60
        TextBox11.Text = "1"
        TextBox11.Width = 50
        Label17.Text = "Minimum Android:"
        ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox3.Width = 140
        ComboBox3.Items.AddRange({"16 (Android 4.1)", "19 (Android 4.4)", "21 (Android 5.0)", "23 (Android 6.0)", "26 (Android 8.0)"})
        ComboBox3.SelectedIndex = 2

        GroupBox3.Text = "App icon"
        Label2.Text = "Square PNG:"
        Button4.Text = "Choose..."
        PictureBox2.Size = New Size(64, 64)

        GroupBox5.Text = "Offline page"
        Label10.Text = "When the page can't load, show:"
        RadioButton6.Text = "Built-in page"
        RadioButton6.Checked = True
        RadioButton5.Text = "Nothing"
        RadioButton4.Text = "My page:"
        TextBox4.ReadOnly = True
        TextBox4.Enabled = False
        TextBox4.Width = 280
        Button5.Text = "Browse..."
        Button5.Enabled = False

        TextBox2.ReadOnly = True
        TextBox2.Width = 130
        Button2.Text = "Output folder..."
        Button6.Text = "Open folder"
        PictureBox4.BackColor = Color.SteelBlue
        PictureBox4.Size = New Size(80, 23)

        GroupBox6.Text = "Splash screen"
        Label15.Text = "Splash screen:"
        RadioButton7.Text = "Show"
        RadioButton9.Text = "Hide"
        RadioButton9.Checked = True
        splashgroup.Enabled = False
        splashgroup.Size = New Size(250, 36)
        TextBox10.ReadOnly = True
        TextBox10.Width = 110
        Button7.Text = "Choose..."
        playbox.Enabled = False
        playbox.Size = New Size(189, 36)
        Label8.Text = "Show for"
        duration.Text = "3"
        duration.Width = 30
        Label9.Text = "seconds"
        PictureBox13.BackColor = Color.SeaGreen

        GroupBox4.Text = "Loading wheel"
        Label4.Text = "Loading wheel:"
        RadioButton1.Text = "Show"
        RadioButton1.Checked = True
        RadioButton3.Text = "Hide"
        progressbox.Size = New Size(439, 36)
        PictureBox10.BackColor = Color.Silver
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox1.Items.AddRange({"Spinner", "Bar", "Custom GIF"})
        ComboBox1.SelectedIndex = 0
        PictureBox11.BackColor = Color.Silver
        Button8.Text = "Choose GIF..."
        Button8.Enabled = False
        wheelbox.Visible = False

        metadata.Text = "Display"
        Label6.Text = "Orientation:"
        autorotate.Text = "Auto-rotate"
        autorotate.Checked = True
        portrait.Text = "Portrait"
        landscape.Text = "Landscape"
        titlecheck.Text = "Title bar"
        fullscreen.Text = "Full screen"
        zoomcheck.Text = "Zoom buttons"
        gesturezoom.Text = "Pinch to zoom"
        overviewmodecheck.Text = "Fit page to screen"
        wideviewcheck.Text = "Wide viewport"
        scrollcheck.Text = "Scroll bars"
        selectcheck.Text = "Text selection"

        GroupBox7.Text = "Behaviour"
        Label18.Text = "Back button:"
        exitmode0.Text = "Goes back"
        exitmode0.Checked = True
        exitmode2.Text = "Exits the app"
        confexitcheck.Text = "Confirm exit"
        extlinkcheck.Text = "Other sites in the browser"
        longclickcheck.Text = "Long press"
        formdatacheck.Text = "Remember form data"
        flashcheck.Text = "Plug-ins"
        gpsPromptCheck.Text = "Location (GPS)"
        Label14.Text = "Share text:"
        sharetext.Width = 340

        GroupBox13.Text = "Cache"
        Label16.Text = "Cache:"
        highcache.Text = "High"
        defaultcache.Text = "Default"
        defaultcache.Checked = True
        nocache.Text = "None"

        adbox.Text = "Ads"
        RadioButton14.Text = "No ads"
        RadioButton14.Checked = True
        RadioButton15.Text = "AdMob"
        Button9.Text = "Ad unit ID..."

        pushbox.Text = "Push notifications"
        pushbtn0.Text = "Off"
        pushbtn0.Checked = True
        pushbtn1.Text = "On"
        pushconfbtn.Text = "Configure..."
        pushproicon.BackColor = Color.Gold

        For Each p In {PictureBox2, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9, splashbox, wheelbox}
            p.SizeMode = PictureBoxSizeMode.Zoom
            p.BorderStyle = BorderStyle.FixedSingle
        Next
        For Each p In {PictureBox4, PictureBox13, PictureBox10, PictureBox11, pushproicon}
            p.Cursor = Cursors.Hand
        Next
        For Each p In {PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9, PictureBox13, PictureBox10, PictureBox11, pushproicon, PictureBox1, PictureBox3, PictureBox12, splashbox, wheelbox}
            p.Size = New Size(22, 22)
        Next
        Row(GroupBox2, 15, http, https)
        Row(GroupBox1, 18, Label5, local, web, Nothing, Label1, TextBox1, Button1, Nothing, Label3, TextBox3, Button3, Nothing, GroupBox2)
        Row(appinfo, 18, Label12, TextBox8, Nothing, pname, TextBox5, Label11, TextBox6, dot, TextBox7, Nothing, Label13, TextBox9, TextBox11, Nothing, Label17, ComboBox3, PictureBox12)
        Row(GroupBox3, 18, Label2, Button4, PictureBox2, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9)
        Row(GroupBox5, 18, Label10, Nothing, RadioButton6, RadioButton5, RadioButton4, Nothing, TextBox4, Button5)
        Row(Me, 568, TextBox2, Button2, Button6, PictureBox4, PictureBox1)
        Row(splashgroup, 9, TextBox10, Button7, splashbox)
        Row(playbox, 9, Label8, duration, Label9, PictureBox13)
        Row(GroupBox6, 18, Label15, RadioButton7, RadioButton9, Nothing, splashgroup, playbox)
        Row(progressbox, 9, PictureBox10, ComboBox1, PictureBox11, Button8, wheelbox)
        Row(GroupBox4, 18, Label4, RadioButton1, RadioButton3, Nothing, progressbox)
        Row(metadata, 18, Label6, autorotate, portrait, landscape, Nothing, titlecheck, fullscreen, zoomcheck, gesturezoom, Nothing, overviewmodecheck, wideviewcheck, scrollcheck, selectcheck)
        Row(GroupBox7, 18, Label18, exitmode0, exitmode2, Nothing, confexitcheck, extlinkcheck, longclickcheck, Nothing, formdatacheck, flashcheck, gpsPromptCheck, Nothing, Label14, sharetext)
        Row(GroupBox13, 16, Label16, highcache, defaultcache, nocache)
        Row(adbox, 18, RadioButton14, RadioButton15, Button9, PictureBox3)
        Row(pushbox, 18, pushbtn0, pushbtn1, pushconfbtn, pushproicon)
        Controls.Add(MenuStrip1)
        Column(10, GroupBox1, appinfo, GroupBox3, GroupBox5, GroupBox13)
        Column(475, GroupBox6, GroupBox4, metadata, GroupBox7, adbox, pushbox)
        ClientSize = New Size(940, 600)
        Text = "AppSingletons"
    End Sub

    'Stacks boxes down the form, each as tall as its contents.
    Private Sub Column(x As Integer, ParamArray boxes As Control())
        Dim y = 28
        For Each box In boxes
            box.Bounds = New Rectangle(x, y, 455, box.Controls.Cast(Of Control).Max(Function(c) c.Bottom) + 8)
            Controls.Add(box)
            y = box.Bottom + 4
        Next
    End Sub

    'Puts controls side by side from height y of a box; Nothing starts the next row.
    Private Sub Row(box As Control, y As Integer, ParamArray cs As Control())
        Dim x = 8
        For Each c In cs
            If c Is Nothing Then x = 8 : y += 26 : Continue For
            If TypeOf c Is Label OrElse TypeOf c Is ButtonBase Then c.AutoSize = True : c.Size = c.PreferredSize
            c.Location = New Point(x, y)
            box.Controls.Add(c)
            x += c.Width + 6
        Next
    End Sub
End Class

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
        components = New System.ComponentModel.Container()
        timercopy = New Timer(components)
        FolderBrowserDialog1 = New FolderBrowserDialog
        FolderBrowserDialog2 = New FolderBrowserDialog
        OpenFileDialog1 = New OpenFileDialog With {.Filter = "PNG image|*.png"}
        OpenFileDialog2 = New OpenFileDialog With {.Filter = "HTML page|*.html;*.htm"}
        OpenFileDialog3 = New OpenFileDialog With {.Filter = "Image|*.png;*.jpg;*.jpeg"}
        wheelchoose = New OpenFileDialog With {.Filter = "GIF image|*.gif"}
        open_project_dialog = New OpenFileDialog With {.Filter = "AppSingletons project|*.asproj"}
        save_project_dialog = New SaveFileDialog With {.Filter = "AppSingletons project|*.asproj"}

        MenuStrip1 = New MenuStrip
        FileToolStripMenuItem = New ToolStripMenuItem("File")
        NewToolStripMenuItem = New ToolStripMenuItem("New project")
        OpenToolStripMenuItem = New ToolStripMenuItem("Open project...")
        SaveToolStripMenuItem = New ToolStripMenuItem("Save project...")
        ExitToolStripMenuItem = New ToolStripMenuItem("Exit")
        BuildToolStripMenuItem = New ToolStripMenuItem("Build")
        TestToolStripMenuItem = New ToolStripMenuItem("Test APK")
        ReleaseToolStripMenuItem = New ToolStripMenuItem("Release APK")
        SigningKeystoreToolStripMenuItem = New ToolStripMenuItem("Signing keystore...")
        HelpToolStripMenuItem = New ToolStripMenuItem("Help")
        OnlineHelpToolStripMenuItem1 = New ToolStripMenuItem("Online help")
        DocumentationToolStripMenuItem = New ToolStripMenuItem("Documentation")
        OnlineFAQsToolStripMenuItem = New ToolStripMenuItem("Online FAQs")
        CommunityForumsToolStripMenuItem = New ToolStripMenuItem("Community forums")
        WriteToUsToolStripMenuItem = New ToolStripMenuItem("Write to us")
        CheckForUpdatesToolStripMenuItem = New ToolStripMenuItem("Updates")
        CheckForUpdatesToolStripMenuItem1 = New ToolStripMenuItem("Check for updates")
        AboutToolStripMenuItem = New ToolStripMenuItem("About")
        AboutToolStripMenuItem1 = New ToolStripMenuItem("About AppSingletons")
        BuyProToolStripMenuItem = New ToolStripMenuItem("Buy Pro")
        ActivateNowToolStripMenuItem = New ToolStripMenuItem("Activate now")
        FileToolStripMenuItem.DropDownItems.AddRange({NewToolStripMenuItem, OpenToolStripMenuItem, SaveToolStripMenuItem, ExitToolStripMenuItem})
        BuildToolStripMenuItem.DropDownItems.AddRange({TestToolStripMenuItem, ReleaseToolStripMenuItem, SigningKeystoreToolStripMenuItem})
        HelpToolStripMenuItem.DropDownItems.AddRange({OnlineHelpToolStripMenuItem1, DocumentationToolStripMenuItem, OnlineFAQsToolStripMenuItem, CommunityForumsToolStripMenuItem, WriteToUsToolStripMenuItem})
        CheckForUpdatesToolStripMenuItem.DropDownItems.Add(CheckForUpdatesToolStripMenuItem1)
        AboutToolStripMenuItem.DropDownItems.Add(AboutToolStripMenuItem1)
        MenuStrip1.Items.AddRange({FileToolStripMenuItem, BuildToolStripMenuItem, HelpToolStripMenuItem, CheckForUpdatesToolStripMenuItem, AboutToolStripMenuItem, BuyProToolStripMenuItem, ActivateNowToolStripMenuItem})

        GroupBox1 = New GroupBox With {.Text = "Website", .Bounds = New Rectangle(10, 30, 455, 146)}
        Label5 = New Label With {.Text = "Source:"}
        local = New RadioButton With {.Text = "Local folder", .Checked = True}
        web = New RadioButton With {.Text = "Online website"}
        Label1 = New Label With {.Text = "Folder:"}
        TextBox1 = New TextBox With {.ReadOnly = True, .Width = 270}
        Button1 = New Button With {.Text = "Browse..."}
        Label3 = New Label With {.Text = "Address:"}
        TextBox3 = New TextBox With {.Enabled = False, .Width = 262}
        Button3 = New Button With {.Text = "Preview"}
        GroupBox2 = New GroupBox With {.Text = "Protocol", .Enabled = False, .Bounds = New Rectangle(8, 98, 200, 42)}
        http = New RadioButton With {.Text = "http://"}
        https = New RadioButton With {.Text = "https://", .Checked = True}
        Row(GroupBox1, 18, Label5, local, web)
        Row(GroupBox1, 44, Label1, TextBox1, Button1)
        Row(GroupBox1, 70, Label3, TextBox3, Button3)
        Row(GroupBox2, 15, http, https)
        GroupBox1.Controls.Add(GroupBox2)

        appinfo = New GroupBox With {.Text = "App", .Bounds = New Rectangle(10, 180, 455, 128)}
        Label12 = New Label With {.Text = "App name:"}
        TextBox8 = New TextBox With {.Width = 250}
        pname = New Label With {.Text = "Package name:"}
        TextBox5 = New TextBox With {.Text = "com", .Width = 60}
        Label11 = New Label With {.Text = "."}
        TextBox6 = New TextBox With {.Width = 110}
        dot = New Label With {.Text = "."}
        TextBox7 = New TextBox With {.Width = 110}
        Label13 = New Label With {.Text = "Version name, code:"}
        TextBox9 = New TextBox With {.Text = "1.0", .Width = 60}
        TextBox11 = New TextBox With {.Text = "1", .Width = 50}
        Label17 = New Label With {.Text = "Minimum Android:"}
        ComboBox3 = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 140}
        ComboBox3.Items.AddRange({"16 (Android 4.1)", "19 (Android 4.4)", "21 (Android 5.0)", "23 (Android 6.0)", "26 (Android 8.0)"})
        ComboBox3.SelectedIndex = 2
        PictureBox12 = New PictureBox With {.Size = New Size(22, 22)}
        Row(appinfo, 18, Label12, TextBox8)
        Row(appinfo, 44, pname, TextBox5, Label11, TextBox6, dot, TextBox7)
        Row(appinfo, 70, Label13, TextBox9, TextBox11)
        Row(appinfo, 96, Label17, ComboBox3, PictureBox12)

        GroupBox3 = New GroupBox With {.Text = "App icon", .Bounds = New Rectangle(10, 312, 455, 92)}
        Label2 = New Label With {.Text = "Square PNG:"}
        Button4 = New Button With {.Text = "Choose..."}
        PictureBox2 = New PictureBox With {.Size = New Size(64, 64)}
        PictureBox5 = New PictureBox With {.Size = New Size(48, 48)}
        PictureBox6 = New PictureBox With {.Size = New Size(40, 40)}
        PictureBox7 = New PictureBox With {.Size = New Size(32, 32)}
        PictureBox8 = New PictureBox With {.Size = New Size(24, 24)}
        PictureBox9 = New PictureBox With {.Size = New Size(16, 16)}
        Row(GroupBox3, 18, Label2, Button4, PictureBox2, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9)

        GroupBox5 = New GroupBox With {.Text = "Offline page", .Bounds = New Rectangle(10, 408, 455, 100)}
        Label10 = New Label With {.Text = "When the page can't load, show:"}
        RadioButton6 = New RadioButton With {.Text = "Built-in page", .Checked = True}
        RadioButton5 = New RadioButton With {.Text = "Nothing"}
        RadioButton4 = New RadioButton With {.Text = "My page:"}
        TextBox4 = New TextBox With {.ReadOnly = True, .Enabled = False, .Width = 280}
        Button5 = New Button With {.Text = "Browse...", .Enabled = False}
        Row(GroupBox5, 18, Label10)
        Row(GroupBox5, 42, RadioButton6, RadioButton5, RadioButton4)
        Row(GroupBox5, 68, TextBox4, Button5)

        TextBox2 = New TextBox With {.ReadOnly = True, .Width = 190}
        Button2 = New Button With {.Text = "Output folder..."}
        Button6 = New Button With {.Text = "Open folder"}
        PictureBox4 = New PictureBox With {.BackColor = Color.SteelBlue, .Size = New Size(150, 44)}
        PictureBox1 = New PictureBox With {.Size = New Size(100, 44)}
        Row(Me, 520, TextBox2, Button2, Button6)
        Row(Me, 552, PictureBox4, PictureBox1)

        GroupBox6 = New GroupBox With {.Text = "Splash screen", .Bounds = New Rectangle(475, 30, 455, 130)}
        Label15 = New Label With {.Text = "Splash screen:"}
        RadioButton7 = New RadioButton With {.Text = "Show"}
        RadioButton9 = New RadioButton With {.Text = "Hide", .Checked = True}
        splashgroup = New GroupBox With {.Enabled = False, .Bounds = New Rectangle(8, 42, 439, 40)}
        TextBox10 = New TextBox With {.ReadOnly = True, .Width = 250}
        Button7 = New Button With {.Text = "Choose..."}
        splashbox = New PictureBox With {.Size = New Size(24, 24)}
        playbox = New GroupBox With {.Enabled = False, .Bounds = New Rectangle(8, 84, 439, 40)}
        Label8 = New Label With {.Text = "Show for"}
        duration = New TextBox With {.Text = "3", .Width = 30}
        Label9 = New Label With {.Text = "seconds"}
        PictureBox13 = New PictureBox With {.BackColor = Color.SeaGreen, .Size = New Size(24, 24)}
        Row(GroupBox6, 18, Label15, RadioButton7, RadioButton9)
        Row(splashgroup, 11, TextBox10, Button7, splashbox)
        Row(playbox, 11, Label8, duration, Label9, PictureBox13)
        GroupBox6.Controls.AddRange({splashgroup, playbox})

        GroupBox4 = New GroupBox With {.Text = "Loading wheel", .Bounds = New Rectangle(475, 164, 455, 88)}
        Label4 = New Label With {.Text = "Loading wheel:"}
        RadioButton1 = New RadioButton With {.Text = "Show", .Checked = True}
        RadioButton3 = New RadioButton With {.Text = "Hide"}
        progressbox = New GroupBox With {.Bounds = New Rectangle(8, 42, 439, 40)}
        PictureBox10 = New PictureBox With {.BackColor = Color.Silver, .Size = New Size(20, 20)}
        ComboBox1 = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 110}
        ComboBox1.Items.AddRange({"Spinner", "Bar", "Custom GIF"})
        ComboBox1.SelectedIndex = 0
        PictureBox11 = New PictureBox With {.BackColor = Color.Silver, .Size = New Size(20, 20)}
        Button8 = New Button With {.Text = "Choose GIF...", .Enabled = False}
        wheelbox = New PictureBox With {.Size = New Size(24, 24), .Visible = False}
        Row(GroupBox4, 18, Label4, RadioButton1, RadioButton3)
        Row(progressbox, 11, PictureBox10, ComboBox1, PictureBox11, Button8, wheelbox)
        GroupBox4.Controls.Add(progressbox)

        metadata = New GroupBox With {.Text = "Display", .Bounds = New Rectangle(475, 256, 455, 100)}
        Label6 = New Label With {.Text = "Orientation:"}
        autorotate = New RadioButton With {.Text = "Auto-rotate", .Checked = True}
        portrait = New RadioButton With {.Text = "Portrait"}
        landscape = New RadioButton With {.Text = "Landscape"}
        titlecheck = New CheckBox With {.Text = "Title bar"}
        fullscreen = New CheckBox With {.Text = "Full screen"}
        zoomcheck = New CheckBox With {.Text = "Zoom buttons"}
        gesturezoom = New CheckBox With {.Text = "Pinch to zoom"}
        overviewmodecheck = New CheckBox With {.Text = "Fit page to screen"}
        wideviewcheck = New CheckBox With {.Text = "Wide viewport"}
        scrollcheck = New CheckBox With {.Text = "Scroll bars"}
        selectcheck = New CheckBox With {.Text = "Text selection"}
        Row(metadata, 18, Label6, autorotate, portrait, landscape)
        Row(metadata, 44, titlecheck, fullscreen, zoomcheck, gesturezoom)
        Row(metadata, 70, overviewmodecheck, wideviewcheck, scrollcheck, selectcheck)

        GroupBox7 = New GroupBox With {.Text = "Behaviour", .Bounds = New Rectangle(475, 360, 455, 126)}
        Label18 = New Label With {.Text = "Back button:"}
        exitmode0 = New RadioButton With {.Text = "Goes back", .Checked = True}
        exitmode2 = New RadioButton With {.Text = "Exits the app"}
        confexitcheck = New CheckBox With {.Text = "Confirm exit"}
        extlinkcheck = New CheckBox With {.Text = "Other sites in the browser"}
        longclickcheck = New CheckBox With {.Text = "Long press"}
        formdatacheck = New CheckBox With {.Text = "Remember form data"}
        flashcheck = New CheckBox With {.Text = "Plug-ins"}
        gpsPromptCheck = New CheckBox With {.Text = "Location (GPS)"}
        Label14 = New Label With {.Text = "Share text:"}
        sharetext = New TextBox With {.Width = 340}
        Row(GroupBox7, 18, Label18, exitmode0, exitmode2)
        Row(GroupBox7, 44, confexitcheck, extlinkcheck, longclickcheck)
        Row(GroupBox7, 70, formdatacheck, flashcheck, gpsPromptCheck)
        Row(GroupBox7, 96, Label14, sharetext)

        GroupBox13 = New GroupBox With {.Text = "Cache", .Bounds = New Rectangle(475, 490, 455, 46)}
        Label16 = New Label With {.Text = "Cache:"}
        highcache = New RadioButton With {.Text = "High"}
        defaultcache = New RadioButton With {.Text = "Default", .Checked = True}
        nocache = New RadioButton With {.Text = "None"}
        Row(GroupBox13, 16, Label16, highcache, defaultcache, nocache)

        adbox = New GroupBox With {.Text = "Ads", .Bounds = New Rectangle(475, 540, 224, 74)}
        RadioButton14 = New RadioButton With {.Text = "No ads", .Checked = True}
        RadioButton15 = New RadioButton With {.Text = "AdMob"}
        Button9 = New Button With {.Text = "Ad unit ID..."}
        PictureBox3 = New PictureBox With {.Size = New Size(22, 22)}
        Row(adbox, 18, RadioButton14, RadioButton15)
        Row(adbox, 44, Button9, PictureBox3)

        pushbox = New GroupBox With {.Text = "Push notifications", .Bounds = New Rectangle(706, 540, 224, 74)}
        pushbtn0 = New RadioButton With {.Text = "Off", .Checked = True}
        pushbtn1 = New RadioButton With {.Text = "On"}
        pushconfbtn = New Button With {.Text = "Configure..."}
        pushproicon = New PictureBox With {.BackColor = Color.Gold, .Size = New Size(22, 22)}
        Row(pushbox, 18, pushbtn0, pushbtn1)
        Row(pushbox, 44, pushconfbtn, pushproicon)

        For Each p In {PictureBox2, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9, splashbox, wheelbox}
            p.SizeMode = PictureBoxSizeMode.Zoom
            p.BorderStyle = BorderStyle.FixedSingle
        Next
        For Each p In {PictureBox4, PictureBox13, PictureBox10, PictureBox11, pushproicon}
            p.Cursor = Cursors.Hand
        Next
        Controls.AddRange({MenuStrip1, GroupBox1, appinfo, GroupBox3, GroupBox5, GroupBox6, GroupBox4, metadata, GroupBox7, GroupBox13, adbox, pushbox})
        MainMenuStrip = MenuStrip1
        ClientSize = New Size(940, 622)
        Text = "AppSingletons"
    End Sub

    'Puts a row of controls side by side at height y of a container; labels and buttons size to their text.
    Private Sub Row(box As Control, y As Integer, ParamArray cs As Control())
        Dim x = 8
        For Each c In cs
            If TypeOf c Is Label OrElse TypeOf c Is ButtonBase Then c.AutoSize = True : c.Size = c.PreferredSize
            c.Location = New Point(x, y + If(TypeOf c Is Label, 3, 0))
            box.Controls.Add(c)
            x += c.Width + 6
        Next
    End Sub
End Class

Partial Public NotInheritable Class MainForm
    ''' <summary>
    ''' InitializeComponent must run first, because it creates the controls these handlers attach
    ''' to; attaching before it would throw on a Nothing field.
    ''' </summary>
    Public Sub New() 'start constructor'
        InitializeComponent() 'initialize components'
        AddHandler Me.FormClosing, AddressOf MainForm_FormClosing
        ' Load is raised after the constructor returns, when the form is first shown, so attaching
        ' it here is early enough.
        AddHandler Me.Load, AddressOf MainForm_Load
        AddHandler Button1.Click, AddressOf Button1_Click
        AddHandler Button2.Click, AddressOf Button2_Click
        ' CheckedChanged fires both on the radio button being checked and on the one being
        ' unchecked, and also when Checked is set from code.
        AddHandler RadioButton1.CheckedChanged, AddressOf RadioButton1_CheckedChanged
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
    End Sub 'end constructor'
End Class

''' <summary>
''' Windows form that gathers dashboard settings from combo boxes, text boxes, numeric spinners and
''' ten controller-button toggles, then writes them as a sectioned text file named evox.ini. The
''' shared field buttons counts how many toggles are checked. Each toggle's Click handler holds that
''' count at 4 or below. The ComboBox11 choice (written under the IGR keys) and the save button both
''' refuse to go on while the count is under 4. Form1_Load seeds the count and every combo's default
''' index, which raises the ComboBox4 and ComboBox11 change handlers whenever an index actually
''' changes. Path text flows from TextBox3 into TextBox4 on every edit, and the ComboBox4 choice
''' rewrites the first character of all three path boxes before Button1 copies them into the file.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public title_data As New ArrayList
    Public cmd_data As New ArrayList
    Public type_data As New ArrayList
    Public locked As Integer
    ''' <summary>
    ''' Number of IGR button toggles currently counted as checked. It starts at 4 in Form1_Load, and
    ''' each toggle's Click handler moves it up or down by one, never letting a click push it past
    ''' 4. ComboBox11's "No" branch and Button1 both reject the action while it is below 4.
    ''' </summary>
    Public buttons As Integer

    ''' <summary>
    ''' Calls the base Form constructor, then InitializeComponent creates the designer controls.
    ''' Every control the handlers below read or set exists only after that call, so nothing that
    ''' touches a control may run before it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub StatusBar1_PanelClick(ByVal sender As Object, ByVal e As System.Windows.Forms.StatusBarPanelClickEventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        locked = 1
        ' buttons is assigned before the combo indexes on purpose. Setting
        ' ComboBox11.SelectedIndex below runs ComboBox11_SelectedIndexChanged_1, and if that index
        ' selects "No" the handler checks this count and would show the error box and force "Yes"
        ' were it still 0.
        buttons = 4
        ' Each default is chosen by position in the combo's designer item list, not by text.
        ' Reordering or inserting items in a combo therefore changes which default appears here
        ' and which value Button1 later writes to evox.ini.
        ComboBox1.SelectedIndex = 1
        ComboBox2.SelectedIndex = 1
        ComboBox3.SelectedIndex = 0
        ' Setting ComboBox4's index raises its SelectedIndexChanged handler when the index
        ' changes, which rewrites the leading drive letter of TextBox2, TextBox3 and TextBox4 to
        ' match the default entry.
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0
        ComboBox7.SelectedIndex = 1
        ComboBox8.SelectedIndex = 0
        ComboBox9.SelectedIndex = 0
        ComboBox10.SelectedIndex = 0
        ' ComboBox11 is the combo whose handler enables or disables the ten button toggles, so its
        ' default here also decides whether those toggles start out usable.
        ComboBox11.SelectedIndex = 1
        ComboBox12.SelectedIndex = 0
        ComboBox13.SelectedIndex = 1
        ComboBox14.SelectedIndex = 0
        ComboBox15.SelectedIndex = 0
        ComboBox16.SelectedIndex = 1
        ComboBox17.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Swaps the first character of the three path boxes between "e" and "f" according to the
    ''' Use F drive choice. Only the exact text "No" takes the "e" branch; any other text gives "f".
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' tmp holds a copy of each box's text, because the Mid$ statement edits a string variable
        ' in place and the result then has to be assigned back to the control.
        Dim tmp As String
        If ComboBox4.Text = "No" Then


            tmp = TextBox2.Text
            ' The Mid$ statement overwrites one character at position 1 and keeps the length, so
            ' "f:\Games" becomes "e:\Games". The empty check leaves a blank box untouched, since
            ' it has no first character to replace.
            If tmp <> "" Then Mid$(tmp, 1, 1) = "e" 'Add in an "e" so it will be disabled 
            TextBox2.Text = tmp

            ' Assigning TextBox3 raises TextBox3_TextChanged when the text actually changes, and
            ' that handler rebuilds TextBox4 from TextBox3 plus the DVD suffix. TextBox4 therefore
            ' usually carries the new letter already when it is read next, and the edit below
            ' re-applies the same letter.
            tmp = TextBox3.Text
            If tmp <> "" Then Mid$(tmp, 1, 1) = "e" 'Add in an "e" so it will be disabled 
            TextBox3.Text = tmp

            tmp = TextBox4.Text
            If tmp <> "" Then Mid$(tmp, 1, 1) = "e" 'Add in an "e" so it will be disabled 
            TextBox4.Text = tmp
            ' Exit Sub keeps the "f" block below from running and turning the letters just written
            ' back to "f".
            Exit Sub
        End If

        ' Same three edits as the "No" branch, with "f" as the letter. The TextBox3 assignment
        ' again regenerates TextBox4 through its TextChanged handler before TextBox4 is read and
        ' edited.
        tmp = TextBox2.Text
        If tmp <> "" Then Mid$(tmp, 1, 1) = "f"
        TextBox2.Text = tmp

        tmp = TextBox3.Text
        If tmp <> "" Then Mid$(tmp, 1, 1) = "f"
        TextBox3.Text = tmp

        tmp = TextBox4.Text
        If tmp <> "" Then Mid$(tmp, 1, 1) = "f"
        TextBox4.Text = tmp
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub

    ''' <summary>
    ''' Keeps TextBox4 derived from TextBox3, so any edit to TextBox3 discards whatever was typed
    ''' directly into TextBox4. Example: TextBox3 "f:\Apps" gives TextBox4
    ''' "f:\Apps\dvdx\default.xbe", and an empty TextBox3 gives "\dvdx\default.xbe". Button1 writes
    ''' this value as DVDPlayer.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        TextBox4.Text = TextBox3.Text + "\dvdx\default.xbe"
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub title_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Menueditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    ''' <summary>
    ''' Builds evox.ini from the current control values in one pass, in this fixed section order:
    ''' Misc, IGR, Network, Clock, FTP, Telnet, RDTOOLS, BIOS, Skin_Original and Menu. Nothing is
    ''' opened or written unless at least four IGR buttons are counted.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With fewer than four buttons counted the save is refused. ComboBox11 is set to "Yes",
        ' and when that changes the selection its handler re-enables the ten toggles so more can
        ' be picked.
        If buttons < 4 Then
            MsgBox("Select 4 buttons!", MsgBoxStyle.Critical, "Error")
            ComboBox11.Text = "Yes"
        Else

            Dim NL As String = vbCrLf ' New Line
            ' File number 1 is the handle that every Print below writes to and that FileClose
            ' releases. OpenMode.Output creates the file or truncates an existing one, and the
            ' bare name resolves against the process's current directory, not the executable's
            ' folder.
            FileOpen(1, "evox.ini", OpenMode.Output)

            ' Print writes text with no line terminator, so each call supplies its own NL. Chr(9)
            ' is a tab between key and "=", and shorter keys such as IGR, Ip and DNS1 get two tabs
            ' instead of one.
            Print(1, "[Misc]" + NL + NL) 'Add in []
            Print(1, "AutoLaunchGames" + Chr(9) + "= " + ComboBox1.Text + NL)
            Print(1, "AutoLaunchDVD" + Chr(9) + "= " + ComboBox2.Text + NL)
            ' Path values are wrapped in Chr(34) double quotes. TextBox4 already ends in the
            ' "\dvdx\default.xbe" suffix added by TextBox3_TextChanged, so the suffix is not
            ' appended here.
            Print(1, "DVDPlayer" + Chr(9) + "= " + Chr(34) + TextBox4.Text + Chr(34) + NL)
            Print(1, "AutoLaunchAudio" + Chr(9) + "= " + ComboBox3.Text + NL)
            Print(1, "AudioPlayer" + Chr(9) + "= " + Chr(34) + TextBox1.Text + Chr(34) + NL)
            Print(1, "MSDashBoard" + Chr(9) + "= " + Chr(34) + TextBox1.Text + Chr(34) + NL)
            Print(1, "UseFDrive" + Chr(9) + "= " + ComboBox4.Text + NL)
            Print(1, "SkinName" + Chr(9) + "= " + TextBox5.Text + NL)
            ' The ComboBox11 value is written here and again in the FTP and RDTOOLS sections, so
            ' the three IGR keys always carry the same text.
            Print(1, "IGR" + Chr(9) + Chr(9) + "= " + ComboBox11.Text + NL)
            Print(1, "UseItems" + Chr(9) + "= " + ComboBox15.Text + NL)
            ' CStr turns the Decimal Value of the spinner into text, e.g. a value of 5 is written
            ' as "ScreenSaver<tab>= 5".
            Print(1, "ScreenSaver" + Chr(9) + "= " + CStr(NumericUpDown1.Value) + NL)
            ' Only the exact text "Celsius" writes "No"; any other unit text, including a blank
            ' one, writes "Fahrenheit = Yes". This line ends without NL, so the ShadeLevel print
            ' starts with NL to finish it.
            If ComboBox14.Text = "Celsius" Then
                Print(1, "Fahrenheit" + Chr(9) + "= No")
            Else
                Print(1, "Fahrenheit" + Chr(9) + "= Yes")
            End If
            Print(1, NL + "ShadeLevel" + Chr(9) + "= " + CStr(NumericUpDown2.Value) + NL + NL)

            ' In the IGR block each key line starts with NL instead of ending with one. The line
            ' after "[IGR]" is therefore blank, and the last button line is closed by the NL pair
            ' that opens [Network].
            Print(1, "[IGR]" + NL) 'Add in []
            ' Each of the ten toggles maps to one Yes/No key in a fixed order, whatever the count.
            ' The four-button rule was already enforced before the file was opened, so no check is
            ' repeated here.
            If start.Checked Then
                Print(1, NL + "Start_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "Start_Button" + Chr(9) + "= No")
            End If

            If back.Checked Then
                Print(1, NL + "Back_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "Back_Button" + Chr(9) + "= No")
            End If

            If ltrig.Checked Then
                Print(1, NL + "L_Trig" + Chr(9) + Chr(9) + "= Yes")
            Else
                Print(1, NL + "L_Trig" + Chr(9) + Chr(9) + "= No")
            End If

            If rtrig.Checked Then
                Print(1, NL + "R_Trig" + Chr(9) + Chr(9) + "= Yes")
            Else
                Print(1, NL + "R_Trig" + Chr(9) + Chr(9) + "= No")
            End If

            If white.Checked Then
                Print(1, NL + "White_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "White_Button" + Chr(9) + "= No")
            End If

            If black.Checked Then
                Print(1, NL + "Black_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "Black_Button" + Chr(9) + "= No")
            End If

            If A.Checked Then
                Print(1, NL + "A_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "A_Button" + Chr(9) + "= No")
            End If

            If B.Checked Then
                Print(1, NL + "B_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "B_Button" + Chr(9) + "= No")
            End If

            If X.Checked Then
                Print(1, NL + "X_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "X_Button" + Chr(9) + "= No")
            End If

            If Y.Checked Then
                Print(1, NL + "Y_Button" + Chr(9) + "= Yes")
            Else
                Print(1, NL + "Y_Button" + Chr(9) + "= No")
            End If

            ' The first NL ends the Y_Button line and the second leaves a blank line above the
            ' [Network] header, matching the spacing of the other sections.
            Print(1, NL + NL + "[Network]" + NL + NL) 'Add in []

            Print(1, "SetupNetwork" + Chr(9) + "= " + ComboBox5.Text + NL)
            Print(1, "StaticIP" + Chr(9) + "= " + ComboBox6.Text + NL)
            ' The address fields TextBox6 through TextBox10 are copied exactly as typed, without
            ' quotes, so any spaces or text in them appear unchanged after the "=".
            Print(1, "Ip" + Chr(9) + Chr(9) + "= " + TextBox6.Text + NL)
            Print(1, "Subnetmask" + Chr(9) + "= " + TextBox7.Text + NL)
            Print(1, "Defaultgateway" + Chr(9) + "= " + TextBox8.Text + NL)
            Print(1, "DNS1" + Chr(9) + Chr(9) + "= " + TextBox9.Text + NL)
            Print(1, "DNS2" + Chr(9) + Chr(9) + "= " + TextBox10.Text + NL)
            Print(1, "SkipIfNoLink" + Chr(9) + "= " + ComboBox16.Text + NL)
            ' The double NL after the last key of each section leaves one blank line before the
            ' next header, the same pattern used for Clock, FTP, Telnet and RDTOOLS.
            Print(1, "SetupDelay" + Chr(9) + "= " + CStr(NumericUpDown3.Value) + NL + NL)

            Print(1, "[Clock]" + NL + NL) 'Add in []
            Print(1, "JumpToMsDash" + Chr(9) + "= " + ComboBox7.Text + NL)
            Print(1, "JumpIfNoLink" + Chr(9) + "= " + ComboBox8.Text + NL)
            Print(1, "Use24" + Chr(9) + Chr(9) + "= " + ComboBox12.Text + NL)
            Print(1, "SNTP_Server" + Chr(9) + "= " + TextBox11.Text + NL)
            Print(1, "SwapDate" + Chr(9) + "= " + ComboBox13.Text + NL + NL)

            Print(1, "[FTP]" + NL + NL) 'Add in []
            Print(1, "Enable" + Chr(9) + Chr(9) + "= " + ComboBox9.Text + NL)
            ' The password is written unquoted and exactly as typed in TextBox12.
            Print(1, "Password" + Chr(9) + "= " + TextBox12.Text + NL)
            Print(1, "IGR" + Chr(9) + Chr(9) + "= " + ComboBox11.Text + NL + NL)

            Print(1, "[Telnet]" + NL + NL) 'Add in []
            Print(1, "Enable" + Chr(9) + Chr(9) + "= " + ComboBox17.Text + NL + NL)

            Print(1, "[RDTOOLS]" + NL + NL) 'Add in []
            Print(1, "Enable" + Chr(9) + Chr(9) + "= " + ComboBox10.Text + NL)
            Print(1, "Name" + Chr(9) + Chr(9) + "= " + TextBox13.Text + NL)
            Print(1, "IGR" + Chr(9) + Chr(9) + "= " + ComboBox11.Text + NL + NL)

            ' The BIOS section is fixed text. Its ROM and Flash lists and the Current value are
            ' not taken from any control and are written the same on every save. Lone "#" lines
            ' bracket the ROM list.
            Print(1, "[BIOS]" + NL + NL + "#" + NL) 'Add in []
            ' Each ROM line is a quoted label, a comma and a hex value. Some labels share the same
            ' hex value, and the lines are written in exactly the order listed here.
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err greyblack" + Chr(34) + ",0xf8ea175f240103b40a9012b75c2090b2" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err greyblack noani" + Chr(34) + ",0x9b451a9d461032502af5f6c80273f15a" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err noani purple" + Chr(34) + ",0xfbdc76f603fb02bb72f0c7d7f6fbda04" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err orange" + Chr(34) + ",0x1643553d1b7e3e0df44168ca3d921eb9" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err orange2" + Chr(34) + ",0x21f7fde45eef3a3ded4cea1df356f324" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err orange2 noani" + Chr(34) + ",0x172bcb1cf9d2321a0b11ef90667f40ab" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err orange noani" + Chr(34) + ",0x7b8911066591b9bfcb83d020dfc010bb" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err purple" + Chr(34) + ",0x1233c919bd2727c2ff4e6bb6f962fb78" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err redblue" + Chr(34) + ",0x30f54976e4d0bf9f4209d2abf6bc7fa5" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err redblue noani" + Chr(34) + ",0x658916109e8ab9ed3d3cf5f241c58b21" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err white" + Chr(34) + ",0xb9a041e73582be89412ce9c3be0dc1b3" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 1.0 err white noani" + Chr(34) + ",0xb479f510fbd88167d7e47ced230b41a9" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 err purpleorange" + Chr(34) + ",0x6b76f248de4656ed32f401f6141f8a9c" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 err purpleorange f" + Chr(34) + ",0x1264a52daa0e86466371370fd0790983" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 err purpleorange noani" + Chr(34) + ",0x56347f13fdacc2bfd233cfeb57885b72" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 err whitered" + Chr(34) + ",0xedc808af34f8594fbcfad20dc2dd79e9" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 err whitered noani" + Chr(34) + ",0xeacb9df2b9c1222e06dfe6d5c94655f0" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 xbox1.0 err blue 256k" + Chr(34) + ",0x2108e89c8af9dc599e968e36278731af" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 xbox1.0 err noani 256k" + Chr(34) + ",0xf2f8c4e3fc29c847b0050a829832da0b" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 xbox1.0 err noani blue 256k" + Chr(34) + ",0x6f4e270ab1056a85d58377b9510a3eab" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 xbox1.0 err noani red 256k" + Chr(34) + ",0x2321ea1b81934015855ebe89e0b7600c" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 xbox1.0 err red 256k" + Chr(34) + ",0x20433436b4718d75c4999489d34d4802" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974" + Chr(34) + ",0x24bff933c4ee6178040ab4b4daf6c6a8" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 blue" + Chr(34) + ",0xdefc13e707ae004def6faef030bf6fed" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 blue e" + Chr(34) + ",0x3f350289c2ef5fce2576b4b3af215a7c" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 blue f" + Chr(34) + ",0xbc30074e1676a9a21afd75f761bd7301" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 blue nologo" + Chr(34) + ",0x1a0c398cd2df743ee0431c620a228fe0" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 blue nologo e" + Chr(34) + ",0x33e34aef14bacbb7da9b6af54dd5d299" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 blue nologo f" + Chr(34) + ",0x38cdf647e913ab48c18c083e4772d4a5" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 MultiVer 256k" + Chr(34) + ",0x24bff933c4ee6178040ab4b4daf6c6a8" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 MultiVer noani blue nologo e" + Chr(34) + ",0x6a302e9de90d210662879f3a2b7535d5" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 MultiVer noani f" + Chr(34) + ",0x5b812ddc682fdd464b8a60fca775d872" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 noani" + Chr(34) + ",0x31afdc9df4577272f7006be1634fffc5" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 noani blue" + Chr(34) + ",0xaa5fe4306525b8e951fbe0069022572e" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 noani blue e" + Chr(34) + ",0xa3f571a3e0c6c5a60a2812c42a30f64d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 noani blue f" + Chr(34) + ",0xcbd70e3bcbf64305ccb8b2ee7ef362a7" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 noani blue nologo" + Chr(34) + ",0xd87090c540b74bad1e1de6fc552b3ec2" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 noani e" + Chr(34) + ",0x7211257fe524c66b1f748d10aeb920d8" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 noani f" + Chr(34) + ",0x5b812ddc682fdd464b8a60fca775d872" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 red" + Chr(34) + ",0x475fde28d0aaeada9ebf932ce2c4beb9" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 red e" + Chr(34) + ",0xe9f956274eaf50027984dbaeeeed4481" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 red f" + Chr(34) + ",0x81f8db8d8c33cf15c1951b4c54aa1c23" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 red nologo" + Chr(34) + ",0x2c968b5d7cb8301aaa8a3fff0bb3c716" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 red nologo e" + Chr(34) + ",0x264ce8a8e2fb47e9e7e007c8bf773e07" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4974 red nologo f" + Chr(34) + ",0x6797f132dd392553e7e5c7e191994a3d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4975 256KB" + Chr(34) + ",0xFD4332F1A9973EB52CA196C70E35ECE0" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4975 512KB" + Chr(34) + ",0x131C4CD30F54B4C3D81CB6277F697735" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4975 1MB" + Chr(34) + ",0xE0B3933D0D29580CCEB2ED9D91861DBD" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4976 256KB" + Chr(34) + ",0xfa871654c7e7fd0432dd6a388580e201" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4976 1MB" + Chr(34) + ",0x260da6955d9adc38caef1d451b344812" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 v1 4973 XMAS err noani 1MB" + Chr(34) + ",0x6f361492a12711a5dfa817907aad72a4" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 v1 4973 XMAS err noani 256k" + Chr(34) + ",0x7c461eb216db48672e0675daf564ae6e" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 v1 4973 XMAS err noani 512k" + Chr(34) + ",0xf51151c8206d9545f57bb2de8e895d18" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 xbox1.0 256k" + Chr(34) + ",0x7137c693e67554b92873d3ec5cdbb1d8" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 4973 xbox1.1 256k" + Chr(34) + ",0xb4f9a0c9f363c49751268ed0bd4126e4" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 xbox1.0 1mb" + Chr(34) + ",0x18ae3a651037c6ac8a7bb19497193c57" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 xbox1.0 256k" + Chr(34) + ",0x94928743972d443385721e5b92e5f7fb" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 xbox1.1 1mb" + Chr(34) + ",0xf6e885e88590c9aa625e3ca5f0744390" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 xbox1.1 256k" + Chr(34) + ",0xa154577a223e2de097195dae062a4f10" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 xbox1.1 4x256k" + Chr(34) + ",0xc92a29a5db0d7d43abe1ee750b35184b" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 xbox1.1 512k" + Chr(34) + ",0x4fc144f5395dc3e59ef984a681c740ee" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "X2 xbox1.1 512k" + Chr(34) + ",0xbce442c9340aeb7a82697cd3f176c8ff" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Complex 4627 v1.02 Debug" + Chr(34) + ",0x70d6f0b58d5a7eb84611b76225ad4e08" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Complex 4627 v1.02" + Chr(34) + ",0x70b54e6cd91f59d4932e7ed776f9267e" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EliteX version 1.0 4034" + Chr(34) + ",0xf20cd7574bb4b2a69810b2e9f766a90d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EliteX version 1.1 beta 4034" + Chr(34) + ",0xf20cd7574bb4b2a69810b2e9f766a90d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EliteX version 1.1 final 4034" + Chr(34) + ",0xf20cd7574bb4b2a69810b2e9f766a90d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.0" + Chr(34) + ",0x76fd88337b8d8c1f116f85f3984b98b6" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.1" + Chr(34) + ",0x99487615bb30670cb65993388fcf2a63" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.2 No Logo" + Chr(34) + ",0x220ade778785cfc3c98bb5ea8bbd8608" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.2" + Chr(34) + ",0x220ade778785cfc3c98bb5ea8bbd8608" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX v2.3 Fast Animation" + Chr(34) + ",0x220ade778785cfc3c98bb5ea8bbd8608" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX v2.3 No Animation" + Chr(34) + ",0x92bb4afbbcbf4cf7dc376418286a8930" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX v2.3 No Logo" + Chr(34) + ",0x855ef706e264351b056124cb538bdf56" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.3" + Chr(34) + ",0x220ade778785cfc3c98bb5ea8bbd8608" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX v2.4 No Animation" + Chr(34) + ",0xe3ce66b99957a92fdac40af951c3f1fd" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.4" + Chr(34) + ",0xe3ce66b99957a92fdac40af951c3f1fd" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.4.err.noani" + Chr(34) + ",0xe03c7af969933c821b4375e0d3db6022" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.4.err.noani.nologo" + Chr(34) + ",0xe0109f21892d475d1da1cbecc244c601" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.4.err.noani.nologo.ybox" + Chr(34) + ",0x3e66e6832bc2c5d19c0637aef00c7edd" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.4.err.noani.ybox" + Chr(34) + ",0xd4cc70976eae2d849627addc02997819" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.4.err.ybox" + Chr(34) + ",0x6b1ea5e0b1691c4e0b759ae26b4554a3" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5" + Chr(34) + ",0xe3ce66b99957a92fdac40af951c3f1fd" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.colormod.err" + Chr(34) + ",0x688497922d63af6385c8e37e1c19eada" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.colormod.err.evox" + Chr(34) + ",0x097c581438c69de515a346d19a9d9c41" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.colormod.err.noani" + Chr(34) + ",0xe1bf3d54a5f347c01645d4ca713568a6" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.colormod.err.noani.evox" + Chr(34) + ",0x48626499f85fbaf53a6dfe360f8cde2e" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.colormod.err.noani.ybox" + Chr(34) + ",0x8bc27c5cbe5810b9c6a53c9d95b1de14" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.colormod.err.ybox" + Chr(34) + ",0xffdccddf7ddcf0adb0c2fc70752bc7a1" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.err.noani.nologo" + Chr(34) + ",0x1abc74b2b154160ffee366a8479bf7b7" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.err.noani.nologo.ex" + Chr(34) + ",0xddf255f5d4f4f3912a419fe278116c2d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX V2.5.err.noani.nologo.yx" + Chr(34) + ",0x3f752e5381c9cc53d5df8c28f4d68f71" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX 2.6" + Chr(34) + ",0xdd3de3542bff7b36cdb0dbe078c27fbe" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX 3.6" + Chr(34) + ",0xcb73b4914bb6c70b66e21377989726a0" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX 3.6ef" + Chr(34) + ",0xf754767b388ce7a08bf57304e24c9ae9" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX D.6" + Chr(34) + ",0xc349c2b047a3d6c2de2e1c10185ecf86" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "EvoX D.6ef" + Chr(34) + ",0x74c6235497f474bf88b54b3fc52a20b2" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Xbox Original 3944" + Chr(34) + ",0x542c62cb976a4993c8c5027dff9638ce" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Xbox Original 4034" + Chr(34) + ",0xf20cd7574bb4b2a69810b2e9f766a90d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Pandora" + Chr(34) + ",0xc87a3fa22d7985b98689b1d9645c2822" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Bluecop 4627 Debug" + Chr(34) + ",0x844ff9e0fc7f7bd01ec5e75b10aece62" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX 4034" + Chr(34) + ",0xcf36ad116e2404aff022533b07b11004" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.0 Debug" + Chr(34) + ",0xfd1ac8ba0033df93e2da2a23009272e4" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.0" + Chr(34) + ",0x4132e24c64b7a8d4ea34ff448051e923" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.02 kina" + Chr(34) + ",0x84efef3ee91ac320dab4778881108938" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.03 Debug" + Chr(34) + ",0xb701b33bd1281e9541970ad9112161c6" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.03" + Chr(34) + ",0x21445c6f28fca7285b0f167ea770d1e5" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Linux v0.1 BL" + Chr(34) + ",0xa2146859548ea11d16f5c235aceb45e8" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Xbox Rec CD Debug" + Chr(34) + ",0x3dde2f4a0b772f6619f30c151339b8b7" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Xbox Rec CD Retail" + Chr(34) + ",0x0716573694b60111fe24b834c3531c9d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "E-X Final 4034" + Chr(34) + ",0xe78262e21ce24644415d96d9df6f64e4" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "E-X Beta 4034" + Chr(34) + ",0xf9ba842542d980cb3186fa6ec55f9909" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "E-X Beta2 4034" + Chr(34) + ",0x563830d746868117d5ad57aa67203ca2" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.02 Debug" + Chr(34) + ",0x8e5c811ccc3c6875fd90c4d0ed6a8abf" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX 1.02 Debug no ani" + Chr(34) + ",0xac65f68f2706235a578fe1c5fb1e41b1" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.02" + Chr(34) + ",0x70b54e6cd91f59d4932e7ed776f9267e" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.02 no logo" + Chr(34) + ",0xa993fcc9d41fae1c7ab7759077cc77bf" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX v1.02 no ani" + Chr(34) + ",0x3621fe90ed6438dfa9e57897b0631e2d" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "CPX 4034" + Chr(34) + ",0xcf36ad116e2404aff022533b07b11004" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Trapflags v1" + Chr(34) + ",0x80ee2cfbf7af617bb42256b572ac6640" + NL)
            Print(1, "ROM" + Chr(9) + Chr(9) + "= " + Chr(34) + "Trapflags v2" + Chr(34) + ",0xaee3aea34ac62c823a165db632a22709" + NL + "#" + NL)

            ' Each Flash line carries a hex id, a quoted chip label and a hex size. The last two
            ' are printed with a leading "#", the same marker used for the comment lines in the
            ' skin section.
            Print(1, "Flash" + Chr(9) + Chr(9) + "= 0x01d5," + Chr(34) + "AMD - Am29F080B" + Chr(34) + ",0x100000" + NL)
            Print(1, "Flash" + Chr(9) + Chr(9) + "= 0x04d5," + Chr(34) + "FUJITSU - MBM29F080A" + Chr(34) + ",0x100000" + NL)
            Print(1, "Flash" + Chr(9) + Chr(9) + "= 0xadd5," + Chr(34) + "Hynix - HY29F080" + Chr(34) + ",0x100000" + NL)
            Print(1, "Flash" + Chr(9) + Chr(9) + "= 0x20f1," + Chr(34) + "ST - M29F080A" + Chr(34) + ",0x100000" + NL)
            Print(1, "Flash" + Chr(9) + Chr(9) + "= 0xbf61," + Chr(34) + "SST - 49LF020" + Chr(34) + ",0x40000" + NL)
            Print(1, "Flash" + Chr(9) + Chr(9) + "= 0x015b," + Chr(34) + "AMD - Am29LV800B" + Chr(34) + ",0x100000" + NL)
            Print(1, "Flash" + Chr(9) + Chr(9) + "= 0x01da," + Chr(34) + "AMD - Am29LV800B" + Chr(34) + ",0x100000" + NL)
            Print(1, "#Flash" + Chr(9) + Chr(9) + "= 0x89a6," + Chr(34) + "SHARP - LH28F008SCT" + Chr(34) + ",0x100000,0x20,0xd0,0x10" + NL)
            Print(1, "#Flash" + Chr(9) + Chr(9) + "= 0x378c," + Chr(34) + "AMIC - A29002" + Chr(34) + ",0x40000" + NL)

            ' Current is a fixed literal, and its double NL leaves a blank line before the skin
            ' header.
            Print(1, "Current" + Chr(9) + Chr(9) + "= 0x5aec431e5fefb8cf420dfb29fa0b1ddb" + NL + NL)
            Print(1, "[Skin_Original]" + NL + NL) 'Add in []

            ' The "#" block lists placeholder tags. The Text lines below use some of them, such as
            ' <Time>, <Temp1>, <Temp2>, <CD>, <Name>, <Version> and <RDName>, inside their quoted
            ' strings, with <CrLf> breaking lines within one entry.
            Print(1, "#" + NL + "# <Time>   =" + NL)
            Print(1, "# <IP>     =" + NL)
            Print(1, "# <Name>" + NL)
            Print(1, "# <Version>" + NL)
            Print(1, "# <CD>" + NL)
            Print(1, "# <BIOSVer>" + NL)
            Print(1, "# <KernelVer>" + NL)
            Print(1, "# <RDName>" + NL)
            Print(1, "# <Temp1>" + NL)
            Print(1, "# <Temp2>" + NL)
            Print(1, "# <SpaceC>" + NL)
            Print(1, "# <SpaceE>" + NL)
            Print(1, "# <SpaceF>" + NL)
            Print(1, "# <SpaceX>" + NL)
            Print(1, "# <SpaceY>" + NL)
            Print(1, "# <SpaceZ>" + NL + "#" + NL)
            ' Text lines come in pairs with the same string. The second is offset by -2
            ' horizontally and +2 vertically and has a different colour value, e.g. 30,37 followed
            ' by 28,39, and 620,420 followed by 618,422.
            Print(1, "Text" + Chr(9) + "=       30,37,0.5,0x000000,0," + Chr(34) + "<Time><CrLf>MB Temp <Temp1><CrLf>CPU <Temp2>" + Chr(34) + NL)
            Print(1, "Text" + Chr(9) + "=       28,39,0.5,0x808080,0," + Chr(34) + "<Time><CrLf>MB Temp <Temp1><CrLf>CPU <Temp2>" + Chr(34) + NL)
            Print(1, "Text" + Chr(9) + "=       620,420,0.5,0x000000,1," + Chr(34) + "<Name> V<Version>" + Chr(34) + NL)
            Print(1, "Text" + Chr(9) + "=       618,422,0.5,0x808080,1," + Chr(34) + "<Name> V<Version>" + Chr(34) + NL)
            Print(1, "Text" + Chr(9) + "=       620,37,0.5,0x000000,1," + Chr(34) + "<CD>" + Chr(34) + NL)
            Print(1, "Text" + Chr(9) + "=       618,39,0.5,0x808080,1," + Chr(34) + "<CD>" + Chr(34) + NL)
            Print(1, "Text" + Chr(9) + "=       30,420,0.5,0x000000,0," + Chr(34) + "RD Name : <RDName>" + Chr(34) + NL)
            Print(1, "Text" + Chr(9) + "=       28,422,0.5,0x808080,0," + Chr(34) + "RD Name : <RDName>" + Chr(34) + NL)

            ' One Print ends the skin section with LogoType and opens the [Menu] header, followed
            ' by a blank line.
            Print(1, "LogoType=" + Chr(9) + "    0" + NL + NL + "[Menu]" + NL + NL) 'Add in []

            ' The Menu section is a brace-delimited tree. Root holds four items plus the System
            ' and Launch menu subsections, and Launch menu nests Games and Applications. Every "{"
            ' printed below has a matching "}", so adding an item or section means keeping that
            ' pairing intact.
            Print(1, "Section " + Chr(34) + "Root" + Chr(34) + NL + "{" + NL)

            Print(1, Chr(9) + "Item " + Chr(34) + "Launch DVD" + Chr(34) + "," + "ID_Launch_DVD" + NL)

            Print(1, Chr(9) + "Item " + Chr(34) + "MS Dashboard" + Chr(34) + "," + "ID_MS_Dash" + NL)

            Print(1, Chr(9) + "Item " + Chr(34) + "Reboot" + Chr(34) + "," + "ID_Quick_Reboot" + NL)

            Print(1, Chr(9) + "Item " + Chr(34) + "Power Off" + Chr(34) + "," + "ID_Power_Off" + NL)

            Print(1, Chr(9) + "Section " + Chr(34) + "System" + Chr(34) + NL)

            Print(1, Chr(9) + "{" + NL)

            Print(1, Chr(9) + Chr(9) + "Item " + Chr(34) + "Settings" + Chr(34) + "," + "ID_Settings" + NL)

            Print(1, Chr(9) + Chr(9) + "Item " + Chr(34) + "Flash BIOS" + Chr(34) + "," + "ID_Flash_Bios" + NL)

            Print(1, Chr(9) + Chr(9) + "Item " + Chr(34) + "Backup" + Chr(34) + "," + "ID_Backup" + NL)

            Print(1, Chr(9) + Chr(9) + "Item " + Chr(34) + "Skins" + Chr(34) + "," + "ID_Skins" + NL)

            Print(1, Chr(9) + "}" + NL)

            Print(1, Chr(9) + "Section " + Chr(34) + "Launch menu" + Chr(34) + NL)

            Print(1, Chr(9) + "{" + NL)

            Print(1, " " + Chr(9) + Chr(9) + "Section " + Chr(34) + "Games" + Chr(34) + NL)

            Print(1, Chr(9) + Chr(9) + "{" + NL)

            ' TextBox2 supplies the Games scan path and TextBox3 the Applications scan path, both
            ' quoted. These are the boxes whose drive letter ComboBox4 rewrites, and each is
            ' followed by SortAll inside the same braces.
            Print(1, Chr(9) + Chr(9) + Chr(9) + "AutoAddItem " + Chr(34) + TextBox2.Text + Chr(34) + NL)

            Print(1, Chr(9) + Chr(9) + Chr(9) + "SortAll" + NL)

            Print(1, Chr(9) + Chr(9) + "}" + NL)

            Print(1, Chr(9) + Chr(9) + "Section " + Chr(34) + "Applications" + Chr(34) + NL)

            Print(1, Chr(9) + Chr(9) + "{" + NL)

            Print(1, " " + Chr(9) + Chr(9) + Chr(9) + "AutoAddItem " + Chr(34) + TextBox3.Text + Chr(34) + NL)

            Print(1, Chr(9) + Chr(9) + Chr(9) + "SortAll" + NL)

            Print(1, Chr(9) + Chr(9) + "}" + NL)

            ' Closes Launch menu and then Root, the last two braces still open, and ends the file
            ' with a blank line.
            Print(1, Chr(9) + "}" + NL + "}" + NL + NL)

            ' FileClose releases file number 1 so the text is flushed. The confirmation box is
            ' shown only after the file has been closed.
            FileClose(1)

            MsgBox("Configuration file created!", MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub FTPup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enables or disables all ten button toggles according to the ComboBox11 choice. Text other
    ''' than "Yes" or "No" matches neither Case and leaves the toggles as they are.
    ''' </summary>
    Private Sub ComboBox11_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        Select Case ComboBox11.Text

            Case "Yes"
                start.Enabled = True
                back.Enabled = True
                ltrig.Enabled = True
                rtrig.Enabled = True
                black.Enabled = True
                white.Enabled = True
                Y.Enabled = True
                X.Enabled = True
                B.Enabled = True
                A.Enabled = True

            ' Turning IGR off is refused while fewer than four buttons are counted. The box is
            ' reset to "Yes" and the handler exits before disabling anything, so the toggles stay
            ' usable for finishing the selection.
            Case "No"
                If buttons < 4 Then
                    MsgBox("Select 4 buttons!", MsgBoxStyle.Critical, "Error")
                    ComboBox11.Text = "Yes"
                    Exit Sub
                End If
                start.Enabled = False
                back.Enabled = False
                ltrig.Enabled = False
                rtrig.Enabled = False
                black.Enabled = False
                white.Enabled = False
                Y.Enabled = False
                X.Enabled = False
                B.Enabled = False
                A.Enabled = False

        End Select
    End Sub

    ''' <summary>
    ''' Keeps buttons in step with the checked toggles and caps it at 4, reading ltrig.Checked as
    ''' the state the click has just produced. Trace: count 4 and the click checks ltrig, so it is
    ''' unchecked again and the count stays 4; count 4 and the click unchecks it, so the Else path
    ''' drops the count to 3; count 3 and the click checks it, so the count rises to 4.
    ''' </summary>
    Private Sub ltrig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ltrig.Click
        If buttons = 4 And ltrig.Checked Then
            ' Setting Checked from code does not raise Click, so this undo neither re-enters the
            ' handler nor changes the count.
            ltrig.Checked = False
        Else

            If buttons < 4 And ltrig.Checked Then
                buttons = buttons + 1
            End If

            ' Every uncheck that reaches the Else path lowers the count by one, whatever its
            ' current value.
            If ltrig.Checked = False Then
                buttons = buttons - 1
            End If
        End If

    End Sub


    ''' <summary>
    ''' Same counting rule as ltrig_Click, applied to rtrig: a fifth check is undone and an uncheck
    ''' lowers the count.
    ''' </summary>
    Private Sub rtrig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtrig.Click
        If buttons = 4 And rtrig.Checked Then
            rtrig.Checked = False
        Else

            If buttons < 4 And rtrig.Checked Then
                buttons = buttons + 1
            End If

            If rtrig.Checked = False Then
                buttons = buttons - 1
            End If
        End If

    End Sub


    ''' <summary>
    ''' Same counting rule for back. The count changes only through these Click handlers, never
    ''' through CheckedChanged.
    ''' </summary>
    Private Sub back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back.Click
        If buttons = 4 And back.Checked Then
            back.Checked = False
        Else

            If buttons < 4 And back.Checked Then
                buttons = buttons + 1
            End If

            If back.Checked = False Then
                buttons = buttons - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting rule for start. At count 4 a check is reverted at once, so at most four
    ''' toggles stay checked through clicks.
    ''' </summary>
    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        If buttons = 4 And start.Checked Then
            start.Checked = False
        Else

            If buttons < 4 And start.Checked Then
                buttons = buttons + 1
            End If

            If start.Checked = False Then
                buttons = buttons - 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same counting rule for white; the increment runs only when the count is below 4 and the
    ''' click checked the box.
    ''' </summary>
    Private Sub white_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles white.Click
        If buttons = 4 And white.Checked Then
            white.Checked = False
        Else

            If buttons < 4 And white.Checked Then
                buttons = buttons + 1
            End If

            If white.Checked = False Then
                buttons = buttons - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting rule for black; an uncheck at any count takes the Else path and lowers the
    ''' count.
    ''' </summary>
    Private Sub black_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles black.Click
        If buttons = 4 And black.Checked Then
            black.Checked = False
        Else

            If buttons < 4 And black.Checked Then
                buttons = buttons + 1
            End If

            If black.Checked = False Then
                buttons = buttons - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting rule for Y. The ten handlers differ only in the control they read, so changing
    ''' the limit of 4 means editing each of them as well as ComboBox11_SelectedIndexChanged_1 and
    ''' Button1.
    ''' </summary>
    Private Sub Y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Y.Click

        If buttons = 4 And Y.Checked Then
            Y.Checked = False
        Else

            If buttons < 4 And Y.Checked Then
                buttons = buttons + 1
            End If

            If Y.Checked = False Then
                buttons = buttons - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting rule for B: at count 4 a new check is reverted, otherwise the count follows
    ''' the new state.
    ''' </summary>
    Private Sub B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B.Click

        If buttons = 4 And B.Checked Then
            B.Checked = False
        Else

            If buttons < 4 And B.Checked Then
                buttons = buttons + 1
            End If

            If B.Checked = False Then
                buttons = buttons - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting rule for X: a check below 4 raises the count, and an uncheck lowers it.
    ''' </summary>
    Private Sub X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X.Click

        If buttons = 4 And X.Checked Then
            X.Checked = False
        Else

            If buttons < 4 And X.Checked Then
                buttons = buttons + 1
            End If

            If X.Checked = False Then
                buttons = buttons - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting rule for A, the last of the ten toggles whose Yes/No state Button1 writes to
    ''' the IGR section.
    ''' </summary>
    Private Sub A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A.Click

        If buttons = 4 And A.Checked Then
            A.Checked = False
        Else

            If buttons < 4 And A.Checked Then
                buttons = buttons + 1
            End If

            If A.Checked = False Then
                buttons = buttons - 1
            End If
        End If
    End Sub


    Private Sub ltrig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ltrig.CheckedChanged

    End Sub
End Class

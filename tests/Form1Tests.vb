Imports System.IO
Imports System.Reflection
Imports EvoX_config
Imports Xunit

' All tests stay in this one class, so that the forms are made on one thread.
Public Class Form1Tests
    ''' <summary>
    ''' Timer shared by WatchForMessage, CloseMessage and MessageSeen. Each test that expects a
    ''' message box creates a new one.
    ''' </summary>
    Private watcher As Timer
    ''' <summary>
    ''' Message text captured by CloseMessage. WatchForMessage resets it to Nothing, so it stays
    ''' Nothing if no box opened.
    ''' </summary>
    Private seen As String

    ' Starts the window as the program does.
    Private Function OpenForm() As Form1
        ' Form1 is built and shown on the test thread. Application.DoEvents then processes the
        ' messages queued by Show before any assert reads the controls.
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' A user's click: toggles Checked and raises Click, so the Handles X.Click handlers run.
    Private Sub ClickBox(ByVal box As CheckBox)
        ' OnClick is protected, so it is looked up on Control with NonPublic and Instance binding
        ' flags and invoked on the box through reflection.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    ' evox.ini is written in the current folder: each test that saves gets a fresh one.
    Private Sub UseFreshFolder()
        ' A random name under the temp folder means no evox.ini from an earlier test is present.
        ' CreateIsRefusedWithoutFourButtons depends on that when it asserts the file does not
        ' exist.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
    End Sub

    ' MsgBox is modal: a timer closes the first message box that opens and keeps its message.
    Private Sub WatchForMessage()
        seen = Nothing
        ' This must be called before the action that shows the box, because MsgBox blocks until it
        ' is closed. The Windows Forms timer still ticks every 200 ms inside the modal loop.
        watcher = New Timer()
        watcher.Interval = 200
        AddHandler watcher.Tick, AddressOf CloseMessage
        watcher.Start()
    End Sub

    Private Sub CloseMessage(ByVal sender As Object, ByVal e As EventArgs)
        ' Any open form other than Form1 is taken as the message box. Exit For closes only one per
        ' tick, and later ticks find nothing to close.
        For Each f As Form In Application.OpenForms
            If Not TypeOf f Is Form1 Then
                ' Mono's message box keeps its message in this field; its Text is the caption.
                seen = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                f.Close()
                Exit For
            End If
        Next
    End Sub

    Private Function MessageSeen() As String
        ' Called once the modal call has returned. Disposing stops the timer.
        watcher.Dispose()
        Return seen
    End Function

    Private Function IgrBoxes(ByVal f As Form1) As CheckBox()
        ' Ten in-game reset boxes, in the order WindowOpensWithTheDefaults uses when it compares
        ' the ticked subset.
        Return New CheckBox() {f.start, f.back, f.ltrig, f.rtrig, f.white, f.black, f.A, f.B, f.X, f.Y}
    End Function

    <Fact>
    Public Sub WindowOpensWithTheDefaults()
        ' The defaults under test: reset set to "No", every box disabled, four boxes ticked, and
        ' paths on drive f. TextBox4 is the applications path plus "\dvdx\default.xbe".
        Using f As Form1 = OpenForm()
            Assert.Equal("No", f.ComboBox11.Text)
            For Each box As CheckBox In IgrBoxes(f)
                Assert.False(box.Enabled, box.Text)
            Next
            Dim ticked = IgrBoxes(f).Where(Function(b) b.Checked).ToArray()
            Assert.Equal(New CheckBox() {f.start, f.back, f.ltrig, f.rtrig}, ticked)
            Assert.StartsWith("f", f.TextBox2.Text)
            Assert.StartsWith("f", f.TextBox3.Text)
            Assert.Equal(f.TextBox3.Text + "\dvdx\default.xbe", f.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreateWritesEveryControlToEvoxIni()
        UseFreshFolder()
        Using f As Form1 = OpenForm()
            f.ComboBox1.SelectedIndex = 0
            f.ComboBox3.SelectedIndex = 1
            f.TextBox6.Text = "192.168.1.50"
            f.NumericUpDown1.Value = 25
            f.ComboBox14.SelectedIndex = 1
            f.TextBox13.Text = "Den"
            f.ComboBox11.SelectedIndex = 0
            ' Start is ticked by default, so clicking it unticks it, and clicking A ticks A. The
            ' count stays at four, so the save is accepted and the file shows Start_Button = No
            ' and A_Button = Yes.
            ClickBox(f.start)
            ClickBox(f.A)
            WatchForMessage()
            f.Button1.PerformClick()
            Assert.Equal("Configuration file created!", MessageSeen())

            Dim ini As String = File.ReadAllText("evox.ini")
            Dim at As Integer = -1
            ' Each section must be found after the previous one, so this checks both that the
            ' sections are present and that they are in this order.
            For Each section In {"[Misc]", "[IGR]", "[Network]", "[Clock]", "[FTP]", "[Telnet]", "[RDTOOLS]", "[BIOS]", "[Skin_Original]", "[Menu]"}
                Assert.True(ini.IndexOf(section) > at, section)
                at = ini.IndexOf(section)
            Next
            Assert.Contains("AutoLaunchGames" & vbTab & "= Yes" & vbCrLf, ini)
            Assert.Contains("AutoLaunchAudio" & vbTab & "= No" & vbCrLf, ini)
            Assert.Contains("UseFDrive" & vbTab & "= Yes" & vbCrLf, ini)
            Assert.Contains("ScreenSaver" & vbTab & "= 25" & vbCrLf, ini)
            ' The following ShadeLevel key pins down which Fahrenheit line is meant. ComboBox14
            ' index 1 gives Yes.
            Assert.Contains("Fahrenheit" & vbTab & "= Yes" & vbCrLf & "ShadeLevel", ini)
            Assert.Contains("Start_Button" & vbTab & "= No" & vbCrLf, ini)
            Assert.Contains("A_Button" & vbTab & "= Yes" & vbCrLf, ini)
            Assert.Contains("Ip" & vbTab & vbTab & "= 192.168.1.50" & vbCrLf, ini)
            Assert.Contains("Name" & vbTab & vbTab & "= Den" & vbCrLf, ini)
            ' Splitting on the exact line and subtracting one counts its occurrences: three lines
            ' read "IGR = Yes" with two tabs.
            Assert.Equal(3, ini.Split(New String() {"IGR" & vbTab & vbTab & "= Yes" & vbCrLf}, StringSplitOptions.None).Length - 1)

            ' A second save with index 0 gives Fahrenheit = No. The single [Misc] shows the file
            ' is rewritten, not appended to.
            f.ComboBox14.SelectedIndex = 0
            WatchForMessage()
            f.Button1.PerformClick()
            Assert.Equal("Configuration file created!", MessageSeen())
            ini = File.ReadAllText("evox.ini")
            Assert.Contains("Fahrenheit" & vbTab & "= No" & vbCrLf & "ShadeLevel", ini)
            Assert.Equal(ini.IndexOf("[Misc]"), ini.LastIndexOf("[Misc]"))
        End Using
    End Sub

    <Fact>
    Public Sub CreateIsRefusedWithoutFourButtons()
        UseFreshFolder()
        Using f As Form1 = OpenForm()
            f.ComboBox11.SelectedIndex = 0
            ' rtrig starts ticked, so this click leaves three boxes ticked. The combo text is then
            ' cleared before Create is pressed.
            ClickBox(f.rtrig)
            f.ComboBox11.Text = ""
            WatchForMessage()
            f.Button1.PerformClick()
            Assert.Equal("Select 4 buttons!", MessageSeen())
            ' After the refusal, no file exists and the combo reads "Yes" again.
            Assert.False(File.Exists("evox.ini"))
            Assert.Equal("Yes", f.ComboBox11.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OnlyFourResetButtonsCanBeTicked()
        Using f As Form1 = OpenForm()
            f.ComboBox11.SelectedIndex = 0
            ' With four boxes already ticked, a fifth is unticked again and buttons stays at 4.
            ' Unticking back drops the count to 3, after which white is accepted.
            ClickBox(f.white)
            Assert.False(f.white.Checked)
            Assert.Equal(4, f.buttons)
            ClickBox(f.back)
            Assert.False(f.back.Checked)
            Assert.Equal(3, f.buttons)
            ClickBox(f.white)
            Assert.True(f.white.Checked)
            Assert.Equal(4, f.buttons)
        End Using
    End Sub

    <Fact>
    Public Sub InGameResetTurnsTheButtonBoxesOnAndOff()
        Using f As Form1 = OpenForm()
            f.ComboBox11.SelectedIndex = 0
            ' Index 0 ("Yes") enables all ten boxes and index 1 disables them.
            Assert.True(IgrBoxes(f).All(Function(b) b.Enabled))
            f.ComboBox11.SelectedIndex = 1
            Assert.True(IgrBoxes(f).All(Function(b) Not b.Enabled))

            f.ComboBox11.SelectedIndex = 0
            ' Unticking ltrig leaves three boxes ticked. Switching to "No" is then refused: the
            ' combo goes back to "Yes" and the boxes stay enabled.
            ClickBox(f.ltrig)
            WatchForMessage()
            f.ComboBox11.SelectedIndex = 1
            Assert.Equal("Select 4 buttons!", MessageSeen())
            Assert.Equal("Yes", f.ComboBox11.Text)
            Assert.True(IgrBoxes(f).All(Function(b) b.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub UseFDriveSwapsTheDriveLetter()
        Using f As Form1 = OpenForm()
            ' Index 1 puts e: on all three paths and index 0 puts f: back.
            f.ComboBox4.SelectedIndex = 1
            Assert.Equal("e:\games", f.TextBox2.Text)
            Assert.Equal("e:\apps", f.TextBox3.Text)
            Assert.Equal("e:\apps\dvdx\default.xbe", f.TextBox4.Text)
            f.ComboBox4.SelectedIndex = 0
            Assert.Equal("f:\games", f.TextBox2.Text)
            Assert.Equal("f:\apps\dvdx\default.xbe", f.TextBox4.Text)

            ' An emptied games path stays empty through both switches, while the applications path
            ' still changes drive.
            f.TextBox2.Text = ""
            f.ComboBox4.SelectedIndex = 1
            Assert.Equal("", f.TextBox2.Text)
            Assert.Equal("e:\apps", f.TextBox3.Text)
            f.ComboBox4.SelectedIndex = 0
            Assert.Equal("", f.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplicationsFolderGivesTheDvdPlayerPath()
        UseFreshFolder()
        Using f As Form1 = OpenForm()
            ' Setting the applications folder updates TextBox4 at once. The ini then holds that
            ' path in quotes.
            f.TextBox3.Text = "e:\apps"
            Assert.Equal("e:\apps\dvdx\default.xbe", f.TextBox4.Text)
            WatchForMessage()
            f.Button1.PerformClick()
            MessageSeen()
            Assert.Contains("DVDPlayer" & vbTab & "= ""e:\apps\dvdx\default.xbe""" & vbCrLf, File.ReadAllText("evox.ini"))
        End Using
    End Sub

    <Fact>
    Public Sub Module1WalksClearsTheTreeAndWritesLines()
        Dim tree As New TreeView()
        Dim root As TreeNode = tree.Nodes.Add("Root")
        tree.SelectedNode = root
        ' chk_place_in_tree gives the selected node's depth: 0 for the root, 2 for Root > A > B.
        Assert.Equal(0, Module1.chk_place_in_tree(tree))
        tree.SelectedNode = root.Nodes.Add("A").Nodes.Add("B")
        Assert.Equal(2, Module1.chk_place_in_tree(tree))

        Dim lists = {New ArrayList From {"t"}, New ArrayList From {"c"}, New ArrayList From {"y"}}
        ' Rensa keeps only the root with no children and empties all three lists.
        Module1.Rensa(tree, lists(0), lists(1), lists(2))
        Assert.Equal(1, tree.Nodes.Count)
        Assert.Equal("Root", tree.Nodes(0).Text)
        Assert.Equal(0, tree.Nodes(0).Nodes.Count)
        Assert.True(lists.All(Function(l) l.Count = 0))

        ' Visual Basic keeps file numbers per assembly, and the program opens number 1 only inside
        ' Button1_Click: with none open, Write_line's PrintLine to number 1 is refused.
        Dim ex = Assert.Throws(Of IOException)(Sub() Module1.Write_line("Section ""Root"""))
        Assert.Equal("Bad file name or number.", ex.Message)

        ' Inside Button1_Click, where number 1 is evox.ini, reading this box's text calls Write_line:
        ' its text takes a line of its own, before the Name line.
        UseFreshFolder()
        Using f As Form1 = OpenForm()
            ' The form's field is swapped for a box whose Text getter writes a line. This shows
            ' that Write_line writes into evox.ini while Button1_Click is running.
            f.TextBox13 = New LineWritingBox()
            WatchForMessage()
            f.Button1.PerformClick()
            MessageSeen()
            Assert.Contains(vbCrLf & "one" & vbCrLf & "Name" & vbTab & vbTab & "= Den" & vbCrLf, File.ReadAllText("evox.ini"))
        End Using
    End Sub

    Private Class LineWritingBox
        Inherits TextBox

        ''' <summary>
        ''' Get writes "one" through Write_line as a side effect and always returns "Den". Set
        ''' ignores its value, so assignments cannot change what is read.
        ''' </summary>
        Public Overrides Property Text() As String
            Get
                Module1.Write_line("one")
                Return "Den"
            End Get
            Set(ByVal value As String)
            End Set
        End Property
    End Class
End Class

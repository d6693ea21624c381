''' <summary>
''' Drives the serial side against a Board, whose script opens a pseudo-terminal at a temp path and
''' returns the letters the form writes. Connected types that path and a baud, then clicks Apply and
''' Connect. Writers gathers the buttons that write, so their enabled states can be checked
''' together. The tests cover a good connect, bad input, disconnect and reconnect, the single
''' letters sent by outputs A to F, and the ten steps each way of levels G to L.
''' </summary>
Public Class SerialTests

    ''' <summary>Types the stand-in's path and a baud rate on the Port tab, then Apply and Connect.</summary>
    Private Shared Function Connected(ByVal board As Board) As Form1
        Dim form = ShowForm1()
        form.ComboBox1.Text = board.PortName
        form.ComboBox2.Text = "115200"
        ' Apply must come first: Connect stays disabled until Apply succeeds, and PerformClick
        ' does nothing on a disabled button.
        form.Button2.PerformClick()
        form.Button1.PerformClick()
        Return form
    End Function

    Private Shared Function Writers(ByVal form As Form1) As Button()
        ' Twenty-four buttons: on and off for A to F, and up and down for G to L, in button-number
        ' order.
        Return {form.Button6, form.Button7, form.Button8, form.Button9, form.Button12, form.Button13, form.Button14, form.Button15,
                form.Button16, form.Button17, form.Button18, form.Button19, form.Button20, form.Button21, form.Button24, form.Button25,
                form.Button26, form.Button27, form.Button28, form.Button29, form.Button30, form.Button31, form.Button32, form.Button33}
    End Function

    <Fact>
    Public Sub ApplyAndConnectOpenTheTypedPortAndEnableTheOutputs()
        ' Using disposes in reverse order, so the form closes its port before the board's script
        ' is killed.
        Using board As New Board(), form = Connected(board)
            Assert.True(form.SerialPort1.IsOpen)
            Assert.Equal(board.PortName, form.SerialPort1.PortName)
            Assert.Equal(115200, form.SerialPort1.BaudRate)
            ' Connecting moves the form to the outputs tab on its own.
            Assert.Equal(1, form.TabControl1.SelectedIndex)
            Assert.False(form.Button1.Enabled)
            Assert.False(form.Button2.Enabled)
            ' Every level starts at 0%: each up button is enabled, each down button not.
            Dim downs = {form.Button12, form.Button25, form.Button27, form.Button29, form.Button31, form.Button33}
            Assert.All(Writers(form), Sub(b) Assert.Equal(Not downs.Contains(b), b.Enabled))
            form.TabControl1.SelectedIndex = 0
            Assert.True(form.Button3.Enabled)
            Assert.True(form.PictureBox15.Visible)
            Assert.True(form.Label11.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ABadBaudOrAMissingPortLeavesTheFormDisconnected()
        Using form = ShowForm1()
            form.ComboBox1.Text = "/dev/ttyACM0"
            form.ComboBox2.Text = ""
            ' An empty baud fails conversion inside Apply before the port name is taken, and
            ' Connect stays disabled.
            Assert.Throws(Of InvalidCastException)(Sub() form.Button2.PerformClick())
            Assert.NotEqual("/dev/ttyACM0", form.SerialPort1.PortName)
            Assert.False(form.Button1.Enabled)

            ' Apply accepts any name, so the missing path only fails when Connect opens it.
            form.ComboBox1.Text = IO.Path.Combine(IO.Path.GetTempPath(), "no-such-port")
            form.ComboBox2.Text = "9600"
            form.Button2.PerformClick()
            Assert.ThrowsAny(Of IO.IOException)(Sub() form.Button1.PerformClick())
            Assert.False(form.SerialPort1.IsOpen)
            Assert.Equal(0, form.TabControl1.SelectedIndex)
            Assert.False(form.Button3.Enabled)
            Assert.False(form.PictureBox15.Visible)
            ' A failed open must leave every writer disabled, as it was before any connect.
            Assert.All(Writers(form), Sub(b) Assert.False(b.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectClosesThePortAndConnectingAgainRestoresTheLevelButtons()
        Using board As New Board(), form = Connected(board)
            form.TabControl1.SelectedIndex = 2
            ' G reaches 10% by a real click, which sends one letter that this test never reads.
            form.Button13.PerformClick()
            ' H's level is set through its label alone, so the reconnect has to take the button
            ' states from the label texts.
            form.Label14.Text = "100%"
            form.TabControl1.SelectedIndex = 0
            form.Button3.PerformClick()
            Assert.False(form.SerialPort1.IsOpen)
            Assert.False(form.PictureBox15.Visible)
            Assert.False(form.Button3.Enabled)
            Assert.True(form.Button2.Enabled)
            Assert.All(Writers(form), Sub(b) Assert.False(b.Enabled))

            ' Connect is clicked without a second Apply, so the earlier settings must still hold
            ' and Connect must be enabled again after the disconnect.
            form.Button1.PerformClick()
            Assert.True(form.SerialPort1.IsOpen)
            ' G at 10% enables both, H at 100% only its down button, I at 0% only its up button.
            Assert.True(form.Button13.Enabled And form.Button12.Enabled)
            ' Button24 and Button25 are H's up and down, and Button26 and Button27 are I's.
            Assert.False(form.Button24.Enabled)
            Assert.True(form.Button25.Enabled)
            Assert.True(form.Button26.Enabled)
            Assert.False(form.Button27.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EachOutputAToFSendsItsLetterAndShowsItsPicture()
        Using board As New Board(), form = Connected(board)
            Dim pairs = {("A", form.Button6, form.Button7, form.PictureBox1, form.PictureBox2),
                         ("B", form.Button9, form.Button8, form.PictureBox6, form.PictureBox5),
                         ("C", form.Button15, form.Button14, form.PictureBox8, form.PictureBox7),
                         ("D", form.Button17, form.Button16, form.PictureBox10, form.PictureBox9),
                         ("E", form.Button19, form.Button18, form.PictureBox12, form.PictureBox11),
                         ("F", form.Button21, form.Button20, form.PictureBox14, form.PictureBox13)}
            For Each pair In pairs
                ' Each tuple holds letter, on button, off button, picture when on and picture when
                ' off; the button numbers follow no single order.
                Dim letter = pair.Item1, switchOn = pair.Item2, switchOff = pair.Item3, lit = pair.Item4, dark = pair.Item5
                switchOn.PerformClick()
                ' Received(1) waits until one letter arrives or five seconds pass, so each click
                ' is checked before the next: on sends the capital letter, off the small one.
                Assert.Equal(letter, board.Received(1))
                Assert.True(lit.Visible And Not dark.Visible, letter)
                switchOff.PerformClick()
                Assert.Equal(letter.ToLower(), board.Received(1))
                Assert.True(dark.Visible And Not lit.Visible, letter)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EachLevelGToLStepsBetweenZeroAndAHundred()
        Using board As New Board(), form = Connected(board)
            form.TabControl1.SelectedIndex = 2
            ' The pictures of each group in the order of the levels that have one.
            Dim pictured = {0, 10, 30, 50, 60, 80, 100}
            ' Each picture array follows the order of pictured, not the picture numbers: H's 0%
            ' picture is PictureBox26 and its 100% picture PictureBox23.
            Dim groups = {("G", form.Button13, form.Button12, form.Label3, {form.PictureBox16, form.PictureBox17, form.PictureBox18, form.PictureBox19, form.PictureBox20, form.PictureBox21, form.PictureBox22}),
                          ("H", form.Button24, form.Button25, form.Label14, {form.PictureBox26, form.PictureBox28, form.PictureBox29, form.PictureBox27, form.PictureBox25, form.PictureBox24, form.PictureBox23}),
                          ("I", form.Button26, form.Button27, form.Label16, {form.PictureBox33, form.PictureBox35, form.PictureBox36, form.PictureBox34, form.PictureBox32, form.PictureBox31, form.PictureBox30}),
                          ("J", form.Button28, form.Button29, form.Label18, {form.PictureBox40, form.PictureBox42, form.PictureBox43, form.PictureBox41, form.PictureBox39, form.PictureBox38, form.PictureBox37}),
                          ("K", form.Button30, form.Button31, form.Label20, {form.PictureBox47, form.PictureBox49, form.PictureBox50, form.PictureBox48, form.PictureBox46, form.PictureBox45, form.PictureBox44}),
                          ("L", form.Button32, form.Button33, form.Label22, {form.PictureBox54, form.PictureBox56, form.PictureBox57, form.PictureBox55, form.PictureBox53, form.PictureBox52, form.PictureBox51})}
            For Each group In groups
                Dim letter = group.Item1, up = group.Item2, down = group.Item3, label = group.Item4, pictures = group.Item5
                ' A level without a picture of its own leaves the last one shown.
                Dim shown = pictures(0)
                ' The lambda captures shown, so a level without a picture keeps what the step
                ' before set: going up, 20% still shows the 10% picture, and going down, 20% shows
                ' the 30% one.
                Dim stepped = Sub(level As Integer)
                                  Assert.Equal(level & "%", label.Text)
                                  If pictured.Contains(level) Then shown = pictures(Array.IndexOf(pictured, level))
                                  ' Exactly one picture of the group may be visible, and it must
                                  ' be the expected one.
                                  Assert.Equal({shown}, pictures.Where(Function(p) p.Visible))
                              End Sub
                For level = 10 To 100 Step 10
                    up.PerformClick()
                    stepped(level)
                Next
                ' All ten up clicks are read in one call; for G this is GGGGGGGGGG.
                Assert.Equal(New String(letter(0), 10), board.Received(10))
                ' At 100% up is disabled, and the first down click must enable it again.
                Assert.False(up.Enabled)
                For level = 90 To 0 Step -10
                    down.PerformClick()
                    Assert.True(up.Enabled)
                    stepped(level)
                Next
                Assert.Equal(New String(letter.ToLower()(0), 10), board.Received(10))
                ' At 0% down is disabled again, as it was right after connecting.
                Assert.False(down.Enabled)
            Next
        End Using
    End Sub
End Class

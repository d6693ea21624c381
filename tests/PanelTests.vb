''' <summary>
''' Checks the two group tabs, whose notes panel and name-box panel lock each other, and the help
''' tab's links. Each panel test selects the group's tab and calls Toggle, which clicks show or hide
''' and then asserts both toggles, the panel's controls and the other panel's locked toggle. The
''' help test expects each link to fail inside Process.Start, which on Mono shows that the shell
''' call was reached.
''' </summary>
Public Class PanelTests

    ''' <summary>
    ''' Opens or closes a group's panel with its toggle and checks the panel, the two toggles, and the
    ''' toggle of the other panel, which is locked while this one is open.
    ''' </summary>
    Private Shared Sub Toggle(ByVal group As (Tab As Integer, Show As Button, Hide As Button, Locked As Button, Panel As Control()), ByVal opens As Boolean)
        If opens Then group.Show.PerformClick() Else group.Hide.PerformClick()
        Assert.Equal(opens, group.Hide.Visible)
        Assert.Equal(Not opens, group.Show.Visible)
        Assert.All(group.Panel, Sub(c) Assert.Equal(opens, c.Visible))
        Assert.Equal(Not opens, group.Locked.Enabled)
    End Sub

    <Fact>
    Public Sub NotesShowTheirLabelsAndLockTheNameBoxesOfTheirGroup()
        Using form = ShowForm1()
            ' Each tuple follows Toggle's parameter order: tab, show, hide, locked toggle, panel.
            ' Button22 and Button35 are the locked toggles here and become the show toggles in the
            ' next test.
            For Each group In {(1, form.Button4, form.Button5, form.Button22, New Control() {form.Label5, form.Label6, form.Label7, form.Label8, form.Label9, form.Label10}),
                               (2, form.Button36, form.Button37, form.Button35, New Control() {form.Label23, form.Label24, form.Label25, form.Label26, form.Label27, form.Label28})}
                ' PerformClick only clicks a button that can be selected, which needs its tab page
                ' shown, so the tab is chosen before any toggle.
                form.TabControl1.SelectedIndex = group.Item1
                Toggle(group, True)
                Toggle(group, False)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NameBoxesShowAndKeepTheirNamesAndLockTheNotesOfTheirGroup()
        Using form = ShowForm1()
            For Each group In {(1, form.Button22, form.Button23, form.Button4, New Control() {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5, form.TextBox6}),
                               (2, form.Button35, form.Button34, form.Button36, New Control() {form.TextBox7, form.TextBox8, form.TextBox9, form.TextBox10, form.TextBox11, form.TextBox12})}
                form.TabControl1.SelectedIndex = group.Item1
                Toggle(group, True)
                ' Text typed while the panel is open must survive a hide and a second show.
                group.Item5(0).Text = "Lamp"
                Toggle(group, False)
                Toggle(group, True)
                Assert.Equal("Lamp", group.Item5(0).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EachHelpLinkHandsItsAddressToTheShell()
        Using form = ShowForm1()
            form.TabControl1.SelectedIndex = 3
            ' LinkLabel has no PerformClick, so the last action calls its protected OnLinkClicked
            ' by reflection, with the label's first link.
            Dim clicks As New List(Of Action) From {
                AddressOf form.Button41.PerformClick, AddressOf form.Button39.PerformClick, AddressOf form.Button38.PerformClick,
                AddressOf form.Button40.PerformClick, AddressOf form.Button42.PerformClick, AddressOf form.Button43.PerformClick,
                Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                          Invoke(form.LinkLabel1, {New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})}
            ' On Mono 6.8 for Linux Process.Start throws for every address: where it throws shows the call was reached.
            For Each click In clicks
                Dim thrown = Record.Exception(click)
                Assert.NotNull(thrown)
                ' GetBaseException unwraps the TargetInvocationException that reflection adds, so
                ' the Process.Start frame is found for the link label as well.
                Assert.Contains("System.Diagnostics.Process.Start", thrown.GetBaseException().StackTrace)
            Next
            Assert.True(form.Visible)
        End Using
    End Sub
End Class

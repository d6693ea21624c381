''' <summary>
''' Checks the form as first shown: port tab, port closed, indicator hidden, Connect and Disconnect
''' disabled; Apply with a port and baud then enables Connect, with no board needed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub OpensOnThePortTabDisconnectedAndConnectWaitsForApply()
        Using form = ShowForm1()
            Assert.True(form.Visible)
            Assert.Equal(0, form.TabControl1.SelectedIndex)
            Assert.False(form.SerialPort1.IsOpen)
            Assert.False(form.PictureBox15.Visible)
            Assert.False(form.Button1.Enabled)
            Assert.False(form.Button3.Enabled)
            form.ComboBox1.Text = "/dev/ttyACM0"
            form.ComboBox2.Text = "9600"
            form.Button2.PerformClick()
            Assert.True(form.Button1.Enabled)
        End Using
    End Sub
End Class

' Two level controls, each of which steps a percentage shown in a label down by 10 and sends a
' one-letter command over the serial port. The label text is the only place the level is stored.
' Each click parses the text with Val, subtracts 10 and writes the result back with a percent
' sign. It then disables its own button at 0%, re-enables its paired Button28 or Button30, and
' shows the single picture box that matches the new value. Label18, PictureBox37 to PictureBox43
' and "j" form one control; Label20, PictureBox44 to PictureBox50 and "k" form the other, and two
' further buttons open fixed web addresses.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both level handlers call Write on this port, and SerialPort.Write throws
    ''' InvalidOperationException if the port is not open when a button is clicked.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This label's text, such as "50%", is the stored level for the first control, so any other
    ''' code that changes the text also changes the next step.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' The command is sent before the label is checked, so it goes out on every click,
        ' including one that takes the level below 0%.
        SerialPort1.Write("j")
        ' Sleep(0) only gives up the rest of the thread's time slice to other ready threads and
        ' adds no measurable delay.
        System.Threading.Thread.Sleep(0)

        ' Val reads the leading number and stops at the percent sign, so "50%" gives 50, then 40,
        ' and the label becomes "40%".
        Label18.Text = Val(Label18.Text) - 10 & "%"

        ' Only an exact "0%" disables the button, so a level that is not a multiple of 10, such as
        ' "5%", steps to "-5%" and the button stays enabled.
        If Label18.Text = "0%" Then
            Button29.Enabled = False
        End If

        ' After subtracting 10, the text can equal "100%" only if it was "110%", so in practice
        ' every click re-enables Button28.
        If Not Label18.Text = "100%" Then
            Button28.Enabled = True
        End If
        'PictureBox
        If Label18.Text = "0%" Then
            ' Each matched value shows exactly one of the seven pictures and hides the rest; 20%,
            ' 40%, 70% and 90% match no branch, so whatever was visible before stays visible.
            PictureBox40.Visible = True
            PictureBox42.Visible = False
            PictureBox43.Visible = False
            PictureBox41.Visible = False
            PictureBox39.Visible = False
            PictureBox38.Visible = False
            PictureBox37.Visible = False
        End If

        If Label18.Text = "10%" Then
            PictureBox40.Visible = False
            PictureBox42.Visible = True
            PictureBox43.Visible = False
            PictureBox41.Visible = False
            PictureBox39.Visible = False
            PictureBox38.Visible = False
            PictureBox37.Visible = False
        End If

        If Label18.Text = "30%" Then
            PictureBox40.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = True
            PictureBox41.Visible = False
            PictureBox39.Visible = False
            PictureBox38.Visible = False
            PictureBox37.Visible = False
        End If

        If Label18.Text = "50%" Then
            PictureBox40.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = False
            PictureBox41.Visible = True
            PictureBox39.Visible = False
            PictureBox38.Visible = False
            PictureBox37.Visible = False
        End If

        If Label18.Text = "60%" Then
            PictureBox40.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = False
            PictureBox41.Visible = False
            PictureBox39.Visible = True
            PictureBox38.Visible = False
            PictureBox37.Visible = False
        End If

        If Label18.Text = "80%" Then
            PictureBox40.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = False
            PictureBox41.Visible = False
            PictureBox39.Visible = False
            PictureBox38.Visible = True
            PictureBox37.Visible = False
        End If

        If Label18.Text = "100%" Then
            PictureBox40.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = False
            PictureBox41.Visible = False
            PictureBox39.Visible = False
            PictureBox38.Visible = False
            PictureBox37.Visible = True
        End If
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click


        ' Same step as the first control but with the command "k" and no Sleep after the write.
        SerialPort1.Write("k")


        ' Val("30%") is 30, so the label becomes "20%"; this value then matches none of the
        ' picture branches below.
        Label20.Text = Val(Label20.Text) - 10 & "%"

        If Label20.Text = "0%" Then
            Button31.Enabled = False
        End If

        ' As in the first control, this is false only when the text was "110%" before the step, so
        ' Button30 is re-enabled on nearly every click.
        If Not Label20.Text = "100%" Then
            Button30.Enabled = True
        End If

        'PictureBox
        If Label20.Text = "0%" Then
            ' The mapping uses PictureBox44 to PictureBox50 in the same order as the first control
            ' uses PictureBox37 to PictureBox43, one picture per matched value.
            PictureBox47.Visible = True
            PictureBox49.Visible = False
            PictureBox50.Visible = False
            PictureBox48.Visible = False
            PictureBox46.Visible = False
            PictureBox45.Visible = False
            PictureBox44.Visible = False
        End If

        If Label20.Text = "10%" Then
            PictureBox47.Visible = False
            PictureBox49.Visible = True
            PictureBox50.Visible = False
            PictureBox48.Visible = False
            PictureBox46.Visible = False
            PictureBox45.Visible = False
            PictureBox44.Visible = False
        End If

        If Label20.Text = "30%" Then
            PictureBox47.Visible = False
            PictureBox49.Visible = False
            PictureBox50.Visible = True
            PictureBox48.Visible = False
            PictureBox46.Visible = False
            PictureBox45.Visible = False
            PictureBox44.Visible = False
        End If

        If Label20.Text = "50%" Then
            PictureBox47.Visible = False
            PictureBox49.Visible = False
            PictureBox50.Visible = False
            PictureBox48.Visible = True
            PictureBox46.Visible = False
            PictureBox45.Visible = False
            PictureBox44.Visible = False
        End If

        If Label20.Text = "60%" Then
            PictureBox47.Visible = False
            PictureBox49.Visible = False
            PictureBox50.Visible = False
            PictureBox48.Visible = False
            PictureBox46.Visible = True
            PictureBox45.Visible = False
            PictureBox44.Visible = False
        End If

        If Label20.Text = "80%" Then
            PictureBox47.Visible = False
            PictureBox49.Visible = False
            PictureBox50.Visible = False
            PictureBox48.Visible = False
            PictureBox46.Visible = False
            PictureBox45.Visible = True
            PictureBox44.Visible = False
        End If

        If Label20.Text = "100%" Then
            PictureBox47.Visible = False
            PictureBox49.Visible = False
            PictureBox50.Visible = False
            PictureBox48.Visible = False
            PictureBox46.Visible = False
            PictureBox45.Visible = False
            PictureBox44.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' This method and the two after it have no Handles clause, so nothing here attaches them to an
    ''' event, and their bodies are empty.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This method is attached to Label4.Click, but its empty body means clicking the label has no
    ''' effect.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' Process.Start with a web address hands it to the shell on .NET Framework, which opens it
        ' in the default handler and returns at once without waiting.
        System.Diagnostics.Process.Start("http://shortlink.example/link1")
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        System.Diagnostics.Process.Start("http://shortlink.example/link2")
    End Sub
End Class

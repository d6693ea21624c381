' Drives a serial-attached device from a Windows form: each command button writes a single
' character to SerialPort1 and updates pictures and labels to show the state it just requested.
' The port is set up in three stages. Framing is fixed on load, Button2 takes the baud rate and
' port name from the two combo boxes, and Button1 opens the port; Button1 is usable only after
' Button2 has run, and Button3 closes the port again. Opening and closing the port turn the
' command buttons on and off as a group. Percentage levels exist only as text in labels such as
' Label3, so that text is both the displayed value and the state each step reads back and
' rewrites.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods below attach to these controls through Handles clauses, as
    ''' Label23_Click does for Label23. Assigning a different control to one of these fields moves
    ''' those handlers to the new control.
    ''' </summary>
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Methods without a Handles clause, like this one, run only if something attaches them with
    ''' AddHandler. Those with Handles are wired automatically through the WithEvents fields.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Process.Start hands the address to the shell, which opens it with its default handler.
        ' If that launch throws, Load ends before the port settings below are applied.
        System.Diagnostics.Process.Start("http://promo.example/")
        ' Framing is fixed at 8 data bits, no parity and one stop bit. Baud rate and port name are
        ' left for Button2, because they come from the user's choices.
        SerialPort1.Parity = Parity.None
        SerialPort1.DataBits = 8
        SerialPort1.StopBits = StopBits.One

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Button6 and Button7 form a pair. Each sends one character, uppercase "A" here and lowercase
    ''' "a" in Button7, and shows exactly one of PictureBox1 and PictureBox2, so the form reflects
    ''' which of the two was sent last. Write needs an open port; these buttons are enabled by
    ''' Button1 only after a successful open and disabled by Button3.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        SerialPort1.Write("A")
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        ' Sleep(0) only gives up the rest of the thread's time slice. It does not wait for the
        ' device to act on the character.
        Threading.Thread.Sleep(0)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        SerialPort1.Write("a")
        PictureBox2.Visible = True
        PictureBox1.Visible = False
        Threading.Thread.Sleep(0)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each press sends "G" and raises Label3 by ten points. Button12 is the matching "g" step
    ''' down, and the enable rules in the two handlers keep the value between 0% and 100%.
    ''' </summary>
    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        SerialPort1.Write("G")
        Threading.Thread.Sleep(0)
        ' Val reads the leading number and stops at the "%", and + binds tighter than &. So "50%"
        ' becomes 50 + 10 = 60 and then the text "60%"; an empty label reads as 0 and gives "10%".
        Label3.Text = Val(Label3.Text) + 10 & "%"
        ' The upper limit depends on the text reaching exactly "100%", so the label must start on
        ' a multiple of ten for the steps to land on it.
        If (Label3.Text = "100%") Then
            Button13.Enabled = False

        End If
        ' After a step up the value is above 0%, so the down button is turned back on.
        If (Label3.Text <> "0%") Then
            Button12.Enabled = True

        End If
        ' At most one of PictureBox16 to PictureBox22 is shown, chosen by the new value; 0%, 10%,
        ' 30%, 50%, 60%, 80% and 100% each have a picture. At 20%, 40%, 70% or 90% no branch
        ' matches and whichever picture was showing stays visible, so stepping from 10% to 20%
        ' keeps PictureBox17.
        If (Label3.Text = "0%") Then
            PictureBox16.Visible = True
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False

        End If
        If (Label3.Text = "10%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = True
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False


        End If
        If (Label3.Text = "30%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = True
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False

        End If
        If (Label3.Text = "50%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = True
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False

        End If
        If (Label3.Text = "60%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = True
            PictureBox21.Visible = False
            PictureBox22.Visible = False
        End If
        If (Label3.Text = "80%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = True
            PictureBox22.Visible = False
        End If
        If (Label3.Text = "100%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Mirror of Button13_Click_1: sends "g", lowers Label3 by ten, disables itself at exactly "0%"
    ''' and re-enables Button13 whenever the result is not "100%". The picture selection below uses
    ''' the same table as the step up.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        SerialPort1.Write("g")
        Threading.Thread.Sleep(0)
        ' From "60%", Val gives 60, minus 10 is 50, and the text becomes "50%".
        Label3.Text = Val(Label3.Text) - 10 & "%"
        If (Label3.Text = "0%") Then
            Button12.Enabled = False

        End If
        If (Label3.Text <> "100%") Then
            Button13.Enabled = True

        End If
        If (Label3.Text = "0%") Then
            PictureBox16.Visible = True
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False

        End If
        If (Label3.Text = "10%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = True
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False


        End If
        If (Label3.Text = "30%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = True
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False

        End If
        If (Label3.Text = "50%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = True
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = False

        End If
        If (Label3.Text = "60%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = True
            PictureBox21.Visible = False
            PictureBox22.Visible = False
        End If
        If (Label3.Text = "80%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = True
            PictureBox22.Visible = False
        End If
        If (Label3.Text = "100%") Then
            PictureBox16.Visible = False
            PictureBox17.Visible = False
            PictureBox18.Visible = False
            PictureBox19.Visible = False
            PictureBox20.Visible = False
            PictureBox21.Visible = False
            PictureBox22.Visible = True

        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Button4 and Button5 show and hide Label5 to Label10, swapping which of the two buttons is
    ''' visible. Button22 is disabled while these labels are shown, so this panel and the text-box
    ''' panel opened by Button22 are not open together.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button5.Visible = True
        Button4.Visible = False
        Label5.Visible = True
        Label6.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Button22.Enabled = False

    End Sub

    ''' <summary>
    ''' Stores the chosen settings without opening the port. CInt raises an exception if ComboBox2
    ''' does not hold a number, and the port name is taken exactly as typed. PortName cannot be
    ''' changed while the port is open, which is why Button1 disables this button after a successful
    ''' open and Button3 re-enables it.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SerialPort1.BaudRate = CInt(ComboBox2.Text)
        SerialPort1.PortName = ComboBox1.Text
        Button1.Enabled = True


    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If the named port cannot be opened, Open raises an exception and none of the enabling
        ' below runs.
        SerialPort1.Open()
        If (SerialPort1.IsOpen()) Then

            Button1.Enabled = False
            Button3.Enabled = True
            Button2.Enabled = False
            ' Blocks the UI thread for 300 ms before switching to the second tab (index 1); the
            ' form does not repaint during the wait.
            System.Threading.Thread.Sleep(300)
            TabControl1.SelectTab(1)
            PictureBox15.Visible = True
            Label11.Visible = True


            Button3.Enabled = True
            ' The command buttons are enabled here as a group and disabled together in
            ' Button3_Click_2.
            Button6.Enabled = True
            Button7.Enabled = True
            Button8.Enabled = True
            Button9.Enabled = True

            Button14.Enabled = True
            Button15.Enabled = True
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True

            ' Each level label sets its own pair of buttons from its current text, so reopening
            ' the port restores them consistently. The first button is off at "100%", the second
            ' is off at "0%", and both are on in between. For Label3 the pair is Button13 (up) and
            ' Button12 (down), matching the rule in their handlers.
            If (Label3.Text = "100%") Then
                Button13.Enabled = False

            End If
            If (Label3.Text <> "0%") Then
                Button12.Enabled = True

            End If
            If (Label3.Text = "0%") Then
                Button12.Enabled = False
            End If
            If (Label3.Text <> "100%") Then
                Button13.Enabled = True
            End If

            ' The same rule pairs the first button with 100% and the second with 0% for the other
            ' labels. Label14 goes with Button24 and Button25, Label16 with Button26 and Button27,
            ' and so on up to Label22 with Button32 and Button33.
            If (Label14.Text = "100%") Then
                Button24.Enabled = False

            End If
            If (Label14.Text <> "0%") Then
                Button25.Enabled = True

            End If
            If (Label14.Text = "0%") Then
                Button25.Enabled = False
            End If
            If (Label14.Text <> "100%") Then
                Button24.Enabled = True
            End If

            If (Label16.Text = "100%") Then
                Button26.Enabled = False

            End If
            If (Label16.Text <> "0%") Then
                Button27.Enabled = True

            End If
            If (Label16.Text = "0%") Then
                Button27.Enabled = False
            End If
            If (Label16.Text <> "100%") Then
                Button26.Enabled = True
            End If

            If (Label18.Text = "100%") Then
                Button28.Enabled = False

            End If
            If (Label18.Text <> "0%") Then
                Button29.Enabled = True

            End If
            If (Label18.Text = "0%") Then
                Button29.Enabled = False
            End If
            If (Label18.Text <> "100%") Then
                Button28.Enabled = True
            End If

            If (Label20.Text = "100%") Then
                Button30.Enabled = False

            End If
            If (Label20.Text <> "0%") Then
                Button31.Enabled = True

            End If
            If (Label20.Text = "0%") Then
                Button31.Enabled = False
            End If
            If (Label20.Text <> "100%") Then
                Button30.Enabled = True
            End If

            If (Label22.Text = "100%") Then
                Button32.Enabled = False

            End If
            If (Label22.Text <> "0%") Then
                Button33.Enabled = True

            End If
            If (Label22.Text = "0%") Then
                Button33.Enabled = False
            End If
            If (Label22.Text <> "100%") Then
                Button32.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Closes the port and returns the form to its setup state. Button1 and Button2 become usable
    ''' again, and the PictureBox15 and Label11 shown on open are hidden. Every command and level
    ''' button is disabled, so buttons that write to the port cannot be pressed while it is closed.
    ''' </summary>
    Private Sub Button3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SerialPort1.Close()
        Button3.Enabled = False
        Button1.Enabled = True
        Button2.Enabled = True

        PictureBox15.Visible = False
        Label11.Visible = False


        Button3.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False

        ' Button12 and Button13 are disabled here regardless of Label3, which keeps its value.
        ' Button1 recomputes them from the label text on the next open.
        Button12.Enabled = False
        Button13.Enabled = False
        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Button19.Enabled = False
        Button20.Enabled = False
        Button21.Enabled = False

        Button24.Enabled = False
        Button25.Enabled = False
        Button26.Enabled = False
        Button27.Enabled = False
        Button28.Enabled = False
        Button29.Enabled = False
        Button30.Enabled = False
        Button31.Enabled = False
        Button32.Enabled = False
        Button33.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses Button4_Click_1 and re-enables Button22, so the text-box panel can be opened again.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button5.Visible = False
        Button4.Visible = True
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Button22.Enabled = True

    End Sub

    ''' <summary>
    ''' Shows TextBox1 to TextBox6 and swaps Button22 for Button23. Disabling Button4 keeps the
    ''' label panel closed while the text boxes are shown, the counterpart of Button4_Click_1
    ''' disabling this button.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Button22.Visible = False
        Button23.Visible = True
        TextBox1.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        TextBox5.Visible = True
        TextBox6.Visible = True
        Button4.Enabled = False

    End Sub

    ''' <summary>
    ''' Hides the text boxes again and lets Button4 open the label panel. Hiding a text box does not
    ''' clear it, so typed values are still there when the panel is reopened.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Button22.Visible = True
        Button23.Visible = False
        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        Button4.Enabled = True
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click

    End Sub

    Private Sub TabPage2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Same show-and-swap pattern for Label23 to Label28 with Button36 and Button37, with Button35
    ''' disabled while the labels are visible.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Button37.Visible = True
        Button36.Visible = False
        Label23.Visible = True
        Label24.Visible = True
        Label25.Visible = True
        Label26.Visible = True
        Label27.Visible = True
        Label28.Visible = True
        Button35.Enabled = False

    End Sub

End Class

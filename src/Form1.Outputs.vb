' Drives a set of outputs over SerialPort1 and keeps the form's controls in step with what was
' sent. Several level outputs store their setting only as label text such as "30%". Each level has
' an up and a down button that write one character, move the label by 10, and then work out from
' the new text which buttons stay enabled and which of seven pictures to show. On/off outputs B to
' F write an uppercase or lowercase letter and swap a pair of pictures. The remaining handlers
' switch a group of labels or text boxes out of view, or open web addresses.
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the label group: Button37 and Labels 23 to 28 are hidden and Button36 is shown in
    ''' their place. Button35 is enabled, the same way Button34_Click enables Button36 when the
    ''' text-box group closes.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Button37.Visible = False
        Button36.Visible = True
        Label23.Visible = False
        Label24.Visible = False
        Label25.Visible = False
        Label26.Visible = False
        Label27.Visible = False
        Label28.Visible = False
        Button35.Enabled = True
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Uppercase "H" is the step-up character for this output, and Button25_Click sends
        ' lowercase "h" for the step down, so each click puts exactly one character on the port
        ' for one 10% change of the label.
        SerialPort1.Write("H")
        ' Sleep(0) only gives up the rest of the current time slice to other ready threads and
        ' then returns; it adds no fixed delay between the write and the label update.
        Thread.Sleep(0)
        ' Val reads the leading number and stops at the percent sign. For example, "30%" reads as
        ' 30, becomes 40, and the Double 40 joined with "%" prints as "40%". Text with no leading
        ' number reads as 0, so the first click gives "10%". Nothing here clamps the result; the 0
        ' to 100 range holds only through the Enabled flags set below.
        Label14.Text = Val(Label14.Text) + 10 & "%"

        ' The comparison is on exact text, so only "100%" disables the up button. For example,
        ' "90%" steps to "100%" here, Button24 turns off, and no further up steps can be sent.
        If Label14.Text = "100%" Then
            Button24.Enabled = False
        End If

        ' Any step that leaves the level off zero re-enables Button25, undoing the disable that
        ' Button25_Click applies when it reaches "0%".
        If Label14.Text <> "0%" Then
            Button25.Enabled = True
        End If

        ' Picture table for Label14: PictureBox26 stands for 0%, then PictureBox28, 29, 27, 25, 24
        ' and 23 stand for 10, 30, 50, 60, 80 and 100 percent. Each branch shows its picture and
        ' hides the other six.
        If Label14.Text = "0%" Then
            PictureBox26.Visible = True
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If


        If Label14.Text = "10%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = True
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If


        ' Only 0, 10, 30, 50, 60, 80 and 100 have a branch. At 20, 40, 70 or 90 percent no block
        ' matches, so the picture from the previous step stays on screen. For example, 10 going to
        ' 20 leaves PictureBox28 visible.
        If Label14.Text = "30%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = True
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If

        If Label14.Text = "50%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = True
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If
        If Label14.Text = "60%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = True
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If

        If Label14.Text = "80%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = True
            PictureBox23.Visible = False
        End If

        If Label14.Text = "100%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = True
        End If
    End Sub


    Private Sub RichTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

 
    ''' <summary>
    ''' Step-down partner of Button24_Click on the same label. It writes "h", lowers Label14 by 10
    ''' and reapplies the same picture table, so mixed up and down clicks always agree on the shown
    ''' picture.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        SerialPort1.Write("h")
        Thread.Sleep(0)
        ' For example, "50%" reads as 50, 50 - 10 = 40, and the text becomes "40%". That value has
        ' no picture branch below, so the 50% picture remains.
        Label14.Text = Val(Label14.Text) - 10 & "%"

        ' Reaching exactly "0%" disables this button. That flag is the only thing stopping the
        ' label from going to "-10%".
        If Label14.Text = "0%" Then
            Button25.Enabled = False
        End If

        ' Any level below 100 re-enables Button24 after Button24_Click switched it off at "100%".
        If Label14.Text <> "100%" Then
            Button24.Enabled = True
        End If


        ' This table must match the one in Button24_Click entry for entry; if one is changed
        ' without the other, the same level shows different pictures depending on the direction of
        ' the last step.
        If Label14.Text = "0%" Then
            PictureBox26.Visible = True
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If

        If Label14.Text = "10%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = True
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If

        If Label14.Text = "30%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = True
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If

        If Label14.Text = "50%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = True
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If
        If Label14.Text = "60%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = True
            PictureBox24.Visible = False
            PictureBox23.Visible = False
        End If

        If Label14.Text = "80%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = True
            PictureBox23.Visible = False
        End If

        If Label14.Text = "100%" Then
            PictureBox26.Visible = False
            PictureBox28.Visible = False
            PictureBox29.Visible = False
            PictureBox27.Visible = False
            PictureBox25.Visible = False
            PictureBox24.Visible = False
            PictureBox23.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Second level output, kept in Label16. Button26 steps up with "I" and Button27 steps down
    ''' with "i". The text parsing, the 0 and 100 cut-offs and the missing picture for 20, 40, 70
    ''' and 90 all work as in Button24_Click.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        SerialPort1.Write("I")
        Thread.Sleep(0)
        ' For example, "60%" reads as 60 and becomes "70%". There is no 70 branch, so the 60%
        ' picture stays visible.
        Label16.Text = Val(Label16.Text) + 10 & "%"

        ' Disabling at "100%" is what caps this output; Button27_Click re-enables it on the next
        ' step down.
        If Label16.Text = "100%" Then
            Button26.Enabled = False
        End If

        If Label16.Text <> "0%" Then
            Button27.Enabled = True
        End If

        ' Picture table for Label16: PictureBox33 at 0%, then PictureBox35, 36, 34, 32, 31 and 30
        ' for 10, 30, 50, 60, 80 and 100 percent.
        If Label16.Text = "0%" Then
            PictureBox33.Visible = True
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If


        If Label16.Text = "10%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = True
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If


        If Label16.Text = "30%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = True
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If

        If Label16.Text = "50%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = True
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If
        If Label16.Text = "60%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = True
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If

        If Label16.Text = "80%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = True
            PictureBox30.Visible = False
        End If

        If Label16.Text = "100%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Down step for Label16. It writes "i" and lowers the label by 10. Reaching "0%" disables
    ''' Button27, and any value under 100 re-enables Button26.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        SerialPort1.Write("i")
        Thread.Sleep(0)
        ' For example, "10%" reads as 10, 10 - 10 = 0, and the text becomes "0%", which disables
        ' this button and shows PictureBox33 below.
        Label16.Text = Val(Label16.Text) - 10 & "%"

        If Label16.Text = "0%" Then
            Button27.Enabled = False
        End If

        If Label16.Text <> "100%" Then
            Button26.Enabled = True
        End If


        ' Same table as Button26_Click, with PictureBox33 at 0% through PictureBox30 at 100%; both
        ' handlers must stay identical.
        If Label16.Text = "0%" Then
            PictureBox33.Visible = True
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If


        If Label16.Text = "10%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = True
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If


        If Label16.Text = "30%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = True
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If

        If Label16.Text = "50%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = True
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If
        If Label16.Text = "60%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = True
            PictureBox31.Visible = False
            PictureBox30.Visible = False
        End If

        If Label16.Text = "80%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = True
            PictureBox30.Visible = False
        End If

        If Label16.Text = "100%" Then
            PictureBox33.Visible = False
            PictureBox35.Visible = False
            PictureBox36.Visible = False
            PictureBox34.Visible = False
            PictureBox32.Visible = False
            PictureBox31.Visible = False
            PictureBox30.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Outputs B to F each use a letter pair. The uppercase letter shows the higher-numbered
    ''' picture and the lowercase letter shows the lower one, so after either click exactly one
    ''' picture of the pair is visible.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' No Sleep(0) follows this write, unlike Button8_Click. The picture swap runs as soon as
        ' Write returns.
        SerialPort1.Write("B")
        PictureBox6.Visible = True
        PictureBox5.Visible = False

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Lowercase partner of "B". The Sleep(0) after the swap only yields the thread and has no
        ' effect on what is shown.
        SerialPort1.Write("b")
        PictureBox5.Visible = True
        PictureBox6.Visible = False
        Thread.Sleep(0)
    End Sub

    ''' <summary>
    ''' Button14 carries the lowercase "c", so by the pair rule it shows the lower-numbered
    ''' PictureBox7. Button15_Click is its uppercase partner.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        SerialPort1.Write("c")
        PictureBox7.Visible = True
        PictureBox8.Visible = False
        Thread.Sleep(0)
    End Sub

    ''' <summary>
    ''' Uppercase "C" shows PictureBox8 and hides PictureBox7, reversing Button14_Click.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        SerialPort1.Write("C")
        PictureBox8.Visible = True
        PictureBox7.Visible = False
    End Sub

    ''' <summary>
    ''' Output D pairs Button17 ("D", PictureBox10) with Button16 ("d", PictureBox9). The two
    ''' handlers sit apart in this file but must be changed together.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        SerialPort1.Write("D")
        PictureBox10.Visible = True
        PictureBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Output E pairs Button19 ("E", PictureBox12) with Button18 ("e", PictureBox11).
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        SerialPort1.Write("E")
        PictureBox12.Visible = True
        PictureBox11.Visible = False
    End Sub

    ''' <summary>
    ''' Output F pairs Button21 ("F", PictureBox14) with Button20 ("f", PictureBox13).
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        SerialPort1.Write("F")
        PictureBox14.Visible = True
        PictureBox13.Visible = False
    End Sub

    ''' <summary>
    ''' Lowercase side of output D: it shows PictureBox9 and hides PictureBox10, the reverse of
    ''' Button17_Click.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        SerialPort1.Write("d")
        PictureBox9.Visible = True
        PictureBox10.Visible = False
    End Sub

    ''' <summary>
    ''' Lowercase side of output E, the reverse of Button19_Click.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        SerialPort1.Write("e")
        PictureBox11.Visible = True
        PictureBox12.Visible = False
    End Sub

    ''' <summary>
    ''' Lowercase side of output F, the reverse of Button21_Click.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        SerialPort1.Write("f")
        PictureBox13.Visible = True
        PictureBox14.Visible = False
    End Sub

    ''' <summary>
    ''' Third level output, kept in Label18 and stepped up with "J". It uses the same 10% steps,
    ''' exact-text checks and 100% cut-off as Button24_Click, and enables Button29 as the down
    ''' button.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        SerialPort1.Write("J")
        Thread.Sleep(0)
        ' For example, "80%" reads as 80 and becomes "90%". That value has no branch, so
        ' PictureBox38 (the 80% picture) stays shown.
        Label18.Text = Val(Label18.Text) + 10 & "%"

        If Label18.Text = "100%" Then
            Button28.Enabled = False
        End If

        If Label18.Text <> "0%" Then
            Button29.Enabled = True
        End If

        ' Picture table for Label18: PictureBox40 at 0%, then PictureBox42, 43, 41, 39, 38 and 37
        ' for 10, 30, 50, 60, 80 and 100 percent.
        If Label18.Text = "0%" Then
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

    ''' <summary>
    ''' Fourth level output, kept in Label20 and stepped up with "K". Button30 is disabled at
    ''' "100%", and Button31 is enabled as the down button once the level is off zero.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        SerialPort1.Write("K")
        Thread.Sleep(0)
        ' Same parsing as the other level outputs: "0%" reads as 0 and becomes "10%", which
        ' selects PictureBox49 below.
        Label20.Text = Val(Label20.Text) + 10 & "%"

        If Label20.Text = "100%" Then
            Button30.Enabled = False
        End If

        If Label20.Text <> "0%" Then
            Button31.Enabled = True
        End If

        ' Picture table for Label20: PictureBox47 at 0%, then PictureBox49, 50, 48, 46, 45 and 44
        ' for 10, 30, 50, 60, 80 and 100 percent.
        If Label20.Text = "0%" Then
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
    ''' Fifth level output, kept in Label22 and stepped up with "L". Button33_Click below steps it
    ''' down with "l".
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        SerialPort1.Write("L")
        Thread.Sleep(0)
        ' For example, "40%" reads as 40 and becomes "50%", which shows PictureBox55 and hides the
        ' rest of this set.
        Label22.Text = Val(Label22.Text) + 10 & "%"

        If Label22.Text = "100%" Then
            Button32.Enabled = False
        End If

        If Label22.Text <> "0%" Then
            Button33.Enabled = True
        End If

        ' Picture table for Label22: PictureBox54 at 0%, then PictureBox56, 57, 55, 53, 52 and 51
        ' for 10, 30, 50, 60, 80 and 100 percent.
        If Label22.Text = "0%" Then
            PictureBox54.Visible = True
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "10%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = True
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "30%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = True
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "50%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = True
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If
        If Label22.Text = "60%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = True
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "80%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = True
            PictureBox51.Visible = False
        End If

        If Label22.Text = "100%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Down step for Label22. It has no Sleep(0), but the order is the same as the other handlers:
    ''' write the character, relabel, set the flags, then pick the picture.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        SerialPort1.Write("l")
        ' For example, "100%" reads as 100 and becomes "90%". Button32 is re-enabled below, but no
        ' branch matches 90, so PictureBox51 stays visible.
        Label22.Text = Val(Label22.Text) - 10 & "%"

        ' Reaching "0%" disables Button33, which keeps Label22 from going below zero.
        If Label22.Text = "0%" Then
            Button33.Enabled = False
        End If

        If Label22.Text <> "100%" Then
            Button32.Enabled = True
        End If

        ' This table must match Button32_Click picture for picture, from PictureBox54 at 0% to
        ' PictureBox51 at 100%.
        If Label22.Text = "0%" Then
            PictureBox54.Visible = True
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "10%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = True
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "30%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = True
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "50%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = True
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If
        If Label22.Text = "60%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = True
            PictureBox52.Visible = False
            PictureBox51.Visible = False
        End If

        If Label22.Text = "80%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = True
            PictureBox51.Visible = False
        End If

        If Label22.Text = "100%" Then
            PictureBox54.Visible = False
            PictureBox56.Visible = False
            PictureBox57.Visible = False
            PictureBox55.Visible = False
            PictureBox53.Visible = False
            PictureBox52.Visible = False
            PictureBox51.Visible = True
        End If
    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Process.Start with a web address hands it to the shell, which opens it in the system's
    ''' default handler for links. The call returns without waiting, so the form stays responsive.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        System.Diagnostics.Process.Start("http://links.example/page-one")
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.Click

    End Sub

    ''' <summary>
    ''' PictureBox23 is also the 100% picture in Label14's table. Its click handler is empty, so
    ''' clicking the picture leaves the level and the port untouched.
    ''' </summary>
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click

    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
   
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' Opens a second fixed address the same way as Button41_Click.
        System.Diagnostics.Process.Start("http://links.example/page-two")
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Opens a third fixed address through the shell.
        System.Diagnostics.Process.Start("http://links.example/page-three")
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' Opens a fourth fixed address through the shell.
        System.Diagnostics.Process.Start("http://links.example/page-four")
    End Sub

    ''' <summary>
    ''' Closes the text-box group: TextBox7 to TextBox12 are hidden and Button35 takes Button34's
    ''' place. Button36, which Button35_Click disabled, is enabled again.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Button35.Visible = True
        Button34.Visible = False
        TextBox7.Visible = False
        TextBox8.Visible = False
        TextBox9.Visible = False
        TextBox10.Visible = False
        TextBox11.Visible = False
        TextBox12.Visible = False
        Button36.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the text-box group, the reverse of Button34_Click. Button36 is disabled while the text
    ''' boxes are shown, and in this file only Button34_Click enables it again.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Button35.Visible = False
        Button34.Visible = True
        TextBox7.Visible = True
        TextBox8.Visible = True
        TextBox9.Visible = True
        TextBox10.Visible = True
        TextBox11.Visible = True
        TextBox12.Visible = True
        Button36.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The link label opens its fixed address through the shell, in the same way as the buttons
        ' above.
        System.Diagnostics.Process.Start("http://links.example/page-five")
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Size = New System.Drawing.Size(500, 310)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.PictureBox15)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Text = "Port"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.PictureBox6)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.PictureBox8)
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.PictureBox10)
        Me.TabPage2.Controls.Add(Me.PictureBox9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.PictureBox12)
        Me.TabPage2.Controls.Add(Me.PictureBox11)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.Button21)
        Me.TabPage2.Controls.Add(Me.Button20)
        Me.TabPage2.Controls.Add(Me.PictureBox14)
        Me.TabPage2.Controls.Add(Me.PictureBox13)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.Button22)
        Me.TabPage2.Controls.Add(Me.Button23)
        Me.TabPage2.Text = "Outputs A-F"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.PictureBox16)
        Me.TabPage3.Controls.Add(Me.PictureBox17)
        Me.TabPage3.Controls.Add(Me.PictureBox18)
        Me.TabPage3.Controls.Add(Me.PictureBox19)
        Me.TabPage3.Controls.Add(Me.PictureBox20)
        Me.TabPage3.Controls.Add(Me.PictureBox21)
        Me.TabPage3.Controls.Add(Me.PictureBox22)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.Button24)
        Me.TabPage3.Controls.Add(Me.Button25)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.PictureBox23)
        Me.TabPage3.Controls.Add(Me.PictureBox24)
        Me.TabPage3.Controls.Add(Me.PictureBox25)
        Me.TabPage3.Controls.Add(Me.PictureBox26)
        Me.TabPage3.Controls.Add(Me.PictureBox27)
        Me.TabPage3.Controls.Add(Me.PictureBox28)
        Me.TabPage3.Controls.Add(Me.PictureBox29)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.TextBox8)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.Button27)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.PictureBox30)
        Me.TabPage3.Controls.Add(Me.PictureBox31)
        Me.TabPage3.Controls.Add(Me.PictureBox32)
        Me.TabPage3.Controls.Add(Me.PictureBox33)
        Me.TabPage3.Controls.Add(Me.PictureBox34)
        Me.TabPage3.Controls.Add(Me.PictureBox35)
        Me.TabPage3.Controls.Add(Me.PictureBox36)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.TextBox9)
        Me.TabPage3.Controls.Add(Me.Button28)
        Me.TabPage3.Controls.Add(Me.Button29)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.PictureBox37)
        Me.TabPage3.Controls.Add(Me.PictureBox38)
        Me.TabPage3.Controls.Add(Me.PictureBox39)
        Me.TabPage3.Controls.Add(Me.PictureBox40)
        Me.TabPage3.Controls.Add(Me.PictureBox41)
        Me.TabPage3.Controls.Add(Me.PictureBox42)
        Me.TabPage3.Controls.Add(Me.PictureBox43)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.TextBox10)
        Me.TabPage3.Controls.Add(Me.Button30)
        Me.TabPage3.Controls.Add(Me.Button31)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.PictureBox44)
        Me.TabPage3.Controls.Add(Me.PictureBox45)
        Me.TabPage3.Controls.Add(Me.PictureBox46)
        Me.TabPage3.Controls.Add(Me.PictureBox47)
        Me.TabPage3.Controls.Add(Me.PictureBox48)
        Me.TabPage3.Controls.Add(Me.PictureBox49)
        Me.TabPage3.Controls.Add(Me.PictureBox50)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.TextBox11)
        Me.TabPage3.Controls.Add(Me.Button32)
        Me.TabPage3.Controls.Add(Me.Button33)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.PictureBox51)
        Me.TabPage3.Controls.Add(Me.PictureBox52)
        Me.TabPage3.Controls.Add(Me.PictureBox53)
        Me.TabPage3.Controls.Add(Me.PictureBox54)
        Me.TabPage3.Controls.Add(Me.PictureBox55)
        Me.TabPage3.Controls.Add(Me.PictureBox56)
        Me.TabPage3.Controls.Add(Me.PictureBox57)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.TextBox12)
        Me.TabPage3.Controls.Add(Me.Button36)
        Me.TabPage3.Controls.Add(Me.Button37)
        Me.TabPage3.Controls.Add(Me.Button35)
        Me.TabPage3.Controls.Add(Me.Button34)
        Me.TabPage3.Text = "Levels G-L"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button41)
        Me.TabPage4.Controls.Add(Me.Button39)
        Me.TabPage4.Controls.Add(Me.Button38)
        Me.TabPage4.Controls.Add(Me.Button40)
        Me.TabPage4.Controls.Add(Me.Button42)
        Me.TabPage4.Controls.Add(Me.Button43)
        Me.TabPage4.Controls.Add(Me.LinkLabel1)
        Me.TabPage4.Text = "Help"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 13)
        Me.Label4.Size = New System.Drawing.Size(70, 17)
        Me.Label4.Text = "Port"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(90, 10)
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 43)
        Me.Label13.Size = New System.Drawing.Size(70, 17)
        Me.Label13.Text = "Baud rate"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.ComboBox2.Location = New System.Drawing.Point(90, 40)
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 75)
        Me.Button2.Size = New System.Drawing.Size(75, 30)
        Me.Button2.Text = "Apply"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(90, 75)
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.Text = "Connect"
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(170, 75)
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.Text = "Disconnect"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Lime
        Me.PictureBox15.Location = New System.Drawing.Point(10, 120)
        Me.PictureBox15.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox15.Visible = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(40, 122)
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.Text = "Connected"
        Me.Label11.Visible = False
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(10, 10)
        Me.Button6.Size = New System.Drawing.Size(75, 30)
        Me.Button6.Text = "A on"
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(90, 10)
        Me.Button7.Size = New System.Drawing.Size(75, 30)
        Me.Button7.Text = "a off"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Lime
        Me.PictureBox1.Location = New System.Drawing.Point(175, 10)
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox2.Location = New System.Drawing.Point(175, 10)
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(215, 17)
        Me.Label5.Size = New System.Drawing.Size(250, 17)
        Me.Label5.Text = "Output A: A on, a off"
        Me.Label5.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(215, 15)
        Me.TextBox1.Size = New System.Drawing.Size(250, 20)
        Me.TextBox1.Visible = False
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(10, 50)
        Me.Button9.Size = New System.Drawing.Size(75, 30)
        Me.Button9.Text = "B on"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(90, 50)
        Me.Button8.Size = New System.Drawing.Size(75, 30)
        Me.Button8.Text = "b off"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Lime
        Me.PictureBox6.Location = New System.Drawing.Point(175, 50)
        Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox6.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox5.Location = New System.Drawing.Point(175, 50)
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(215, 57)
        Me.Label6.Size = New System.Drawing.Size(250, 17)
        Me.Label6.Text = "Output B: B on, b off"
        Me.Label6.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(215, 55)
        Me.TextBox2.Size = New System.Drawing.Size(250, 20)
        Me.TextBox2.Visible = False
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Location = New System.Drawing.Point(10, 90)
        Me.Button15.Size = New System.Drawing.Size(75, 30)
        Me.Button15.Text = "C on"
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.Location = New System.Drawing.Point(90, 90)
        Me.Button14.Size = New System.Drawing.Size(75, 30)
        Me.Button14.Text = "c off"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Lime
        Me.PictureBox8.Location = New System.Drawing.Point(175, 90)
        Me.PictureBox8.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox8.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox7.Location = New System.Drawing.Point(175, 90)
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(215, 97)
        Me.Label7.Size = New System.Drawing.Size(250, 17)
        Me.Label7.Text = "Output C: C on, c off"
        Me.Label7.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(215, 95)
        Me.TextBox3.Size = New System.Drawing.Size(250, 20)
        Me.TextBox3.Visible = False
        '
        'Button17
        '
        Me.Button17.Enabled = False
        Me.Button17.Location = New System.Drawing.Point(10, 130)
        Me.Button17.Size = New System.Drawing.Size(75, 30)
        Me.Button17.Text = "D on"
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.Location = New System.Drawing.Point(90, 130)
        Me.Button16.Size = New System.Drawing.Size(75, 30)
        Me.Button16.Text = "d off"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Lime
        Me.PictureBox10.Location = New System.Drawing.Point(175, 130)
        Me.PictureBox10.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox10.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox9.Location = New System.Drawing.Point(175, 130)
        Me.PictureBox9.Size = New System.Drawing.Size(30, 30)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(215, 137)
        Me.Label8.Size = New System.Drawing.Size(250, 17)
        Me.Label8.Text = "Output D: D on, d off"
        Me.Label8.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(215, 135)
        Me.TextBox4.Size = New System.Drawing.Size(250, 20)
        Me.TextBox4.Visible = False
        '
        'Button19
        '
        Me.Button19.Enabled = False
        Me.Button19.Location = New System.Drawing.Point(10, 170)
        Me.Button19.Size = New System.Drawing.Size(75, 30)
        Me.Button19.Text = "E on"
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.Location = New System.Drawing.Point(90, 170)
        Me.Button18.Size = New System.Drawing.Size(75, 30)
        Me.Button18.Text = "e off"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Lime
        Me.PictureBox12.Location = New System.Drawing.Point(175, 170)
        Me.PictureBox12.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox12.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox11.Location = New System.Drawing.Point(175, 170)
        Me.PictureBox11.Size = New System.Drawing.Size(30, 30)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(215, 177)
        Me.Label9.Size = New System.Drawing.Size(250, 17)
        Me.Label9.Text = "Output E: E on, e off"
        Me.Label9.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(215, 175)
        Me.TextBox5.Size = New System.Drawing.Size(250, 20)
        Me.TextBox5.Visible = False
        '
        'Button21
        '
        Me.Button21.Enabled = False
        Me.Button21.Location = New System.Drawing.Point(10, 210)
        Me.Button21.Size = New System.Drawing.Size(75, 30)
        Me.Button21.Text = "F on"
        '
        'Button20
        '
        Me.Button20.Enabled = False
        Me.Button20.Location = New System.Drawing.Point(90, 210)
        Me.Button20.Size = New System.Drawing.Size(75, 30)
        Me.Button20.Text = "f off"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Lime
        Me.PictureBox14.Location = New System.Drawing.Point(175, 210)
        Me.PictureBox14.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox14.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox13.Location = New System.Drawing.Point(175, 210)
        Me.PictureBox13.Size = New System.Drawing.Size(30, 30)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(215, 217)
        Me.Label10.Size = New System.Drawing.Size(250, 17)
        Me.Label10.Text = "Output F: F on, f off"
        Me.Label10.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(215, 215)
        Me.TextBox6.Size = New System.Drawing.Size(250, 20)
        Me.TextBox6.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 250)
        Me.Button4.Size = New System.Drawing.Size(155, 25)
        Me.Button4.Text = "Show notes A-F"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 250)
        Me.Button5.Size = New System.Drawing.Size(155, 25)
        Me.Button5.Text = "Hide notes A-F"
        Me.Button5.Visible = False
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(175, 250)
        Me.Button22.Size = New System.Drawing.Size(155, 25)
        Me.Button22.Text = "Show names A-F"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(175, 250)
        Me.Button23.Size = New System.Drawing.Size(155, 25)
        Me.Button23.Text = "Hide names A-F"
        Me.Button23.Visible = False
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(10, 10)
        Me.Button13.Size = New System.Drawing.Size(75, 30)
        Me.Button13.Text = "G up"
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(90, 10)
        Me.Button12.Size = New System.Drawing.Size(75, 30)
        Me.Button12.Text = "g down"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(170, 17)
        Me.Label3.Size = New System.Drawing.Size(40, 17)
        Me.Label3.Text = "0%"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox16.Location = New System.Drawing.Point(215, 10)
        Me.PictureBox16.Size = New System.Drawing.Size(30, 30)
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Green
        Me.PictureBox17.Location = New System.Drawing.Point(215, 10)
        Me.PictureBox17.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox17.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.ForestGreen
        Me.PictureBox18.Location = New System.Drawing.Point(215, 10)
        Me.PictureBox18.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox18.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PictureBox19.Location = New System.Drawing.Point(215, 10)
        Me.PictureBox19.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox19.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox20.Location = New System.Drawing.Point(215, 10)
        Me.PictureBox20.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox20.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox21.Location = New System.Drawing.Point(215, 10)
        Me.PictureBox21.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox21.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Lime
        Me.PictureBox22.Location = New System.Drawing.Point(215, 10)
        Me.PictureBox22.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox22.Visible = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(255, 17)
        Me.Label23.Size = New System.Drawing.Size(210, 17)
        Me.Label23.Text = "Output G: G up, g down"
        Me.Label23.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(255, 15)
        Me.TextBox7.Size = New System.Drawing.Size(210, 20)
        Me.TextBox7.Visible = False
        '
        'Button24
        '
        Me.Button24.Enabled = False
        Me.Button24.Location = New System.Drawing.Point(10, 50)
        Me.Button24.Size = New System.Drawing.Size(75, 30)
        Me.Button24.Text = "H up"
        '
        'Button25
        '
        Me.Button25.Enabled = False
        Me.Button25.Location = New System.Drawing.Point(90, 50)
        Me.Button25.Size = New System.Drawing.Size(75, 30)
        Me.Button25.Text = "h down"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(170, 57)
        Me.Label14.Size = New System.Drawing.Size(40, 17)
        Me.Label14.Text = "0%"
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Lime
        Me.PictureBox23.Location = New System.Drawing.Point(215, 50)
        Me.PictureBox23.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox23.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox24.Location = New System.Drawing.Point(215, 50)
        Me.PictureBox24.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox24.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox25.Location = New System.Drawing.Point(215, 50)
        Me.PictureBox25.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox25.Visible = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox26.Location = New System.Drawing.Point(215, 50)
        Me.PictureBox26.Size = New System.Drawing.Size(30, 30)
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PictureBox27.Location = New System.Drawing.Point(215, 50)
        Me.PictureBox27.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox27.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Green
        Me.PictureBox28.Location = New System.Drawing.Point(215, 50)
        Me.PictureBox28.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox28.Visible = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.ForestGreen
        Me.PictureBox29.Location = New System.Drawing.Point(215, 50)
        Me.PictureBox29.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox29.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(255, 57)
        Me.Label24.Size = New System.Drawing.Size(210, 17)
        Me.Label24.Text = "Output H: H up, h down"
        Me.Label24.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(255, 55)
        Me.TextBox8.Size = New System.Drawing.Size(210, 20)
        Me.TextBox8.Visible = False
        '
        'Button26
        '
        Me.Button26.Enabled = False
        Me.Button26.Location = New System.Drawing.Point(10, 90)
        Me.Button26.Size = New System.Drawing.Size(75, 30)
        Me.Button26.Text = "I up"
        '
        'Button27
        '
        Me.Button27.Enabled = False
        Me.Button27.Location = New System.Drawing.Point(90, 90)
        Me.Button27.Size = New System.Drawing.Size(75, 30)
        Me.Button27.Text = "i down"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(170, 97)
        Me.Label16.Size = New System.Drawing.Size(40, 17)
        Me.Label16.Text = "0%"
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Lime
        Me.PictureBox30.Location = New System.Drawing.Point(215, 90)
        Me.PictureBox30.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox30.Visible = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox31.Location = New System.Drawing.Point(215, 90)
        Me.PictureBox31.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox31.Visible = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox32.Location = New System.Drawing.Point(215, 90)
        Me.PictureBox32.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox32.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox33.Location = New System.Drawing.Point(215, 90)
        Me.PictureBox33.Size = New System.Drawing.Size(30, 30)
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PictureBox34.Location = New System.Drawing.Point(215, 90)
        Me.PictureBox34.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox34.Visible = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Green
        Me.PictureBox35.Location = New System.Drawing.Point(215, 90)
        Me.PictureBox35.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox35.Visible = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.ForestGreen
        Me.PictureBox36.Location = New System.Drawing.Point(215, 90)
        Me.PictureBox36.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox36.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(255, 97)
        Me.Label25.Size = New System.Drawing.Size(210, 17)
        Me.Label25.Text = "Output I: I up, i down"
        Me.Label25.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(255, 95)
        Me.TextBox9.Size = New System.Drawing.Size(210, 20)
        Me.TextBox9.Visible = False
        '
        'Button28
        '
        Me.Button28.Enabled = False
        Me.Button28.Location = New System.Drawing.Point(10, 130)
        Me.Button28.Size = New System.Drawing.Size(75, 30)
        Me.Button28.Text = "J up"
        '
        'Button29
        '
        Me.Button29.Enabled = False
        Me.Button29.Location = New System.Drawing.Point(90, 130)
        Me.Button29.Size = New System.Drawing.Size(75, 30)
        Me.Button29.Text = "j down"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(170, 137)
        Me.Label18.Size = New System.Drawing.Size(40, 17)
        Me.Label18.Text = "0%"
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.Lime
        Me.PictureBox37.Location = New System.Drawing.Point(215, 130)
        Me.PictureBox37.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox37.Visible = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox38.Location = New System.Drawing.Point(215, 130)
        Me.PictureBox38.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox38.Visible = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox39.Location = New System.Drawing.Point(215, 130)
        Me.PictureBox39.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox39.Visible = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox40.Location = New System.Drawing.Point(215, 130)
        Me.PictureBox40.Size = New System.Drawing.Size(30, 30)
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PictureBox41.Location = New System.Drawing.Point(215, 130)
        Me.PictureBox41.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox41.Visible = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Green
        Me.PictureBox42.Location = New System.Drawing.Point(215, 130)
        Me.PictureBox42.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox42.Visible = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.ForestGreen
        Me.PictureBox43.Location = New System.Drawing.Point(215, 130)
        Me.PictureBox43.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox43.Visible = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(255, 137)
        Me.Label26.Size = New System.Drawing.Size(210, 17)
        Me.Label26.Text = "Output J: J up, j down"
        Me.Label26.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(255, 135)
        Me.TextBox10.Size = New System.Drawing.Size(210, 20)
        Me.TextBox10.Visible = False
        '
        'Button30
        '
        Me.Button30.Enabled = False
        Me.Button30.Location = New System.Drawing.Point(10, 170)
        Me.Button30.Size = New System.Drawing.Size(75, 30)
        Me.Button30.Text = "K up"
        '
        'Button31
        '
        Me.Button31.Enabled = False
        Me.Button31.Location = New System.Drawing.Point(90, 170)
        Me.Button31.Size = New System.Drawing.Size(75, 30)
        Me.Button31.Text = "k down"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(170, 177)
        Me.Label20.Size = New System.Drawing.Size(40, 17)
        Me.Label20.Text = "0%"
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.Lime
        Me.PictureBox44.Location = New System.Drawing.Point(215, 170)
        Me.PictureBox44.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox44.Visible = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox45.Location = New System.Drawing.Point(215, 170)
        Me.PictureBox45.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox45.Visible = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox46.Location = New System.Drawing.Point(215, 170)
        Me.PictureBox46.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox46.Visible = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox47.Location = New System.Drawing.Point(215, 170)
        Me.PictureBox47.Size = New System.Drawing.Size(30, 30)
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PictureBox48.Location = New System.Drawing.Point(215, 170)
        Me.PictureBox48.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox48.Visible = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Green
        Me.PictureBox49.Location = New System.Drawing.Point(215, 170)
        Me.PictureBox49.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox49.Visible = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.ForestGreen
        Me.PictureBox50.Location = New System.Drawing.Point(215, 170)
        Me.PictureBox50.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox50.Visible = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(255, 177)
        Me.Label27.Size = New System.Drawing.Size(210, 17)
        Me.Label27.Text = "Output K: K up, k down"
        Me.Label27.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(255, 175)
        Me.TextBox11.Size = New System.Drawing.Size(210, 20)
        Me.TextBox11.Visible = False
        '
        'Button32
        '
        Me.Button32.Enabled = False
        Me.Button32.Location = New System.Drawing.Point(10, 210)
        Me.Button32.Size = New System.Drawing.Size(75, 30)
        Me.Button32.Text = "L up"
        '
        'Button33
        '
        Me.Button33.Enabled = False
        Me.Button33.Location = New System.Drawing.Point(90, 210)
        Me.Button33.Size = New System.Drawing.Size(75, 30)
        Me.Button33.Text = "l down"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(170, 217)
        Me.Label22.Size = New System.Drawing.Size(40, 17)
        Me.Label22.Text = "0%"
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Lime
        Me.PictureBox51.Location = New System.Drawing.Point(215, 210)
        Me.PictureBox51.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox51.Visible = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.LawnGreen
        Me.PictureBox52.Location = New System.Drawing.Point(215, 210)
        Me.PictureBox52.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox52.Visible = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox53.Location = New System.Drawing.Point(215, 210)
        Me.PictureBox53.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox53.Visible = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox54.Location = New System.Drawing.Point(215, 210)
        Me.PictureBox54.Size = New System.Drawing.Size(30, 30)
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PictureBox55.Location = New System.Drawing.Point(215, 210)
        Me.PictureBox55.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox55.Visible = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.Color.Green
        Me.PictureBox56.Location = New System.Drawing.Point(215, 210)
        Me.PictureBox56.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox56.Visible = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.ForestGreen
        Me.PictureBox57.Location = New System.Drawing.Point(215, 210)
        Me.PictureBox57.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox57.Visible = False
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(255, 217)
        Me.Label28.Size = New System.Drawing.Size(210, 17)
        Me.Label28.Text = "Output L: L up, l down"
        Me.Label28.Visible = False
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(255, 215)
        Me.TextBox12.Size = New System.Drawing.Size(210, 20)
        Me.TextBox12.Visible = False
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(10, 250)
        Me.Button36.Size = New System.Drawing.Size(155, 25)
        Me.Button36.Text = "Show notes G-L"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(10, 250)
        Me.Button37.Size = New System.Drawing.Size(155, 25)
        Me.Button37.Text = "Hide notes G-L"
        Me.Button37.Visible = False
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(175, 250)
        Me.Button35.Size = New System.Drawing.Size(155, 25)
        Me.Button35.Text = "Show names G-L"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(175, 250)
        Me.Button34.Size = New System.Drawing.Size(155, 25)
        Me.Button34.Text = "Hide names G-L"
        Me.Button34.Visible = False
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(10, 10)
        Me.Button41.Size = New System.Drawing.Size(200, 30)
        Me.Button41.Text = "Open help page 1"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(10, 45)
        Me.Button39.Size = New System.Drawing.Size(200, 30)
        Me.Button39.Text = "Open help page 2"
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(10, 80)
        Me.Button38.Size = New System.Drawing.Size(200, 30)
        Me.Button38.Text = "Open help page 3"
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(10, 115)
        Me.Button40.Size = New System.Drawing.Size(200, 30)
        Me.Button40.Text = "Open help page 4"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(10, 150)
        Me.Button42.Size = New System.Drawing.Size(200, 30)
        Me.Button42.Text = "Open short link 1"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(10, 185)
        Me.Button43.Size = New System.Drawing.Size(200, 30)
        Me.Button43.Text = "Open short link 2"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(10, 225)
        Me.LinkLabel1.Size = New System.Drawing.Size(200, 17)
        Me.LinkLabel1.Text = "Help page 5"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(524, 334)
        Me.Controls.Add(Me.TabControl1)
        Me.Text = "Controlar Arduino"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
End Class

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.HeadcrabSpeed = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ZombieSpeed = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(12, 15)
        Me.Label34.AutoSize = False
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(170, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Map name (SNL file):"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(187, 12)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(250, 20)
        Me.TextBox33.TabIndex = 1
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(447, 9)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(140, 28)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Choose SNL File"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(597, 9)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 28)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "SNL File Help"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(12, 45)
        Me.Label36.AutoSize = False
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(170, 20)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Mapadd folder:"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(187, 42)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(530, 20)
        Me.TextBox36.TabIndex = 5
        Me.TextBox36.ReadOnly = True
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(12, 75)
        Me.Label38.AutoSize = False
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(170, 20)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Map type:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Half-Life 2 Single Player", "Half-Life 2 DM", "Counter Strike: Source - Spawn Location A", "Counter Strike: Source - Spawn Location B", "Counter Strike: Source - Hostage Rescue Location A", "Counter Strike: Source - Hostage Rescue Location B", "When Animals Attack!", "When Animals Attack! Nightmare Mode"})
        Me.ComboBox1.Location = New System.Drawing.Point(187, 72)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(530, 21)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(757, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(220, 81)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.TabStop = False
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(12, 108)
        Me.Label45.AutoSize = False
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(400, 20)
        Me.Label45.TabIndex = 9
        Me.Label45.Text = "How many of each to spawn randomly:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 135)
        Me.Label1.AutoSize = False
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 20)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "npc_headcrab:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(187, 132)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(55, 20)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.Text = "0"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 162)
        Me.Label2.AutoSize = False
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 20)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "npc_zombie:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(187, 159)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(55, 20)
        Me.TextBox2.TabIndex = 13
        Me.TextBox2.Text = "0"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 189)
        Me.Label3.AutoSize = False
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "npc_kheadcrab:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(187, 186)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(55, 20)
        Me.TextBox3.TabIndex = 15
        Me.TextBox3.Text = "0"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 216)
        Me.Label4.AutoSize = False
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 20)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "npc_fastzombie:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(187, 213)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(55, 20)
        Me.TextBox4.TabIndex = 17
        Me.TextBox4.Text = "0"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 243)
        Me.Label5.AutoSize = False
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 20)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "npc_houndeye:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(187, 240)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(55, 20)
        Me.TextBox5.TabIndex = 19
        Me.TextBox5.Text = "0"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 270)
        Me.Label6.AutoSize = False
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 20)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "npc_stalker:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(187, 267)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(55, 20)
        Me.TextBox6.TabIndex = 21
        Me.TextBox6.Text = "0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 297)
        Me.Label7.AutoSize = False
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 20)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "npc_kscanner:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(187, 294)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(55, 20)
        Me.TextBox7.TabIndex = 23
        Me.TextBox7.Text = "0"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 324)
        Me.Label8.AutoSize = False
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 20)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "npc_turret_floor:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(187, 321)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(55, 20)
        Me.TextBox8.TabIndex = 25
        Me.TextBox8.Text = "0"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(257, 135)
        Me.Label9.AutoSize = False
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 20)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "npc_metropolice:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(432, 132)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(55, 20)
        Me.TextBox9.TabIndex = 27
        Me.TextBox9.Text = "0"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(257, 162)
        Me.Label10.AutoSize = False
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(170, 20)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "npc_combine_s:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(432, 159)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(55, 20)
        Me.TextBox10.TabIndex = 29
        Me.TextBox10.Text = "0"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(257, 189)
        Me.Label11.AutoSize = False
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(170, 20)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "npc_combine_e:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(432, 186)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(55, 20)
        Me.TextBox11.TabIndex = 31
        Me.TextBox11.Text = "0"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(257, 216)
        Me.Label12.AutoSize = False
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(170, 20)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "npc_combine_p:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(432, 213)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(55, 20)
        Me.TextBox12.TabIndex = 33
        Me.TextBox12.Text = "0"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(257, 243)
        Me.Label13.AutoSize = False
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(170, 20)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "npc_combine_c:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(432, 240)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(55, 20)
        Me.TextBox13.TabIndex = 35
        Me.TextBox13.Text = "0"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(257, 270)
        Me.Label14.AutoSize = False
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(170, 20)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "npc_antlion:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(432, 267)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(55, 20)
        Me.TextBox14.TabIndex = 37
        Me.TextBox14.Text = "0"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(257, 297)
        Me.Label15.AutoSize = False
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 20)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "npc_antlionguard:"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(432, 294)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(55, 20)
        Me.TextBox15.TabIndex = 39
        Me.TextBox15.Text = "0"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(257, 324)
        Me.Label16.AutoSize = False
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(170, 20)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "npc_combine_ace:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(432, 321)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(55, 20)
        Me.TextBox16.TabIndex = 41
        Me.TextBox16.Text = "0"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(502, 135)
        Me.Label17.AutoSize = False
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(170, 20)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "npc_cscanner:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(677, 132)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(55, 20)
        Me.TextBox17.TabIndex = 43
        Me.TextBox17.Text = "0"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(502, 162)
        Me.Label18.AutoSize = False
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(170, 20)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "npc_manhack:"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(677, 159)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(55, 20)
        Me.TextBox18.TabIndex = 45
        Me.TextBox18.Text = "0"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(502, 189)
        Me.Label19.AutoSize = False
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 20)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "npc_rollermine:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(677, 186)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(55, 20)
        Me.TextBox19.TabIndex = 47
        Me.TextBox19.Text = "0"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(502, 216)
        Me.Label20.AutoSize = False
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(170, 20)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "npc_combinegunship:"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(677, 213)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(55, 20)
        Me.TextBox20.TabIndex = 49
        Me.TextBox20.Text = "0"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(502, 243)
        Me.Label21.AutoSize = False
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(170, 20)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "npc_helicopter:"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(677, 240)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(55, 20)
        Me.TextBox21.TabIndex = 51
        Me.TextBox21.Text = "0"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(502, 270)
        Me.Label22.AutoSize = False
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(170, 20)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "npc_poisonzombie:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(677, 267)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(55, 20)
        Me.TextBox22.TabIndex = 53
        Me.TextBox22.Text = "0"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(502, 297)
        Me.Label23.AutoSize = False
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(170, 20)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "npc_headcrab_fast:"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(677, 294)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(55, 20)
        Me.TextBox23.TabIndex = 55
        Me.TextBox23.Text = "0"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(502, 324)
        Me.Label24.AutoSize = False
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(170, 20)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "npc_headcrab_poison:"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(677, 321)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(55, 20)
        Me.TextBox24.TabIndex = 57
        Me.TextBox24.Text = "0"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(747, 135)
        Me.Label25.AutoSize = False
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(170, 20)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "npc_citizen:"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(922, 132)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(55, 20)
        Me.TextBox25.TabIndex = 59
        Me.TextBox25.Text = "0"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(747, 162)
        Me.Label26.AutoSize = False
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(170, 20)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "npc_um_citizen:"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(922, 159)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(55, 20)
        Me.TextBox26.TabIndex = 61
        Me.TextBox26.Text = "0"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(747, 189)
        Me.Label27.AutoSize = False
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(170, 20)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "npc_f_kleiner:"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(922, 186)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(55, 20)
        Me.TextBox27.TabIndex = 63
        Me.TextBox27.Text = "0"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(747, 216)
        Me.Label28.AutoSize = False
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(170, 20)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "npc_f_combine:"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(922, 213)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(55, 20)
        Me.TextBox28.TabIndex = 65
        Me.TextBox28.Text = "0"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(747, 243)
        Me.Label29.AutoSize = False
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(170, 20)
        Me.Label29.TabIndex = 66
        Me.Label29.Text = "npc_f_monk:"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(922, 240)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(55, 20)
        Me.TextBox29.TabIndex = 67
        Me.TextBox29.Text = "0"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(747, 270)
        Me.Label30.AutoSize = False
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(170, 20)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "npc_f_turret_floor:"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(922, 267)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(55, 20)
        Me.TextBox30.TabIndex = 69
        Me.TextBox30.Text = "0"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(747, 297)
        Me.Label31.AutoSize = False
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(170, 20)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "npc_vortigaunt:"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(922, 294)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(55, 20)
        Me.TextBox31.TabIndex = 71
        Me.TextBox31.Text = "0"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(747, 324)
        Me.Label32.AutoSize = False
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(170, 20)
        Me.Label32.TabIndex = 72
        Me.Label32.Text = "npc_bullsquid:"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(922, 321)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(55, 20)
        Me.TextBox32.TabIndex = 73
        Me.TextBox32.Text = "0"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(12, 356)
        Me.Label46.AutoSize = False
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(400, 20)
        Me.Label46.TabIndex = 74
        Me.Label46.Text = "Props and speeds:"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(12, 383)
        Me.Label43.AutoSize = False
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(170, 20)
        Me.Label43.TabIndex = 75
        Me.Label43.Text = "Oil drums (explosive):"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(187, 380)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(55, 20)
        Me.TextBox34.TabIndex = 76
        Me.TextBox34.Text = "0"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(257, 383)
        Me.Label44.AutoSize = False
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(170, 20)
        Me.Label44.TabIndex = 77
        Me.Label44.Text = "Canisters:"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(432, 380)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(55, 20)
        Me.TextBox35.TabIndex = 78
        Me.TextBox35.Text = "0"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(502, 383)
        Me.Label39.AutoSize = False
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(170, 20)
        Me.Label39.TabIndex = 79
        Me.Label39.Text = "npc_headcrab runspeedmod:"
        '
        'HeadcrabSpeed
        '
        Me.HeadcrabSpeed.Items.AddRange(New Object() {"1", "1.5", "2"})
        Me.HeadcrabSpeed.Location = New System.Drawing.Point(677, 380)
        Me.HeadcrabSpeed.Name = "HeadcrabSpeed"
        Me.HeadcrabSpeed.Size = New System.Drawing.Size(55, 21)
        Me.HeadcrabSpeed.TabIndex = 80
        Me.HeadcrabSpeed.FormattingEnabled = True
        Me.HeadcrabSpeed.Text = "1"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(747, 383)
        Me.Label41.AutoSize = False
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(170, 20)
        Me.Label41.TabIndex = 81
        Me.Label41.Text = "npc_zombie runspeedmod:"
        '
        'ZombieSpeed
        '
        Me.ZombieSpeed.Items.AddRange(New Object() {"1", "1.5", "2"})
        Me.ZombieSpeed.Location = New System.Drawing.Point(922, 380)
        Me.ZombieSpeed.Name = "ZombieSpeed"
        Me.ZombieSpeed.Size = New System.Drawing.Size(55, 21)
        Me.ZombieSpeed.TabIndex = 82
        Me.ZombieSpeed.FormattingEnabled = True
        Me.ZombieSpeed.Text = "1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 420)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 28)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "Create Mapadd Files"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(182, 420)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 28)
        Me.Button5.TabIndex = 84
        Me.Button5.Text = "Launch"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(352, 420)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 28)
        Me.Button3.TabIndex = 85
        Me.Button3.Text = "Instructions"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(522, 420)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 28)
        Me.Button2.TabIndex = 86
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(990, 460)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.HeadcrabSpeed)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.ZombieSpeed)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mapadd Generator"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class

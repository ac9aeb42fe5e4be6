<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(253, 445)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 78)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "When you are done press Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " and select you" & _
            "r SoF2 MP Folder." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Save it as name." & _
            "cfg or a other name." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " It's up" & _
            " to you." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "After that start you" & _
            "r SoF2 and write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in console" & _
            " /exec yourfilename.cfg" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(379, 645)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 21)
        Me.Button1.TabIndex = 81
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 634)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(302, 21)
        Me.RichTextBox1.TabIndex = 90
        Me.RichTextBox1.Text = "seta name "
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(256, 604)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 24)
        Me.Button2.TabIndex = 91
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(195, 604)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 24)
        Me.Button3.TabIndex = 92
        Me.Button3.Text = "How to"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button5.BackgroundImage = My.Resources.Resources.brown
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(11, 140)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(27, 21)
        Me.Button5.TabIndex = 94
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button18.BackgroundImage = My.Resources.Resources.brown
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.Location = New System.Drawing.Point(11, 163)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(27, 21)
        Me.Button18.TabIndex = 111
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button17.BackgroundImage = My.Resources.Resources.brown
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.Location = New System.Drawing.Point(11, 187)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(27, 21)
        Me.Button17.TabIndex = 110
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button16.BackgroundImage = My.Resources.Resources.brown
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.Location = New System.Drawing.Point(11, 214)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(27, 21)
        Me.Button16.TabIndex = 109
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button15.BackgroundImage = My.Resources.Resources.brown
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.Location = New System.Drawing.Point(11, 239)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(27, 21)
        Me.Button15.TabIndex = 108
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button14.BackgroundImage = My.Resources.Resources.brown
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.Location = New System.Drawing.Point(11, 265)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(27, 21)
        Me.Button14.TabIndex = 107
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button13.BackgroundImage = My.Resources.Resources.brown
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.Location = New System.Drawing.Point(11, 292)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(27, 21)
        Me.Button13.TabIndex = 106
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button12.BackgroundImage = My.Resources.Resources.brown
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(11, 319)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(27, 21)
        Me.Button12.TabIndex = 105
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button11.BackgroundImage = My.Resources.Resources.brown
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(11, 343)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(27, 21)
        Me.Button11.TabIndex = 104
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button10.BackgroundImage = My.Resources.Resources.brown
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(11, 369)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(27, 21)
        Me.Button10.TabIndex = 103
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button9.BackgroundImage = My.Resources.Resources.brown
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(11, 395)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(27, 21)
        Me.Button9.TabIndex = 102
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button8.BackgroundImage = My.Resources.Resources.brown
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(11, 420)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(27, 21)
        Me.Button8.TabIndex = 101
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button7.BackgroundImage = My.Resources.Resources.brown
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(11, 448)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(27, 21)
        Me.Button7.TabIndex = 100
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button6.BackgroundImage = My.Resources.Resources.brown
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(11, 475)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(27, 21)
        Me.Button6.TabIndex = 99
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button19.BackgroundImage = My.Resources.Resources.brown
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.Location = New System.Drawing.Point(11, 499)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(27, 21)
        Me.Button19.TabIndex = 98
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button20.BackgroundImage = My.Resources.Resources.brown
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.Location = New System.Drawing.Point(11, 525)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(27, 21)
        Me.Button20.TabIndex = 97
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button21.BackgroundImage = My.Resources.Resources.brown
        Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
        Me.Button21.Location = New System.Drawing.Point(11, 551)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(27, 21)
        Me.Button21.TabIndex = 96
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button22.BackgroundImage = My.Resources.Resources.brown
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.Location = New System.Drawing.Point(11, 577)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(27, 21)
        Me.Button22.TabIndex = 95
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button23.BackgroundImage = My.Resources.Resources.brown
        Me.Button23.Image = CType(resources.GetObject("Button23.Image"), System.Drawing.Image)
        Me.Button23.Location = New System.Drawing.Point(44, 292)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(27, 21)
        Me.Button23.TabIndex = 112
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button24.BackgroundImage = My.Resources.Resources.brown
        Me.Button24.Image = CType(resources.GetObject("Button24.Image"), System.Drawing.Image)
        Me.Button24.Location = New System.Drawing.Point(44, 265)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(27, 21)
        Me.Button24.TabIndex = 113
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button25.BackgroundImage = My.Resources.Resources.brown
        Me.Button25.Image = CType(resources.GetObject("Button25.Image"), System.Drawing.Image)
        Me.Button25.Location = New System.Drawing.Point(44, 238)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(27, 21)
        Me.Button25.TabIndex = 114
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button26.BackgroundImage = My.Resources.Resources.brown
        Me.Button26.Image = CType(resources.GetObject("Button26.Image"), System.Drawing.Image)
        Me.Button26.Location = New System.Drawing.Point(44, 214)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(27, 21)
        Me.Button26.TabIndex = 115
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button27.BackgroundImage = My.Resources.Resources.brown
        Me.Button27.Image = CType(resources.GetObject("Button27.Image"), System.Drawing.Image)
        Me.Button27.Location = New System.Drawing.Point(44, 187)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(27, 21)
        Me.Button27.TabIndex = 116
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button28.BackgroundImage = My.Resources.Resources.brown
        Me.Button28.Image = CType(resources.GetObject("Button28.Image"), System.Drawing.Image)
        Me.Button28.Location = New System.Drawing.Point(44, 163)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(27, 21)
        Me.Button28.TabIndex = 117
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button29.BackgroundImage = My.Resources.Resources.brown
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.Location = New System.Drawing.Point(44, 140)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(27, 21)
        Me.Button29.TabIndex = 118
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button30.BackgroundImage = My.Resources.Resources.brown
        Me.Button30.Image = CType(resources.GetObject("Button30.Image"), System.Drawing.Image)
        Me.Button30.Location = New System.Drawing.Point(44, 395)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(27, 21)
        Me.Button30.TabIndex = 119
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button31.BackgroundImage = My.Resources.Resources.brown
        Me.Button31.Image = CType(resources.GetObject("Button31.Image"), System.Drawing.Image)
        Me.Button31.Location = New System.Drawing.Point(44, 370)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(27, 21)
        Me.Button31.TabIndex = 120
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button32.BackgroundImage = My.Resources.Resources.brown
        Me.Button32.Image = CType(resources.GetObject("Button32.Image"), System.Drawing.Image)
        Me.Button32.Location = New System.Drawing.Point(44, 343)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(27, 21)
        Me.Button32.TabIndex = 121
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button33.BackgroundImage = My.Resources.Resources.brown
        Me.Button33.Image = CType(resources.GetObject("Button33.Image"), System.Drawing.Image)
        Me.Button33.Location = New System.Drawing.Point(44, 319)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(27, 21)
        Me.Button33.TabIndex = 122
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button34.BackgroundImage = My.Resources.Resources.brown
        Me.Button34.Image = CType(resources.GetObject("Button34.Image"), System.Drawing.Image)
        Me.Button34.Location = New System.Drawing.Point(44, 448)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(27, 21)
        Me.Button34.TabIndex = 123
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button36.BackgroundImage = My.Resources.Resources.brown
        Me.Button36.Image = CType(resources.GetObject("Button36.Image"), System.Drawing.Image)
        Me.Button36.Location = New System.Drawing.Point(44, 420)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(27, 21)
        Me.Button36.TabIndex = 125
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button35.BackgroundImage = My.Resources.Resources.brown
        Me.Button35.Image = CType(resources.GetObject("Button35.Image"), System.Drawing.Image)
        Me.Button35.Location = New System.Drawing.Point(44, 551)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(27, 21)
        Me.Button35.TabIndex = 127
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button37.BackgroundImage = My.Resources.Resources.brown
        Me.Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Me.Button37.Location = New System.Drawing.Point(44, 525)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(27, 21)
        Me.Button37.TabIndex = 128
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button38.BackgroundImage = My.Resources.Resources.brown
        Me.Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Me.Button38.Location = New System.Drawing.Point(44, 499)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(27, 21)
        Me.Button38.TabIndex = 129
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button39.BackgroundImage = My.Resources.Resources.brown
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.Location = New System.Drawing.Point(44, 475)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(27, 21)
        Me.Button39.TabIndex = 130
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button40.BackgroundImage = My.Resources.Resources.brown
        Me.Button40.Image = CType(resources.GetObject("Button40.Image"), System.Drawing.Image)
        Me.Button40.Location = New System.Drawing.Point(44, 578)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(27, 21)
        Me.Button40.TabIndex = 131
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button41.BackgroundImage = My.Resources.Resources.brown
        Me.Button41.Image = CType(resources.GetObject("Button41.Image"), System.Drawing.Image)
        Me.Button41.Location = New System.Drawing.Point(77, 319)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(27, 21)
        Me.Button41.TabIndex = 132
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button42.BackgroundImage = My.Resources.Resources.brown
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.Location = New System.Drawing.Point(77, 292)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(27, 21)
        Me.Button42.TabIndex = 133
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button43.BackgroundImage = My.Resources.Resources.brown
        Me.Button43.Image = CType(resources.GetObject("Button43.Image"), System.Drawing.Image)
        Me.Button43.Location = New System.Drawing.Point(77, 265)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(27, 21)
        Me.Button43.TabIndex = 134
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button44.BackgroundImage = My.Resources.Resources.brown
        Me.Button44.Image = CType(resources.GetObject("Button44.Image"), System.Drawing.Image)
        Me.Button44.Location = New System.Drawing.Point(77, 238)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(27, 21)
        Me.Button44.TabIndex = 135
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button45.BackgroundImage = My.Resources.Resources.brown
        Me.Button45.Image = CType(resources.GetObject("Button45.Image"), System.Drawing.Image)
        Me.Button45.Location = New System.Drawing.Point(77, 214)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(27, 21)
        Me.Button45.TabIndex = 136
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button46.BackgroundImage = My.Resources.Resources.brown
        Me.Button46.Image = CType(resources.GetObject("Button46.Image"), System.Drawing.Image)
        Me.Button46.Location = New System.Drawing.Point(77, 187)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(27, 21)
        Me.Button46.TabIndex = 137
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button47.BackgroundImage = My.Resources.Resources.brown
        Me.Button47.Image = CType(resources.GetObject("Button47.Image"), System.Drawing.Image)
        Me.Button47.Location = New System.Drawing.Point(77, 163)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(27, 21)
        Me.Button47.TabIndex = 138
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button48.BackgroundImage = My.Resources.Resources.brown
        Me.Button48.Image = CType(resources.GetObject("Button48.Image"), System.Drawing.Image)
        Me.Button48.Location = New System.Drawing.Point(77, 140)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(27, 21)
        Me.Button48.TabIndex = 139
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button4.BackgroundImage = My.Resources.Resources.brown
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(77, 420)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(27, 21)
        Me.Button4.TabIndex = 140
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button49.BackgroundImage = My.Resources.Resources.brown
        Me.Button49.Image = CType(resources.GetObject("Button49.Image"), System.Drawing.Image)
        Me.Button49.Location = New System.Drawing.Point(77, 395)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(27, 21)
        Me.Button49.TabIndex = 141
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button50.BackgroundImage = My.Resources.Resources.brown
        Me.Button50.Image = CType(resources.GetObject("Button50.Image"), System.Drawing.Image)
        Me.Button50.Location = New System.Drawing.Point(77, 370)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(27, 21)
        Me.Button50.TabIndex = 142
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button51.BackgroundImage = My.Resources.Resources.brown
        Me.Button51.Image = CType(resources.GetObject("Button51.Image"), System.Drawing.Image)
        Me.Button51.Location = New System.Drawing.Point(77, 343)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(27, 21)
        Me.Button51.TabIndex = 143
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button52.BackgroundImage = My.Resources.Resources.brown
        Me.Button52.Image = CType(resources.GetObject("Button52.Image"), System.Drawing.Image)
        Me.Button52.Location = New System.Drawing.Point(77, 552)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(27, 21)
        Me.Button52.TabIndex = 144
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button53.BackgroundImage = My.Resources.Resources.brown
        Me.Button53.Image = CType(resources.GetObject("Button53.Image"), System.Drawing.Image)
        Me.Button53.Location = New System.Drawing.Point(77, 525)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(27, 21)
        Me.Button53.TabIndex = 145
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button54.BackgroundImage = My.Resources.Resources.brown
        Me.Button54.Image = CType(resources.GetObject("Button54.Image"), System.Drawing.Image)
        Me.Button54.Location = New System.Drawing.Point(77, 499)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(27, 21)
        Me.Button54.TabIndex = 146
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button55.BackgroundImage = My.Resources.Resources.brown
        Me.Button55.Image = CType(resources.GetObject("Button55.Image"), System.Drawing.Image)
        Me.Button55.Location = New System.Drawing.Point(77, 475)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(27, 21)
        Me.Button55.TabIndex = 147
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button56.BackgroundImage = My.Resources.Resources.brown
        Me.Button56.Image = CType(resources.GetObject("Button56.Image"), System.Drawing.Image)
        Me.Button56.Location = New System.Drawing.Point(77, 448)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(27, 21)
        Me.Button56.TabIndex = 148
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button57.BackgroundImage = My.Resources.Resources.brown
        Me.Button57.Image = CType(resources.GetObject("Button57.Image"), System.Drawing.Image)
        Me.Button57.Location = New System.Drawing.Point(77, 577)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(27, 21)
        Me.Button57.TabIndex = 149
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button58.BackgroundImage = My.Resources.Resources.brown
        Me.Button58.Image = CType(resources.GetObject("Button58.Image"), System.Drawing.Image)
        Me.Button58.Location = New System.Drawing.Point(110, 163)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(27, 21)
        Me.Button58.TabIndex = 150
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button59.BackgroundImage = My.Resources.Resources.brown
        Me.Button59.Image = CType(resources.GetObject("Button59.Image"), System.Drawing.Image)
        Me.Button59.Location = New System.Drawing.Point(110, 140)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(27, 21)
        Me.Button59.TabIndex = 151
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(124, 604)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(65, 24)
        Me.Button60.TabIndex = 152
        Me.Button60.Text = "Run SoF2"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button61.BackgroundImage = My.Resources.Resources.brown
        Me.Button61.Image = CType(resources.GetObject("Button61.Image"), System.Drawing.Image)
        Me.Button61.Location = New System.Drawing.Point(110, 319)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(27, 21)
        Me.Button61.TabIndex = 153
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button62.BackgroundImage = My.Resources.Resources.brown
        Me.Button62.Image = CType(resources.GetObject("Button62.Image"), System.Drawing.Image)
        Me.Button62.Location = New System.Drawing.Point(110, 292)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(27, 21)
        Me.Button62.TabIndex = 154
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button63.BackgroundImage = My.Resources.Resources.brown
        Me.Button63.Image = CType(resources.GetObject("Button63.Image"), System.Drawing.Image)
        Me.Button63.Location = New System.Drawing.Point(110, 265)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(27, 21)
        Me.Button63.TabIndex = 155
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button64.BackgroundImage = My.Resources.Resources.brown
        Me.Button64.Image = CType(resources.GetObject("Button64.Image"), System.Drawing.Image)
        Me.Button64.Location = New System.Drawing.Point(110, 239)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(27, 21)
        Me.Button64.TabIndex = 156
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button65.BackgroundImage = My.Resources.Resources.brown
        Me.Button65.Image = CType(resources.GetObject("Button65.Image"), System.Drawing.Image)
        Me.Button65.Location = New System.Drawing.Point(110, 214)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(27, 21)
        Me.Button65.TabIndex = 157
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button66.BackgroundImage = My.Resources.Resources.brown
        Me.Button66.Image = CType(resources.GetObject("Button66.Image"), System.Drawing.Image)
        Me.Button66.Location = New System.Drawing.Point(110, 187)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(27, 21)
        Me.Button66.TabIndex = 158
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button67.BackgroundImage = My.Resources.Resources.brown
        Me.Button67.Image = CType(resources.GetObject("Button67.Image"), System.Drawing.Image)
        Me.Button67.Location = New System.Drawing.Point(110, 395)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(27, 21)
        Me.Button67.TabIndex = 159
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button68.BackgroundImage = My.Resources.Resources.brown
        Me.Button68.Image = CType(resources.GetObject("Button68.Image"), System.Drawing.Image)
        Me.Button68.Location = New System.Drawing.Point(110, 370)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(27, 21)
        Me.Button68.TabIndex = 160
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button69.BackgroundImage = My.Resources.Resources.brown
        Me.Button69.Image = CType(resources.GetObject("Button69.Image"), System.Drawing.Image)
        Me.Button69.Location = New System.Drawing.Point(110, 343)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(27, 21)
        Me.Button69.TabIndex = 161
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button70.BackgroundImage = My.Resources.Resources.brown
        Me.Button70.Image = CType(resources.GetObject("Button70.Image"), System.Drawing.Image)
        Me.Button70.Location = New System.Drawing.Point(110, 420)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(27, 21)
        Me.Button70.TabIndex = 162
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button71.BackgroundImage = My.Resources.Resources.brown
        Me.Button71.Image = CType(resources.GetObject("Button71.Image"), System.Drawing.Image)
        Me.Button71.Location = New System.Drawing.Point(110, 499)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(27, 21)
        Me.Button71.TabIndex = 163
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button72.BackgroundImage = My.Resources.Resources.brown
        Me.Button72.Image = CType(resources.GetObject("Button72.Image"), System.Drawing.Image)
        Me.Button72.Location = New System.Drawing.Point(110, 472)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(27, 21)
        Me.Button72.TabIndex = 164
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button73.BackgroundImage = My.Resources.Resources.brown
        Me.Button73.Image = CType(resources.GetObject("Button73.Image"), System.Drawing.Image)
        Me.Button73.Location = New System.Drawing.Point(110, 448)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(27, 21)
        Me.Button73.TabIndex = 165
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button74.BackgroundImage = My.Resources.Resources.brown
        Me.Button74.Image = CType(resources.GetObject("Button74.Image"), System.Drawing.Image)
        Me.Button74.Location = New System.Drawing.Point(110, 577)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(27, 21)
        Me.Button74.TabIndex = 166
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button75.BackgroundImage = My.Resources.Resources.brown
        Me.Button75.Image = CType(resources.GetObject("Button75.Image"), System.Drawing.Image)
        Me.Button75.Location = New System.Drawing.Point(110, 552)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(27, 21)
        Me.Button75.TabIndex = 167
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button76.BackgroundImage = My.Resources.Resources.brown
        Me.Button76.Image = CType(resources.GetObject("Button76.Image"), System.Drawing.Image)
        Me.Button76.Location = New System.Drawing.Point(110, 526)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(27, 21)
        Me.Button76.TabIndex = 168
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button77.BackgroundImage = My.Resources.Resources.brown
        Me.Button77.Image = CType(resources.GetObject("Button77.Image"), System.Drawing.Image)
        Me.Button77.Location = New System.Drawing.Point(143, 187)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(27, 21)
        Me.Button77.TabIndex = 169
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button78.BackgroundImage = My.Resources.Resources.brown
        Me.Button78.Image = CType(resources.GetObject("Button78.Image"), System.Drawing.Image)
        Me.Button78.Location = New System.Drawing.Point(143, 163)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(27, 21)
        Me.Button78.TabIndex = 170
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button79.BackgroundImage = My.Resources.Resources.brown
        Me.Button79.Image = CType(resources.GetObject("Button79.Image"), System.Drawing.Image)
        Me.Button79.Location = New System.Drawing.Point(143, 140)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(27, 21)
        Me.Button79.TabIndex = 171
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button80.BackgroundImage = My.Resources.Resources.brown
        Me.Button80.Image = CType(resources.GetObject("Button80.Image"), System.Drawing.Image)
        Me.Button80.Location = New System.Drawing.Point(143, 292)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(27, 21)
        Me.Button80.TabIndex = 172
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button81.BackgroundImage = CType(resources.GetObject("Button81.BackgroundImage"), System.Drawing.Image)
        Me.Button81.Location = New System.Drawing.Point(143, 265)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(27, 21)
        Me.Button81.TabIndex = 173
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button82.BackgroundImage = My.Resources.Resources.brown
        Me.Button82.Image = CType(resources.GetObject("Button82.Image"), System.Drawing.Image)
        Me.Button82.Location = New System.Drawing.Point(143, 238)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(27, 21)
        Me.Button82.TabIndex = 174
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button83.BackgroundImage = My.Resources.Resources.brown
        Me.Button83.Image = CType(resources.GetObject("Button83.Image"), System.Drawing.Image)
        Me.Button83.Location = New System.Drawing.Point(143, 214)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(27, 21)
        Me.Button83.TabIndex = 175
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button84.BackgroundImage = My.Resources.Resources.brown
        Me.Button84.Image = CType(resources.GetObject("Button84.Image"), System.Drawing.Image)
        Me.Button84.Location = New System.Drawing.Point(143, 319)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(27, 21)
        Me.Button84.TabIndex = 176
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button85.BackgroundImage = My.Resources.Resources.brown
        Me.Button85.Image = CType(resources.GetObject("Button85.Image"), System.Drawing.Image)
        Me.Button85.Location = New System.Drawing.Point(143, 343)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(27, 21)
        Me.Button85.TabIndex = 177
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button86.BackgroundImage = My.Resources.Resources.brown
        Me.Button86.Image = CType(resources.GetObject("Button86.Image"), System.Drawing.Image)
        Me.Button86.Location = New System.Drawing.Point(143, 420)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(27, 21)
        Me.Button86.TabIndex = 178
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button87.BackgroundImage = My.Resources.Resources.brown
        Me.Button87.Image = CType(resources.GetObject("Button87.Image"), System.Drawing.Image)
        Me.Button87.Location = New System.Drawing.Point(143, 395)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(27, 21)
        Me.Button87.TabIndex = 179
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button88.BackgroundImage = My.Resources.Resources.brown
        Me.Button88.Image = CType(resources.GetObject("Button88.Image"), System.Drawing.Image)
        Me.Button88.Location = New System.Drawing.Point(143, 369)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(27, 21)
        Me.Button88.TabIndex = 180
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button89.BackgroundImage = My.Resources.Resources.brown
        Me.Button89.Image = CType(resources.GetObject("Button89.Image"), System.Drawing.Image)
        Me.Button89.Location = New System.Drawing.Point(143, 448)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(27, 21)
        Me.Button89.TabIndex = 181
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button90.BackgroundImage = My.Resources.Resources.brown
        Me.Button90.Image = CType(resources.GetObject("Button90.Image"), System.Drawing.Image)
        Me.Button90.Location = New System.Drawing.Point(143, 472)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(27, 21)
        Me.Button90.TabIndex = 182
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button91.BackgroundImage = My.Resources.Resources.brown
        Me.Button91.Image = CType(resources.GetObject("Button91.Image"), System.Drawing.Image)
        Me.Button91.Location = New System.Drawing.Point(143, 499)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(27, 21)
        Me.Button91.TabIndex = 183
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button92.BackgroundImage = My.Resources.Resources.brown
        Me.Button92.Image = CType(resources.GetObject("Button92.Image"), System.Drawing.Image)
        Me.Button92.Location = New System.Drawing.Point(143, 552)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(27, 21)
        Me.Button92.TabIndex = 184
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button93.BackgroundImage = My.Resources.Resources.brown
        Me.Button93.Image = CType(resources.GetObject("Button93.Image"), System.Drawing.Image)
        Me.Button93.Location = New System.Drawing.Point(143, 526)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(27, 21)
        Me.Button93.TabIndex = 185
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.SystemColors.WindowText
        Me.Button94.BackgroundImage = My.Resources.Resources.brown
        Me.Button94.Image = CType(resources.GetObject("Button94.Image"), System.Drawing.Image)
        Me.Button94.Location = New System.Drawing.Point(143, 577)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(27, 21)
        Me.Button94.TabIndex = 186
        Me.Button94.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(215, 140)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox1.TabIndex = 187
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(215, 168)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox2.TabIndex = 188
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = CType(resources.GetObject("PictureBox3.InitialImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(215, 195)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox3.TabIndex = 189
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = CType(resources.GetObject("PictureBox4.InitialImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(215, 223)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox4.TabIndex = 190
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.InitialImage = CType(resources.GetObject("PictureBox5.InitialImage"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(215, 279)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox5.TabIndex = 191
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.InitialImage = CType(resources.GetObject("PictureBox6.InitialImage"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(215, 251)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox6.TabIndex = 192
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.InitialImage = CType(resources.GetObject("PictureBox7.InitialImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(215, 391)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox7.TabIndex = 193
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.InitialImage = CType(resources.GetObject("PictureBox8.InitialImage"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(215, 363)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox8.TabIndex = 194
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.InitialImage = CType(resources.GetObject("PictureBox9.InitialImage"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(215, 335)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox9.TabIndex = 195
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.InitialImage = CType(resources.GetObject("PictureBox10.InitialImage"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(215, 307)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(21, 22)
        Me.PictureBox10.TabIndex = 196
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.InitialImage = CType(resources.GetObject("PictureBox11.InitialImage"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(215, 448)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox11.TabIndex = 197
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.InitialImage = CType(resources.GetObject("PictureBox12.InitialImage"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(215, 419)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox12.TabIndex = 198
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.InitialImage = CType(resources.GetObject("PictureBox13.InitialImage"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(215, 499)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox13.TabIndex = 199
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.InitialImage = CType(resources.GetObject("PictureBox14.InitialImage"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(215, 526)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(48, 18)
        Me.PictureBox14.TabIndex = 200
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.InitialImage = CType(resources.GetObject("PictureBox15.InitialImage"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(215, 475)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(21, 18)
        Me.PictureBox15.TabIndex = 201
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.InitialImage = CType(resources.GetObject("PictureBox16.InitialImage"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(215, 552)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(48, 18)
        Me.PictureBox16.TabIndex = 202
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.InitialImage = CType(resources.GetObject("PictureBox17.InitialImage"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(215, 576)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(48, 18)
        Me.PictureBox17.TabIndex = 203
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(252, 140)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(31, 22)
        Me.PictureBox18.TabIndex = 204
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(252, 168)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(31, 22)
        Me.PictureBox19.TabIndex = 205
        Me.PictureBox19.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(253, 279)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 39)
        Me.Label3.TabIndex = 206
        Me.Label3.Text = "Note: Punkbuster will kick" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you if you got those Symbo" & _
            "ls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in your name."
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(438, 667)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.Text = "Soldier of Fortune 2: Double Helix Namemaker"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
End Class

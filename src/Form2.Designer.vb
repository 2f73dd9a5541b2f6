Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Labelam = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Labelan = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Labelfullname = New System.Windows.Forms.Label()
        Me.Picturecolor = New System.Windows.Forms.PictureBox()
        Me.Labelname = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panelwhat = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.PictureBoxapp = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Panelstyle = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.textStyle = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.Picturecolor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelwhat.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBoxapp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panelstyle.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderSize = 2
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button14.Location = New System.Drawing.Point(220, 402)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 40)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "Sc"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Transparent
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderSize = 2
        Me.Button33.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button33.Location = New System.Drawing.Point(388, 529)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(40, 40)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "Bh"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderSize = 2
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button32.Location = New System.Drawing.Point(388, 487)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(40, 40)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "Re"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderSize = 2
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button15.Location = New System.Drawing.Point(220, 445)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 40)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "Y"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.BorderSize = 2
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button31.Location = New System.Drawing.Point(388, 445)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(40, 40)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "Tc"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.BorderSize = 2
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button30.Location = New System.Drawing.Point(388, 403)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(40, 40)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "Mn"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderSize = 2
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button16.Location = New System.Drawing.Point(220, 487)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 40)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Lu"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderSize = 2
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button29.Location = New System.Drawing.Point(346, 529)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(40, 40)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "Sg"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatAppearance.BorderSize = 2
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button28.Location = New System.Drawing.Point(346, 487)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(40, 40)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "W"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderSize = 2
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button17.Location = New System.Drawing.Point(220, 529)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(40, 40)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "Lr"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Transparent
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.BorderSize = 2
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button27.Location = New System.Drawing.Point(346, 445)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(40, 40)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "Mo"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Transparent
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderSize = 2
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button26.Location = New System.Drawing.Point(346, 403)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(40, 40)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "Cr"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderSize = 2
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button18.Location = New System.Drawing.Point(262, 403)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 40)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "Ti"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Transparent
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderSize = 2
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button24.Location = New System.Drawing.Point(304, 487)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(40, 40)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "Ta"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderSize = 2
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button19.Location = New System.Drawing.Point(262, 445)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 40)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "Zr"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Transparent
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderSize = 2
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button23.Location = New System.Drawing.Point(304, 445)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(40, 40)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "Nb"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderSize = 2
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button22.Location = New System.Drawing.Point(304, 403)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(40, 40)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "V"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderSize = 2
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button20.Location = New System.Drawing.Point(262, 487)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(40, 40)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "Hf"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Transparent
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderSize = 2
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button37.Location = New System.Drawing.Point(430, 529)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(40, 40)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "Hs"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatAppearance.BorderSize = 2
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button34.Location = New System.Drawing.Point(430, 403)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(40, 40)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "Fe"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Transparent
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.FlatAppearance.BorderSize = 2
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button53.Location = New System.Drawing.Point(599, 529)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(40, 40)
        Me.Button53.TabIndex = 52
        Me.Button53.Text = "Cn"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Transparent
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.FlatAppearance.BorderSize = 2
        Me.Button52.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button52.Location = New System.Drawing.Point(599, 487)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(40, 40)
        Me.Button52.TabIndex = 51
        Me.Button52.Text = "Hg"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Transparent
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderSize = 2
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button35.Location = New System.Drawing.Point(430, 445)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 40)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "Ru"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Transparent
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.FlatAppearance.BorderSize = 2
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button51.Location = New System.Drawing.Point(599, 445)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(40, 40)
        Me.Button51.TabIndex = 50
        Me.Button51.Text = "Cd"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Transparent
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.BorderSize = 2
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button50.Location = New System.Drawing.Point(599, 403)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(40, 40)
        Me.Button50.TabIndex = 49
        Me.Button50.Text = "Zn"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Transparent
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderSize = 2
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button36.Location = New System.Drawing.Point(430, 487)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(40, 40)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "Os"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Transparent
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.FlatAppearance.BorderSize = 2
        Me.Button49.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button49.Location = New System.Drawing.Point(557, 529)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(40, 40)
        Me.Button49.TabIndex = 48
        Me.Button49.Text = "Rg"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Transparent
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button48.FlatAppearance.BorderSize = 2
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button48.Location = New System.Drawing.Point(557, 487)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(40, 40)
        Me.Button48.TabIndex = 47
        Me.Button48.Text = "Au"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Transparent
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.FlatAppearance.BorderSize = 2
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button47.Location = New System.Drawing.Point(557, 445)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(40, 40)
        Me.Button47.TabIndex = 46
        Me.Button47.Text = "Ag"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Transparent
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.FlatAppearance.BorderSize = 2
        Me.Button46.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button46.Location = New System.Drawing.Point(557, 403)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(40, 40)
        Me.Button46.TabIndex = 45
        Me.Button46.Text = "Cu"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Transparent
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.BorderSize = 2
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button38.Location = New System.Drawing.Point(472, 403)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(40, 40)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "Co"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Transparent
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.FlatAppearance.BorderSize = 2
        Me.Button45.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button45.Location = New System.Drawing.Point(514, 529)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(40, 40)
        Me.Button45.TabIndex = 44
        Me.Button45.Text = "Ds"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatAppearance.BorderSize = 2
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button44.Location = New System.Drawing.Point(514, 487)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(40, 40)
        Me.Button44.TabIndex = 43
        Me.Button44.Text = "Pt"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Transparent
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.FlatAppearance.BorderSize = 2
        Me.Button39.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button39.Location = New System.Drawing.Point(472, 445)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(40, 40)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = "Rh"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Transparent
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.FlatAppearance.BorderSize = 2
        Me.Button43.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button43.Location = New System.Drawing.Point(514, 445)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(40, 40)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "Pd"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Transparent
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatAppearance.BorderSize = 2
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button42.Location = New System.Drawing.Point(514, 403)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(40, 40)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "Ni"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Transparent
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.BorderSize = 2
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button40.Location = New System.Drawing.Point(472, 487)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(40, 40)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "Ir"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Transparent
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.BorderSize = 2
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button41.Location = New System.Drawing.Point(472, 529)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(40, 40)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "Mt"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = My.Resources.Resources.ber2
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Labelname)
        Me.Panel2.Location = New System.Drawing.Point(262, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(197, 250)
        Me.Panel2.TabIndex = 272
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.Labelam)
        Me.Panel4.Controls.Add(Me.Label182)
        Me.Panel4.Controls.Add(Me.Label184)
        Me.Panel4.Controls.Add(Me.Labelan)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 98)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(195, 113)
        Me.Panel4.TabIndex = 365
        '
        'Labelam
        '
        Me.Labelam.AutoSize = True
        Me.Labelam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Labelam.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelam.Location = New System.Drawing.Point(73, 72)
        Me.Labelam.Name = "Labelam"
        Me.Labelam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelam.Size = New System.Drawing.Size(68, 21)
        Me.Labelam.TabIndex = 4
        Me.Labelam.Text = "1.00794"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label182.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(7, 11)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(84, 13)
        Me.Label182.TabIndex = 1
        Me.Label182.Text = "atomic number"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label184.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(6, 49)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(109, 13)
        Me.Label184.TabIndex = 3
        Me.Label184.Text = "relative atomic mass"
        '
        'Labelan
        '
        Me.Labelan.AutoSize = True
        Me.Labelan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Labelan.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelan.Location = New System.Drawing.Point(122, 26)
        Me.Labelan.Name = "Labelan"
        Me.Labelan.Size = New System.Drawing.Size(19, 21)
        Me.Labelan.TabIndex = 2
        Me.Labelan.Text = "1"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Labelfullname)
        Me.Panel5.Controls.Add(Me.Picturecolor)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 211)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(195, 37)
        Me.Panel5.TabIndex = 366
        '
        'Labelfullname
        '
        Me.Labelfullname.AutoSize = True
        Me.Labelfullname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Labelfullname.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelfullname.Location = New System.Drawing.Point(73, 8)
        Me.Labelfullname.Name = "Labelfullname"
        Me.Labelfullname.Size = New System.Drawing.Size(79, 21)
        Me.Labelfullname.TabIndex = 5
        Me.Labelfullname.Text = "Hydrogen"
        '
        'Picturecolor
        '
        Me.Picturecolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Picturecolor.Dock = System.Windows.Forms.DockStyle.Left
        Me.Picturecolor.Location = New System.Drawing.Point(0, 0)
        Me.Picturecolor.Name = "Picturecolor"
        Me.Picturecolor.Size = New System.Drawing.Size(31, 37)
        Me.Picturecolor.TabIndex = 6
        Me.Picturecolor.TabStop = False
        '
        'Labelname
        '
        Me.Labelname.Dock = System.Windows.Forms.DockStyle.Top
        Me.Labelname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Labelname.Font = New System.Drawing.Font("Segoe UI", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelname.Location = New System.Drawing.Point(0, 0)
        Me.Labelname.Name = "Labelname"
        Me.Labelname.Size = New System.Drawing.Size(195, 98)
        Me.Labelname.TabIndex = 0
        Me.Labelname.Text = "H"
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label190.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label190.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label190.Location = New System.Drawing.Point(459, 161)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(171, 43)
        Me.Label190.TabIndex = 278
        Me.Label190.Text = "Inert Gas"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label189.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label189.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label189.Location = New System.Drawing.Point(458, 118)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(149, 43)
        Me.Label189.TabIndex = 277
        Me.Label189.Text = "metalloids"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label188.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label188.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label188.Location = New System.Drawing.Point(459, 75)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(127, 43)
        Me.Label188.TabIndex = 276
        Me.Label188.Text = "non-metal"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label187.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label187.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label187.Location = New System.Drawing.Point(459, 33)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(101, 43)
        Me.Label187.TabIndex = 275
        Me.Label187.Text = "metal"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Transparent
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.BorderSize = 2
        Me.Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button54.Location = New System.Drawing.Point(641, 318)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(40, 40)
        Me.Button54.TabIndex = 111
        Me.Button54.Text = "B"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Transparent
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.BorderSize = 2
        Me.Button63.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button63.Location = New System.Drawing.Point(683, 445)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(40, 40)
        Me.Button63.TabIndex = 138
        Me.Button63.Text = "Sn"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Transparent
        Me.Button64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button64.FlatAppearance.BorderSize = 2
        Me.Button64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button64.Location = New System.Drawing.Point(683, 487)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(40, 40)
        Me.Button64.TabIndex = 141
        Me.Button64.Text = "Pb"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Transparent
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.BorderSize = 2
        Me.Button62.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button62.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button62.Location = New System.Drawing.Point(683, 403)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(40, 40)
        Me.Button62.TabIndex = 135
        Me.Button62.Text = "Ge"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Transparent
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.BorderSize = 2
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button65.Location = New System.Drawing.Point(683, 529)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(40, 40)
        Me.Button65.TabIndex = 144
        Me.Button65.Text = "Fl"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Transparent
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatAppearance.BorderSize = 2
        Me.Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button61.Location = New System.Drawing.Point(683, 360)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(40, 40)
        Me.Button61.TabIndex = 132
        Me.Button61.Text = "Si"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Transparent
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.FlatAppearance.BorderSize = 2
        Me.Button66.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button66.Location = New System.Drawing.Point(725, 318)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(40, 40)
        Me.Button66.TabIndex = 147
        Me.Button66.Text = "N"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Transparent
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.FlatAppearance.BorderSize = 2
        Me.Button60.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button60.Location = New System.Drawing.Point(683, 318)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(40, 40)
        Me.Button60.TabIndex = 129
        Me.Button60.Text = "C"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Transparent
        Me.Button90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button90.FlatAppearance.BorderSize = 2
        Me.Button90.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button90.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button90.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button90.Location = New System.Drawing.Point(852, 529)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(40, 40)
        Me.Button90.TabIndex = 268
        Me.Button90.Text = "Uuo"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Transparent
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.FlatAppearance.BorderSize = 2
        Me.Button67.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button67.Location = New System.Drawing.Point(725, 360)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(40, 40)
        Me.Button67.TabIndex = 150
        Me.Button67.Text = "P"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Transparent
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.FlatAppearance.BorderSize = 2
        Me.Button59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button59.Location = New System.Drawing.Point(641, 529)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(40, 40)
        Me.Button59.TabIndex = 126
        Me.Button59.Text = "Uut"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Transparent
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.FlatAppearance.BorderSize = 2
        Me.Button68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button68.Location = New System.Drawing.Point(725, 403)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(40, 40)
        Me.Button68.TabIndex = 153
        Me.Button68.Text = "As"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Transparent
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.FlatAppearance.BorderSize = 2
        Me.Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button58.Location = New System.Drawing.Point(641, 487)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(40, 40)
        Me.Button58.TabIndex = 123
        Me.Button58.Text = "Tl"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Transparent
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button69.FlatAppearance.BorderSize = 2
        Me.Button69.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button69.Location = New System.Drawing.Point(725, 445)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(40, 40)
        Me.Button69.TabIndex = 156
        Me.Button69.Text = "Sb"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Transparent
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.FlatAppearance.BorderSize = 2
        Me.Button57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button57.Location = New System.Drawing.Point(641, 445)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(40, 40)
        Me.Button57.TabIndex = 120
        Me.Button57.Text = "In"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Transparent
        Me.Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button70.FlatAppearance.BorderSize = 2
        Me.Button70.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button70.Location = New System.Drawing.Point(725, 487)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(40, 40)
        Me.Button70.TabIndex = 159
        Me.Button70.Text = "Bi"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(123, 277)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "H"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 2
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button8.Location = New System.Drawing.Point(165, 319)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 40)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Be"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 2
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.Location = New System.Drawing.Point(123, 529)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 40)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Fr"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(123, 319)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Li"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 2
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.Location = New System.Drawing.Point(165, 361)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 40)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Mg"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 2
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.Location = New System.Drawing.Point(123, 487)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 40)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Cs"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(123, 361)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 40)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Na"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 2
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button10.Location = New System.Drawing.Point(165, 403)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 40)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Ca"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 2
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button11.Location = New System.Drawing.Point(165, 445)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 40)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Sr"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 2
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button13.Location = New System.Drawing.Point(165, 529)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 40)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Ra"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 2
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.Location = New System.Drawing.Point(123, 445)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 40)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Rb"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(123, 403)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 40)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "K"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 2
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button12.Location = New System.Drawing.Point(165, 487)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 40)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Ba"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.bar1
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1276, 10)
        Me.Panel1.TabIndex = 284
        '
        'Panelwhat
        '
        Me.Panelwhat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panelwhat.BackColor = System.Drawing.Color.Transparent
        Me.Panelwhat.BackgroundImage = My.Resources.Resources.ber2
        Me.Panelwhat.Controls.Add(Me.Panel8)
        Me.Panelwhat.Controls.Add(Me.Panel7)
        Me.Panelwhat.Controls.Add(Me.Panel12)
        Me.Panelwhat.Controls.Add(Me.Panel13)
        Me.Panelwhat.Controls.Add(Me.Panel14)
        Me.Panelwhat.Location = New System.Drawing.Point(165, 6)
        Me.Panelwhat.Name = "Panelwhat"
        Me.Panelwhat.Size = New System.Drawing.Size(532, 591)
        Me.Panelwhat.TabIndex = 285
        Me.Panelwhat.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.WebBrowser1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(46, 76)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(441, 486)
        Me.Panel8.TabIndex = 273
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(441, 486)
        Me.WebBrowser1.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(487, 76)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(45, 486)
        Me.Panel7.TabIndex = 272
        '
        'Panel12
        '
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(0, 76)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(46, 486)
        Me.Panel12.TabIndex = 271
        '
        'Panel13
        '
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(0, 562)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(532, 29)
        Me.Panel13.TabIndex = 270
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.PictureBox7)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(532, 76)
        Me.Panel14.TabIndex = 269
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.Close
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Location = New System.Drawing.Point(471, 11)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 48)
        Me.PictureBox7.TabIndex = 268
        Me.PictureBox7.TabStop = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Transparent
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.BorderSize = 2
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button56.Location = New System.Drawing.Point(641, 403)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(40, 40)
        Me.Button56.TabIndex = 117
        Me.Button56.Text = "Ga"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Transparent
        Me.Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button71.FlatAppearance.BorderSize = 2
        Me.Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button71.Location = New System.Drawing.Point(725, 529)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(40, 40)
        Me.Button71.TabIndex = 162
        Me.Button71.Text = "Uup"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Transparent
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.FlatAppearance.BorderSize = 2
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button55.Location = New System.Drawing.Point(641, 360)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(40, 40)
        Me.Button55.TabIndex = 114
        Me.Button55.Text = "Al"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Transparent
        Me.Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button72.FlatAppearance.BorderSize = 2
        Me.Button72.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button72.Location = New System.Drawing.Point(767, 319)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(40, 40)
        Me.Button72.TabIndex = 165
        Me.Button72.Text = "O"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Transparent
        Me.Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button73.FlatAppearance.BorderSize = 2
        Me.Button73.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button73.Location = New System.Drawing.Point(767, 361)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(40, 40)
        Me.Button73.TabIndex = 168
        Me.Button73.Text = "S"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Transparent
        Me.Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button74.FlatAppearance.BorderSize = 2
        Me.Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button74.Location = New System.Drawing.Point(767, 403)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(40, 40)
        Me.Button74.TabIndex = 171
        Me.Button74.Text = "Se"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Transparent
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.FlatAppearance.BorderSize = 2
        Me.Button75.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button75.Location = New System.Drawing.Point(767, 445)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(40, 40)
        Me.Button75.TabIndex = 174
        Me.Button75.Text = "Te"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Transparent
        Me.Button76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button76.FlatAppearance.BorderSize = 2
        Me.Button76.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button76.Location = New System.Drawing.Point(767, 487)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(40, 40)
        Me.Button76.TabIndex = 177
        Me.Button76.Text = "Po"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Transparent
        Me.Button77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button77.FlatAppearance.BorderSize = 2
        Me.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button77.Location = New System.Drawing.Point(767, 529)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(40, 40)
        Me.Button77.TabIndex = 180
        Me.Button77.Text = "Lv"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Transparent
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.FlatAppearance.BorderSize = 2
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button78.Location = New System.Drawing.Point(809, 318)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(40, 40)
        Me.Button78.TabIndex = 183
        Me.Button78.Text = "F"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Transparent
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.FlatAppearance.BorderSize = 2
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button79.Location = New System.Drawing.Point(809, 360)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(40, 40)
        Me.Button79.TabIndex = 186
        Me.Button79.Text = "Cl"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Transparent
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button80.FlatAppearance.BorderSize = 2
        Me.Button80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button80.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button80.Location = New System.Drawing.Point(809, 403)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(40, 40)
        Me.Button80.TabIndex = 189
        Me.Button80.Text = "Br"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Transparent
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button84.FlatAppearance.BorderSize = 2
        Me.Button84.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button84.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button84.Location = New System.Drawing.Point(852, 487)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(40, 40)
        Me.Button84.TabIndex = 254
        Me.Button84.Text = "Rn"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Transparent
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button85.FlatAppearance.BorderSize = 2
        Me.Button85.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button85.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button85.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button85.Location = New System.Drawing.Point(852, 445)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(40, 40)
        Me.Button85.TabIndex = 253
        Me.Button85.Text = "Xe"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Transparent
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.FlatAppearance.BorderSize = 2
        Me.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button89.Location = New System.Drawing.Point(852, 275)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(40, 40)
        Me.Button89.TabIndex = 249
        Me.Button89.Text = "He"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Transparent
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button81.FlatAppearance.BorderSize = 2
        Me.Button81.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button81.Location = New System.Drawing.Point(809, 445)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(40, 40)
        Me.Button81.TabIndex = 192
        Me.Button81.Text = "I"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Transparent
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.FlatAppearance.BorderSize = 2
        Me.Button86.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button86.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button86.Location = New System.Drawing.Point(852, 403)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(40, 40)
        Me.Button86.TabIndex = 252
        Me.Button86.Text = "Kr"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Transparent
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button82.FlatAppearance.BorderSize = 2
        Me.Button82.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button82.Location = New System.Drawing.Point(809, 487)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(40, 40)
        Me.Button82.TabIndex = 195
        Me.Button82.Text = "At"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Transparent
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.FlatAppearance.BorderSize = 2
        Me.Button87.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button87.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button87.Location = New System.Drawing.Point(852, 360)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(40, 40)
        Me.Button87.TabIndex = 251
        Me.Button87.Text = "Ar"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Transparent
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.FlatAppearance.BorderSize = 2
        Me.Button88.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button88.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button88.Location = New System.Drawing.Point(852, 318)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(40, 40)
        Me.Button88.TabIndex = 250
        Me.Button88.Text = "Ne"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Transparent
        Me.Button83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button83.FlatAppearance.BorderSize = 2
        Me.Button83.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button83.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button83.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button83.Location = New System.Drawing.Point(809, 529)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(40, 40)
        Me.Button83.TabIndex = 198
        Me.Button83.Text = "Uus"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.BorderSize = 2
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button25.Location = New System.Drawing.Point(304, 529)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(40, 40)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "Db"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderSize = 2
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button21.Location = New System.Drawing.Point(262, 529)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(40, 40)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "Rf"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.CheckBox2)
        Me.Panel3.Controls.Add(Me.PictureBoxapp)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 635)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1276, 58)
        Me.Panel3.TabIndex = 285
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox2.Location = New System.Drawing.Point(81, 16)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox2.TabIndex = 272
        Me.CheckBox2.Text = "show"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'PictureBoxapp
        '
        Me.PictureBoxapp.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxapp.BackgroundImage = My.Resources.Resources.app
        Me.PictureBoxapp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBoxapp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxapp.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBoxapp.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxapp.Name = "PictureBoxapp"
        Me.PictureBoxapp.Size = New System.Drawing.Size(60, 58)
        Me.PictureBoxapp.TabIndex = 271
        Me.PictureBoxapp.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Close
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(1198, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 48)
        Me.PictureBox1.TabIndex = 269
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.mini
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(1139, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 48)
        Me.PictureBox3.TabIndex = 270
        Me.PictureBox3.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.AutoSize = True
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.Panel15)
        Me.Panel6.Controls.Add(Me.Panelwhat)
        Me.Panel6.Controls.Add(Me.Panelstyle)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Controls.Add(Me.Button90)
        Me.Panel6.Controls.Add(Me.Button89)
        Me.Panel6.Controls.Add(Me.Label190)
        Me.Panel6.Controls.Add(Me.Button13)
        Me.Panel6.Controls.Add(Me.Button12)
        Me.Panel6.Controls.Add(Me.Button83)
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Button88)
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.Button11)
        Me.Panel6.Controls.Add(Me.Button87)
        Me.Panel6.Controls.Add(Me.Button10)
        Me.Panel6.Controls.Add(Me.Label189)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.Button82)
        Me.Panel6.Controls.Add(Me.Button6)
        Me.Panel6.Controls.Add(Me.Button14)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.Button86)
        Me.Panel6.Controls.Add(Me.Button9)
        Me.Panel6.Controls.Add(Me.Button54)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.Button81)
        Me.Panel6.Controls.Add(Me.Button7)
        Me.Panel6.Controls.Add(Me.Button85)
        Me.Panel6.Controls.Add(Me.Button8)
        Me.Panel6.Controls.Add(Me.Button33)
        Me.Panel6.Controls.Add(Me.Label188)
        Me.Panel6.Controls.Add(Me.Button84)
        Me.Panel6.Controls.Add(Me.Button80)
        Me.Panel6.Controls.Add(Me.Button63)
        Me.Panel6.Controls.Add(Me.Button79)
        Me.Panel6.Controls.Add(Me.Button32)
        Me.Panel6.Controls.Add(Me.Button78)
        Me.Panel6.Controls.Add(Me.Button17)
        Me.Panel6.Controls.Add(Me.Label187)
        Me.Panel6.Controls.Add(Me.Button20)
        Me.Panel6.Controls.Add(Me.Button77)
        Me.Panel6.Controls.Add(Me.Button21)
        Me.Panel6.Controls.Add(Me.Button76)
        Me.Panel6.Controls.Add(Me.Button37)
        Me.Panel6.Controls.Add(Me.Button64)
        Me.Panel6.Controls.Add(Me.Button15)
        Me.Panel6.Controls.Add(Me.Button75)
        Me.Panel6.Controls.Add(Me.Button22)
        Me.Panel6.Controls.Add(Me.Button74)
        Me.Panel6.Controls.Add(Me.Button34)
        Me.Panel6.Controls.Add(Me.Button62)
        Me.Panel6.Controls.Add(Me.Button53)
        Me.Panel6.Controls.Add(Me.Button23)
        Me.Panel6.Controls.Add(Me.Button73)
        Me.Panel6.Controls.Add(Me.Button31)
        Me.Panel6.Controls.Add(Me.Button72)
        Me.Panel6.Controls.Add(Me.Button52)
        Me.Panel6.Controls.Add(Me.Button65)
        Me.Panel6.Controls.Add(Me.Button35)
        Me.Panel6.Controls.Add(Me.Button55)
        Me.Panel6.Controls.Add(Me.Button19)
        Me.Panel6.Controls.Add(Me.Button71)
        Me.Panel6.Controls.Add(Me.Button51)
        Me.Panel6.Controls.Add(Me.Button61)
        Me.Panel6.Controls.Add(Me.Button30)
        Me.Panel6.Controls.Add(Me.Button56)
        Me.Panel6.Controls.Add(Me.Button50)
        Me.Panel6.Controls.Add(Me.Button70)
        Me.Panel6.Controls.Add(Me.Button24)
        Me.Panel6.Controls.Add(Me.Button66)
        Me.Panel6.Controls.Add(Me.Button36)
        Me.Panel6.Controls.Add(Me.Button57)
        Me.Panel6.Controls.Add(Me.Button49)
        Me.Panel6.Controls.Add(Me.Button69)
        Me.Panel6.Controls.Add(Me.Button16)
        Me.Panel6.Controls.Add(Me.Button60)
        Me.Panel6.Controls.Add(Me.Button25)
        Me.Panel6.Controls.Add(Me.Button58)
        Me.Panel6.Controls.Add(Me.Button48)
        Me.Panel6.Controls.Add(Me.Button68)
        Me.Panel6.Controls.Add(Me.Button47)
        Me.Panel6.Controls.Add(Me.Button59)
        Me.Panel6.Controls.Add(Me.Button18)
        Me.Panel6.Controls.Add(Me.Button67)
        Me.Panel6.Controls.Add(Me.Button29)
        Me.Panel6.Controls.Add(Me.Button42)
        Me.Panel6.Controls.Add(Me.Button46)
        Me.Panel6.Controls.Add(Me.Button43)
        Me.Panel6.Controls.Add(Me.Button38)
        Me.Panel6.Controls.Add(Me.Button40)
        Me.Panel6.Controls.Add(Me.Button26)
        Me.Panel6.Controls.Add(Me.Button39)
        Me.Panel6.Controls.Add(Me.Button41)
        Me.Panel6.Controls.Add(Me.Button27)
        Me.Panel6.Controls.Add(Me.Button45)
        Me.Panel6.Controls.Add(Me.Button28)
        Me.Panel6.Controls.Add(Me.Button44)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Panel6.Location = New System.Drawing.Point(0, 10)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1276, 625)
        Me.Panel6.TabIndex = 286
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = My.Resources.Resources.ber2
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.Controls.Add(Me.Button98)
        Me.Panel15.Controls.Add(Me.Label185)
        Me.Panel15.Location = New System.Drawing.Point(703, 6)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(227, 100)
        Me.Panel15.TabIndex = 332
        Me.Panel15.Visible = False
        '
        'Button98
        '
        Me.Button98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button98.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.Location = New System.Drawing.Point(33, 50)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(163, 40)
        Me.Button98.TabIndex = 1
        Me.Button98.Text = "Download"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(17, 11)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(193, 30)
        Me.Label185.TabIndex = 0
        Me.Label185.Text = "Update New version"
        '
        'Panelstyle
        '
        Me.Panelstyle.BackColor = System.Drawing.Color.DimGray
        Me.Panelstyle.Controls.Add(Me.PictureBox6)
        Me.Panelstyle.Controls.Add(Me.Panel11)
        Me.Panelstyle.Controls.Add(Me.Panel10)
        Me.Panelstyle.Controls.Add(Me.Panel9)
        Me.Panelstyle.Controls.Add(Me.Button97)
        Me.Panelstyle.Controls.Add(Me.Button96)
        Me.Panelstyle.Controls.Add(Me.Button95)
        Me.Panelstyle.Controls.Add(Me.Button94)
        Me.Panelstyle.Controls.Add(Me.Button93)
        Me.Panelstyle.Controls.Add(Me.Button92)
        Me.Panelstyle.Controls.Add(Me.Button91)
        Me.Panelstyle.Controls.Add(Me.textStyle)
        Me.Panelstyle.Controls.Add(Me.Label181)
        Me.Panelstyle.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panelstyle.Location = New System.Drawing.Point(1094, 0)
        Me.Panelstyle.Name = "Panelstyle"
        Me.Panelstyle.Size = New System.Drawing.Size(182, 625)
        Me.Panelstyle.TabIndex = 284
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.miniclose
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(142, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 34)
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label186)
        Me.Panel11.Controls.Add(Me.PictureBox4)
        Me.Panel11.Location = New System.Drawing.Point(12, 139)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(152, 34)
        Me.Panel11.TabIndex = 10
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label186.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label186.Location = New System.Drawing.Point(32, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(120, 34)
        Me.Label186.TabIndex = 3
        Me.Label186.Text = "Facebook"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Facebook
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 34)
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.CheckBox1)
        Me.Panel10.Controls.Add(Me.PictureBox2)
        Me.Panel10.Location = New System.Drawing.Point(12, 99)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(152, 34)
        Me.Panel10.TabIndex = 10
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CheckBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.CheckBox1.Location = New System.Drawing.Point(32, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(120, 34)
        Me.CheckBox1.TabIndex = 286
        Me.CheckBox1.Text = "Colorfull"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.colorfu
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 34)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label183)
        Me.Panel9.Controls.Add(Me.PictureBox5)
        Me.Panel9.Location = New System.Drawing.Point(12, 59)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(152, 34)
        Me.Panel9.TabIndex = 9
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label183.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label183.Location = New System.Drawing.Point(32, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(120, 34)
        Me.Label183.TabIndex = 1
        Me.Label183.Text = "Fullsize"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.fullzi
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 34)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Button97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button97.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button97.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button97.Location = New System.Drawing.Point(17, 552)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(147, 45)
        Me.Button97.TabIndex = 8
        Me.Button97.Text = "iFuture"
        Me.Button97.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.Button96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button96.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button96.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button96.Location = New System.Drawing.Point(17, 500)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(147, 45)
        Me.Button96.TabIndex = 7
        Me.Button96.Text = "iPurple"
        Me.Button96.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Button95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button95.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button95.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button95.Location = New System.Drawing.Point(17, 449)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(147, 45)
        Me.Button95.TabIndex = 6
        Me.Button95.Text = "iBlue"
        Me.Button95.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button94.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button94.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button94.Location = New System.Drawing.Point(17, 398)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(147, 45)
        Me.Button94.TabIndex = 5
        Me.Button94.Text = "iCoral"
        Me.Button94.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button93.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button93.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button93.Location = New System.Drawing.Point(17, 347)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(147, 45)
        Me.Button93.TabIndex = 4
        Me.Button93.Text = "iTomato"
        Me.Button93.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button92.Location = New System.Drawing.Point(17, 296)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(147, 45)
        Me.Button92.TabIndex = 3
        Me.Button92.Text = "IxriMex"
        Me.Button92.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Button91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button91.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button91.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button91.Location = New System.Drawing.Point(17, 244)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(147, 46)
        Me.Button91.TabIndex = 2
        Me.Button91.Text = "iGreen"
        Me.Button91.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button91.UseVisualStyleBackColor = False
        '
        'textStyle
        '
        Me.textStyle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textStyle.AutoSize = True
        Me.textStyle.BackColor = System.Drawing.Color.Transparent
        Me.textStyle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.textStyle.Font = New System.Drawing.Font("Segoe UI Light", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textStyle.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.textStyle.Location = New System.Drawing.Point(12, 195)
        Me.textStyle.Name = "textStyle"
        Me.textStyle.Size = New System.Drawing.Size(70, 37)
        Me.textStyle.TabIndex = 1
        Me.textStyle.Text = "Style"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label181.Font = New System.Drawing.Font("Segoe UI Light", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label181.Location = New System.Drawing.Point(12, 6)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(80, 37)
        Me.Label181.TabIndex = 0
        Me.Label181.Text = "Manu"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(672, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 17)
        Me.Label1.TabIndex = 279
        Me.Label1.Text = "Minisize for your Desktop"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = My.Resources.Resources.bg6
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1276, 693)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.Picturecolor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelwhat.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBoxapp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panelstyle.ResumeLayout(False)
        Me.Panelstyle.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

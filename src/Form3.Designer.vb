<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.G1 = New System.Windows.Forms.TextBox()
        Me.R1 = New System.Windows.Forms.TextBox()
        Me.B1 = New System.Windows.Forms.TextBox()
        Me.t4 = New System.Windows.Forms.TextBox()
        Me.t5 = New System.Windows.Forms.TextBox()
        Me.cR = New System.Windows.Forms.TrackBar()
        Me.t6 = New System.Windows.Forms.TextBox()
        Me.q5 = New System.Windows.Forms.TextBox()
        Me.q4 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.A1 = New System.Windows.Forms.TextBox()
        Me.cG = New System.Windows.Forms.TrackBar()
        Me.qq3 = New System.Windows.Forms.TrackBar()
        Me.qq2 = New System.Windows.Forms.TrackBar()
        Me.qq1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar7 = New System.Windows.Forms.TrackBar()
        Me.qq5 = New System.Windows.Forms.TrackBar()
        Me.qq4 = New System.Windows.Forms.TrackBar()
        Me.TrackBar10 = New System.Windows.Forms.TrackBar()
        Me.TrackBar11 = New System.Windows.Forms.TrackBar()
        Me.TrackBar12 = New System.Windows.Forms.TrackBar()
        Me.TrackBar13 = New System.Windows.Forms.TrackBar()
        Me.TrackBar14 = New System.Windows.Forms.TrackBar()
        Me.TrackBar15 = New System.Windows.Forms.TrackBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cB = New System.Windows.Forms.TrackBar()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cTA = New System.Windows.Forms.TrackBar()
        Me.TA = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cAB = New System.Windows.Forms.TrackBar()
        Me.A3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cAG = New System.Windows.Forms.TrackBar()
        Me.A2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cAR = New System.Windows.Forms.TrackBar()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cccB = New System.Windows.Forms.TrackBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cccG = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cccR = New System.Windows.Forms.TrackBar()
        Me.G3 = New System.Windows.Forms.TextBox()
        Me.R3 = New System.Windows.Forms.TextBox()
        Me.B3 = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.B2 = New System.Windows.Forms.TextBox()
        Me.R2 = New System.Windows.Forms.TextBox()
        Me.G2 = New System.Windows.Forms.TextBox()
        Me.ccR = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ccG = New System.Windows.Forms.TrackBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ccB = New System.Windows.Forms.TrackBar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        CType(Me.cR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qq3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qq2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qq1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qq5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qq4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.cB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.cTA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cAR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.cccB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cccG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cccR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'G1
        '
        Me.G1.Enabled = False
        Me.G1.Location = New System.Drawing.Point(269, 41)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(45, 20)
        Me.G1.TabIndex = 25
        Me.G1.Text = "0"
        '
        'R1
        '
        Me.R1.Enabled = False
        Me.R1.Location = New System.Drawing.Point(269, 15)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(45, 20)
        Me.R1.TabIndex = 24
        Me.R1.Text = "0"
        '
        'B1
        '
        Me.B1.Enabled = False
        Me.B1.Location = New System.Drawing.Point(269, 67)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(45, 20)
        Me.B1.TabIndex = 26
        Me.B1.Text = "0"
        '
        't4
        '
        Me.t4.Location = New System.Drawing.Point(542, 344)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(45, 20)
        Me.t4.TabIndex = 27
        Me.t4.Text = "0"
        '
        't5
        '
        Me.t5.Location = New System.Drawing.Point(542, 370)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(45, 20)
        Me.t5.TabIndex = 28
        Me.t5.Text = "0"
        '
        'cR
        '
        Me.cR.BackColor = System.Drawing.Color.DarkSlateGray
        Me.cR.Location = New System.Drawing.Point(72, 13)
        Me.cR.Maximum = 12
        Me.cR.Name = "cR"
        Me.cR.Size = New System.Drawing.Size(191, 45)
        Me.cR.TabIndex = 29
        '
        't6
        '
        Me.t6.Location = New System.Drawing.Point(542, 396)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(45, 20)
        Me.t6.TabIndex = 32
        Me.t6.Text = "0"
        '
        'q5
        '
        Me.q5.Location = New System.Drawing.Point(542, 446)
        Me.q5.Name = "q5"
        Me.q5.Size = New System.Drawing.Size(45, 20)
        Me.q5.TabIndex = 37
        Me.q5.Text = "0"
        '
        'q4
        '
        Me.q4.Location = New System.Drawing.Point(542, 420)
        Me.q4.Name = "q4"
        Me.q4.Size = New System.Drawing.Size(45, 20)
        Me.q4.TabIndex = 36
        Me.q4.Text = "0"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(593, 446)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.Text = "0"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(593, 420)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(45, 20)
        Me.TextBox2.TabIndex = 41
        Me.TextBox2.Text = "0"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(593, 394)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(45, 20)
        Me.TextBox3.TabIndex = 40
        Me.TextBox3.Text = "0"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(593, 368)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(45, 20)
        Me.TextBox4.TabIndex = 39
        Me.TextBox4.Text = "0"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(593, 342)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(45, 20)
        Me.TextBox5.TabIndex = 38
        Me.TextBox5.Text = "0"
        '
        'A1
        '
        Me.A1.Enabled = False
        Me.A1.Location = New System.Drawing.Point(269, 10)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(45, 20)
        Me.A1.TabIndex = 43
        Me.A1.Text = "0"
        '
        'cG
        '
        Me.cG.BackColor = System.Drawing.Color.DarkSlateGray
        Me.cG.Location = New System.Drawing.Point(72, 41)
        Me.cG.Maximum = 12
        Me.cG.Name = "cG"
        Me.cG.Size = New System.Drawing.Size(191, 45)
        Me.cG.TabIndex = 47
        '
        'qq3
        '
        Me.qq3.Location = New System.Drawing.Point(417, 136)
        Me.qq3.Maximum = 11
        Me.qq3.Name = "qq3"
        Me.qq3.Size = New System.Drawing.Size(209, 45)
        Me.qq3.TabIndex = 51
        '
        'qq2
        '
        Me.qq2.Location = New System.Drawing.Point(417, 107)
        Me.qq2.Maximum = 11
        Me.qq2.Name = "qq2"
        Me.qq2.Size = New System.Drawing.Size(209, 45)
        Me.qq2.TabIndex = 50
        '
        'qq1
        '
        Me.qq1.Location = New System.Drawing.Point(417, 79)
        Me.qq1.Maximum = 11
        Me.qq1.Name = "qq1"
        Me.qq1.Size = New System.Drawing.Size(209, 45)
        Me.qq1.TabIndex = 49
        '
        'TrackBar7
        '
        Me.TrackBar7.Location = New System.Drawing.Point(417, 222)
        Me.TrackBar7.Maximum = 11
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.Size = New System.Drawing.Size(209, 45)
        Me.TrackBar7.TabIndex = 54
        '
        'qq5
        '
        Me.qq5.Location = New System.Drawing.Point(417, 194)
        Me.qq5.Maximum = 11
        Me.qq5.Name = "qq5"
        Me.qq5.Size = New System.Drawing.Size(209, 45)
        Me.qq5.TabIndex = 53
        '
        'qq4
        '
        Me.qq4.Location = New System.Drawing.Point(417, 166)
        Me.qq4.Maximum = 11
        Me.qq4.Name = "qq4"
        Me.qq4.Size = New System.Drawing.Size(209, 45)
        Me.qq4.TabIndex = 52
        '
        'TrackBar10
        '
        Me.TrackBar10.Location = New System.Drawing.Point(417, 391)
        Me.TrackBar10.Maximum = 11
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(209, 45)
        Me.TrackBar10.TabIndex = 60
        '
        'TrackBar11
        '
        Me.TrackBar11.Location = New System.Drawing.Point(417, 363)
        Me.TrackBar11.Maximum = 11
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(209, 45)
        Me.TrackBar11.TabIndex = 59
        '
        'TrackBar12
        '
        Me.TrackBar12.Location = New System.Drawing.Point(417, 335)
        Me.TrackBar12.Maximum = 11
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(209, 45)
        Me.TrackBar12.TabIndex = 58
        '
        'TrackBar13
        '
        Me.TrackBar13.Location = New System.Drawing.Point(417, 306)
        Me.TrackBar13.Maximum = 11
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(209, 45)
        Me.TrackBar13.TabIndex = 57
        '
        'TrackBar14
        '
        Me.TrackBar14.Location = New System.Drawing.Point(417, 278)
        Me.TrackBar14.Maximum = 11
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(209, 45)
        Me.TrackBar14.TabIndex = 56
        '
        'TrackBar15
        '
        Me.TrackBar15.Location = New System.Drawing.Point(417, 250)
        Me.TrackBar15.Maximum = 11
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(209, 45)
        Me.TrackBar15.TabIndex = 55
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cB)
        Me.Panel1.Controls.Add(Me.cG)
        Me.Panel1.Controls.Add(Me.cR)
        Me.Panel1.Controls.Add(Me.G1)
        Me.Panel1.Controls.Add(Me.R1)
        Me.Panel1.Controls.Add(Me.B1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(325, 99)
        Me.Panel1.TabIndex = 61
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label3.Location = New System.Drawing.Point(9, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Blue"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label2.Location = New System.Drawing.Point(9, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Green"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label1.Location = New System.Drawing.Point(9, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Red"
        '
        'cB
        '
        Me.cB.BackColor = System.Drawing.Color.DarkSlateGray
        Me.cB.Location = New System.Drawing.Point(72, 67)
        Me.cB.Maximum = 12
        Me.cB.Name = "cB"
        Me.cB.Size = New System.Drawing.Size(191, 45)
        Me.cB.TabIndex = 48
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.cTA)
        Me.Panel3.Controls.Add(Me.TA)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.cAB)
        Me.Panel3.Controls.Add(Me.A3)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.cAG)
        Me.Panel3.Controls.Add(Me.A2)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.cAR)
        Me.Panel3.Controls.Add(Me.A1)
        Me.Panel3.Location = New System.Drawing.Point(12, 327)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(325, 121)
        Me.Panel3.TabIndex = 63
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label13.Location = New System.Drawing.Point(8, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "Alpha:"
        '
        'cTA
        '
        Me.cTA.Location = New System.Drawing.Point(72, 86)
        Me.cTA.Name = "cTA"
        Me.cTA.Size = New System.Drawing.Size(191, 45)
        Me.cTA.TabIndex = 61
        '
        'TA
        '
        Me.TA.Enabled = False
        Me.TA.Location = New System.Drawing.Point(269, 86)
        Me.TA.Name = "TA"
        Me.TA.Size = New System.Drawing.Size(45, 20)
        Me.TA.TabIndex = 60
        Me.TA.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label12.Location = New System.Drawing.Point(10, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "B Alpha:"
        '
        'cAB
        '
        Me.cAB.Location = New System.Drawing.Point(72, 61)
        Me.cAB.Name = "cAB"
        Me.cAB.Size = New System.Drawing.Size(191, 45)
        Me.cAB.TabIndex = 58
        '
        'A3
        '
        Me.A3.Enabled = False
        Me.A3.Location = New System.Drawing.Point(269, 61)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(45, 20)
        Me.A3.TabIndex = 57
        Me.A3.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label11.Location = New System.Drawing.Point(9, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "G Alpha:"
        '
        'cAG
        '
        Me.cAG.Location = New System.Drawing.Point(72, 35)
        Me.cAG.Name = "cAG"
        Me.cAG.Size = New System.Drawing.Size(191, 45)
        Me.cAG.TabIndex = 55
        '
        'A2
        '
        Me.A2.Enabled = False
        Me.A2.Location = New System.Drawing.Point(269, 35)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(45, 20)
        Me.A2.TabIndex = 54
        Me.A2.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label10.Location = New System.Drawing.Point(8, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "R Alpha:"
        '
        'cAR
        '
        Me.cAR.Location = New System.Drawing.Point(72, 10)
        Me.cAR.Name = "cAR"
        Me.cAR.Size = New System.Drawing.Size(191, 45)
        Me.cAR.TabIndex = 49
        '
        'cmdClose
        '
        Me.cmdClose.BackgroundImage = My.Resources.Resources.DBLUE
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.ForeColor = System.Drawing.Color.White
        Me.cmdClose.Location = New System.Drawing.Point(246, 454)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(91, 44)
        Me.cmdClose.TabIndex = 64
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.cccB)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.cccG)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.cccR)
        Me.Panel4.Controls.Add(Me.G3)
        Me.Panel4.Controls.Add(Me.R3)
        Me.Panel4.Controls.Add(Me.B3)
        Me.Panel4.Location = New System.Drawing.Point(12, 222)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(325, 99)
        Me.Panel4.TabIndex = 65
        '
        'cccB
        '
        Me.cccB.Location = New System.Drawing.Point(72, 64)
        Me.cccB.Name = "cccB"
        Me.cccB.Size = New System.Drawing.Size(191, 45)
        Me.cccB.TabIndex = 48
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label7.Location = New System.Drawing.Point(9, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "B Output:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label8.Location = New System.Drawing.Point(9, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "G Output:"
        '
        'cccG
        '
        Me.cccG.Location = New System.Drawing.Point(72, 40)
        Me.cccG.Name = "cccG"
        Me.cccG.Size = New System.Drawing.Size(191, 45)
        Me.cccG.TabIndex = 30
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label9.Location = New System.Drawing.Point(9, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "R Output:"
        '
        'cccR
        '
        Me.cccR.Location = New System.Drawing.Point(72, 13)
        Me.cccR.Name = "cccR"
        Me.cccR.Size = New System.Drawing.Size(191, 45)
        Me.cccR.TabIndex = 46
        '
        'G3
        '
        Me.G3.Enabled = False
        Me.G3.Location = New System.Drawing.Point(269, 39)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(45, 20)
        Me.G3.TabIndex = 34
        Me.G3.Text = "0"
        '
        'R3
        '
        Me.R3.Enabled = False
        Me.R3.Location = New System.Drawing.Point(269, 13)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(45, 20)
        Me.R3.TabIndex = 33
        Me.R3.Text = "0"
        '
        'B3
        '
        Me.B3.Enabled = False
        Me.B3.Location = New System.Drawing.Point(269, 65)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(45, 20)
        Me.B3.TabIndex = 35
        Me.B3.Text = "0"
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ToolTip.IsBalloon = True
        '
        'B2
        '
        Me.B2.Enabled = False
        Me.B2.Location = New System.Drawing.Point(269, 65)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(45, 20)
        Me.B2.TabIndex = 35
        Me.B2.Text = "0"
        '
        'R2
        '
        Me.R2.Enabled = False
        Me.R2.Location = New System.Drawing.Point(269, 13)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(45, 20)
        Me.R2.TabIndex = 33
        Me.R2.Text = "0"
        '
        'G2
        '
        Me.G2.Enabled = False
        Me.G2.Location = New System.Drawing.Point(269, 39)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(45, 20)
        Me.G2.TabIndex = 34
        Me.G2.Text = "0"
        '
        'ccR
        '
        Me.ccR.Location = New System.Drawing.Point(72, 13)
        Me.ccR.Name = "ccR"
        Me.ccR.Size = New System.Drawing.Size(191, 45)
        Me.ccR.TabIndex = 46
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label4.Location = New System.Drawing.Point(9, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "R Intensity:"
        '
        'ccG
        '
        Me.ccG.Location = New System.Drawing.Point(72, 40)
        Me.ccG.Name = "ccG"
        Me.ccG.Size = New System.Drawing.Size(191, 45)
        Me.ccG.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label5.Location = New System.Drawing.Point(9, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "G Intensity:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label6.Location = New System.Drawing.Point(10, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "B Intensity:"
        '
        'ccB
        '
        Me.ccB.Location = New System.Drawing.Point(72, 64)
        Me.ccB.Name = "ccB"
        Me.ccB.Size = New System.Drawing.Size(191, 45)
        Me.ccB.TabIndex = 48
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ccB)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.ccG)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.ccR)
        Me.Panel2.Controls.Add(Me.G2)
        Me.Panel2.Controls.Add(Me.R2)
        Me.Panel2.Controls.Add(Me.B2)
        Me.Panel2.Location = New System.Drawing.Point(12, 117)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(325, 99)
        Me.Panel2.TabIndex = 62
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.ForeColor = System.Drawing.Color.CadetBlue
        Me.CheckBox1.Location = New System.Drawing.Point(24, 469)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox1.TabIndex = 66
        Me.CheckBox1.Text = "Grayscale"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.DBLUE1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(349, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TrackBar10)
        Me.Controls.Add(Me.TrackBar11)
        Me.Controls.Add(Me.TrackBar12)
        Me.Controls.Add(Me.TrackBar13)
        Me.Controls.Add(Me.TrackBar14)
        Me.Controls.Add(Me.TrackBar15)
        Me.Controls.Add(Me.TrackBar7)
        Me.Controls.Add(Me.qq5)
        Me.Controls.Add(Me.qq4)
        Me.Controls.Add(Me.qq3)
        Me.Controls.Add(Me.qq2)
        Me.Controls.Add(Me.qq1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.q5)
        Me.Controls.Add(Me.q4)
        Me.Controls.Add(Me.t6)
        Me.Controls.Add(Me.t5)
        Me.Controls.Add(Me.t4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.Opacity = 0.97R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Color Matrix"
        CType(Me.cR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qq3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qq2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qq1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qq5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qq4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.cB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.cTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.cccB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cccG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cccR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents G1 As System.Windows.Forms.TextBox
    Friend WithEvents R1 As System.Windows.Forms.TextBox
    Friend WithEvents B1 As System.Windows.Forms.TextBox
    Friend WithEvents t4 As System.Windows.Forms.TextBox
    Friend WithEvents t5 As System.Windows.Forms.TextBox
    Friend WithEvents cR As System.Windows.Forms.TrackBar
    Friend WithEvents t6 As System.Windows.Forms.TextBox
    Friend WithEvents q5 As System.Windows.Forms.TextBox
    Friend WithEvents q4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents A1 As System.Windows.Forms.TextBox
    Friend WithEvents cG As System.Windows.Forms.TrackBar
    Friend WithEvents qq3 As System.Windows.Forms.TrackBar
    Friend WithEvents qq2 As System.Windows.Forms.TrackBar
    Friend WithEvents qq1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar7 As System.Windows.Forms.TrackBar
    Friend WithEvents qq5 As System.Windows.Forms.TrackBar
    Friend WithEvents qq4 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar10 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar11 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar12 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar13 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar14 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar15 As System.Windows.Forms.TrackBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cB As System.Windows.Forms.TrackBar
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cAR As System.Windows.Forms.TrackBar
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cccB As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cccG As System.Windows.Forms.TrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cccR As System.Windows.Forms.TrackBar
    Friend WithEvents G3 As System.Windows.Forms.TextBox
    Friend WithEvents R3 As System.Windows.Forms.TextBox
    Friend WithEvents B3 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cTA As System.Windows.Forms.TrackBar
    Friend WithEvents TA As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cAB As System.Windows.Forms.TrackBar
    Friend WithEvents A3 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cAG As System.Windows.Forms.TrackBar
    Friend WithEvents A2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents B2 As System.Windows.Forms.TextBox
    Friend WithEvents R2 As System.Windows.Forms.TextBox
    Friend WithEvents G2 As System.Windows.Forms.TextBox
    Friend WithEvents ccR As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ccG As System.Windows.Forms.TrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ccB As System.Windows.Forms.TrackBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class

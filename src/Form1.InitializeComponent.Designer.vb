Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.BaseEdit = New System.Windows.Forms.Button
        Me.lblNotice = New System.Windows.Forms.Label
        Me.hatEdit = New System.Windows.Forms.Button
        Me.clothesEdit = New System.Windows.Forms.Button
        Me.exrasEdit = New System.Windows.Forms.Button
        Me.lipsEdit = New System.Windows.Forms.Button
        Me.NoseEdit = New System.Windows.Forms.Button
        Me.eyesEdit = New System.Windows.Forms.Button
        Me.browEdit = New System.Windows.Forms.Button
        Me.hairEdit = New System.Windows.Forms.Button
        Me.v8 = New System.Windows.Forms.CheckBox
        Me.v7 = New System.Windows.Forms.CheckBox
        Me.v6 = New System.Windows.Forms.CheckBox
        Me.v5 = New System.Windows.Forms.CheckBox
        Me.v4 = New System.Windows.Forms.CheckBox
        Me.v3 = New System.Windows.Forms.CheckBox
        Me.v2 = New System.Windows.Forms.CheckBox
        Me.v1 = New System.Windows.Forms.CheckBox
        Me.hatScroll = New System.Windows.Forms.HScrollBar
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.ClothesScroll = New System.Windows.Forms.HScrollBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.ExtraScroll = New System.Windows.Forms.HScrollBar
        Me.Label6 = New System.Windows.Forms.Label
        Me.BrowScroll = New System.Windows.Forms.HScrollBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.LipScroll = New System.Windows.Forms.HScrollBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.NoseScroll = New System.Windows.Forms.HScrollBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.EyeScroll = New System.Windows.Forms.HScrollBar
        Me.lab3 = New System.Windows.Forms.Label
        Me.hairScroll = New System.Windows.Forms.HScrollBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.SkinBaseRoll = New System.Windows.Forms.HScrollBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.ColSw = New System.Windows.Forms.TextBox
        Me.cmdprev = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.SetFront = New System.Windows.Forms.Button
        Me.cmdSetBG = New System.Windows.Forms.Button
        Me.cmdColorize = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Savefile = New System.Windows.Forms.SaveFileDialog
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Togle_Edit = New System.Windows.Forms.VScrollBar
        Me.lblpy = New System.Windows.Forms.TextBox
        Me.lblpx = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.chkCustumize = New System.Windows.Forms.CheckBox
        Me.cmdDesign = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.basecolorpreview = New System.Windows.Forms.PictureBox
        Me.hatcolorpreview = New System.Windows.Forms.PictureBox
        Me.lcolorpreview = New System.Windows.Forms.PictureBox
        Me.excolorpreview = New System.Windows.Forms.PictureBox
        Me.ncolorpreview = New System.Windows.Forms.PictureBox
        Me.ecolorpreview = New System.Windows.Forms.PictureBox
        Me.clocolorpreview = New System.Windows.Forms.PictureBox
        Me.bcolorPreview = New System.Windows.Forms.PictureBox
        Me.hcolorPreview = New System.Windows.Forms.PictureBox
        Me.cmdRMAP = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog
        Me.loadPanel = New System.Windows.Forms.Panel
        Me.lblDisplay = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TimerRun = New System.Windows.Forms.Timer(Me.components)
        Me.Save_Panel = New System.Windows.Forms.Panel
        Me.btnAsChrset = New System.Windows.Forms.Button
        Me.Xpreview = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.AS_BMP = New System.Windows.Forms.Button
        Me.AS_JPG = New System.Windows.Forms.Button
        Me.AS_PNG = New System.Windows.Forms.Button
        Me.StatShow = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.basecolorpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hatcolorpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcolorpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.excolorpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ncolorpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ecolorpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clocolorpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bcolorPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hcolorPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.loadPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Save_Panel.SuspendLayout()
        CType(Me.Xpreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.BaseEdit)
        Me.Panel2.Controls.Add(Me.lblNotice)
        Me.Panel2.Controls.Add(Me.hatEdit)
        Me.Panel2.Controls.Add(Me.clothesEdit)
        Me.Panel2.Controls.Add(Me.exrasEdit)
        Me.Panel2.Controls.Add(Me.lipsEdit)
        Me.Panel2.Controls.Add(Me.NoseEdit)
        Me.Panel2.Controls.Add(Me.eyesEdit)
        Me.Panel2.Controls.Add(Me.browEdit)
        Me.Panel2.Controls.Add(Me.hairEdit)
        Me.Panel2.Controls.Add(Me.v8)
        Me.Panel2.Controls.Add(Me.v7)
        Me.Panel2.Controls.Add(Me.v6)
        Me.Panel2.Controls.Add(Me.v5)
        Me.Panel2.Controls.Add(Me.v4)
        Me.Panel2.Controls.Add(Me.v3)
        Me.Panel2.Controls.Add(Me.v2)
        Me.Panel2.Controls.Add(Me.v1)
        Me.Panel2.Controls.Add(Me.hatScroll)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.ClothesScroll)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.ExtraScroll)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.BrowScroll)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.LipScroll)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.NoseScroll)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.EyeScroll)
        Me.Panel2.Controls.Add(Me.lab3)
        Me.Panel2.Controls.Add(Me.hairScroll)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.SkinBaseRoll)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(189, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(329, 428)
        Me.Panel2.TabIndex = 4
        '
        'BaseEdit
        '
        Me.BaseEdit.BackgroundImage = CType(resources.GetObject("BaseEdit.BackgroundImage"), System.Drawing.Image)
        Me.BaseEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BaseEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BaseEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BaseEdit.ForeColor = System.Drawing.Color.White
        Me.BaseEdit.Image = CType(resources.GetObject("BaseEdit.Image"), System.Drawing.Image)
        Me.BaseEdit.Location = New System.Drawing.Point(255, 32)
        Me.BaseEdit.Name = "BaseEdit"
        Me.BaseEdit.Size = New System.Drawing.Size(27, 20)
        Me.BaseEdit.TabIndex = 41
        Me.BaseEdit.Text = "col"
        Me.BaseEdit.UseVisualStyleBackColor = True
        '
        'lblNotice
        '
        Me.lblNotice.BackColor = System.Drawing.Color.Transparent
        Me.lblNotice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNotice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNotice.Location = New System.Drawing.Point(12, 380)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(201, 34)
        Me.lblNotice.TabIndex = 6
        Me.lblNotice.Text = "Status"
        Me.lblNotice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hatEdit
        '
        Me.hatEdit.BackgroundImage = CType(resources.GetObject("hatEdit.BackgroundImage"), System.Drawing.Image)
        Me.hatEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hatEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.hatEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.hatEdit.ForeColor = System.Drawing.Color.White
        Me.hatEdit.Image = CType(resources.GetObject("hatEdit.Image"), System.Drawing.Image)
        Me.hatEdit.Location = New System.Drawing.Point(288, 330)
        Me.hatEdit.Name = "hatEdit"
        Me.hatEdit.Size = New System.Drawing.Size(27, 20)
        Me.hatEdit.TabIndex = 25
        Me.hatEdit.Text = "col"
        Me.hatEdit.UseVisualStyleBackColor = True
        '
        'clothesEdit
        '
        Me.clothesEdit.BackgroundImage = CType(resources.GetObject("clothesEdit.BackgroundImage"), System.Drawing.Image)
        Me.clothesEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.clothesEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.clothesEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.clothesEdit.ForeColor = System.Drawing.Color.White
        Me.clothesEdit.Image = CType(resources.GetObject("clothesEdit.Image"), System.Drawing.Image)
        Me.clothesEdit.Location = New System.Drawing.Point(288, 293)
        Me.clothesEdit.Name = "clothesEdit"
        Me.clothesEdit.Size = New System.Drawing.Size(27, 20)
        Me.clothesEdit.TabIndex = 24
        Me.clothesEdit.Text = "col"
        Me.clothesEdit.UseVisualStyleBackColor = True
        '
        'exrasEdit
        '
        Me.exrasEdit.BackgroundImage = CType(resources.GetObject("exrasEdit.BackgroundImage"), System.Drawing.Image)
        Me.exrasEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exrasEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.exrasEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.exrasEdit.ForeColor = System.Drawing.Color.White
        Me.exrasEdit.Image = CType(resources.GetObject("exrasEdit.Image"), System.Drawing.Image)
        Me.exrasEdit.Location = New System.Drawing.Point(288, 256)
        Me.exrasEdit.Name = "exrasEdit"
        Me.exrasEdit.Size = New System.Drawing.Size(27, 20)
        Me.exrasEdit.TabIndex = 23
        Me.exrasEdit.Text = "col"
        Me.exrasEdit.UseVisualStyleBackColor = True
        '
        'lipsEdit
        '
        Me.lipsEdit.BackgroundImage = CType(resources.GetObject("lipsEdit.BackgroundImage"), System.Drawing.Image)
        Me.lipsEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.lipsEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.lipsEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lipsEdit.ForeColor = System.Drawing.Color.White
        Me.lipsEdit.Image = CType(resources.GetObject("lipsEdit.Image"), System.Drawing.Image)
        Me.lipsEdit.Location = New System.Drawing.Point(288, 219)
        Me.lipsEdit.Name = "lipsEdit"
        Me.lipsEdit.Size = New System.Drawing.Size(27, 20)
        Me.lipsEdit.TabIndex = 22
        Me.lipsEdit.Text = "col"
        Me.lipsEdit.UseVisualStyleBackColor = True
        '
        'NoseEdit
        '
        Me.NoseEdit.BackgroundImage = CType(resources.GetObject("NoseEdit.BackgroundImage"), System.Drawing.Image)
        Me.NoseEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NoseEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NoseEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NoseEdit.ForeColor = System.Drawing.Color.White
        Me.NoseEdit.Image = CType(resources.GetObject("NoseEdit.Image"), System.Drawing.Image)
        Me.NoseEdit.Location = New System.Drawing.Point(288, 180)
        Me.NoseEdit.Name = "NoseEdit"
        Me.NoseEdit.Size = New System.Drawing.Size(27, 20)
        Me.NoseEdit.TabIndex = 21
        Me.NoseEdit.Text = "col"
        Me.NoseEdit.UseVisualStyleBackColor = True
        '
        'eyesEdit
        '
        Me.eyesEdit.BackgroundImage = CType(resources.GetObject("eyesEdit.BackgroundImage"), System.Drawing.Image)
        Me.eyesEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.eyesEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.eyesEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.eyesEdit.ForeColor = System.Drawing.Color.White
        Me.eyesEdit.Image = CType(resources.GetObject("eyesEdit.Image"), System.Drawing.Image)
        Me.eyesEdit.Location = New System.Drawing.Point(288, 143)
        Me.eyesEdit.Name = "eyesEdit"
        Me.eyesEdit.Size = New System.Drawing.Size(27, 20)
        Me.eyesEdit.TabIndex = 20
        Me.eyesEdit.Text = "col"
        Me.eyesEdit.UseVisualStyleBackColor = True
        '
        'browEdit
        '
        Me.browEdit.BackgroundImage = CType(resources.GetObject("browEdit.BackgroundImage"), System.Drawing.Image)
        Me.browEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.browEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.browEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.browEdit.ForeColor = System.Drawing.Color.White
        Me.browEdit.Image = CType(resources.GetObject("browEdit.Image"), System.Drawing.Image)
        Me.browEdit.Location = New System.Drawing.Point(288, 106)
        Me.browEdit.Name = "browEdit"
        Me.browEdit.Size = New System.Drawing.Size(27, 20)
        Me.browEdit.TabIndex = 19
        Me.browEdit.Text = "col"
        Me.browEdit.UseVisualStyleBackColor = True
        '
        'hairEdit
        '
        Me.hairEdit.BackgroundImage = CType(resources.GetObject("hairEdit.BackgroundImage"), System.Drawing.Image)
        Me.hairEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hairEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.hairEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.hairEdit.ForeColor = System.Drawing.Color.White
        Me.hairEdit.Image = CType(resources.GetObject("hairEdit.Image"), System.Drawing.Image)
        Me.hairEdit.Location = New System.Drawing.Point(288, 69)
        Me.hairEdit.Name = "hairEdit"
        Me.hairEdit.Size = New System.Drawing.Size(27, 20)
        Me.hairEdit.TabIndex = 18
        Me.hairEdit.Text = "col"
        Me.hairEdit.UseVisualStyleBackColor = True
        '
        'v8
        '
        Me.v8.Appearance = System.Windows.Forms.Appearance.Button
        Me.v8.BackColor = System.Drawing.Color.White
        Me.v8.BackgroundImage = My.Resources.Resources.see
        Me.v8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v8.Checked = True
        Me.v8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v8.FlatAppearance.BorderSize = 2
        Me.v8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v8.Location = New System.Drawing.Point(255, 330)
        Me.v8.Name = "v8"
        Me.v8.Size = New System.Drawing.Size(27, 20)
        Me.v8.TabIndex = 17
        Me.v8.UseVisualStyleBackColor = False
        '
        'v7
        '
        Me.v7.Appearance = System.Windows.Forms.Appearance.Button
        Me.v7.BackColor = System.Drawing.Color.White
        Me.v7.BackgroundImage = My.Resources.Resources.see
        Me.v7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v7.Checked = True
        Me.v7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v7.FlatAppearance.BorderSize = 2
        Me.v7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v7.Location = New System.Drawing.Point(255, 293)
        Me.v7.Name = "v7"
        Me.v7.Size = New System.Drawing.Size(27, 20)
        Me.v7.TabIndex = 16
        Me.v7.UseVisualStyleBackColor = False
        '
        'v6
        '
        Me.v6.Appearance = System.Windows.Forms.Appearance.Button
        Me.v6.BackColor = System.Drawing.Color.White
        Me.v6.BackgroundImage = My.Resources.Resources.see
        Me.v6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v6.Checked = True
        Me.v6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v6.FlatAppearance.BorderSize = 2
        Me.v6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v6.Location = New System.Drawing.Point(255, 254)
        Me.v6.Name = "v6"
        Me.v6.Size = New System.Drawing.Size(27, 20)
        Me.v6.TabIndex = 15
        Me.v6.UseVisualStyleBackColor = False
        '
        'v5
        '
        Me.v5.Appearance = System.Windows.Forms.Appearance.Button
        Me.v5.BackColor = System.Drawing.Color.White
        Me.v5.BackgroundImage = My.Resources.Resources.see
        Me.v5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v5.Checked = True
        Me.v5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v5.FlatAppearance.BorderSize = 2
        Me.v5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v5.Location = New System.Drawing.Point(255, 217)
        Me.v5.Name = "v5"
        Me.v5.Size = New System.Drawing.Size(27, 20)
        Me.v5.TabIndex = 14
        Me.v5.UseVisualStyleBackColor = False
        '
        'v4
        '
        Me.v4.Appearance = System.Windows.Forms.Appearance.Button
        Me.v4.BackColor = System.Drawing.Color.White
        Me.v4.BackgroundImage = My.Resources.Resources.see
        Me.v4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v4.Checked = True
        Me.v4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v4.FlatAppearance.BorderSize = 2
        Me.v4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v4.Location = New System.Drawing.Point(255, 180)
        Me.v4.Name = "v4"
        Me.v4.Size = New System.Drawing.Size(27, 20)
        Me.v4.TabIndex = 13
        Me.v4.UseVisualStyleBackColor = False
        '
        'v3
        '
        Me.v3.Appearance = System.Windows.Forms.Appearance.Button
        Me.v3.BackColor = System.Drawing.Color.White
        Me.v3.BackgroundImage = My.Resources.Resources.see
        Me.v3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v3.Checked = True
        Me.v3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v3.FlatAppearance.BorderSize = 2
        Me.v3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v3.Location = New System.Drawing.Point(255, 143)
        Me.v3.Name = "v3"
        Me.v3.Size = New System.Drawing.Size(27, 20)
        Me.v3.TabIndex = 12
        Me.v3.UseVisualStyleBackColor = False
        '
        'v2
        '
        Me.v2.Appearance = System.Windows.Forms.Appearance.Button
        Me.v2.BackColor = System.Drawing.Color.White
        Me.v2.BackgroundImage = My.Resources.Resources.see
        Me.v2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v2.Checked = True
        Me.v2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v2.FlatAppearance.BorderSize = 2
        Me.v2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v2.Location = New System.Drawing.Point(255, 106)
        Me.v2.Name = "v2"
        Me.v2.Size = New System.Drawing.Size(27, 20)
        Me.v2.TabIndex = 11
        Me.v2.UseVisualStyleBackColor = False
        '
        'v1
        '
        Me.v1.Appearance = System.Windows.Forms.Appearance.Button
        Me.v1.BackColor = System.Drawing.Color.White
        Me.v1.BackgroundImage = My.Resources.Resources.see
        Me.v1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.v1.Checked = True
        Me.v1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.v1.FlatAppearance.BorderSize = 2
        Me.v1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.v1.Location = New System.Drawing.Point(255, 69)
        Me.v1.Name = "v1"
        Me.v1.Size = New System.Drawing.Size(27, 20)
        Me.v1.TabIndex = 10
        Me.v1.UseVisualStyleBackColor = False
        '
        'hatScroll
        '
        Me.hatScroll.LargeChange = 1
        Me.hatScroll.Location = New System.Drawing.Point(15, 330)
        Me.hatScroll.Maximum = 10
        Me.hatScroll.Name = "hatScroll"
        Me.hatScroll.Size = New System.Drawing.Size(228, 20)
        Me.hatScroll.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(12, 313)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 16)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Hat:"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Beige
        Me.Button2.BackgroundImage = My.Resources.Resources.DBLUE1
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Crimson
        Me.Button2.Location = New System.Drawing.Point(219, 380)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 34)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Quit"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ClothesScroll
        '
        Me.ClothesScroll.LargeChange = 1
        Me.ClothesScroll.Location = New System.Drawing.Point(15, 293)
        Me.ClothesScroll.Maximum = 19
        Me.ClothesScroll.Name = "ClothesScroll"
        Me.ClothesScroll.Size = New System.Drawing.Size(228, 20)
        Me.ClothesScroll.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 276)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Clothes"
        '
        'ExtraScroll
        '
        Me.ExtraScroll.LargeChange = 1
        Me.ExtraScroll.Location = New System.Drawing.Point(15, 256)
        Me.ExtraScroll.Maximum = 8
        Me.ExtraScroll.Name = "ExtraScroll"
        Me.ExtraScroll.Size = New System.Drawing.Size(228, 20)
        Me.ExtraScroll.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 239)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Extras"
        '
        'BrowScroll
        '
        Me.BrowScroll.LargeChange = 1
        Me.BrowScroll.Location = New System.Drawing.Point(15, 106)
        Me.BrowScroll.Maximum = 11
        Me.BrowScroll.Name = "BrowScroll"
        Me.BrowScroll.Size = New System.Drawing.Size(228, 20)
        Me.BrowScroll.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Eyesbrow"
        '
        'LipScroll
        '
        Me.LipScroll.LargeChange = 1
        Me.LipScroll.Location = New System.Drawing.Point(15, 219)
        Me.LipScroll.Maximum = 15
        Me.LipScroll.Name = "LipScroll"
        Me.LipScroll.Size = New System.Drawing.Size(228, 20)
        Me.LipScroll.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 202)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Lips:"
        '
        'NoseScroll
        '
        Me.NoseScroll.LargeChange = 1
        Me.NoseScroll.Location = New System.Drawing.Point(15, 180)
        Me.NoseScroll.Maximum = 7
        Me.NoseScroll.Name = "NoseScroll"
        Me.NoseScroll.Size = New System.Drawing.Size(228, 20)
        Me.NoseScroll.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Nose:"
        '
        'EyeScroll
        '
        Me.EyeScroll.LargeChange = 1
        Me.EyeScroll.Location = New System.Drawing.Point(15, 143)
        Me.EyeScroll.Maximum = 17
        Me.EyeScroll.Name = "EyeScroll"
        Me.EyeScroll.Size = New System.Drawing.Size(228, 20)
        Me.EyeScroll.TabIndex = 4
        '
        'lab3
        '
        Me.lab3.BackColor = System.Drawing.Color.Transparent
        Me.lab3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab3.ForeColor = System.Drawing.Color.White
        Me.lab3.Location = New System.Drawing.Point(12, 126)
        Me.lab3.Name = "lab3"
        Me.lab3.Size = New System.Drawing.Size(38, 16)
        Me.lab3.TabIndex = 6
        Me.lab3.Text = "Eyes:"
        '
        'hairScroll
        '
        Me.hairScroll.LargeChange = 1
        Me.hairScroll.Location = New System.Drawing.Point(15, 69)
        Me.hairScroll.Maximum = 30
        Me.hairScroll.Name = "hairScroll"
        Me.hairScroll.Size = New System.Drawing.Size(228, 20)
        Me.hairScroll.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Hair Style:"
        '
        'SkinBaseRoll
        '
        Me.SkinBaseRoll.Enabled = False
        Me.SkinBaseRoll.LargeChange = 1
        Me.SkinBaseRoll.Location = New System.Drawing.Point(15, 32)
        Me.SkinBaseRoll.Maximum = 2
        Me.SkinBaseRoll.Name = "SkinBaseRoll"
        Me.SkinBaseRoll.Size = New System.Drawing.Size(228, 20)
        Me.SkinBaseRoll.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Skin Base Color:"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(38, 375)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 34)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Credits"
        Me.ToolTip.SetToolTip(Me.Button4, "Shows so some credits!")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ColSw
        '
        Me.ColSw.Location = New System.Drawing.Point(13, 389)
        Me.ColSw.Name = "ColSw"
        Me.ColSw.Size = New System.Drawing.Size(19, 20)
        Me.ColSw.TabIndex = 33
        Me.ColSw.TabStop = False
        Me.ColSw.Text = "0"
        Me.ColSw.Visible = False
        '
        'cmdprev
        '
        Me.cmdprev.BackgroundImage = CType(resources.GetObject("cmdprev.BackgroundImage"), System.Drawing.Image)
        Me.cmdprev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdprev.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.cmdprev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdprev.ForeColor = System.Drawing.Color.White
        Me.cmdprev.Image = CType(resources.GetObject("cmdprev.Image"), System.Drawing.Image)
        Me.cmdprev.Location = New System.Drawing.Point(422, 466)
        Me.cmdprev.Name = "cmdprev"
        Me.cmdprev.Size = New System.Drawing.Size(96, 34)
        Me.cmdprev.TabIndex = 5
        Me.cmdprev.TabStop = False
        Me.cmdprev.Text = "Preview"
        Me.cmdprev.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.GreenYellow
        Me.Button3.Location = New System.Drawing.Point(13, 232)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 34)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Save Image"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(171, 428)
        Me.Panel1.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.DBLUE1
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.SetFront)
        Me.Panel3.Controls.Add(Me.cmdSetBG)
        Me.Panel3.Controls.Add(Me.cmdColorize)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Location = New System.Drawing.Point(21, 143)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(128, 280)
        Me.Panel3.TabIndex = 5
        '
        'SetFront
        '
        Me.SetFront.BackgroundImage = CType(resources.GetObject("SetFront.BackgroundImage"), System.Drawing.Image)
        Me.SetFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SetFront.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SetFront.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetFront.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SetFront.Location = New System.Drawing.Point(13, 192)
        Me.SetFront.Name = "SetFront"
        Me.SetFront.Size = New System.Drawing.Size(104, 34)
        Me.SetFront.TabIndex = 5
        Me.SetFront.Text = "Front Layer"
        Me.SetFront.UseVisualStyleBackColor = True
        '
        'cmdSetBG
        '
        Me.cmdSetBG.BackgroundImage = CType(resources.GetObject("cmdSetBG.BackgroundImage"), System.Drawing.Image)
        Me.cmdSetBG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSetBG.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.cmdSetBG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSetBG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSetBG.Location = New System.Drawing.Point(13, 152)
        Me.cmdSetBG.Name = "cmdSetBG"
        Me.cmdSetBG.Size = New System.Drawing.Size(104, 34)
        Me.cmdSetBG.TabIndex = 4
        Me.cmdSetBG.Text = "Background"
        Me.cmdSetBG.UseVisualStyleBackColor = True
        '
        'cmdColorize
        '
        Me.cmdColorize.BackgroundImage = CType(resources.GetObject("cmdColorize.BackgroundImage"), System.Drawing.Image)
        Me.cmdColorize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdColorize.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.cmdColorize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdColorize.ForeColor = System.Drawing.Color.White
        Me.cmdColorize.Location = New System.Drawing.Point(13, 89)
        Me.cmdColorize.Name = "cmdColorize"
        Me.cmdColorize.Size = New System.Drawing.Size(104, 34)
        Me.cmdColorize.TabIndex = 3
        Me.cmdColorize.Text = "Colorize"
        Me.cmdColorize.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(12, 9)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 34)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Zoom"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(13, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Randomize"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(38, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(38, 145)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 34)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Recolor"
        Me.ToolTip.SetToolTip(Me.Button7, "Lets Recolor!")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Savefile
        '
        Me.Savefile.DefaultExt = "png"
        Me.Savefile.FileName = "rendered"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Togle_Edit)
        Me.Panel4.Controls.Add(Me.lblpy)
        Me.Panel4.Controls.Add(Me.lblpx)
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.chkCustumize)
        Me.Panel4.Controls.Add(Me.ColSw)
        Me.Panel4.Controls.Add(Me.cmdDesign)
        Me.Panel4.Controls.Add(Me.Button6)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.basecolorpreview)
        Me.Panel4.Controls.Add(Me.hatcolorpreview)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.lcolorpreview)
        Me.Panel4.Controls.Add(Me.excolorpreview)
        Me.Panel4.Controls.Add(Me.ncolorpreview)
        Me.Panel4.Controls.Add(Me.ecolorpreview)
        Me.Panel4.Controls.Add(Me.clocolorpreview)
        Me.Panel4.Controls.Add(Me.bcolorPreview)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.hcolorPreview)
        Me.Panel4.Location = New System.Drawing.Point(524, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(176, 428)
        Me.Panel4.TabIndex = 5
        Me.Panel4.Visible = False
        '
        'Togle_Edit
        '
        Me.Togle_Edit.LargeChange = 1
        Me.Togle_Edit.Location = New System.Drawing.Point(13, 15)
        Me.Togle_Edit.Maximum = 8
        Me.Togle_Edit.Minimum = 1
        Me.Togle_Edit.Name = "Togle_Edit"
        Me.Togle_Edit.Size = New System.Drawing.Size(15, 333)
        Me.Togle_Edit.TabIndex = 46
        Me.Togle_Edit.Value = 1
        '
        'lblpy
        '
        Me.lblpy.Location = New System.Drawing.Point(152, 34)
        Me.lblpy.Name = "lblpy"
        Me.lblpy.Size = New System.Drawing.Size(19, 20)
        Me.lblpy.TabIndex = 44
        Me.lblpy.TabStop = False
        Me.lblpy.Text = "0"
        Me.lblpy.Visible = False
        '
        'lblpx
        '
        Me.lblpx.Location = New System.Drawing.Point(152, 9)
        Me.lblpx.Name = "lblpx"
        Me.lblpx.Size = New System.Drawing.Size(19, 20)
        Me.lblpx.TabIndex = 43
        Me.lblpx.TabStop = False
        Me.lblpx.Text = "0"
        Me.lblpx.Visible = False
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.DBLUE
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(38, 286)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 34)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Realign"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'chkCustumize
        '
        Me.chkCustumize.AutoSize = True
        Me.chkCustumize.BackColor = System.Drawing.Color.Transparent
        Me.chkCustumize.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCustumize.ForeColor = System.Drawing.Color.White
        Me.chkCustumize.Location = New System.Drawing.Point(38, 225)
        Me.chkCustumize.Name = "chkCustumize"
        Me.chkCustumize.Size = New System.Drawing.Size(74, 17)
        Me.chkCustumize.TabIndex = 5
        Me.chkCustumize.Text = "Custom"
        Me.chkCustumize.UseVisualStyleBackColor = False
        '
        'cmdDesign
        '
        Me.cmdDesign.BackgroundImage = My.Resources.Resources.DBLUE
        Me.cmdDesign.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdDesign.Enabled = False
        Me.cmdDesign.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.cmdDesign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDesign.ForeColor = System.Drawing.Color.White
        Me.cmdDesign.Location = New System.Drawing.Point(38, 248)
        Me.cmdDesign.Name = "cmdDesign"
        Me.cmdDesign.Size = New System.Drawing.Size(104, 34)
        Me.cmdDesign.TabIndex = 6
        Me.cmdDesign.Text = "Redesign Hair"
        Me.ToolTip.SetToolTip(Me.cmdDesign, "Design using hair pieces")
        Me.cmdDesign.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.DBLUE
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(38, 185)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 34)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Refresh Items"
        Me.ToolTip.SetToolTip(Me.Button6, "Refreshes database items!")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(38, 335)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(104, 34)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "Hide"
        Me.ToolTip.SetToolTip(Me.Button9, "Hide this Panel")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(35, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 16)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Solo Preview:"
        '
        'basecolorpreview
        '
        Me.basecolorpreview.BackColor = System.Drawing.Color.White
        Me.basecolorpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.basecolorpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.basecolorpreview.Location = New System.Drawing.Point(42, 32)
        Me.basecolorpreview.Name = "basecolorpreview"
        Me.basecolorpreview.Size = New System.Drawing.Size(96, 96)
        Me.basecolorpreview.TabIndex = 35
        Me.basecolorpreview.TabStop = False
        '
        'hatcolorpreview
        '
        Me.hatcolorpreview.BackColor = System.Drawing.Color.White
        Me.hatcolorpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.hatcolorpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hatcolorpreview.Location = New System.Drawing.Point(42, 32)
        Me.hatcolorpreview.Name = "hatcolorpreview"
        Me.hatcolorpreview.Size = New System.Drawing.Size(96, 96)
        Me.hatcolorpreview.TabIndex = 33
        Me.hatcolorpreview.TabStop = False
        '
        'lcolorpreview
        '
        Me.lcolorpreview.BackColor = System.Drawing.Color.White
        Me.lcolorpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.lcolorpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lcolorpreview.Location = New System.Drawing.Point(42, 32)
        Me.lcolorpreview.Name = "lcolorpreview"
        Me.lcolorpreview.Size = New System.Drawing.Size(96, 96)
        Me.lcolorpreview.TabIndex = 30
        Me.lcolorpreview.TabStop = False
        '
        'excolorpreview
        '
        Me.excolorpreview.BackColor = System.Drawing.Color.White
        Me.excolorpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.excolorpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.excolorpreview.Location = New System.Drawing.Point(42, 32)
        Me.excolorpreview.Name = "excolorpreview"
        Me.excolorpreview.Size = New System.Drawing.Size(96, 96)
        Me.excolorpreview.TabIndex = 32
        Me.excolorpreview.TabStop = False
        '
        'ncolorpreview
        '
        Me.ncolorpreview.BackColor = System.Drawing.Color.White
        Me.ncolorpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ncolorpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ncolorpreview.Location = New System.Drawing.Point(42, 32)
        Me.ncolorpreview.Name = "ncolorpreview"
        Me.ncolorpreview.Size = New System.Drawing.Size(96, 96)
        Me.ncolorpreview.TabIndex = 29
        Me.ncolorpreview.TabStop = False
        '
        'ecolorpreview
        '
        Me.ecolorpreview.BackColor = System.Drawing.Color.White
        Me.ecolorpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ecolorpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ecolorpreview.Location = New System.Drawing.Point(42, 32)
        Me.ecolorpreview.Name = "ecolorpreview"
        Me.ecolorpreview.Size = New System.Drawing.Size(96, 96)
        Me.ecolorpreview.TabIndex = 28
        Me.ecolorpreview.TabStop = False
        '
        'clocolorpreview
        '
        Me.clocolorpreview.BackColor = System.Drawing.Color.White
        Me.clocolorpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.clocolorpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.clocolorpreview.Location = New System.Drawing.Point(42, 32)
        Me.clocolorpreview.Name = "clocolorpreview"
        Me.clocolorpreview.Size = New System.Drawing.Size(96, 96)
        Me.clocolorpreview.TabIndex = 31
        Me.clocolorpreview.TabStop = False
        '
        'bcolorPreview
        '
        Me.bcolorPreview.BackColor = System.Drawing.Color.White
        Me.bcolorPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bcolorPreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bcolorPreview.Location = New System.Drawing.Point(42, 32)
        Me.bcolorPreview.Name = "bcolorPreview"
        Me.bcolorPreview.Size = New System.Drawing.Size(96, 96)
        Me.bcolorPreview.TabIndex = 27
        Me.bcolorPreview.TabStop = False
        '
        'hcolorPreview
        '
        Me.hcolorPreview.BackColor = System.Drawing.Color.White
        Me.hcolorPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.hcolorPreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.hcolorPreview.Location = New System.Drawing.Point(42, 32)
        Me.hcolorPreview.Name = "hcolorPreview"
        Me.hcolorPreview.Size = New System.Drawing.Size(96, 96)
        Me.hcolorPreview.TabIndex = 1
        Me.hcolorPreview.TabStop = False
        '
        'cmdRMAP
        '
        Me.cmdRMAP.BackgroundImage = CType(resources.GetObject("cmdRMAP.BackgroundImage"), System.Drawing.Image)
        Me.cmdRMAP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdRMAP.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.cmdRMAP.ForeColor = System.Drawing.Color.White
        Me.cmdRMAP.Image = CType(resources.GetObject("cmdRMAP.Image"), System.Drawing.Image)
        Me.cmdRMAP.Location = New System.Drawing.Point(320, 466)
        Me.cmdRMAP.Name = "cmdRMAP"
        Me.cmdRMAP.Size = New System.Drawing.Size(96, 34)
        Me.cmdRMAP.TabIndex = 22
        Me.cmdRMAP.TabStop = False
        Me.cmdRMAP.Text = "Remap Color Matrix"
        Me.cmdRMAP.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ToolTip.IsBalloon = True
        '
        'OpenFile
        '
        Me.OpenFile.DefaultExt = "png"
        '
        'loadPanel
        '
        Me.loadPanel.BackgroundImage = My.Resources.Resources.loadfrm
        Me.loadPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.loadPanel.Controls.Add(Me.lblDisplay)
        Me.loadPanel.Controls.Add(Me.PictureBox2)
        Me.loadPanel.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.loadPanel.Location = New System.Drawing.Point(1, 442)
        Me.loadPanel.Name = "loadPanel"
        Me.loadPanel.Size = New System.Drawing.Size(539, 454)
        Me.loadPanel.TabIndex = 34
        '
        'lblDisplay
        '
        Me.lblDisplay.BackColor = System.Drawing.Color.Transparent
        Me.lblDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplay.ForeColor = System.Drawing.Color.White
        Me.lblDisplay.Location = New System.Drawing.Point(153, 313)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(208, 33)
        Me.lblDisplay.TabIndex = 0
        Me.lblDisplay.Text = "Please Wait..."
        Me.lblDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = My.Resources.Resources.Comp_1_3
        Me.PictureBox2.Location = New System.Drawing.Point(79, 82)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(375, 305)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'TimerRun
        '
        Me.TimerRun.Enabled = True
        Me.TimerRun.Interval = 90
        '
        'Save_Panel
        '
        Me.Save_Panel.BackgroundImage = My.Resources.Resources.savepanel
        Me.Save_Panel.Controls.Add(Me.btnAsChrset)
        Me.Save_Panel.Controls.Add(Me.Xpreview)
        Me.Save_Panel.Controls.Add(Me.Label11)
        Me.Save_Panel.Controls.Add(Me.Label10)
        Me.Save_Panel.Controls.Add(Me.Button13)
        Me.Save_Panel.Controls.Add(Me.AS_BMP)
        Me.Save_Panel.Controls.Add(Me.AS_JPG)
        Me.Save_Panel.Controls.Add(Me.AS_PNG)
        Me.Save_Panel.Location = New System.Drawing.Point(13, 13)
        Me.Save_Panel.Name = "Save_Panel"
        Me.Save_Panel.Size = New System.Drawing.Size(504, 101)
        Me.Save_Panel.TabIndex = 35
        Me.Save_Panel.Visible = False
        '
        'btnAsChrset
        '
        Me.btnAsChrset.BackgroundImage = CType(resources.GetObject("btnAsChrset.BackgroundImage"), System.Drawing.Image)
        Me.btnAsChrset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAsChrset.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnAsChrset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAsChrset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAsChrset.Location = New System.Drawing.Point(226, 12)
        Me.btnAsChrset.Name = "btnAsChrset"
        Me.btnAsChrset.Size = New System.Drawing.Size(171, 34)
        Me.btnAsChrset.TabIndex = 34
        Me.btnAsChrset.Text = "Make As RPG Charset"
        Me.btnAsChrset.UseVisualStyleBackColor = True
        '
        'Xpreview
        '
        Me.Xpreview.BackColor = System.Drawing.Color.White
        Me.Xpreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Xpreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Xpreview.Location = New System.Drawing.Point(414, 9)
        Me.Xpreview.Name = "Xpreview"
        Me.Xpreview.Size = New System.Drawing.Size(81, 79)
        Me.Xpreview.TabIndex = 33
        Me.Xpreview.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(11, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 17)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "On what Format?"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(11, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 16)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Save?"
        '
        'Button13
        '
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button13.Location = New System.Drawing.Point(13, 52)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(82, 34)
        Me.Button13.TabIndex = 25
        Me.Button13.Text = "Cancel"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'AS_BMP
        '
        Me.AS_BMP.BackgroundImage = CType(resources.GetObject("AS_BMP.BackgroundImage"), System.Drawing.Image)
        Me.AS_BMP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AS_BMP.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AS_BMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AS_BMP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AS_BMP.Location = New System.Drawing.Point(138, 52)
        Me.AS_BMP.Name = "AS_BMP"
        Me.AS_BMP.Size = New System.Drawing.Size(82, 34)
        Me.AS_BMP.TabIndex = 29
        Me.AS_BMP.Text = "As BMP"
        Me.AS_BMP.UseVisualStyleBackColor = True
        '
        'AS_JPG
        '
        Me.AS_JPG.BackgroundImage = CType(resources.GetObject("AS_JPG.BackgroundImage"), System.Drawing.Image)
        Me.AS_JPG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AS_JPG.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AS_JPG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AS_JPG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AS_JPG.Location = New System.Drawing.Point(226, 52)
        Me.AS_JPG.Name = "AS_JPG"
        Me.AS_JPG.Size = New System.Drawing.Size(82, 34)
        Me.AS_JPG.TabIndex = 28
        Me.AS_JPG.Text = "As JPEG"
        Me.AS_JPG.UseVisualStyleBackColor = True
        '
        'AS_PNG
        '
        Me.AS_PNG.BackgroundImage = CType(resources.GetObject("AS_PNG.BackgroundImage"), System.Drawing.Image)
        Me.AS_PNG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AS_PNG.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AS_PNG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AS_PNG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AS_PNG.Location = New System.Drawing.Point(314, 52)
        Me.AS_PNG.Name = "AS_PNG"
        Me.AS_PNG.Size = New System.Drawing.Size(82, 34)
        Me.AS_PNG.TabIndex = 27
        Me.AS_PNG.Text = "As PNG"
        Me.AS_PNG.UseVisualStyleBackColor = True
        '
        'StatShow
        '
        Me.StatShow.Enabled = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.loadfrm
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(530, 454)
        Me.ControlBox = False
        Me.Controls.Add(Me.loadPanel)
        Me.Controls.Add(Me.Save_Panel)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmdprev)
        Me.Controls.Add(Me.cmdRMAP)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Faceset Generator v1.5"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.basecolorpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hatcolorpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcolorpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.excolorpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ncolorpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ecolorpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clocolorpreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bcolorPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hcolorPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.loadPanel.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Save_Panel.ResumeLayout(False)
        CType(Me.Xpreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

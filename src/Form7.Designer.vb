<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.SetFront = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Imageswap = New System.Windows.Forms.PictureBox()
        Me.Render_Panel = New System.Windows.Forms.Panel()
        Me.render_preview = New System.Windows.Forms.PictureBox()
        Me.slot8 = New System.Windows.Forms.PictureBox()
        Me.slot7 = New System.Windows.Forms.PictureBox()
        Me.slot6 = New System.Windows.Forms.PictureBox()
        Me.slot5 = New System.Windows.Forms.PictureBox()
        Me.slot4 = New System.Windows.Forms.PictureBox()
        Me.slot3 = New System.Windows.Forms.PictureBox()
        Me.slot2 = New System.Windows.Forms.PictureBox()
        Me.slot1 = New System.Windows.Forms.PictureBox()
        Me.Current_Selection = New System.Windows.Forms.TextBox()
        Me.Face_Update = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btn_Render = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Savefile = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Imageswap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Render_Panel.SuspendLayout()
        CType(Me.render_preview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slot1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SetFront
        '
        Me.SetFront.BackgroundImage = CType(resources.GetObject("SetFront.BackgroundImage"), System.Drawing.Image)
        Me.SetFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SetFront.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SetFront.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetFront.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SetFront.Location = New System.Drawing.Point(16, 214)
        Me.SetFront.Name = "SetFront"
        Me.SetFront.Size = New System.Drawing.Size(104, 34)
        Me.SetFront.TabIndex = 7
        Me.SetFront.Text = "Add This Faceset"
        Me.SetFront.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(16, 254)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 34)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Imageswap
        '
        Me.Imageswap.BackColor = System.Drawing.Color.White
        Me.Imageswap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Imageswap.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Imageswap.Location = New System.Drawing.Point(19, 38)
        Me.Imageswap.Name = "Imageswap"
        Me.Imageswap.Size = New System.Drawing.Size(96, 96)
        Me.Imageswap.TabIndex = 9
        Me.Imageswap.TabStop = False
        '
        'Render_Panel
        '
        Me.Render_Panel.BackgroundImage = My.Resources.Resources.bgmergen1
        Me.Render_Panel.Controls.Add(Me.render_preview)
        Me.Render_Panel.Controls.Add(Me.slot7)
        Me.Render_Panel.Controls.Add(Me.slot6)
        Me.Render_Panel.Controls.Add(Me.slot5)
        Me.Render_Panel.Controls.Add(Me.slot3)
        Me.Render_Panel.Controls.Add(Me.slot2)
        Me.Render_Panel.Controls.Add(Me.slot1)
        Me.Render_Panel.Controls.Add(Me.slot4)
        Me.Render_Panel.Controls.Add(Me.slot8)
        Me.Render_Panel.Location = New System.Drawing.Point(134, 14)
        Me.Render_Panel.Name = "Render_Panel"
        Me.Render_Panel.Size = New System.Drawing.Size(385, 192)
        Me.Render_Panel.TabIndex = 11
        '
        'render_preview
        '
        Me.render_preview.BackColor = System.Drawing.Color.White
        Me.render_preview.Location = New System.Drawing.Point(0, 0)
        Me.render_preview.Name = "render_preview"
        Me.render_preview.Size = New System.Drawing.Size(384, 192)
        Me.render_preview.TabIndex = 38
        Me.render_preview.TabStop = False
        Me.render_preview.Visible = False
        '
        'slot8
        '
        Me.slot8.BackColor = System.Drawing.Color.Transparent
        Me.slot8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot8.Image = CType(resources.GetObject("slot8.Image"), System.Drawing.Image)
        Me.slot8.Location = New System.Drawing.Point(288, 96)
        Me.slot8.Name = "slot8"
        Me.slot8.Size = New System.Drawing.Size(96, 96)
        Me.slot8.TabIndex = 18
        Me.slot8.TabStop = False
        '
        'slot7
        '
        Me.slot7.BackColor = System.Drawing.Color.Transparent
        Me.slot7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot7.Image = CType(resources.GetObject("slot7.Image"), System.Drawing.Image)
        Me.slot7.Location = New System.Drawing.Point(192, 96)
        Me.slot7.Name = "slot7"
        Me.slot7.Size = New System.Drawing.Size(96, 96)
        Me.slot7.TabIndex = 17
        Me.slot7.TabStop = False
        '
        'slot6
        '
        Me.slot6.BackColor = System.Drawing.Color.Transparent
        Me.slot6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot6.Image = CType(resources.GetObject("slot6.Image"), System.Drawing.Image)
        Me.slot6.Location = New System.Drawing.Point(96, 96)
        Me.slot6.Name = "slot6"
        Me.slot6.Size = New System.Drawing.Size(96, 96)
        Me.slot6.TabIndex = 16
        Me.slot6.TabStop = False
        '
        'slot5
        '
        Me.slot5.BackColor = System.Drawing.Color.Transparent
        Me.slot5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot5.Image = CType(resources.GetObject("slot5.Image"), System.Drawing.Image)
        Me.slot5.Location = New System.Drawing.Point(0, 96)
        Me.slot5.Name = "slot5"
        Me.slot5.Size = New System.Drawing.Size(96, 96)
        Me.slot5.TabIndex = 15
        Me.slot5.TabStop = False
        '
        'slot4
        '
        Me.slot4.BackColor = System.Drawing.Color.Transparent
        Me.slot4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot4.Image = CType(resources.GetObject("slot4.Image"), System.Drawing.Image)
        Me.slot4.Location = New System.Drawing.Point(288, 0)
        Me.slot4.Name = "slot4"
        Me.slot4.Size = New System.Drawing.Size(96, 96)
        Me.slot4.TabIndex = 14
        Me.slot4.TabStop = False
        Me.slot4.WaitOnLoad = True
        '
        'slot3
        '
        Me.slot3.BackColor = System.Drawing.Color.Transparent
        Me.slot3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot3.Image = CType(resources.GetObject("slot3.Image"), System.Drawing.Image)
        Me.slot3.Location = New System.Drawing.Point(192, 0)
        Me.slot3.Name = "slot3"
        Me.slot3.Size = New System.Drawing.Size(96, 96)
        Me.slot3.TabIndex = 13
        Me.slot3.TabStop = False
        Me.slot3.WaitOnLoad = True
        '
        'slot2
        '
        Me.slot2.BackColor = System.Drawing.Color.Transparent
        Me.slot2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot2.Location = New System.Drawing.Point(96, 0)
        Me.slot2.Name = "slot2"
        Me.slot2.Size = New System.Drawing.Size(96, 96)
        Me.slot2.TabIndex = 12
        Me.slot2.TabStop = False
        Me.slot2.WaitOnLoad = True
        '
        'slot1
        '
        Me.slot1.BackColor = System.Drawing.Color.Transparent
        Me.slot1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.slot1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.slot1.Image = CType(resources.GetObject("slot1.Image"), System.Drawing.Image)
        Me.slot1.Location = New System.Drawing.Point(0, 0)
        Me.slot1.Name = "slot1"
        Me.slot1.Size = New System.Drawing.Size(96, 96)
        Me.slot1.TabIndex = 11
        Me.slot1.TabStop = False
        Me.slot1.WaitOnLoad = True
        '
        'Current_Selection
        '
        Me.Current_Selection.Enabled = False
        Me.Current_Selection.Location = New System.Drawing.Point(19, 14)
        Me.Current_Selection.Name = "Current_Selection"
        Me.Current_Selection.Size = New System.Drawing.Size(97, 20)
        Me.Current_Selection.TabIndex = 12
        Me.Current_Selection.Text = "slot1"
        '
        'Face_Update
        '
        Me.Face_Update.Enabled = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(565, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 34)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(273, 254)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 34)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Render Preview"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btn_Render
        '
        Me.btn_Render.BackgroundImage = CType(resources.GetObject("btn_Render.BackgroundImage"), System.Drawing.Image)
        Me.btn_Render.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Render.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btn_Render.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Render.ForeColor = System.Drawing.Color.White
        Me.btn_Render.Location = New System.Drawing.Point(378, 254)
        Me.btn_Render.Name = "btn_Render"
        Me.btn_Render.Size = New System.Drawing.Size(97, 34)
        Me.btn_Render.TabIndex = 15
        Me.btn_Render.Text = "Render"
        Me.btn_Render.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(168, 254)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(97, 34)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Modify Set"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(134, 214)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(383, 34)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Transparent areas will be filled with white colors after the render." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rendered image will" & _
            " be in .png(supports transparency) format."
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(16, 174)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 34)
        Me.Button4.TabIndex = 37
        Me.Button4.Text = "Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Savefile
        '
        Me.Savefile.DefaultExt = "png"
        Me.Savefile.FileName = "rendered"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Aqua
        Me.Label1.Location = New System.Drawing.Point(16, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 34)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Current Selection: Slot 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.DBLUE
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(529, 301)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btn_Render)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Current_Selection)
        Me.Controls.Add(Me.Render_Panel)
        Me.Controls.Add(Me.Imageswap)
        Me.Controls.Add(Me.SetFront)
        Me.Controls.Add(Me.Button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form7"
        Me.Opacity = 0.98R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Compile as RPG MAKER tile"
        CType(Me.Imageswap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Render_Panel.ResumeLayout(False)
        CType(Me.render_preview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slot1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SetFront As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Imageswap As System.Windows.Forms.PictureBox
    Friend WithEvents Render_Panel As System.Windows.Forms.Panel
    Friend WithEvents slot1 As System.Windows.Forms.PictureBox
    Friend WithEvents slot8 As System.Windows.Forms.PictureBox
    Friend WithEvents slot7 As System.Windows.Forms.PictureBox
    Friend WithEvents slot6 As System.Windows.Forms.PictureBox
    Friend WithEvents slot5 As System.Windows.Forms.PictureBox
    Friend WithEvents slot4 As System.Windows.Forms.PictureBox
    Friend WithEvents slot3 As System.Windows.Forms.PictureBox
    Friend WithEvents slot2 As System.Windows.Forms.PictureBox
    Friend WithEvents Current_Selection As System.Windows.Forms.TextBox
    Friend WithEvents Face_Update As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btn_Render As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Savefile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents render_preview As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class

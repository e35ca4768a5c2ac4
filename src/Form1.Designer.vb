<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SkinBaseRoll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hairScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdprev As System.Windows.Forms.Button
    Friend WithEvents EyeScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents lab3 As System.Windows.Forms.Label
    Friend WithEvents NoseScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LipScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BrowScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ExtraScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ClothesScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents hatScroll As System.Windows.Forms.HScrollBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Savefile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents v1 As System.Windows.Forms.CheckBox
    Friend WithEvents v8 As System.Windows.Forms.CheckBox
    Friend WithEvents v7 As System.Windows.Forms.CheckBox
    Friend WithEvents v6 As System.Windows.Forms.CheckBox
    Friend WithEvents v5 As System.Windows.Forms.CheckBox
    Friend WithEvents v4 As System.Windows.Forms.CheckBox
    Friend WithEvents v3 As System.Windows.Forms.CheckBox
    Friend WithEvents v2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblNotice As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents hairEdit As System.Windows.Forms.Button
    Friend WithEvents ColSw As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents hcolorPreview As System.Windows.Forms.PictureBox
    Friend WithEvents cmdRMAP As System.Windows.Forms.Button
    Friend WithEvents hatEdit As System.Windows.Forms.Button
    Friend WithEvents clothesEdit As System.Windows.Forms.Button
    Friend WithEvents exrasEdit As System.Windows.Forms.Button
    Friend WithEvents lipsEdit As System.Windows.Forms.Button
    Friend WithEvents NoseEdit As System.Windows.Forms.Button
    Friend WithEvents eyesEdit As System.Windows.Forms.Button
    Friend WithEvents browEdit As System.Windows.Forms.Button
    Friend WithEvents bcolorPreview As System.Windows.Forms.PictureBox
    Friend WithEvents lcolorpreview As System.Windows.Forms.PictureBox
    Friend WithEvents ncolorpreview As System.Windows.Forms.PictureBox
    Friend WithEvents ecolorpreview As System.Windows.Forms.PictureBox
    Friend WithEvents clocolorpreview As System.Windows.Forms.PictureBox
    Friend WithEvents excolorpreview As System.Windows.Forms.PictureBox
    Friend WithEvents hatcolorpreview As System.Windows.Forms.PictureBox
    Friend WithEvents basecolorpreview As System.Windows.Forms.PictureBox
    Friend WithEvents BaseEdit As System.Windows.Forms.Button
    Friend WithEvents cmdColorize As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents cmdSetBG As System.Windows.Forms.Button
    Friend WithEvents OpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SetFront As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents loadPanel As System.Windows.Forms.Panel
    Friend WithEvents lblDisplay As System.Windows.Forms.Label
    Friend WithEvents TimerRun As System.Windows.Forms.Timer
    Friend WithEvents cmdDesign As System.Windows.Forms.Button
    Friend WithEvents chkCustumize As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents lblpy As System.Windows.Forms.TextBox
    Friend WithEvents lblpx As System.Windows.Forms.TextBox
    Friend WithEvents Save_Panel As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents AS_BMP As System.Windows.Forms.Button
    Friend WithEvents AS_JPG As System.Windows.Forms.Button
    Friend WithEvents AS_PNG As System.Windows.Forms.Button
    Friend WithEvents Togle_Edit As System.Windows.Forms.VScrollBar
    Friend WithEvents Xpreview As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents StatShow As System.Windows.Forms.Timer
    Friend WithEvents btnAsChrset As System.Windows.Forms.Button

    Private loadnum As Integer
    Private Result As New System.Drawing.Bitmap(96, 96)
    Private _Hair As New System.Drawing.Bitmap(96, 96)
    Private _Brow As New System.Drawing.Bitmap(96, 96)
    Private _Eyes As New System.Drawing.Bitmap(96, 96)
    Private _Nose As New System.Drawing.Bitmap(96, 96)
    Private _Lips As New System.Drawing.Bitmap(96, 96)
    Private _Extra As New System.Drawing.Bitmap(96, 96)
    Private _Clothes As New System.Drawing.Bitmap(96, 96)
    Private _Hat As New System.Drawing.Bitmap(96, 96)
    Private _Face As New System.Drawing.Bitmap(96, 96)
    Private g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Result)
    Private gn As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Hair)
    Private gn2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Brow)
    Private gn3 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Eyes)
    Private gn4 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Nose)
    Private gn5 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Lips)
    Private gn6 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Extra)
    Private gn7 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Clothes)
    Private gn8 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Hat)
    Private gn9 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Face)
    Private gna As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(_Hair)
    Private resourcesPath As String = System.Windows.Forms.Application.StartupPath & "/res/"
    Private img As System.Drawing.Image = _Hair
    Private img2 As System.Drawing.Image = _Brow
    Private img3 As System.Drawing.Image = _Eyes
    Private img4 As System.Drawing.Image = _Nose
    Private img5 As System.Drawing.Image = _Lips
    Private img6 As System.Drawing.Image = _Extra
    Private img7 As System.Drawing.Image = _Clothes
    Private img8 As System.Drawing.Image = _Hat
    Private img9 As System.Drawing.Image = _Face
    Private bgloc As String = ""
    Private frontloc As String = ""
    Private currentImage As System.Drawing.Image = Nothing
    Private originalImage As System.Drawing.Image = Nothing
    Private haircount As Integer
    Private browcount As Integer
    Private eyecount As Integer
    Private nosecount As Integer
    Private lipcount As Integer
    Private extracount As Integer
    Private clothecount As Integer
    Private hatcount As Integer

End Class

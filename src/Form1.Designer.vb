<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pic96 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pic64 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pic48 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pic32 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pic24 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pic16 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblconverticon = New System.Windows.Forms.Label()
        Me.picconverticon = New System.Windows.Forms.PictureBox()
        Me.lblopenimage = New System.Windows.Forms.Label()
        Me.picopenimage = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblconvertimage = New System.Windows.Forms.Label()
        Me.picconvertimage = New System.Windows.Forms.PictureBox()
        Me.lblopenicon = New System.Windows.Forms.Label()
        Me.picopenicon = New System.Windows.Forms.PictureBox()
        Me.openpic = New System.Windows.Forms.OpenFileDialog()
        Me.savepic = New System.Windows.Forms.SaveFileDialog()
        Me.openicon = New System.Windows.Forms.OpenFileDialog()
        Me.saveicon = New System.Windows.Forms.SaveFileDialog()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pic96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picconverticon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picopenimage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picconvertimage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picopenicon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Silver
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblconverticon)
        Me.SplitContainer1.Panel2.Controls.Add(Me.picconverticon)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblopenimage)
        Me.SplitContainer1.Panel2.Controls.Add(Me.picopenimage)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblconvertimage)
        Me.SplitContainer1.Panel2.Controls.Add(Me.picconvertimage)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblopenicon)
        Me.SplitContainer1.Panel2.Controls.Add(Me.picopenicon)
        Me.SplitContainer1.Size = New System.Drawing.Size(624, 390)
        Me.SplitContainer1.SplitterDistance = 331
        Me.SplitContainer1.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pic1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(440, 331)
        Me.Panel3.TabIndex = 2
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.White
        Me.pic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pic1.Location = New System.Drawing.Point(0, 0)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(440, 331)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic1.TabIndex = 0
        Me.pic1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.pic96)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.pic64)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.pic48)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.pic32)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.pic24)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.pic16)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(440, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(184, 331)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(167, 21)
        Me.Panel2.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(167, 21)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Preview"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 480)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(161, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "96 x 96 pixels"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic96
        '
        Me.pic96.BackColor = System.Drawing.Color.White
        Me.pic96.Location = New System.Drawing.Point(35, 381)
        Me.pic96.Name = "pic96"
        Me.pic96.Size = New System.Drawing.Size(96, 96)
        Me.pic96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic96.TabIndex = 25
        Me.pic96.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(5, 353)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(161, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "64 x 64 pixels"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic64
        '
        Me.pic64.BackColor = System.Drawing.Color.White
        Me.pic64.Location = New System.Drawing.Point(52, 286)
        Me.pic64.Name = "pic64"
        Me.pic64.Size = New System.Drawing.Size(64, 64)
        Me.pic64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic64.TabIndex = 23
        Me.pic64.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(5, 252)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(161, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "48 x 48 pixels"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic48
        '
        Me.pic48.BackColor = System.Drawing.Color.White
        Me.pic48.Location = New System.Drawing.Point(59, 201)
        Me.pic48.Name = "pic48"
        Me.pic48.Size = New System.Drawing.Size(48, 48)
        Me.pic48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic48.TabIndex = 21
        Me.pic48.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(5, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(161, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "32 x 32 pixels"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic32
        '
        Me.pic32.BackColor = System.Drawing.Color.White
        Me.pic32.Location = New System.Drawing.Point(67, 138)
        Me.pic32.Name = "pic32"
        Me.pic32.Size = New System.Drawing.Size(32, 32)
        Me.pic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic32.TabIndex = 19
        Me.pic32.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "24 x 24 pixels"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic24
        '
        Me.pic24.BackColor = System.Drawing.Color.White
        Me.pic24.Location = New System.Drawing.Point(71, 78)
        Me.pic24.Name = "pic24"
        Me.pic24.Size = New System.Drawing.Size(24, 24)
        Me.pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic24.TabIndex = 17
        Me.pic24.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "16 x 16 pixels"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic16
        '
        Me.pic16.BackColor = System.Drawing.Color.White
        Me.pic16.Location = New System.Drawing.Point(75, 27)
        Me.pic16.Name = "pic16"
        Me.pic16.Size = New System.Drawing.Size(16, 16)
        Me.pic16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic16.TabIndex = 12
        Me.pic16.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(531, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Start"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Silver
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = Global.AlveVex.My.Resources.Resources.start
        Me.PictureBox2.Location = New System.Drawing.Point(529, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'lblconverticon
        '
        Me.lblconverticon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblconverticon.AutoSize = True
        Me.lblconverticon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblconverticon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblconverticon.Location = New System.Drawing.Point(72, 37)
        Me.lblconverticon.Name = "lblconverticon"
        Me.lblconverticon.Size = New System.Drawing.Size(80, 13)
        Me.lblconverticon.TabIndex = 24
        Me.lblconverticon.Text = "Convert to Icon"
        Me.lblconverticon.Visible = False
        '
        'picconverticon
        '
        Me.picconverticon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picconverticon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picconverticon.Image = CType(resources.GetObject("picconverticon.Image"), System.Drawing.Image)
        Me.picconverticon.Location = New System.Drawing.Point(95, 8)
        Me.picconverticon.Name = "picconverticon"
        Me.picconverticon.Size = New System.Drawing.Size(33, 30)
        Me.picconverticon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picconverticon.TabIndex = 23
        Me.picconverticon.TabStop = False
        Me.picconverticon.Visible = False
        '
        'lblopenimage
        '
        Me.lblopenimage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblopenimage.AutoSize = True
        Me.lblopenimage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblopenimage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblopenimage.Location = New System.Drawing.Point(5, 37)
        Me.lblopenimage.Name = "lblopenimage"
        Me.lblopenimage.Size = New System.Drawing.Size(65, 13)
        Me.lblopenimage.TabIndex = 22
        Me.lblopenimage.Text = "Open Image"
        Me.lblopenimage.Visible = False
        '
        'picopenimage
        '
        Me.picopenimage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picopenimage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picopenimage.Image = Global.AlveVex.My.Resources.Resources.openimage
        Me.picopenimage.Location = New System.Drawing.Point(22, 8)
        Me.picopenimage.Name = "picopenimage"
        Me.picopenimage.Size = New System.Drawing.Size(33, 30)
        Me.picopenimage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picopenimage.TabIndex = 21
        Me.picopenimage.TabStop = False
        Me.picopenimage.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "0"
        Me.Label4.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(581, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Help"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(579, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'lblconvertimage
        '
        Me.lblconvertimage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblconvertimage.AutoSize = True
        Me.lblconvertimage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblconvertimage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblconvertimage.Location = New System.Drawing.Point(69, 36)
        Me.lblconvertimage.Name = "lblconvertimage"
        Me.lblconvertimage.Size = New System.Drawing.Size(88, 13)
        Me.lblconvertimage.TabIndex = 17
        Me.lblconvertimage.Text = "Convert to Image"
        Me.lblconvertimage.Visible = False
        '
        'picconvertimage
        '
        Me.picconvertimage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picconvertimage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picconvertimage.Image = CType(resources.GetObject("picconvertimage.Image"), System.Drawing.Image)
        Me.picconvertimage.Location = New System.Drawing.Point(95, 7)
        Me.picconvertimage.Name = "picconvertimage"
        Me.picconvertimage.Size = New System.Drawing.Size(33, 30)
        Me.picconvertimage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picconvertimage.TabIndex = 16
        Me.picconvertimage.TabStop = False
        Me.picconvertimage.Visible = False
        '
        'lblopenicon
        '
        Me.lblopenicon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblopenicon.AutoSize = True
        Me.lblopenicon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblopenicon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblopenicon.Location = New System.Drawing.Point(10, 36)
        Me.lblopenicon.Name = "lblopenicon"
        Me.lblopenicon.Size = New System.Drawing.Size(57, 13)
        Me.lblopenicon.TabIndex = 15
        Me.lblopenicon.Text = "Open Icon"
        Me.lblopenicon.Visible = False
        '
        'picopenicon
        '
        Me.picopenicon.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picopenicon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picopenicon.Image = Global.AlveVex.My.Resources.Resources.open_icon
        Me.picopenicon.Location = New System.Drawing.Point(22, 7)
        Me.picopenicon.Name = "picopenicon"
        Me.picopenicon.Size = New System.Drawing.Size(33, 30)
        Me.picopenicon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picopenicon.TabIndex = 14
        Me.picopenicon.TabStop = False
        Me.picopenicon.Visible = False
        '
        'openpic
        '
        Me.openpic.Filter = "Bitmap (.bmp)|*.bmp|Graphics Interchange Format (.gif)|*.gif|JPG (.jpg)|*.jpg|JPEG" & _
            " (.jpeg)|*.jpeg|PNG (.png)|*.png|Enhanced Metafile (.emf)|*.emf|Windows Metafile " & _
            "(.wmf)|*.wmf"
        Me.openpic.FilterIndex = 3
        '
        'savepic
        '
        Me.savepic.Filter = "Icon (.ico)|*.ico"
        Me.savepic.FilterIndex = 3
        '
        'openicon
        '
        Me.openicon.Filter = "Icon (.ico)|*.ico"
        Me.openicon.FilterIndex = 0
        '
        'saveicon
        '
        Me.saveicon.Filter = "Bitmap (.bmp)|*.bmp|Graphics Interchange Format (.gif)|*.gif|JPG (.jpg)|*.jpg|JPEG" & _
            " (.jpeg)|*.jpeg|PNG (.png)|*.png|Enhanced Metafile (.emf)|*.emf|Windows Metafile " & _
            "(.wmf)|*.wmf"
        Me.saveicon.FilterIndex = 3
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 390)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Talrotia Image to Icon"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.pic96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picconverticon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picopenimage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picconvertimage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picopenicon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblconvertimage As System.Windows.Forms.Label
    Friend WithEvents picconvertimage As System.Windows.Forms.PictureBox
    Friend WithEvents lblopenicon As System.Windows.Forms.Label
    Friend WithEvents picopenicon As System.Windows.Forms.PictureBox
    Public WithEvents openpic As System.Windows.Forms.OpenFileDialog
    Private WithEvents savepic As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pic24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pic64 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pic48 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pic32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pic96 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblconverticon As System.Windows.Forms.Label
    Friend WithEvents picconverticon As System.Windows.Forms.PictureBox
    Friend WithEvents lblopenimage As System.Windows.Forms.Label
    Friend WithEvents picopenimage As System.Windows.Forms.PictureBox
    Public WithEvents openicon As System.Windows.Forms.OpenFileDialog
    Private WithEvents saveicon As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class

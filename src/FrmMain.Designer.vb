<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BrowseBtn = New System.Windows.Forms.Button()
        Me.ImagePathTB = New System.Windows.Forms.TextBox()
        Me.ImagePreviewPB = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.IconPreviewPB = New System.Windows.Forms.PictureBox()
        Me.ConvertBtn = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenImageDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OutputGB = New System.Windows.Forms.GroupBox()
        Me.AspectRatioCB = New System.Windows.Forms.CheckBox()
        Me.SaveIconDialog = New System.Windows.Forms.SaveFileDialog()
        Me.LabelCompanyWebsite = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ImagePreviewPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.IconPreviewPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.OutputGB.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.BrowseBtn)
        Me.GroupBox1.Controls.Add(Me.ImagePathTB)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(479, 62)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Image"
        '
        'BrowseBtn
        '
        Me.BrowseBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrowseBtn.BackColor = System.Drawing.Color.SteelBlue
        Me.BrowseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseBtn.Location = New System.Drawing.Point(372, 23)
        Me.BrowseBtn.Name = "BrowseBtn"
        Me.BrowseBtn.Size = New System.Drawing.Size(96, 23)
        Me.BrowseBtn.TabIndex = 1
        Me.BrowseBtn.Text = "Browse..."
        Me.BrowseBtn.UseVisualStyleBackColor = False
        '
        'ImagePathTB
        '
        Me.ImagePathTB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImagePathTB.Location = New System.Drawing.Point(17, 25)
        Me.ImagePathTB.Name = "ImagePathTB"
        Me.ImagePathTB.Size = New System.Drawing.Size(349, 20)
        Me.ImagePathTB.TabIndex = 0
        '
        'ImagePreviewPB
        '
        Me.ImagePreviewPB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImagePreviewPB.Location = New System.Drawing.Point(5, 18)
        Me.ImagePreviewPB.Name = "ImagePreviewPB"
        Me.ImagePreviewPB.Size = New System.Drawing.Size(339, 260)
        Me.ImagePreviewPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagePreviewPB.TabIndex = 3
        Me.ImagePreviewPB.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ImagePreviewPB)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox2.Size = New System.Drawing.Size(349, 283)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Original Image"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 102)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Size = New System.Drawing.Size(479, 283)
        Me.SplitContainer1.SplitterDistance = 349
        Me.SplitContainer1.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.IconPreviewPB)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox4.Size = New System.Drawing.Size(126, 283)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Favicon Preview"
        '
        'IconPreviewPB
        '
        Me.IconPreviewPB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IconPreviewPB.Location = New System.Drawing.Point(5, 18)
        Me.IconPreviewPB.Name = "IconPreviewPB"
        Me.IconPreviewPB.Size = New System.Drawing.Size(116, 260)
        Me.IconPreviewPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.IconPreviewPB.TabIndex = 4
        Me.IconPreviewPB.TabStop = False
        '
        'ConvertBtn
        '
        Me.ConvertBtn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConvertBtn.BackColor = System.Drawing.Color.SteelBlue
        Me.ConvertBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConvertBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ConvertBtn.Location = New System.Drawing.Point(17, 44)
        Me.ConvertBtn.Name = "ConvertBtn"
        Me.ConvertBtn.Size = New System.Drawing.Size(451, 34)
        Me.ConvertBtn.TabIndex = 5
        Me.ConvertBtn.Text = "Convert"
        Me.ConvertBtn.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 500)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(503, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.StatusLabel.Text = "Ready"
        '
        'OpenImageDialog
        '
        Me.OpenImageDialog.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.gif;*.png;*.tif;*.ico|Bitmap (*.bmp)|*.bmp|GIF (*.gif" & _
            ")|*.gif|JPEG (*.jpg, *.jpeg)|*.jpg;*.jpeg|PNG (*.png)|*.png|TIFF (*.tif)|*.tif|Icon(*.ic" & _
            "o)|*.ico"
        '
        'OutputGB
        '
        Me.OutputGB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputGB.Controls.Add(Me.AspectRatioCB)
        Me.OutputGB.Controls.Add(Me.ConvertBtn)
        Me.OutputGB.Enabled = False
        Me.OutputGB.ForeColor = System.Drawing.Color.White
        Me.OutputGB.Location = New System.Drawing.Point(12, 391)
        Me.OutputGB.Name = "OutputGB"
        Me.OutputGB.Size = New System.Drawing.Size(478, 95)
        Me.OutputGB.TabIndex = 7
        Me.OutputGB.TabStop = False
        Me.OutputGB.Text = "Output"
        '
        'AspectRatioCB
        '
        Me.AspectRatioCB.AutoSize = True
        Me.AspectRatioCB.Location = New System.Drawing.Point(17, 19)
        Me.AspectRatioCB.Name = "AspectRatioCB"
        Me.AspectRatioCB.Size = New System.Drawing.Size(109, 17)
        Me.AspectRatioCB.TabIndex = 7
        Me.AspectRatioCB.Text = "Keep aspect ratio"
        Me.AspectRatioCB.UseVisualStyleBackColor = True
        '
        'SaveIconDialog
        '
        Me.SaveIconDialog.DefaultExt = "*.ico"
        Me.SaveIconDialog.FileName = "favicon.ico"
        Me.SaveIconDialog.Filter = "Icon|*.ico"
        Me.SaveIconDialog.RestoreDirectory = True
        '
        'LabelCompanyWebsite
        '
        Me.LabelCompanyWebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCompanyWebsite.AutoSize = True
        Me.LabelCompanyWebsite.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.LabelCompanyWebsite.LinkColor = System.Drawing.Color.Yellow
        Me.LabelCompanyWebsite.Location = New System.Drawing.Point(392, 504)
        Me.LabelCompanyWebsite.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCompanyWebsite.Name = "LabelCompanyWebsite"
        Me.LabelCompanyWebsite.Size = New System.Drawing.Size(99, 13)
        Me.LabelCompanyWebsite.TabIndex = 8
        Me.LabelCompanyWebsite.TabStop = True
        Me.LabelCompanyWebsite.Text = "sample-apps.example"
        Me.LabelCompanyWebsite.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 2, 0, 4)
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(503, 33)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitStripMenuItem})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(49, 27)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'ExitStripMenuItem
        '
        Me.ExitStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExitStripMenuItem.Name = "ExitStripMenuItem"
        Me.ExitStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExitStripMenuItem.Text = "Exit"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutStripMenuItem})
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(56, 27)
        Me.ToolStripMenuItem3.Text = "Help"
        '
        'AboutStripMenuItem
        '
        Me.AboutStripMenuItem.Name = "AboutStripMenuItem"
        Me.AboutStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutStripMenuItem.Text = "About"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(503, 522)
        Me.Controls.Add(Me.LabelCompanyWebsite)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.OutputGB)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(450, 550)
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Free Favicon HTML Generator "
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ImagePreviewPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.IconPreviewPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.OutputGB.ResumeLayout(False)
        Me.OutputGB.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BrowseBtn As System.Windows.Forms.Button
    Friend WithEvents ImagePathTB As System.Windows.Forms.TextBox
    Friend WithEvents ImagePreviewPB As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ConvertBtn As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OpenImageDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents IconPreviewPB As System.Windows.Forms.PictureBox
    Friend WithEvents OutputGB As System.Windows.Forms.GroupBox
    Friend WithEvents SaveIconDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCompanyWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents AspectRatioCB As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class

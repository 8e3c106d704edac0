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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.dateTimeToolStrip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.progressToolStrip = New System.Windows.Forms.ToolStripProgressBar()
        Me.fdlgbox = New System.Windows.Forms.FolderBrowserDialog()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.sys_tray_menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReloadStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tv = New System.Windows.Forms.TreeView()
        Me.tv_img_lst = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtv_img_lst = New System.Windows.Forms.ImageList(Me.components)
        Me.tmr1 = New System.Windows.Forms.Timer(Me.components)
        Me.progressTmr = New System.Windows.Forms.Timer(Me.components)
        Me.frmani = New System.Windows.Forms.Timer(Me.components)
        Me.frmani1 = New System.Windows.Forms.Timer(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FilePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarkFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dtv = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.sys_tray_menu.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dateTimeToolStrip, Me.progressToolStrip})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 541)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(794, 26)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'dateTimeToolStrip
        '
        Me.dateTimeToolStrip.DoubleClickEnabled = True
        Me.dateTimeToolStrip.Name = "dateTimeToolStrip"
        Me.dateTimeToolStrip.Size = New System.Drawing.Size(154, 21)
        Me.dateTimeToolStrip.Text = "ToolStripStatusLabel1"
        Me.dateTimeToolStrip.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'progressToolStrip
        '
        Me.progressToolStrip.Name = "progressToolStrip"
        Me.progressToolStrip.Size = New System.Drawing.Size(133, 20)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.ContextMenuStrip = Me.sys_tray_menu
        Me.WebBrowser1.Location = New System.Drawing.Point(13, 171)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(4)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(27, 25)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(773, 366)
        Me.WebBrowser1.TabIndex = 3
        '
        'sys_tray_menu
        '
        Me.sys_tray_menu.BackgroundImage = My.Resources.Resources.Untitled
        Me.sys_tray_menu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sys_tray_menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReloadStripMenuItem5, Me.ToolStripMenuItem4, Me.ExitToolStripMenuItem})
        Me.sys_tray_menu.Name = "sys_tray_menu"
        Me.sys_tray_menu.Size = New System.Drawing.Size(165, 58)
        '
        'ReloadStripMenuItem5
        '
        Me.ReloadStripMenuItem5.Name = "ReloadStripMenuItem5"
        Me.ReloadStripMenuItem5.Size = New System.Drawing.Size(164, 24)
        Me.ReloadStripMenuItem5.Text = "Reload Drive"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(161, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(164, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'tv
        '
        Me.tv.Location = New System.Drawing.Point(228, 28)
        Me.tv.Margin = New System.Windows.Forms.Padding(4)
        Me.tv.Name = "tv"
        Me.tv.Size = New System.Drawing.Size(207, 118)
        Me.tv.StateImageList = Me.tv_img_lst
        Me.tv.TabIndex = 8
        '
        'tv_img_lst
        '
        Me.tv_img_lst.ImageStream = CType(resources.GetObject("tv_img_lst.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.tv_img_lst.TransparentColor = System.Drawing.Color.Transparent
        Me.tv_img_lst.Images.SetKeyName(0, "exe1.gif")
        Me.tv_img_lst.Images.SetKeyName(1, "com_1.gif")
        Me.tv_img_lst.Images.SetKeyName(2, "cmd1.gif")
        Me.tv_img_lst.Images.SetKeyName(3, "vbs.gif")
        Me.tv_img_lst.Images.SetKeyName(4, "inf.gif")
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(13, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "USB List :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(13, 150)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Preview Window"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(225, 6)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "List Of Viruses :"
        '
        'dtv_img_lst
        '
        Me.dtv_img_lst.ImageStream = CType(resources.GetObject("dtv_img_lst.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.dtv_img_lst.TransparentColor = System.Drawing.Color.Transparent
        Me.dtv_img_lst.Images.SetKeyName(0, "USB_drv_64x64.gif")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(794, 567)
        Me.ShapeContainer1.TabIndex = 13
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.Visible = False
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 75
        Me.LineShape1.Y1 = 0
        Me.LineShape1.Y2 = 23
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(654, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 126)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(443, 28)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(207, 118)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "&Delete Viruses"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackgroundImage = My.Resources.Resources.Untitled
        Me.ContextMenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilePropertiesToolStripMenuItem, Me.RemoveToolStripMenuItem, Me.ToolStripMenuItem1, Me.OpenFileToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.FileInfoToolStripMenuItem, Me.ToolStripMenuItem5, Me.SelectAllToolStripMenuItem, Me.MarkFilesToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(190, 184)
        '
        'FilePropertiesToolStripMenuItem
        '
        Me.FilePropertiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem})
        Me.FilePropertiesToolStripMenuItem.Name = "FilePropertiesToolStripMenuItem"
        Me.FilePropertiesToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.FilePropertiesToolStripMenuItem.Text = "Set File Attribute"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(128, 24)
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'RemoveToolStripMenuItem
        '
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.RemoveToolStripMenuItem.Text = "Remove"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(186, 6)
        '
        'OpenFileToolStripMenuItem
        '
        Me.OpenFileToolStripMenuItem.Name = "OpenFileToolStripMenuItem"
        Me.OpenFileToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.OpenFileToolStripMenuItem.Text = "Open File"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'FileInfoToolStripMenuItem
        '
        Me.FileInfoToolStripMenuItem.Name = "FileInfoToolStripMenuItem"
        Me.FileInfoToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.FileInfoToolStripMenuItem.Text = "File Information"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(186, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'MarkFilesToolStripMenuItem
        '
        Me.MarkFilesToolStripMenuItem.Name = "MarkFilesToolStripMenuItem"
        Me.MarkFilesToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.MarkFilesToolStripMenuItem.Text = "Mark Files"
        '
        'dtv
        '
        Me.dtv.ImageIndex = 0
        Me.dtv.ImageList = Me.ImageList1
        Me.dtv.Location = New System.Drawing.Point(16, 30)
        Me.dtv.Margin = New System.Windows.Forms.Padding(4)
        Me.dtv.Name = "dtv"
        Me.dtv.SelectedImageIndex = 0
        Me.dtv.ShowNodeToolTips = True
        Me.dtv.Size = New System.Drawing.Size(204, 116)
        Me.dtv.TabIndex = 12
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Drive-Usb-icon.png")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.Untitled15
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 567)
        Me.ContextMenuStrip = Me.sys_tray_menu
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.dtv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "DORTENOR USB Antivirus"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.sys_tray_menu.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents fdlgbox As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FilePropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tv As System.Windows.Forms.TreeView
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarkFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dtv_img_lst As System.Windows.Forms.ImageList
    Friend WithEvents tv_img_lst As System.Windows.Forms.ImageList
    Friend WithEvents tmr1 As System.Windows.Forms.Timer
    Friend WithEvents dateTimeToolStrip As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents progressToolStrip As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents progressTmr As System.Windows.Forms.Timer
    Friend WithEvents frmani As System.Windows.Forms.Timer
    Friend WithEvents frmani1 As System.Windows.Forms.Timer
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents sys_tray_menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReloadStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dtv As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fileInfo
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
        Me.fil_info_but_close = New System.Windows.Forms.Button()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.tab1_file_icon_vbs = New System.Windows.Forms.PictureBox()
        Me.tab1_file_icon_inf = New System.Windows.Forms.PictureBox()
        Me.tab1_file_icon_cmd = New System.Windows.Forms.PictureBox()
        Me.tab1_file_icon_com = New System.Windows.Forms.PictureBox()
        Me.tab1_file_icon_exe = New System.Windows.Forms.PictureBox()
        Me.tab_filattrib = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tab1_fil_created = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tab1_fil_accessed = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tab1_fil_modified = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tab1_fil_size = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tab1_file_type = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tab1_filname = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabPage1.SuspendLayout()
        CType(Me.tab1_file_icon_vbs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab1_file_icon_inf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab1_file_icon_cmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab1_file_icon_com, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab1_file_icon_exe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fil_info_but_close
        '
        Me.fil_info_but_close.Location = New System.Drawing.Point(285, 404)
        Me.fil_info_but_close.Margin = New System.Windows.Forms.Padding(4)
        Me.fil_info_but_close.Name = "fil_info_but_close"
        Me.fil_info_but_close.Size = New System.Drawing.Size(84, 28)
        Me.fil_info_but_close.TabIndex = 5
        Me.fil_info_but_close.Text = "Close"
        Me.fil_info_but_close.UseVisualStyleBackColor = True
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 4
        Me.LineShape1.X2 = 261
        Me.LineShape1.Y1 = 143
        Me.LineShape1.Y2 = 143
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 4
        Me.LineShape2.X2 = 261
        Me.LineShape2.Y1 = 212
        Me.LineShape2.Y2 = 212
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.tab1_file_icon_vbs)
        Me.TabPage1.Controls.Add(Me.tab1_file_icon_inf)
        Me.TabPage1.Controls.Add(Me.tab1_file_icon_cmd)
        Me.TabPage1.Controls.Add(Me.tab1_file_icon_com)
        Me.TabPage1.Controls.Add(Me.tab1_file_icon_exe)
        Me.TabPage1.Controls.Add(Me.tab_filattrib)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.tab1_fil_created)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.tab1_fil_accessed)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.tab1_fil_modified)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.tab1_fil_size)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.tab1_file_type)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.tab1_filname)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ShapeContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(373, 371)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Info"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tab1_file_icon_vbs
        '
        Me.tab1_file_icon_vbs.Image = My.Resources.Resources.vbs
        Me.tab1_file_icon_vbs.Location = New System.Drawing.Point(9, 7)
        Me.tab1_file_icon_vbs.Margin = New System.Windows.Forms.Padding(4)
        Me.tab1_file_icon_vbs.Name = "tab1_file_icon_vbs"
        Me.tab1_file_icon_vbs.Size = New System.Drawing.Size(43, 39)
        Me.tab1_file_icon_vbs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tab1_file_icon_vbs.TabIndex = 18
        Me.tab1_file_icon_vbs.TabStop = False
        '
        'tab1_file_icon_inf
        '
        Me.tab1_file_icon_inf.Image = My.Resources.Resources.inf
        Me.tab1_file_icon_inf.Location = New System.Drawing.Point(9, 9)
        Me.tab1_file_icon_inf.Margin = New System.Windows.Forms.Padding(4)
        Me.tab1_file_icon_inf.Name = "tab1_file_icon_inf"
        Me.tab1_file_icon_inf.Size = New System.Drawing.Size(43, 39)
        Me.tab1_file_icon_inf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tab1_file_icon_inf.TabIndex = 17
        Me.tab1_file_icon_inf.TabStop = False
        '
        'tab1_file_icon_cmd
        '
        Me.tab1_file_icon_cmd.Image = My.Resources.Resources.cmd1
        Me.tab1_file_icon_cmd.Location = New System.Drawing.Point(9, 7)
        Me.tab1_file_icon_cmd.Margin = New System.Windows.Forms.Padding(4)
        Me.tab1_file_icon_cmd.Name = "tab1_file_icon_cmd"
        Me.tab1_file_icon_cmd.Size = New System.Drawing.Size(43, 39)
        Me.tab1_file_icon_cmd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tab1_file_icon_cmd.TabIndex = 16
        Me.tab1_file_icon_cmd.TabStop = False
        '
        'tab1_file_icon_com
        '
        Me.tab1_file_icon_com.Image = My.Resources.Resources.com_1
        Me.tab1_file_icon_com.Location = New System.Drawing.Point(8, 7)
        Me.tab1_file_icon_com.Margin = New System.Windows.Forms.Padding(4)
        Me.tab1_file_icon_com.Name = "tab1_file_icon_com"
        Me.tab1_file_icon_com.Size = New System.Drawing.Size(43, 39)
        Me.tab1_file_icon_com.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tab1_file_icon_com.TabIndex = 15
        Me.tab1_file_icon_com.TabStop = False
        '
        'tab1_file_icon_exe
        '
        Me.tab1_file_icon_exe.Image = My.Resources.Resources.exe1
        Me.tab1_file_icon_exe.Location = New System.Drawing.Point(9, 7)
        Me.tab1_file_icon_exe.Margin = New System.Windows.Forms.Padding(4)
        Me.tab1_file_icon_exe.Name = "tab1_file_icon_exe"
        Me.tab1_file_icon_exe.Size = New System.Drawing.Size(43, 39)
        Me.tab1_file_icon_exe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tab1_file_icon_exe.TabIndex = 14
        Me.tab1_file_icon_exe.TabStop = False
        '
        'tab_filattrib
        '
        Me.tab_filattrib.AutoSize = True
        Me.tab_filattrib.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_filattrib.Location = New System.Drawing.Point(31, 322)
        Me.tab_filattrib.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tab_filattrib.Name = "tab_filattrib"
        Me.tab_filattrib.Size = New System.Drawing.Size(102, 16)
        Me.tab_filattrib.TabIndex = 13
        Me.tab_filattrib.Text = "FIle Attributes :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 293)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "FIle Attributes :"
        '
        'tab1_fil_created
        '
        Me.tab1_fil_created.AutoSize = True
        Me.tab1_fil_created.Location = New System.Drawing.Point(94, 162)
        Me.tab1_fil_created.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tab1_fil_created.Name = "tab1_fil_created"
        Me.tab1_fil_created.Size = New System.Drawing.Size(84, 17)
        Me.tab1_fil_created.TabIndex = 12
        Me.tab1_fil_created.Text = "File Created"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 162)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 17)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Created :"
        '
        'tab1_fil_accessed
        '
        Me.tab1_fil_accessed.AutoSize = True
        Me.tab1_fil_accessed.Location = New System.Drawing.Point(95, 239)
        Me.tab1_fil_accessed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tab1_fil_accessed.Name = "tab1_fil_accessed"
        Me.tab1_fil_accessed.Size = New System.Drawing.Size(88, 17)
        Me.tab1_fil_accessed.TabIndex = 10
        Me.tab1_fil_accessed.Text = "File Accesed"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 239)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 17)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Accessed :"
        '
        'tab1_fil_modified
        '
        Me.tab1_fil_modified.AutoSize = True
        Me.tab1_fil_modified.Location = New System.Drawing.Point(94, 192)
        Me.tab1_fil_modified.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tab1_fil_modified.Name = "tab1_fil_modified"
        Me.tab1_fil_modified.Size = New System.Drawing.Size(87, 17)
        Me.tab1_fil_modified.TabIndex = 7
        Me.tab1_fil_modified.Text = "File Modified"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 192)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Modified :"
        '
        'tab1_fil_size
        '
        Me.tab1_fil_size.AutoSize = True
        Me.tab1_fil_size.Location = New System.Drawing.Point(92, 119)
        Me.tab1_fil_size.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tab1_fil_size.Name = "tab1_fil_size"
        Me.tab1_fil_size.Size = New System.Drawing.Size(59, 17)
        Me.tab1_fil_size.TabIndex = 5
        Me.tab1_fil_size.Text = "File size"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 118)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "File Size :"
        '
        'tab1_file_type
        '
        Me.tab1_file_type.AutoSize = True
        Me.tab1_file_type.Location = New System.Drawing.Point(92, 89)
        Me.tab1_file_type.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.tab1_file_type.Name = "tab1_file_type"
        Me.tab1_file_type.Size = New System.Drawing.Size(70, 17)
        Me.tab1_file_type.TabIndex = 3
        Me.tab1_file_type.Text = "File Type "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 87)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "File Type :"
        '
        'tab1_filname
        '
        Me.tab1_filname.Location = New System.Drawing.Point(95, 50)
        Me.tab1_filname.Margin = New System.Windows.Forms.Padding(4)
        Me.tab1_filname.Name = "tab1_filname"
        Me.tab1_filname.Size = New System.Drawing.Size(248, 22)
        Me.tab1_filname.TabIndex = 1
        Me.tab1_filname.Text = "File Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 53)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File Name:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(4, 4)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(365, 363)
        Me.ShapeContainer1.TabIndex = 8
        Me.ShapeContainer1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(1, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(381, 400)
        Me.TabControl1.TabIndex = 0
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.ShapeContainer2.Size = New System.Drawing.Size(385, 433)
        Me.ShapeContainer2.TabIndex = 6
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 0
        Me.LineShape3.X2 = 75
        Me.LineShape3.Y1 = 0
        Me.LineShape3.Y2 = 23
        '
        'fileInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 433)
        Me.Controls.Add(Me.fil_info_but_close)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "fileInfo"
        Me.Text = "File Information - "
        Me.TopMost = True
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.tab1_file_icon_vbs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab1_file_icon_inf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab1_file_icon_cmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab1_file_icon_com, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab1_file_icon_exe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fil_info_but_close As System.Windows.Forms.Button
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tab_filattrib As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tab1_fil_created As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tab1_fil_accessed As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tab1_fil_modified As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tab1_fil_size As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tab1_file_type As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tab1_filname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tab1_file_icon_exe As System.Windows.Forms.PictureBox
    Friend WithEvents tab1_file_icon_cmd As System.Windows.Forms.PictureBox
    Friend WithEvents tab1_file_icon_com As System.Windows.Forms.PictureBox
    Friend WithEvents tab1_file_icon_vbs As System.Windows.Forms.PictureBox
    Friend WithEvents tab1_file_icon_inf As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class

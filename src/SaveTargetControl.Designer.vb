<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveTargetControl
    Inherits MetroFramework.Controls.MetroUserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SaveTargetControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.NameTile = New MetroFramework.Controls.MetroTile()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ÄndereNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdnerSichtbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntferneZielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MCHECK_AUTONAME = New MetroFramework.Controls.MetroCheckBox()
        Me.MCHECK_SPACE = New MetroFramework.Controls.MetroCheckBox()
        Me.MCHECK_AUTO = New MetroFramework.Controls.MetroCheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MR_DESKTOP = New MetroFramework.Controls.MetroRadioButton()
        Me.MR_CUSTOM = New MetroFramework.Controls.MetroRadioButton()
        Me.ML_PATH = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MC_FILETYPE = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MC_QUAL = New MetroFramework.Controls.MetroComboBox()
        Me.DirTile = New MetroFramework.Controls.MetroTile()
        Me.ML_COUNTER = New MetroFramework.Controls.MetroLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.NameTile.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.DirTile.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 6.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.NameTile, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DirTile, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(590, 90)
        Me.TableLayoutPanel1.TabIndex = 20
        '
        'NameTile
        '
        Me.NameTile.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NameTile.Controls.Add(Me.MCHECK_AUTONAME)
        Me.NameTile.Controls.Add(Me.MCHECK_SPACE)
        Me.NameTile.Controls.Add(Me.MCHECK_AUTO)
        Me.NameTile.Controls.Add(Me.Panel1)
        Me.NameTile.Controls.Add(Me.ML_PATH)
        Me.NameTile.Controls.Add(Me.MetroLabel4)
        Me.NameTile.Controls.Add(Me.MetroLabel3)
        Me.NameTile.Controls.Add(Me.MC_FILETYPE)
        Me.NameTile.Controls.Add(Me.MetroLabel2)
        Me.NameTile.Controls.Add(Me.MetroLabel1)
        Me.NameTile.Controls.Add(Me.MC_QUAL)
        Me.NameTile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTile.ForeColor = System.Drawing.Color.Black
        Me.NameTile.Location = New System.Drawing.Point(3, 3)
        Me.NameTile.Name = "NameTile"
        Me.NameTile.Size = New System.Drawing.Size(528, 84)
        Me.NameTile.TabIndex = 19
        Me.NameTile.Text = "Titel"
        Me.NameTile.TileImage = CType(resources.GetObject("NameTile.TileImage"), System.Drawing.Image)
        Me.NameTile.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Bold
        Me.NameTile.UseTileImage = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÄndereNameToolStripMenuItem, Me.OrdnerSichtbarToolStripMenuItem, Me.EntferneZielToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(158, 70)
        '
        'ÄndereNameToolStripMenuItem
        '
        Me.ÄndereNameToolStripMenuItem.Name = "ÄndereNameToolStripMenuItem"
        Me.ÄndereNameToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ÄndereNameToolStripMenuItem.Text = "Ändere Name"
        '
        'OrdnerSichtbarToolStripMenuItem
        '
        Me.OrdnerSichtbarToolStripMenuItem.Checked = True
        Me.OrdnerSichtbarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OrdnerSichtbarToolStripMenuItem.Name = "OrdnerSichtbarToolStripMenuItem"
        Me.OrdnerSichtbarToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.OrdnerSichtbarToolStripMenuItem.Text = "Ordner Sichtbar"
        '
        'EntferneZielToolStripMenuItem
        '
        Me.EntferneZielToolStripMenuItem.Name = "EntferneZielToolStripMenuItem"
        Me.EntferneZielToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.EntferneZielToolStripMenuItem.Text = "Entferne Ziel"
        '
        'MCHECK_AUTONAME
        '
        Me.MCHECK_AUTONAME.AutoSize = True
        Me.MCHECK_AUTONAME.Location = New System.Drawing.Point(439, 61)
        Me.MCHECK_AUTONAME.Name = "MCHECK_AUTONAME"
        Me.MCHECK_AUTONAME.Size = New System.Drawing.Size(77, 15)
        Me.MCHECK_AUTONAME.TabIndex = 16
        Me.MCHECK_AUTONAME.Text = "autoname"
        Me.MCHECK_AUTONAME.UseVisualStyleBackColor = True
        '
        'MCHECK_SPACE
        '
        Me.MCHECK_SPACE.AutoSize = True
        Me.MCHECK_SPACE.Location = New System.Drawing.Point(438, 10)
        Me.MCHECK_SPACE.Name = "MCHECK_SPACE"
        Me.MCHECK_SPACE.Size = New System.Drawing.Size(70, 15)
        Me.MCHECK_SPACE.TabIndex = 14
        Me.MCHECK_SPACE.Text = "Leertaste"
        Me.MCHECK_SPACE.UseVisualStyleBackColor = True
        '
        'MCHECK_AUTO
        '
        Me.MCHECK_AUTO.AutoSize = True
        Me.MCHECK_AUTO.Location = New System.Drawing.Point(351, 10)
        Me.MCHECK_AUTO.Name = "MCHECK_AUTO"
        Me.MCHECK_AUTO.Size = New System.Drawing.Size(73, 15)
        Me.MCHECK_AUTO.TabIndex = 13
        Me.MCHECK_AUTO.Text = "Autoscan"
        Me.MCHECK_AUTO.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Panel1.Controls.Add(Me.MR_DESKTOP)
        Me.Panel1.Controls.Add(Me.MR_CUSTOM)
        Me.Panel1.Location = New System.Drawing.Point(312, 32)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 25)
        Me.Panel1.TabIndex = 12
        '
        'MR_DESKTOP
        '
        Me.MR_DESKTOP.AutoSize = True
        Me.MR_DESKTOP.Checked = True
        Me.MR_DESKTOP.Location = New System.Drawing.Point(3, 6)
        Me.MR_DESKTOP.Name = "MR_DESKTOP"
        Me.MR_DESKTOP.Size = New System.Drawing.Size(66, 15)
        Me.MR_DESKTOP.TabIndex = 10
        Me.MR_DESKTOP.TabStop = True
        Me.MR_DESKTOP.Text = "Desktop"
        Me.MR_DESKTOP.UseVisualStyleBackColor = True
        '
        'MR_CUSTOM
        '
        Me.MR_CUSTOM.AutoSize = True
        Me.MR_CUSTOM.Location = New System.Drawing.Point(90, 6)
        Me.MR_CUSTOM.Name = "MR_CUSTOM"
        Me.MR_CUSTOM.Size = New System.Drawing.Size(113, 15)
        Me.MR_CUSTOM.TabIndex = 11
        Me.MR_CUSTOM.Text = "Benutzerdefiniert"
        Me.MR_CUSTOM.UseVisualStyleBackColor = True
        '
        'ML_PATH
        '
        Me.ML_PATH.AutoSize = True
        Me.ML_PATH.Location = New System.Drawing.Point(41, 40)
        Me.ML_PATH.Name = "ML_PATH"
        Me.ML_PATH.Size = New System.Drawing.Size(49, 19)
        Me.ML_PATH.TabIndex = 9
        Me.ML_PATH.Text = "gfdgfg"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(3, 41)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(39, 19)
        Me.MetroLabel4.TabIndex = 8
        Me.MetroLabel4.Text = "Pfad:"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(298, 6)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel3.TabIndex = 4
        Me.MetroLabel3.Text = "target:"
        '
        'MC_FILETYPE
        '
        Me.MC_FILETYPE.FormattingEnabled = True
        Me.MC_FILETYPE.ItemHeight = 23
        Me.MC_FILETYPE.Items.AddRange(New Object() {"JPG", "PNG", "TIFF", "PDF"})
        Me.MC_FILETYPE.Location = New System.Drawing.Point(214, 4)
        Me.MC_FILETYPE.Name = "MC_FILETYPE"
        Me.MC_FILETYPE.Size = New System.Drawing.Size(58, 29)
        Me.MC_FILETYPE.TabIndex = 3
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(152, 10)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(59, 19)
        Me.MetroLabel2.TabIndex = 2
        Me.MetroLabel2.Text = "FileType:"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(41, 10)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(53, 19)
        Me.MetroLabel1.TabIndex = 1
        Me.MetroLabel1.Text = "Quality:"
        '
        'MC_QUAL
        '
        Me.MC_QUAL.FormattingEnabled = True
        Me.MC_QUAL.ItemHeight = 23
        Me.MC_QUAL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.MC_QUAL.Location = New System.Drawing.Point(100, 4)
        Me.MC_QUAL.Name = "MC_QUAL"
        Me.MC_QUAL.Size = New System.Drawing.Size(46, 29)
        Me.MC_QUAL.TabIndex = 0
        '
        'DirTile
        '
        Me.DirTile.Controls.Add(Me.ML_COUNTER)
        Me.DirTile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DirTile.Location = New System.Drawing.Point(543, 3)
        Me.DirTile.Name = "DirTile"
        Me.DirTile.PaintTileCount = False
        Me.DirTile.Size = New System.Drawing.Size(44, 84)
        Me.DirTile.TabIndex = 22
        Me.DirTile.TileCount = 3
        Me.DirTile.TileImage = CType(resources.GetObject("DirTile.TileImage"), System.Drawing.Image)
        Me.DirTile.UseTileImage = True
        '
        'ML_COUNTER
        '
        Me.ML_COUNTER.AutoSize = True
        Me.ML_COUNTER.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.ML_COUNTER.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.ML_COUNTER.Location = New System.Drawing.Point(-3, 86)
        Me.ML_COUNTER.Name = "ML_COUNTER"
        Me.ML_COUNTER.Size = New System.Drawing.Size(22, 25)
        Me.ML_COUNTER.TabIndex = 0
        Me.ML_COUNTER.Text = "3"
        Me.ML_COUNTER.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "PDF_48px.png")
        Me.ImageList1.Images.SetKeyName(1, "PNG_48px.png")
        Me.ImageList1.Images.SetKeyName(2, "TIF_48px.png")
        Me.ImageList1.Images.SetKeyName(3, "JPG_48px.png")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SaveTargetControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximumSize = New System.Drawing.Size(590, 90)
        Me.Name = "SaveTargetControl"
        Me.Size = New System.Drawing.Size(590, 90)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.NameTile.ResumeLayout(False)
        Me.NameTile.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.DirTile.ResumeLayout(False)
        Me.DirTile.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NameTile As MetroFramework.Controls.MetroTile
    Friend WithEvents DirTile As MetroFramework.Controls.MetroTile
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ML_COUNTER As MetroFramework.Controls.MetroLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ÄndereNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrdnerSichtbarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MC_QUAL As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_FILETYPE As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents ML_PATH As MetroFramework.Controls.MetroLabel
    Friend WithEvents MR_CUSTOM As MetroFramework.Controls.MetroRadioButton
    Friend WithEvents MR_DESKTOP As MetroFramework.Controls.MetroRadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MCHECK_SPACE As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MCHECK_AUTO As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents EntferneZielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MCHECK_AUTONAME As MetroFramework.Controls.MetroCheckBox

End Class

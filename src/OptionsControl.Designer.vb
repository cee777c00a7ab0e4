<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsControl
    Inherits MetroFramework.Controls.MetroUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.MC_AUTOCROP = New MetroFramework.Controls.MetroComboBox
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel
        Me.MC_DPI = New MetroFramework.Controls.MetroComboBox
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel
        Me.MC_COLORMODE = New MetroFramework.Controls.MetroComboBox
        Me.Autoscan = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel
        Me.MC_FILTER = New MetroFramework.Controls.MetroComboBox
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel
        Me.MC_AUTOSCAN = New MetroFramework.Controls.MetroComboBox
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel
        Me.MC_ORIENTATION = New MetroFramework.Controls.MetroComboBox
        Me.MetroLabel18 = New MetroFramework.Controls.MetroLabel
        Me.MC_WHITEBALANCE = New MetroFramework.Controls.MetroComboBox
        Me.TG_E_COLORMODE = New JustScanConfigTool.ToggleControl
        Me.TG_E_DPI = New JustScanConfigTool.ToggleControl
        Me.TG_E_AUTOCROP = New JustScanConfigTool.ToggleControl
        Me.TG_E_AUTOSCAN = New JustScanConfigTool.ToggleControl
        Me.TG_E_LED = New JustScanConfigTool.ToggleControl
        Me.TG_E_LASER = New JustScanConfigTool.ToggleControl
        Me.TG_E_FLASH = New JustScanConfigTool.ToggleControl
        Me.TG_E_SOUND = New JustScanConfigTool.ToggleControl
        Me.TG_E_ORIENTATION = New JustScanConfigTool.ToggleControl
        Me.TG_E_WHITEBALANCE = New JustScanConfigTool.ToggleControl
        Me.TG_D_AUTOSCAN = New JustScanConfigTool.ToggleControl
        Me.TG_D_LED = New JustScanConfigTool.ToggleControl
        Me.TG_D_LASER = New JustScanConfigTool.ToggleControl
        Me.TG_D_FLASH = New JustScanConfigTool.ToggleControl
        Me.TG_D_SOUND = New JustScanConfigTool.ToggleControl
        Me.TG_D_MARKER = New JustScanConfigTool.ToggleControl
        Me.TG_E_RESIZEABLE = New JustScanConfigTool.ToggleControl
        Me.TG_E_AUTOMINIMIZE = New JustScanConfigTool.ToggleControl
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.MC_AUTOCROP, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MC_DPI, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MC_COLORMODE, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Autoscan, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel8, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel10, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel11, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel12, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel13, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel7, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel14, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MC_FILTER, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel15, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel16, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel17, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.MC_ORIENTATION, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel18, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.MC_WHITEBALANCE, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_COLORMODE, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_DPI, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_AUTOCROP, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_AUTOSCAN, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_LED, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_LASER, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_FLASH, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_SOUND, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_ORIENTATION, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_WHITEBALANCE, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_D_AUTOSCAN, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_D_LED, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_D_LASER, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_D_FLASH, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_D_SOUND, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_D_MARKER, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_RESIZEABLE, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TG_E_AUTOMINIMIZE, 2, 12)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 16
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(806, 612)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'MC_AUTOCROP
        '
        Me.MC_AUTOCROP.FormattingEnabled = True
        Me.MC_AUTOCROP.ItemHeight = 23
        Me.MC_AUTOCROP.Items.AddRange(New Object() {"Aus", "Normal", "Intelligent"})
        Me.MC_AUTOCROP.Location = New System.Drawing.Point(246, 127)
        Me.MC_AUTOCROP.Name = "MC_AUTOCROP"
        Me.MC_AUTOCROP.Size = New System.Drawing.Size(194, 29)
        Me.MC_AUTOCROP.TabIndex = 11
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(4, 124)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(64, 19)
        Me.MetroLabel6.TabIndex = 9
        Me.MetroLabel6.Text = "Autocrop"
        '
        'MC_DPI
        '
        Me.MC_DPI.FormattingEnabled = True
        Me.MC_DPI.ItemHeight = 23
        Me.MC_DPI.Items.AddRange(New Object() {"100", "200", "300"})
        Me.MC_DPI.Location = New System.Drawing.Point(246, 86)
        Me.MC_DPI.Name = "MC_DPI"
        Me.MC_DPI.Size = New System.Drawing.Size(194, 29)
        Me.MC_DPI.TabIndex = 8
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(4, 83)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel5.TabIndex = 6
        Me.MetroLabel5.Text = "Resolution"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(246, 1)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(50, 19)
        Me.MetroLabel4.TabIndex = 4
        Me.MetroLabel4.Text = "Default"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(4, 42)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(77, 19)
        Me.MetroLabel3.TabIndex = 3
        Me.MetroLabel3.Text = "Colormode"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(155, 1)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(56, 19)
        Me.MetroLabel2.TabIndex = 2
        Me.MetroLabel2.Text = "Editable"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(4, 1)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(50, 19)
        Me.MetroLabel1.TabIndex = 1
        Me.MetroLabel1.Text = "Option"
        '
        'MC_COLORMODE
        '
        Me.MC_COLORMODE.FormattingEnabled = True
        Me.MC_COLORMODE.ItemHeight = 23
        Me.MC_COLORMODE.Items.AddRange(New Object() {"Farbe", "Graustufen", "Schwarz/Weiß"})
        Me.MC_COLORMODE.Location = New System.Drawing.Point(246, 45)
        Me.MC_COLORMODE.Name = "MC_COLORMODE"
        Me.MC_COLORMODE.Size = New System.Drawing.Size(194, 29)
        Me.MC_COLORMODE.TabIndex = 5
        '
        'Autoscan
        '
        Me.Autoscan.AutoSize = True
        Me.Autoscan.Location = New System.Drawing.Point(4, 165)
        Me.Autoscan.Name = "Autoscan"
        Me.Autoscan.Size = New System.Drawing.Size(62, 19)
        Me.Autoscan.TabIndex = 13
        Me.Autoscan.Text = "Autoscan"
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Location = New System.Drawing.Point(447, 1)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(63, 19)
        Me.MetroLabel8.TabIndex = 14
        Me.MetroLabel8.Text = "Extended"
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Location = New System.Drawing.Point(4, 247)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(31, 19)
        Me.MetroLabel10.TabIndex = 20
        Me.MetroLabel10.Text = "LED"
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Location = New System.Drawing.Point(4, 288)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(39, 19)
        Me.MetroLabel11.TabIndex = 21
        Me.MetroLabel11.Text = "Laser"
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Location = New System.Drawing.Point(4, 329)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(38, 19)
        Me.MetroLabel12.TabIndex = 26
        Me.MetroLabel12.Text = "Flash"
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Location = New System.Drawing.Point(4, 370)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel13.TabIndex = 27
        Me.MetroLabel13.Text = "Sound"
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(4, 411)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(78, 19)
        Me.MetroLabel7.TabIndex = 32
        Me.MetroLabel7.Text = "Check Mark"
        '
        'MetroLabel14
        '
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Location = New System.Drawing.Point(4, 206)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(38, 19)
        Me.MetroLabel14.TabIndex = 34
        Me.MetroLabel14.Text = "Filter"
        '
        'MC_FILTER
        '
        Me.MC_FILTER.FormattingEnabled = True
        Me.MC_FILTER.ItemHeight = 23
        Me.MC_FILTER.Items.AddRange(New Object() {"Kein Filter", "Text Filter", "Text und Graphik Filter"})
        Me.MC_FILTER.Location = New System.Drawing.Point(246, 209)
        Me.MC_FILTER.Name = "MC_FILTER"
        Me.MC_FILTER.Size = New System.Drawing.Size(194, 29)
        Me.MC_FILTER.TabIndex = 35
        '
        'MetroLabel15
        '
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Location = New System.Drawing.Point(4, 452)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(63, 19)
        Me.MetroLabel15.TabIndex = 36
        Me.MetroLabel15.Text = "Resizable"
        '
        'MetroLabel16
        '
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Location = New System.Drawing.Point(4, 493)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(90, 19)
        Me.MetroLabel16.TabIndex = 37
        Me.MetroLabel16.Text = "Autominimize"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MetroLabel9)
        Me.Panel1.Controls.Add(Me.MC_AUTOSCAN)
        Me.Panel1.Location = New System.Drawing.Point(447, 168)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(263, 34)
        Me.Panel1.TabIndex = 40
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(3, 10)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(112, 19)
        Me.MetroLabel9.TabIndex = 2
        Me.MetroLabel9.Text = "Required Corners"
        '
        'MC_AUTOSCAN
        '
        Me.MC_AUTOSCAN.FormattingEnabled = True
        Me.MC_AUTOSCAN.ItemHeight = 23
        Me.MC_AUTOSCAN.Items.AddRange(New Object() {"2", "3"})
        Me.MC_AUTOSCAN.Location = New System.Drawing.Point(159, 2)
        Me.MC_AUTOSCAN.Name = "MC_AUTOSCAN"
        Me.MC_AUTOSCAN.Size = New System.Drawing.Size(53, 29)
        Me.MC_AUTOSCAN.TabIndex = 12
        '
        'MetroLabel17
        '
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Location = New System.Drawing.Point(4, 534)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(83, 19)
        Me.MetroLabel17.TabIndex = 41
        Me.MetroLabel17.Text = "Orientierung"
        '
        'MC_ORIENTATION
        '
        Me.MC_ORIENTATION.FormattingEnabled = True
        Me.MC_ORIENTATION.ItemHeight = 23
        Me.MC_ORIENTATION.Items.AddRange(New Object() {"0°", "90°", "-90°"})
        Me.MC_ORIENTATION.Location = New System.Drawing.Point(246, 537)
        Me.MC_ORIENTATION.Name = "MC_ORIENTATION"
        Me.MC_ORIENTATION.Size = New System.Drawing.Size(194, 29)
        Me.MC_ORIENTATION.TabIndex = 43
        '
        'MetroLabel18
        '
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.Location = New System.Drawing.Point(4, 575)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(112, 19)
        Me.MetroLabel18.TabIndex = 44
        Me.MetroLabel18.Text = "Autowhitebalance"
        '
        'MC_WHITEBALANCE
        '
        Me.MC_WHITEBALANCE.FormattingEnabled = True
        Me.MC_WHITEBALANCE.ItemHeight = 23
        Me.MC_WHITEBALANCE.Items.AddRange(New Object() {"Scanning white paper", "Scanning colored paper", "Scanning colored form"})
        Me.MC_WHITEBALANCE.Location = New System.Drawing.Point(246, 578)
        Me.MC_WHITEBALANCE.Name = "MC_WHITEBALANCE"
        Me.MC_WHITEBALANCE.Size = New System.Drawing.Size(194, 29)
        Me.MC_WHITEBALANCE.TabIndex = 45
        '
        'TG_E_COLORMODE
        '
        Me.TG_E_COLORMODE.Checked = False
        Me.TG_E_COLORMODE.Location = New System.Drawing.Point(152, 45)
        Me.TG_E_COLORMODE.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_COLORMODE.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_COLORMODE.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_COLORMODE.Name = "TG_E_COLORMODE"
        Me.TG_E_COLORMODE.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_COLORMODE.TabIndex = 47
        '
        'TG_E_DPI
        '
        Me.TG_E_DPI.Checked = False
        Me.TG_E_DPI.Location = New System.Drawing.Point(152, 86)
        Me.TG_E_DPI.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_DPI.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_DPI.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_DPI.Name = "TG_E_DPI"
        Me.TG_E_DPI.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_DPI.TabIndex = 48
        '
        'TG_E_AUTOCROP
        '
        Me.TG_E_AUTOCROP.Checked = False
        Me.TG_E_AUTOCROP.Location = New System.Drawing.Point(152, 127)
        Me.TG_E_AUTOCROP.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_AUTOCROP.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_AUTOCROP.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_AUTOCROP.Name = "TG_E_AUTOCROP"
        Me.TG_E_AUTOCROP.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_AUTOCROP.TabIndex = 49
        '
        'TG_E_AUTOSCAN
        '
        Me.TG_E_AUTOSCAN.Checked = False
        Me.TG_E_AUTOSCAN.Location = New System.Drawing.Point(152, 168)
        Me.TG_E_AUTOSCAN.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_AUTOSCAN.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_AUTOSCAN.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_AUTOSCAN.Name = "TG_E_AUTOSCAN"
        Me.TG_E_AUTOSCAN.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_AUTOSCAN.TabIndex = 50
        '
        'TG_E_LED
        '
        Me.TG_E_LED.Checked = False
        Me.TG_E_LED.Location = New System.Drawing.Point(152, 250)
        Me.TG_E_LED.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_LED.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_LED.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_LED.Name = "TG_E_LED"
        Me.TG_E_LED.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_LED.TabIndex = 52
        '
        'TG_E_LASER
        '
        Me.TG_E_LASER.Checked = False
        Me.TG_E_LASER.Location = New System.Drawing.Point(152, 291)
        Me.TG_E_LASER.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_LASER.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_LASER.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_LASER.Name = "TG_E_LASER"
        Me.TG_E_LASER.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_LASER.TabIndex = 53
        '
        'TG_E_FLASH
        '
        Me.TG_E_FLASH.Checked = False
        Me.TG_E_FLASH.Location = New System.Drawing.Point(152, 332)
        Me.TG_E_FLASH.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_FLASH.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_FLASH.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_FLASH.Name = "TG_E_FLASH"
        Me.TG_E_FLASH.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_FLASH.TabIndex = 54
        '
        'TG_E_SOUND
        '
        Me.TG_E_SOUND.Checked = False
        Me.TG_E_SOUND.Location = New System.Drawing.Point(152, 373)
        Me.TG_E_SOUND.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_SOUND.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_SOUND.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_SOUND.Name = "TG_E_SOUND"
        Me.TG_E_SOUND.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_SOUND.TabIndex = 55
        '
        'TG_E_ORIENTATION
        '
        Me.TG_E_ORIENTATION.Checked = False
        Me.TG_E_ORIENTATION.Location = New System.Drawing.Point(152, 537)
        Me.TG_E_ORIENTATION.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_ORIENTATION.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_ORIENTATION.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_ORIENTATION.Name = "TG_E_ORIENTATION"
        Me.TG_E_ORIENTATION.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_ORIENTATION.TabIndex = 56
        '
        'TG_E_WHITEBALANCE
        '
        Me.TG_E_WHITEBALANCE.Checked = False
        Me.TG_E_WHITEBALANCE.Location = New System.Drawing.Point(152, 578)
        Me.TG_E_WHITEBALANCE.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_WHITEBALANCE.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_WHITEBALANCE.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_WHITEBALANCE.Name = "TG_E_WHITEBALANCE"
        Me.TG_E_WHITEBALANCE.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_WHITEBALANCE.TabIndex = 57
        '
        'TG_D_AUTOSCAN
        '
        Me.TG_D_AUTOSCAN.Checked = False
        Me.TG_D_AUTOSCAN.Location = New System.Drawing.Point(243, 168)
        Me.TG_D_AUTOSCAN.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_D_AUTOSCAN.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_D_AUTOSCAN.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_D_AUTOSCAN.Name = "TG_D_AUTOSCAN"
        Me.TG_D_AUTOSCAN.Size = New System.Drawing.Size(80, 20)
        Me.TG_D_AUTOSCAN.TabIndex = 58
        '
        'TG_D_LED
        '
        Me.TG_D_LED.Checked = False
        Me.TG_D_LED.Location = New System.Drawing.Point(243, 250)
        Me.TG_D_LED.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_D_LED.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_D_LED.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_D_LED.Name = "TG_D_LED"
        Me.TG_D_LED.Size = New System.Drawing.Size(80, 20)
        Me.TG_D_LED.TabIndex = 59
        '
        'TG_D_LASER
        '
        Me.TG_D_LASER.Checked = False
        Me.TG_D_LASER.Location = New System.Drawing.Point(243, 291)
        Me.TG_D_LASER.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_D_LASER.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_D_LASER.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_D_LASER.Name = "TG_D_LASER"
        Me.TG_D_LASER.Size = New System.Drawing.Size(80, 20)
        Me.TG_D_LASER.TabIndex = 60
        '
        'TG_D_FLASH
        '
        Me.TG_D_FLASH.Checked = False
        Me.TG_D_FLASH.Location = New System.Drawing.Point(243, 332)
        Me.TG_D_FLASH.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_D_FLASH.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_D_FLASH.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_D_FLASH.Name = "TG_D_FLASH"
        Me.TG_D_FLASH.Size = New System.Drawing.Size(80, 20)
        Me.TG_D_FLASH.TabIndex = 61
        '
        'TG_D_SOUND
        '
        Me.TG_D_SOUND.Checked = False
        Me.TG_D_SOUND.Location = New System.Drawing.Point(243, 373)
        Me.TG_D_SOUND.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_D_SOUND.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_D_SOUND.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_D_SOUND.Name = "TG_D_SOUND"
        Me.TG_D_SOUND.Size = New System.Drawing.Size(80, 20)
        Me.TG_D_SOUND.TabIndex = 62
        '
        'TG_D_MARKER
        '
        Me.TG_D_MARKER.Checked = False
        Me.TG_D_MARKER.Location = New System.Drawing.Point(243, 414)
        Me.TG_D_MARKER.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_D_MARKER.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_D_MARKER.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_D_MARKER.Name = "TG_D_MARKER"
        Me.TG_D_MARKER.Size = New System.Drawing.Size(80, 20)
        Me.TG_D_MARKER.TabIndex = 63
        '
        'TG_E_RESIZEABLE
        '
        Me.TG_E_RESIZEABLE.Checked = False
        Me.TG_E_RESIZEABLE.Location = New System.Drawing.Point(243, 455)
        Me.TG_E_RESIZEABLE.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_RESIZEABLE.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_RESIZEABLE.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_RESIZEABLE.Name = "TG_E_RESIZEABLE"
        Me.TG_E_RESIZEABLE.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_RESIZEABLE.TabIndex = 64
        '
        'TG_E_AUTOMINIMIZE
        '
        Me.TG_E_AUTOMINIMIZE.Checked = False
        Me.TG_E_AUTOMINIMIZE.Location = New System.Drawing.Point(243, 496)
        Me.TG_E_AUTOMINIMIZE.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.TG_E_AUTOMINIMIZE.MaximumSize = New System.Drawing.Size(80, 20)
        Me.TG_E_AUTOMINIMIZE.MinimumSize = New System.Drawing.Size(0, 20)
        Me.TG_E_AUTOMINIMIZE.Name = "TG_E_AUTOMINIMIZE"
        Me.TG_E_AUTOMINIMIZE.Size = New System.Drawing.Size(80, 20)
        Me.TG_E_AUTOMINIMIZE.TabIndex = 65
        '
        'OptionsControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "OptionsControl"
        Me.Size = New System.Drawing.Size(806, 612)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_COLORMODE As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MC_DPI As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_AUTOCROP As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Autoscan As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_AUTOSCAN As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel10 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel11 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel12 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel13 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel14 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_FILTER As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel15 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel16 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MetroLabel17 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_ORIENTATION As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel18 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_WHITEBALANCE As MetroFramework.Controls.MetroComboBox
    Friend WithEvents TG_E_COLORMODE As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_DPI As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_AUTOCROP As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_AUTOSCAN As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_LED As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_LASER As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_FLASH As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_SOUND As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_ORIENTATION As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_WHITEBALANCE As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_D_AUTOSCAN As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_D_LED As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_D_LASER As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_D_FLASH As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_D_SOUND As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_D_MARKER As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_RESIZEABLE As JustScanConfigTool.ToggleControl
    Friend WithEvents TG_E_AUTOMINIMIZE As JustScanConfigTool.ToggleControl

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MetroFramework.Forms.MetroForm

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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.OptionsControlMain = New JustScanConfigTool.OptionsControl()
        Me.SaveTargetConfigControl1 = New JustScanConfigTool.SaveTargetConfigControl()
        Me.MetroPanel1 = New MetroFramework.Controls.MetroPanel()
        Me.MB_ADD_TARGET = New MetroFramework.Controls.MetroButton()
        Me.MB_SAVE_CONFIG = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroPanel2 = New MetroFramework.Controls.MetroPanel()
        Me.ML_LANGUAGE = New MetroFramework.Controls.MetroLabel()
        Me.MC_LANGUAGE = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MetroPanel1.SuspendLayout()
        Me.MetroPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 750.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OptionsControlMain, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SaveTargetConfigControl1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroPanel1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroPanel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1360, 747)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(753, 0)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(83, 19)
        Me.MetroLabel2.TabIndex = 4
        Me.MetroLabel2.Text = "Scan-Targets"
        '
        'OptionsControlMain
        '
        Me.OptionsControlMain.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.OptionsControlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsControlMain.Location = New System.Drawing.Point(3, 33)
        Me.OptionsControlMain.Name = "OptionsControlMain"
        Me.OptionsControlMain.Size = New System.Drawing.Size(744, 611)
        Me.OptionsControlMain.TabIndex = 0
        '
        'SaveTargetConfigControl1
        '
        Me.SaveTargetConfigControl1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SaveTargetConfigControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SaveTargetConfigControl1.Location = New System.Drawing.Point(753, 33)
        Me.SaveTargetConfigControl1.Name = "SaveTargetConfigControl1"
        Me.SaveTargetConfigControl1.Size = New System.Drawing.Size(604, 611)
        Me.SaveTargetConfigControl1.TabIndex = 1
        '
        'MetroPanel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.MetroPanel1, 2)
        Me.MetroPanel1.Controls.Add(Me.MB_ADD_TARGET)
        Me.MetroPanel1.Controls.Add(Me.MB_SAVE_CONFIG)
        Me.MetroPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroPanel1.HorizontalScrollbarBarColor = True
        Me.MetroPanel1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.HorizontalScrollbarSize = 10
        Me.MetroPanel1.Location = New System.Drawing.Point(3, 700)
        Me.MetroPanel1.Name = "MetroPanel1"
        Me.MetroPanel1.Size = New System.Drawing.Size(1354, 44)
        Me.MetroPanel1.TabIndex = 2
        Me.MetroPanel1.VerticalScrollbarBarColor = True
        Me.MetroPanel1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.VerticalScrollbarSize = 10
        '
        'MB_ADD_TARGET
        '
        Me.MB_ADD_TARGET.Location = New System.Drawing.Point(750, 3)
        Me.MB_ADD_TARGET.Name = "MB_ADD_TARGET"
        Me.MB_ADD_TARGET.Size = New System.Drawing.Size(168, 38)
        Me.MB_ADD_TARGET.TabIndex = 4
        Me.MB_ADD_TARGET.Text = "Add Target"
        '
        'MB_SAVE_CONFIG
        '
        Me.MB_SAVE_CONFIG.Location = New System.Drawing.Point(3, 3)
        Me.MB_SAVE_CONFIG.Name = "MB_SAVE_CONFIG"
        Me.MB_SAVE_CONFIG.Size = New System.Drawing.Size(168, 38)
        Me.MB_SAVE_CONFIG.TabIndex = 2
        Me.MB_SAVE_CONFIG.Text = "Save Config"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(3, 0)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(88, 19)
        Me.MetroLabel1.TabIndex = 3
        Me.MetroLabel1.Text = "Scan-Options"
        '
        'MetroPanel2
        '
        Me.MetroPanel2.Controls.Add(Me.ML_LANGUAGE)
        Me.MetroPanel2.Controls.Add(Me.MC_LANGUAGE)
        Me.MetroPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroPanel2.HorizontalScrollbarBarColor = True
        Me.MetroPanel2.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel2.HorizontalScrollbarSize = 10
        Me.MetroPanel2.Location = New System.Drawing.Point(3, 650)
        Me.MetroPanel2.Name = "MetroPanel2"
        Me.MetroPanel2.Size = New System.Drawing.Size(744, 44)
        Me.MetroPanel2.TabIndex = 5
        Me.MetroPanel2.VerticalScrollbarBarColor = True
        Me.MetroPanel2.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel2.VerticalScrollbarSize = 10
        '
        'ML_LANGUAGE
        '
        Me.ML_LANGUAGE.AutoSize = True
        Me.ML_LANGUAGE.Location = New System.Drawing.Point(3, 12)
        Me.ML_LANGUAGE.Name = "ML_LANGUAGE"
        Me.ML_LANGUAGE.Size = New System.Drawing.Size(69, 19)
        Me.ML_LANGUAGE.TabIndex = 13
        Me.ML_LANGUAGE.Text = "Language:"
        '
        'MC_LANGUAGE
        '
        Me.MC_LANGUAGE.FormattingEnabled = True
        Me.MC_LANGUAGE.ItemHeight = 23
        Me.MC_LANGUAGE.Location = New System.Drawing.Point(77, 8)
        Me.MC_LANGUAGE.Name = "MC_LANGUAGE"
        Me.MC_LANGUAGE.Size = New System.Drawing.Size(213, 29)
        Me.MC_LANGUAGE.TabIndex = 14
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = MetroFramework.Drawing.MetroBorderStyle.FixedSingle
        Me.ClientSize = New System.Drawing.Size(1400, 827)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MinimumSize = New System.Drawing.Size(1400, 700)
        Me.Name = "Form1"
        Me.Resizable = False
        Me.Text = "sceye JustScan Config"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.MetroPanel1.ResumeLayout(False)
        Me.MetroPanel2.ResumeLayout(False)
        Me.MetroPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OptionsControlMain As JustScanConfigTool.OptionsControl
    Friend WithEvents SaveTargetConfigControl1 As JustScanConfigTool.SaveTargetConfigControl
    Friend WithEvents MetroPanel1 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MB_SAVE_CONFIG As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MB_ADD_TARGET As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroPanel2 As MetroFramework.Controls.MetroPanel
    Friend WithEvents ML_LANGUAGE As MetroFramework.Controls.MetroLabel
    Friend WithEvents MC_LANGUAGE As MetroFramework.Controls.MetroComboBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveTargetConfigControl
    Inherits System.Windows.Forms.UserControl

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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MB_ADD_TARGET = New MetroFramework.Controls.MetroButton()
        Me.SaveTargetControlList1 = New JustScanConfigTool.SaveTargetControlList()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.MB_ADD_TARGET, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SaveTargetControlList1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(412, 290)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'MB_ADD_TARGET
        '
        Me.MB_ADD_TARGET.Location = New System.Drawing.Point(3, 243)
        Me.MB_ADD_TARGET.Name = "MB_ADD_TARGET"
        Me.MB_ADD_TARGET.Size = New System.Drawing.Size(119, 44)
        Me.MB_ADD_TARGET.TabIndex = 0
        Me.MB_ADD_TARGET.Text = "Ziel Hinzufügen"
        Me.MB_ADD_TARGET.Visible = False
        '
        'SaveTargetControlList1
        '
        Me.SaveTargetControlList1.AutoScroll = True
        Me.SaveTargetControlList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SaveTargetControlList1.Location = New System.Drawing.Point(0, 0)
        Me.SaveTargetControlList1.Margin = New System.Windows.Forms.Padding(0)
        Me.SaveTargetControlList1.Name = "SaveTargetControlList1"
        Me.SaveTargetControlList1.Size = New System.Drawing.Size(412, 240)
        Me.SaveTargetControlList1.TabIndex = 1
        '
        'SaveTargetConfigControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SaveTargetConfigControl"
        Me.Size = New System.Drawing.Size(412, 290)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MB_ADD_TARGET As MetroFramework.Controls.MetroButton
    Friend WithEvents SaveTargetControlList1 As JustScanConfigTool.SaveTargetControlList

End Class

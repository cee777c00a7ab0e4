<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh ApplicationData holding the language folder that Form1_Load reads, a
''' Desktop of its own, and a shown Form1; all of them go when the test ends.
''' </summary>
Public MustInherit Class MainFormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Protected ReadOnly Desktop As String = IO.Path.Combine(Folder, "Desktop")
    Protected ReadOnly LanguageFolder As String
    Protected ReadOnly MainForm As Form1
    Private ReadOnly mConfigHome As String = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")

    Protected Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Folder)
        IO.Directory.CreateDirectory(Desktop)
        IO.File.WriteAllText(IO.Path.Combine(Folder, "user-dirs.dirs"), "XDG_DESKTOP_DIR=""" & Desktop & """" & vbLf)
        LanguageFolder = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Telratro\JustScan"
        IO.Directory.CreateDirectory(LanguageFolder)
        IO.File.WriteAllText(IO.Path.Combine(LanguageFolder, "english.lng"), "TOGGLE_ON=On" & vbLf & "TOGGLE_OFF=Off" & vbLf)
        IO.File.WriteAllText(IO.Path.Combine(LanguageFolder, "deutsch.lng"), "; no TOGGLE_OFF here" & vbLf & "TOGGLE_ON=Ein" & vbLf)
        MainForm = New Form1()
        MainForm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MainForm.Dispose()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", mConfigHome)
        IO.Directory.Delete(Folder, True)
    End Sub

    Protected Function Targets() As List(Of SaveTargetControl)
        Return MainForm.SaveTargetConfigControl1.SaveTargetControlList1.GetTargetList()
    End Function

    ''' <summary>
    ''' Answers the next modal dialog (file, folder or input box) once it is open: types text into
    ''' its text field unless text is Nothing, then presses its accept button, or closes it where
    ''' accept is False.
    ''' </summary>
    Protected Sub AnswerDialog(text As String, Optional accept As Boolean = True)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                If text IsNot Nothing Then
                    dialog.Controls.Cast(Of Control)().First(Function(c) TypeOf c Is TextBox OrElse
                        (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = text
                End If
                If accept Then
                    dialog.AcceptButton.PerformClick()
                Else
                    dialog.Close()
                End If
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Presses Save Config, names a file in the dialog and reads back what was written.</summary>
    Protected Function SaveConfig() As XElement
        Dim file As String = IO.Path.Combine(Folder, Guid.NewGuid().ToString("N") & ".xml")
        AnswerDialog(file)
        MainForm.MB_SAVE_CONFIG.PerformClick()
        Return XElement.Load(file)
    End Function

    Protected Function ScanSettings(config As XElement, name As String) As String
        Return config.Element("Settings").Element("ScanSettings").Attribute(name).Value
    End Function

    Protected Function SavedTargets(config As XElement) As List(Of XElement)
        Return config.Element("Targets").Elements("Target").ToList()
    End Function

End Class

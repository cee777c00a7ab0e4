''' <summary>
''' Checks what Save Config writes. Each test sets controls on the shown main form, lets SaveConfig
''' answer the file dialog and reads the XML back. Together they pin down how list positions turn
''' into ScanSettings numbers, that a cancelled dialog writes no file, and that a blank language is
''' saved as english.
''' </summary>
Public Class SaveConfigTest
    Inherits MainFormTest

    ''' <summary>
    ''' Sets every control the expected lists depend on; fast_mode=1 and laser, flash and sound at 0
    ''' are expected without being set here. Attribute order is part of the check because
    ''' Assert.Equal compares the sequences item by item.
    ''' </summary>
    <Fact>
    Public Sub SaveConfigWritesOptionsLanguageEditableFlagsAndTargets()
        Dim options As OptionsControl = MainForm.OptionsControlMain
        options.MC_COLORMODE.SelectedIndex = 1
        options.MC_DPI.SelectedIndex = 0
        options.MC_AUTOCROP.SelectedIndex = 2
        options.MC_FILTER.SelectedIndex = 1
        options.TG_D_AUTOSCAN.Checked = True
        options.MC_AUTOSCAN.SelectedIndex = 0
        options.TG_D_LED.Checked = True
        options.TG_D_MARKER.Checked = True
        options.MC_WHITEBALANCE.SelectedIndex = 0
        options.MC_ORIENTATION.SelectedIndex = 1
        options.TG_E_DPI.Checked = True
        options.TG_E_RESIZEABLE.Checked = True
        MainForm.MC_LANGUAGE.SelectedItem = "deutsch"
        MainForm.MB_ADD_TARGET.PerformClick()
        ' Index 1 is the target just added, after the one from start-up; its file type position 3
        ' is expected back as PDF.
        Targets()(1).MC_FILETYPE.SelectedIndex = 3

        Dim config As XElement = SaveConfig()

        Assert.Equal("JustScan", config.Element("Name").Value)
        Assert.Equal("1", config.Element("Version").Value)
        Dim scan As XElement = config.Element("Settings").Element("ScanSettings")
        Assert.Equal({"color_mode=2", "dpi=100", "autocrop_mode=2", "filter=1", "autoscan_mode=1", "autoscan_corner=2",
                      "led=1", "laser=0", "flash=0", "sound=0", "marker=1", "whitebalance=0", "fast_mode=1", "orientation=1"},
                     scan.Attributes().Select(Function(a) a.Name.LocalName & "=" & a.Value))
        Assert.Equal("deutsch", config.Element("Settings").Element("Language").Value)
        Assert.Equal({"colormode=0", "dpi=1", "laser=0", "led=0", "flash=0", "autocrop=0", "autoscan=0",
                      "resizable=1", "autominimize=0", "whitebalance=0", "orientation=0"},
                     config.Element("Settings").Element("Editable").Elements().Select(Function(e) e.Name.LocalName & "=" & e.Value))
        Assert.Equal(Targets().Select(Function(t) t.GetTargetGuid()), SavedTargets(config).Select(Function(t) t.Attribute("guid").Value))
        Assert.Equal({"JPG", "PDF"}, SavedTargets(config).Select(Function(t) t.Attribute("filetype").Value))
        Assert.Equal({"0", "1", "3"}, config.Element("Orientations").Elements("Orientation").Select(Function(o) o.Attribute("index").Value))
    End Sub

    <Fact>
    Public Sub CancelWritesNothing()
        Dim file As String = IO.Path.Combine(Folder, "cancelled.xml")
        ' The timer-driven answer closes the save dialog without pressing accept, so no file may
        ' appear.
        AnswerDialog(file, accept:=False)
        MainForm.MB_SAVE_CONFIG.PerformClick()
        Assert.False(IO.File.Exists(file))
    End Sub

    ''' <summary>
    ''' Each row selects a list position and names the attribute it must produce. With -1, nothing
    ''' is selected and the default shown is expected: color_mode 1, dpi 300, orientation 1,
    ''' autocrop_mode -1. Colour position 2 becomes 3.
    ''' </summary>
    <Theory>
    <InlineData("MC_COLORMODE", "color_mode", -1, "1")>
    <InlineData("MC_COLORMODE", "color_mode", 0, "1")>
    <InlineData("MC_COLORMODE", "color_mode", 2, "3")>
    <InlineData("MC_WHITEBALANCE", "whitebalance", -1, "1")>
    <InlineData("MC_WHITEBALANCE", "whitebalance", 2, "2")>
    <InlineData("MC_ORIENTATION", "orientation", -1, "1")>
    <InlineData("MC_ORIENTATION", "orientation", 0, "0")>
    <InlineData("MC_ORIENTATION", "orientation", 2, "3")>
    <InlineData("MC_DPI", "dpi", -1, "300")>
    <InlineData("MC_DPI", "dpi", 1, "200")>
    <InlineData("MC_DPI", "dpi", 2, "300")>
    <InlineData("MC_AUTOSCAN", "autoscan_corner", -1, "3")>
    <InlineData("MC_AUTOSCAN", "autoscan_corner", 1, "3")>
    <InlineData("MC_AUTOCROP", "autocrop_mode", -1, "-1")>
    <InlineData("MC_AUTOCROP", "autocrop_mode", 0, "0")>
    <InlineData("MC_FILTER", "filter", -1, "-1")>
    <InlineData("MC_FILTER", "filter", 2, "2")>
    Public Sub ListChoicesMapToScanSettings(list As String, attribute As String, index As Integer, expected As String)
        ' Find searches nested controls by name, and Single fails the test unless exactly one
        ' matches.
        CType(MainForm.OptionsControlMain.Controls.Find(list, True).Single(), ComboBox).SelectedIndex = index
        Assert.Equal(expected, ScanSettings(SaveConfig(), attribute))
    End Sub

    <Theory>
    <InlineData(Nothing)>
    <InlineData("  ")>
    Public Sub BlankLanguageIsSavedAsEnglish(choice As String)
        If choice IsNot Nothing Then
            ' Items.Add returns the new entry's index, so the blank item ends up selected; with
            ' Nothing the list stays as start-up left it.
            MainForm.MC_LANGUAGE.SelectedIndex = MainForm.MC_LANGUAGE.Items.Add(choice)
        End If
        Assert.Equal("english", SaveConfig().Element("Settings").Element("Language").Value)
    End Sub

End Class

' Builds an XML configuration file from the choices on the form's option controls, and fills a
' language list from files on disk. On load, each .lng file in a folder under the user's
' application data adds its name to the language combo box. Clicking the save button asks for a
' file name, and only on OK does WriteConfig write the whole document in one pass. Each small
' Write helper reads one control and adds one attribute, so it must be called while the element it
' belongs to is still open. The add-target button turns itself off once the target list holds more
' than four entries.
Imports System.Xml

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' languages laden
        Dim lngDir As String = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        lngDir = lngDir & "\Telratro" & "\JustScan"

        ' Where the folder does not exist yet, as on a first run, the list stays empty.
        Dim di As New System.IO.DirectoryInfo(lngDir)

        If di.Exists Then
            For Each fi In di.GetFiles("*.lng")
                ' Substring cuts off the last four characters, the ".lng" extension, so
                ' "english.lng" becomes "english", the same text that WriteConfig later stores as
                ' the Language element.
                MC_LANGUAGE.Items.Add(fi.Name.Substring(0, fi.Name.Length - 4))


            Next
        End If

    End Sub

    ''' <summary>
    ''' Writes one complete name="value" pair onto the element that is currently open. It has to be
    ''' called after WriteStartElement and before any child content of that element, or the
    ''' XmlWriter throws. Integer arguments from callers reach it as text.
    ''' </summary>
    Private Sub WriteAttribute(ByRef writer As XmlWriter, name As String, value As String)
        writer.WriteStartAttribute(name)
        writer.WriteValue(value)
        writer.WriteEndAttribute()
    End Sub

    Private Sub WriteColorMode(ByRef writer As XmlWriter)
        ' Stores the combo index plus one: index 0 becomes 1, 1 becomes 2 and 2 becomes 3. With no
        ' selection (-1) the default 1 is written.
        Dim cm As Integer = 1
        Select Case OptionsControlMain.MC_COLORMODE.SelectedIndex
            Case 0
                cm = 1
            Case 1
                cm = 2
            Case 2
                cm = 3
        End Select
        WriteAttribute(writer, "color_mode", cm)

    End Sub


    Private Sub WriteWhiteBalance(ByRef writer As XmlWriter)
        ' Indexes 0 to 2 are stored unchanged. With no selection the default 1 is written rather
        ' than -1.
        Dim wb As Integer = 1
        Select Case OptionsControlMain.MC_WHITEBALANCE.SelectedIndex
            Case 0
                wb = 0
            Case 1
                wb = 1
            Case 2
                wb = 2
        End Select
        WriteAttribute(writer, "whitebalance", wb)

    End Sub

    Private Sub WriteOrientation(ByRef writer As XmlWriter)
        ' The value 2 is never produced. The third entry, index 2, is stored as 3, which matches
        ' the Orientation element with index "3" written at the end of WriteConfig. Any other
        ' index gives 1.
        Dim ori As Integer = 1
        Select Case OptionsControlMain.MC_ORIENTATION.SelectedIndex
            Case 0
                ori = 0
            Case 1
                ori = 1
            Case 2
                ori = 3
        End Select
        WriteAttribute(writer, "orientation", ori)

    End Sub

    Private Sub WriteDpi(ByRef writer As XmlWriter)
        ' Index 0 becomes 100, 1 becomes 200 and 2 becomes 300. If nothing is selected, 300 is
        ' used.
        Dim dpi As Integer = 300
        Select Case OptionsControlMain.MC_DPI.SelectedIndex
            Case 0
                dpi = 100
            Case 1
                dpi = 200
            Case 2
                dpi = 300
        End Select
        WriteAttribute(writer, "dpi", dpi)

    End Sub


    Private Sub WriteAutoCrop(ByRef writer As XmlWriter)
        ' Writes the raw SelectedIndex without mapping it, so an empty selection is stored as -1.
        WriteAttribute(writer, "autocrop_mode", OptionsControlMain.MC_AUTOCROP.SelectedIndex)

    End Sub

    Private Sub WriteAutoScan(ByRef writer As XmlWriter)


        ' Auto-scan produces two attributes: first the on/off flag from the toggle, then the
        ' corner taken from the combo box.
        If (OptionsControlMain.TG_D_AUTOSCAN.Checked) Then
            WriteAttribute(writer, "autoscan_mode", "1")
        Else
            WriteAttribute(writer, "autoscan_mode", "0")
        End If

        ' Index 0 becomes 2 and index 1 becomes 3. Any other index, including -1, falls back to 3.
        Dim autoscan_corner As Integer = 3
        Select Case OptionsControlMain.MC_AUTOSCAN.SelectedIndex
            Case 0
                autoscan_corner = 2
            Case 1
                autoscan_corner = 3
        End Select

        WriteAttribute(writer, "autoscan_corner", autoscan_corner)

    End Sub

    Private Sub WriteFilter(ByRef writer As XmlWriter)
        ' Like autocrop, this writes the raw index, so it is -1 when nothing is selected.
        WriteAttribute(writer, "filter", OptionsControlMain.MC_FILTER.SelectedIndex)

    End Sub


    ''' <summary>
    ''' The two overloads have the same body, one for each toggle type. With no declared return type
    ''' they return an Object holding 1 or 0, which the writer calls store as "1" or "0".
    ''' </summary>
    Private Function GetValueFromToggle(ByRef tg As MetroFramework.Controls.MetroToggle)
        If tg.Checked Then
            Return 1
        End If
        Return 0
    End Function
    Private Function GetValueFromToggle(ByRef tg As ToggleControl)
        If tg.Checked Then
            Return 1
        End If
        Return 0
    End Function

    Private Sub WriteConfig(filename As String)


        Dim settings = New XmlWriterSettings
        settings.Indent = True
        ' Create the writer.
        Using writer As XmlWriter = XmlWriter.Create(filename, settings)
            ' The nesting is Global holding Name, Version, Settings, Targets and Orientations.
            ' Settings holds ScanSettings, ScanSettingsAdv, MultiPageMode, Language and Editable.
            writer.WriteStartDocument()
            writer.WriteStartElement("Global")
            writer.WriteElementString("Name", "JustScan")
            writer.WriteElementString("Version", "1")


            writer.WriteStartElement("Settings")
            writer.WriteStartElement("ScanSettings")

            ' Every ScanSettings attribute has to be written here, before the element is closed.
            ' Writing an attribute after a child element or a close would fail.
            WriteColorMode(writer)
            WriteDpi(writer)
            WriteAutoCrop(writer)
            WriteFilter(writer)
            WriteAutoScan(writer)
            WriteAttribute(writer, "led", GetValueFromToggle(OptionsControlMain.TG_D_LED))
            WriteAttribute(writer, "laser", GetValueFromToggle(OptionsControlMain.TG_D_LASER))
            WriteAttribute(writer, "flash", GetValueFromToggle(OptionsControlMain.TG_D_FLASH))
            WriteAttribute(writer, "sound", GetValueFromToggle(OptionsControlMain.TG_D_SOUND))
            WriteAttribute(writer, "marker", GetValueFromToggle(OptionsControlMain.TG_D_MARKER))
            WriteWhiteBalance(writer)
            WriteAttribute(writer, "fast_mode", "1")
            WriteOrientation(writer)
            writer.WriteEndElement()

            writer.WriteStartElement("ScanSettingsAdv")

            ' These advanced settings are always written with fixed values; no control feeds them.
            WriteAttribute(writer, "safe_autoscan", "0")
            WriteAttribute(writer, "auto_save", "0")
            WriteAttribute(writer, "auto_save_time", "3000")


            writer.WriteEndElement()

            writer.WriteElementString("MultiPageMode", "0")

            Dim lang As String = ""
            If (MC_LANGUAGE.SelectedItem IsNot Nothing) Then
                lang = MC_LANGUAGE.SelectedItem.ToString()
            End If

            ' Both an empty selection and a name that is blank or only spaces fall back to
            ' "english".
            If lang.Trim.Length = 0 Then
                lang = "english"
            End If
            writer.WriteElementString("Language", lang)


            writer.WriteStartElement("Editable")

            ' Editable holds one child element per toggle, with the text 1 or 0.
            writer.WriteElementString("colormode", GetValueFromToggle(OptionsControlMain.TG_E_COLORMODE))
            writer.WriteElementString("dpi", GetValueFromToggle(OptionsControlMain.TG_E_DPI))
            writer.WriteElementString("laser", GetValueFromToggle(OptionsControlMain.TG_E_LASER))
            writer.WriteElementString("led", GetValueFromToggle(OptionsControlMain.TG_E_LED))
            writer.WriteElementString("flash", GetValueFromToggle(OptionsControlMain.TG_E_FLASH))
            writer.WriteElementString("autocrop", GetValueFromToggle(OptionsControlMain.TG_E_AUTOCROP))
            writer.WriteElementString("autoscan", GetValueFromToggle(OptionsControlMain.TG_E_AUTOSCAN))

            writer.WriteElementString("resizable", GetValueFromToggle(OptionsControlMain.TG_E_RESIZEABLE))
            writer.WriteElementString("autominimize", GetValueFromToggle(OptionsControlMain.TG_E_AUTOMINIMIZE))
            writer.WriteElementString("whitebalance", GetValueFromToggle(OptionsControlMain.TG_E_WHITEBALANCE))
            writer.WriteElementString("orientation", GetValueFromToggle(OptionsControlMain.TG_E_ORIENTATION))

            writer.WriteEndElement()
            ' Closes Settings, so Targets and Orientations become siblings of Settings directly
            ' under Global.
            writer.WriteEndElement()
            writer.WriteStartElement("Targets")

            ' Writes one Target element per control, in the order GetTargetList returns them.
            For Each sct As SaveTargetControl In SaveTargetConfigControl1.SaveTargetControlList1.GetTargetList()
                WriteTarget(writer, sct)
            Next


            writer.WriteEndElement()

            writer.WriteStartElement("Orientations")
            ' Window sizes are fixed values for the orientation indexes 0, 1 and 3, the values
            ' WriteOrientation can store.
            writer.WriteStartElement("Orientation")
            WriteAttribute(writer, "index", "0")
            WriteAttribute(writer, "window_width", "591")
            WriteAttribute(writer, "window_height", "456")
            writer.WriteEndElement()
            writer.WriteStartElement("Orientation")
            WriteAttribute(writer, "index", "1")
            WriteAttribute(writer, "window_width", "918")
            WriteAttribute(writer, "window_height", "468")
            writer.WriteEndElement()
            writer.WriteStartElement("Orientation")
            WriteAttribute(writer, "index", "3")
            WriteAttribute(writer, "window_width", "918")
            WriteAttribute(writer, "window_height", "468")

            writer.WriteEndElement()
            writer.WriteEndElement()

            ' Closes Global. Leaving the Using block disposes the writer, which flushes and closes
            ' the file.
            writer.WriteEndElement()
        End Using


    End Sub

    Private Sub WriteTarget(ByRef writer As XmlWriter, ByRef target As SaveTargetControl)

        writer.WriteStartElement("Target")
        WriteAttribute(writer, "name", target.GetTargetName())
        WriteAttribute(writer, "guid", target.GetTargetGuid())
        WriteAttribute(writer, "path", target.GetTargetPath())

        WriteAttribute(writer, "filetype", target.GetFileType())
        WriteAttribute(writer, "quality", target.GetQuality())
        WriteAttribute(writer, "autoname", target.GetTargetAutoname())
        WriteAttribute(writer, "autoscan", target.GetSpecialTargetAuto())
        WriteAttribute(writer, "spacetarget", target.GetSpecialTargetSpace())
        ' The Boolean from GetFolderButtonEnabled is turned into "1" or "0" so that this flag is
        ' stored in the same form as the other flags.
        If target.GetFolderButtonEnabled() Then
            WriteAttribute(writer, "folderbutton", "1")
        Else
            WriteAttribute(writer, "folderbutton", "0")
        End If

        writer.WriteEndElement()

    End Sub

    Private Sub MB_SAVE_CONFIG_Click(sender As Object, e As EventArgs) Handles MB_SAVE_CONFIG.Click

        ' The dialog opens on the desktop with an empty file name and offers only *.xml files.
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

        saveFileDialog1.FileName = ""


        saveFileDialog1.Filter = "Konfugurations Datei|*.xml"


        Dim result As DialogResult = saveFileDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            WriteConfig(saveFileDialog1.FileName)
        End If
        ' The dialog is disposed whether the user saved or cancelled.
        saveFileDialog1.Dispose()


    End Sub

    Private Sub UpdateAddButton()
        ' The button is turned off only when the count is above four, so the fifth target disables
        ' it. Nothing here turns it back on.
        If SaveTargetConfigControl1.SaveTargetControlList1.GetTargetList().Count > 4 Then
            MB_ADD_TARGET.Enabled = False
        End If
    End Sub

    Private Sub MB_ADD_TARGET_Click(sender As Object, e As EventArgs) Handles MB_ADD_TARGET.Click
        ' The target is added before the check, so the count that UpdateAddButton sees already
        ' includes the new entry.
        SaveTargetConfigControl1.AddTarget()
        UpdateAddButton()
    End Sub
End Class

' Represents one save target as a user control: it keeps a name, a folder path and an id, shows
' the name and a file-type icon on a tile, and lets the user choose file type, quality, desktop or
' custom folder, and check options. The owner fills it through SetTargetText and SetGuid and reads
' the choices back through the Get functions. Tile clicks and delete requests go to the event
' object given to SetEventObj. The file type lives in two orders that must stay in step: combo
' index 0 JPG, 1 PNG, 2 TIFF, 3 PDF, and image list 0 PDF, 1 PNG, 2 TIFF, 3 JPG.
Imports MetroFramework
Imports MetroFramework.Controls


Public Class SaveTargetControl

    Private m_name_str As String = "" ' Name des Targets
    Private m_path_str As String = "" ' Pfad des Targets
    Private m_guid_str As String = "" 'ID des Targets
    ''' <summary>
    ''' Stays Nothing until SetEventObj is called; while Nothing, name tile clicks and the delete
    ''' menu item do nothing.
    ''' </summary>
    Private mEvent As clsSaveTargetEvent = Nothing
    ''' <summary>
    ''' Records the last EnableFolderButton call so GetFolderButtonEnabled can report it; starts
    ''' True.
    ''' </summary>
    Private m_folder_button_enabled As Boolean = True



#Region "public Function"

    ''' <summary>
    ''' Passing Nothing switches off the forwarding done by NameTile_Click and
    ''' EntferneZielToolStripMenuItem_Click.
    ''' </summary>
    Public Sub SetEventObj(ByRef obj As clsSaveTargetEvent)
        mEvent = obj
    End Sub


    'Name und Pfad des Target setzen
    'Datei Type jpg,png,tiff,pdf
    Public Sub SetTargetText(ByVal name As String, ByVal path As String, ByVal filetype As String)

        ' Only the fields, tile text and icon change here; ML_PATH and the radio buttons keep
        ' their current state.
        m_name_str = name
        m_path_str = path

        Me.NameTile.Text = name

        ' Only the exact strings PDF, PNG, TIFF and JPG change the icon and the file type combo
        ' box selection; any other value keeps the current ones.
        Select Case filetype
            Case "PDF"
                Me.NameTile.TileImage = ImageList1.Images.Item(0)
                ' PDF uses image 0 but combo index 3, because the image list and the combo box are
                ' in different orders.
                Me.MC_FILETYPE.SelectedIndex = 3
            Case "PNG"
                Me.NameTile.TileImage = ImageList1.Images.Item(1)
                Me.MC_FILETYPE.SelectedIndex = 1
            Case "TIFF"
                Me.NameTile.TileImage = ImageList1.Images.Item(2)
                Me.MC_FILETYPE.SelectedIndex = 2
            Case "JPG"
                Me.NameTile.TileImage = ImageList1.Images.Item(3)
                Me.MC_FILETYPE.SelectedIndex = 0

        End Select

    End Sub

    'Guid setzen
    Public Sub SetGuid(ByVal guid As String)
        m_guid_str = guid
    End Sub
    'Den Namen des Targets holen 
    Public Function GetTargetName() As String
        Return m_name_str
    End Function
    'DenPfad des Target holen
    Public Function GetTargetPath() As String
        Return m_path_str
    End Function
    'Die Guid des Target holen
    Public Function GetTargetGuid() As String
        Return m_guid_str
    End Function

    'Ist Target autoname aktiviert
    Public Function GetTargetAutoname() As Integer
        ' Returns 1 or 0 instead of a Boolean, as GetSpecialTargetAuto and GetSpecialTargetSpace
        ' also do.
        If MCHECK_AUTONAME.Checked = True Then
            Return 1
        Else
            Return 0
        End If
    End Function


    Private Sub NameTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTile.Click

        If Not mEvent Is Nothing Then
            mEvent.RaiseTargetNameClicked(Me)
        End If

    End Sub

    Public Sub SetTileCounter(ByVal count As Integer)

        ' The integer is turned into text implicitly; zero hides the counter, and any other value,
        ' negatives included, shows it.
        Me.ML_COUNTER.Text = count

        If count = 0 Then
            Me.ML_COUNTER.Visible = False
        Else
            Me.ML_COUNTER.Visible = True
        End If

    End Sub

    Private Sub DirTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirTile.Click ' Ordner öffnen

        ' Trim makes a path of only spaces count as empty, so Explorer opens the desktop folder
        ' instead.
        If m_path_str.Trim.Length = 0 Then
            Process.Start("explorer.exe", Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Else
            Process.Start("explorer.exe", m_path_str)
        End If

    End Sub

    Public Sub EnableFolderButton(ByVal enable As Boolean)

        If enable Then

            ' The folder button is shown or hidden by resizing columns 1 and 2 of
            ' TableLayoutPanel1 (6 and 50, or 0 and 0), not by hiding the control.
            Me.TableLayoutPanel1.ColumnStyles.Item(1).Width = 6
            Me.TableLayoutPanel1.ColumnStyles.Item(2).Width = 50
            m_folder_button_enabled = True
        Else

            Me.TableLayoutPanel1.ColumnStyles.Item(1).Width = 0
            Me.TableLayoutPanel1.ColumnStyles.Item(2).Width = 0
            m_folder_button_enabled = False
        End If


    End Sub

    Private Sub OrdnerSichtbarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdnerSichtbarToolStripMenuItem.Click
        ' The menu item's check state is toggled here by hand, and checked means the folder button
        ' is shown.
        If Me.OrdnerSichtbarToolStripMenuItem.CheckState = CheckState.Unchecked Then
            Me.OrdnerSichtbarToolStripMenuItem.CheckState = CheckState.Checked
            EnableFolderButton(True)
        Else
            Me.OrdnerSichtbarToolStripMenuItem.CheckState = CheckState.Unchecked
            EnableFolderButton(False)
        End If

    End Sub

    Private Sub MC_QUAL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MC_QUAL.SelectedIndexChanged

    End Sub

    Private Sub SaveTargetControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Index 6 is quality 7 through GetQuality, and index 0, JPG, is taken where SetTargetText
        ' chose no file type.
        Me.MC_QUAL.SelectedIndex = 6
        ' -1 means nothing is selected.
        If Me.MC_FILETYPE.SelectedIndex = -1 Then
            Me.MC_FILETYPE.SelectedIndex = 0
        End If

        ' If SetTargetText ran before Load while the desktop radio is checked, the path it set is
        ' cleared here.
        If Me.MR_DESKTOP.Checked = True Then
            m_path_str = ""
            Me.ML_PATH.Text = "Desktop"
        End If

    End Sub

    Private Sub UpdateFileIcon()

        'Icons ändern
        Select Case Me.MC_FILETYPE.SelectedIndex
            ' Maps combo index to image index: 3 to 0 (PDF), 1 to 1, 2 to 2, 0 to 3 (JPG); with no
            ' selection the icon is left unchanged.
            Case 3
                Me.NameTile.TileImage = ImageList1.Images.Item(0)
            Case 1
                Me.NameTile.TileImage = ImageList1.Images.Item(1)
            Case 2
                Me.NameTile.TileImage = ImageList1.Images.Item(2)
            Case 0
                Me.NameTile.TileImage = ImageList1.Images.Item(3)
        End Select
        Me.NameTile.Refresh()
    End Sub

    Private Sub MC_FILETYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_FILETYPE.SelectedIndexChanged

        ' Three events call UpdateFileIcon; repeated calls for one change only set the same image
        ' and repaint.
        UpdateFileIcon()

    End Sub


    Private Sub MR_DESKTOP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MR_DESKTOP.CheckedChanged
        If Me.MR_DESKTOP.Checked = True Then
            ' An empty path is what DirTile_Click treats as the desktop.
            m_path_str = ""
            Me.ML_PATH.Text = "Desktop"
        End If
    End Sub

    Private Sub MR_CUSTOM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MR_CUSTOM.CheckedChanged

        If Me.MR_CUSTOM.Checked = True Then
            ' The folder dialog opens as soon as the custom radio becomes checked. Cancelling
            ' checks the desktop radio again, and its handler then clears the path.
            Dim fs As New FolderBrowserDialog

            fs.ShowNewFolderButton = True

            If fs.ShowDialog = Windows.Forms.DialogResult.OK Then
                m_path_str = fs.SelectedPath
                Me.ML_PATH.Text = fs.SelectedPath
            Else
                Me.MR_DESKTOP.Checked = True
            End If
            fs.Dispose()

        End If

    End Sub

    Private Sub ÄndereNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÄndereNameToolStripMenuItem.Click

        Dim newName As String = InputBox("Namen des Ziels eingeben.", "Namen des Ziels eingeben.", "", -1, -1)

        ' InputBox returns an empty string on cancel, so cancelling or entering nothing keeps the
        ' old name.
        If Not newName.Length = 0 Then
            m_name_str = newName
            Me.NameTile.Text = newName
        End If


    End Sub

    Public Function GetQuality() As Integer
        ' Quality is the zero-based index plus one, so the default index 6 gives 7, and no
        ' selection (-1) gives 0.
        Return Me.MC_QUAL.SelectedIndex + 1
    End Function

    Public Function GetFileType() As String

        ' JPG is also returned when nothing is selected or the index is not 0 to 3.
        Dim filet As String = "JPG"

        Select Case Me.MC_FILETYPE.SelectedIndex
            Case 0
                filet = "JPG"
            Case 1
                filet = "PNG"
            Case 2
                filet = "TIFF"
            Case 3
                filet = "PDF"
        End Select

        Return filet

    End Function


    Public Function GetSpecialTargetAuto() As Integer
        If MCHECK_AUTO.Checked = True Then
            Return 1
        Else
            Return 0
        End If
    End Function
    Public Function GetSpecialTargetSpace() As Integer
        If MCHECK_SPACE.Checked = True Then
            Return 1
        Else
            Return 0
        End If
    End Function

    Public Function GetFolderButtonEnabled() As Boolean
        Return m_folder_button_enabled
    End Function

#End Region

    Private Sub EntferneZielToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntferneZielToolStripMenuItem.Click
        If Not mEvent Is Nothing Then
            ' Passes Me so the receiver knows which target to remove; this control does not remove
            ' itself.
            mEvent.RaiseDeleteTarget(Me)
        End If
    End Sub

    Private Sub MC_FILETYPE_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MC_FILETYPE.SelectedValueChanged
        UpdateFileIcon()
    End Sub

    Private Sub MC_FILETYPE_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles MC_FILETYPE.DropDownClosed
        UpdateFileIcon()
    End Sub


End Class

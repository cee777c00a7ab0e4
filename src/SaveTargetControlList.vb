''' <summary>
''' Shows save-target tiles one per row in a single-column table, each tile in a 90-pixel row and
''' kept in TargetList in the order added. Every tile is handed the same event object, so a delete
''' raised by any tile arrives at HandleDeleteTarget, which rebuilds the table from TargetList and
''' ends it with a zero-height dummy row. UpdateFileCounts walks TargetList and sets each tile's
''' counter from the number of files directly in its folder. ClearLayout empties the table but
''' leaves TargetList as it is.
''' </summary>
Public Class SaveTargetControlList

    ''' <summary>
    ''' One instance shared by every tile through SetEventObj, so this control hears DeleteTarget
    ''' from all of them.
    ''' </summary>
    Dim WithEvents mEvent As New clsSaveTargetEvent
    ''' <summary>
    ''' HandleDeleteTarget rebuilds the rows from this list, and GetTargetList hands out this same
    ''' list rather than a copy.
    ''' </summary>
    Dim TargetList As New List(Of SaveTargetControl)

    Private Sub SaveTargetControlList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.HorizontalScroll.Maximum = 0
        Me.AutoScroll = False
        Me.VerticalScroll.Visible = False
        Me.AutoScroll = True
        ' The table starts empty so that the first row added gets index 0.
        Me.TB_MAIN.Controls.Clear()
        Me.TB_MAIN.ColumnStyles.Clear()
        Me.TB_MAIN.RowStyles.Clear()
        Me.BorderStyle = MetroFramework.Drawing.MetroBorderStyle.None

    End Sub

    ''' <summary>
    ''' Only the table is emptied; TargetList keeps its tiles, so a later delete would put them back
    ''' into the table.
    ''' </summary>
    Public Sub ClearLayout()
        Me.TB_MAIN.Controls.Clear()
        Me.TB_MAIN.ColumnStyles.Clear()
        Me.TB_MAIN.RowStyles.Clear()
    End Sub
    ''' <summary>
    ''' Replaces the last row style with a 1-pixel row and puts a new panel there; with no rows yet
    ''' it just adds one, and the panel goes in row 0.
    ''' </summary>
    Private Sub RePositionDummy()
        If Me.TB_MAIN.RowStyles.Count > 0 Then
            Me.TB_MAIN.RowStyles.RemoveAt(Me.TB_MAIN.RowStyles.Count - 1)
        End If
        Dim dummy As New Panel
        Me.TB_MAIN.RowStyles.Add(New RowStyle(SizeType.Absolute, 1.0F))
        Me.TB_MAIN.Controls.Add(dummy, 0, Me.TB_MAIN.RowStyles.Count - 1)
    End Sub

    ''' <summary>
    ''' A zero-height filler row placed after the tiles; HandleDeleteTarget adds one after each
    ''' rebuild.
    ''' </summary>
    Public Sub AddDummy()
        Dim dummy As New Panel
        dummy.Size = New Size(1, 1)
        Me.TB_MAIN.RowStyles.Add(New RowStyle(SizeType.Absolute, 0.0F))
        Me.TB_MAIN.Controls.Add(dummy, 0, Me.TB_MAIN.RowStyles.Count - 1)
    End Sub

    Public Sub AddSaveTarget(name As String, path As String, guid As String, filetype As String, enablefolderbutton As Boolean)

        ' The row is added first so that Count - 1 is the new row's index, e.g. with 2 rows
        ' already present the tile goes into row 2.
        Me.TB_MAIN.RowStyles.Add(New RowStyle(SizeType.Absolute, 90.0F))
        Dim mSaveTargetControl As New SaveTargetControl
        mSaveTargetControl.SetEventObj(mEvent)
        mSaveTargetControl.SetTargetText(name, path, filetype)
        mSaveTargetControl.SetGuid(guid)
        Me.TB_MAIN.Controls.Add(mSaveTargetControl, 0, Me.TB_MAIN.RowStyles.Count - 1)
        mSaveTargetControl.Dock = DockStyle.Fill
        ' Every row counts as 90 pixels, dummy rows included: 3 rows give 3 * 90 + 1 = 271.
        Me.TB_MAIN.Height = Me.TB_MAIN.RowStyles.Count * 90 + 1

        mSaveTargetControl.EnableFolderButton(enablefolderbutton)

        TargetList.Add(mSaveTargetControl)
    End Sub
    Private Sub SaveTargetControlList_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub

    Public Function GetRowCount() As Integer
        Return TB_MAIN.RowStyles.Count
    End Function
    Public Function GetTargetList() As List(Of SaveTargetControl)
        Return TargetList

    End Function

    Public Sub UpdateFileCounts()
        ' An error on any folder ends the whole loop, so the tiles after it keep their old counts.
        Try
            For Each Target In TargetList
                ' A length that is not zero converts to True; an empty or all-blank path counts
                ' the Desktop folder instead.
                If Target.GetTargetPath.Trim.Length Then
                    ' Counts only files directly in the folder, not in its subfolders.
                    Dim files As Integer = IO.Directory.GetFiles(Target.GetTargetPath, "*.*", IO.SearchOption.TopDirectoryOnly).Length
                    Target.SetTileCounter(files)
                    Target.Refresh()
                Else
                    Dim files As Integer = IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "*.*", IO.SearchOption.TopDirectoryOnly).Length
                    Target.SetTileCounter(files)
                    Target.Refresh()
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Finds the tile by GUID among the table's controls before changing anything; if no tile
    ''' matches, the table and TargetList stay as they are.
    ''' </summary>
    Private Sub HandleDeleteTarget(ByRef target As SaveTargetControl) Handles mEvent.DeleteTarget
        'remove from target list and rearrange 
        If Not target Is Nothing Then

            Dim found As Boolean = False
            For Each ctl As Object In TB_MAIN.Controls
                Console.WriteLine(ctl.GetType.ToString)
                ' The exact type must match, so the dummy panels are skipped.
                If ctl.GetType = GetType(SaveTargetControl) Then
                    Dim saveTarget As SaveTargetControl = CType(ctl, SaveTargetControl)
                    If Not saveTarget Is Nothing Then
                        If saveTarget.GetTargetGuid = target.GetTargetGuid Then
                            found = True
                            Exit For
                        End If
                    End If
                End If
            Next
            If found Then

                ' The table is cleared and the remaining tiles are re-added in TargetList order,
                ' so the rows close up with no gap.
                ' The removed tile and the old dummy panels are kept aside to be disposed.
                Dim oldControls As New List(Of Control)(TB_MAIN.Controls.Cast(Of Control))
                TB_MAIN.Controls.Clear()
                TB_MAIN.ColumnStyles.Clear()
                TB_MAIN.RowStyles.Clear()

                TargetList.Remove(target)
                For Each ctl In oldControls
                    ' TryCast gives Nothing for panels, which TargetList never holds, so the
                    ' panels and the removed tile are disposed.
                    If Not TargetList.Contains(TryCast(ctl, SaveTargetControl)) Then ctl.Dispose()
                Next
                For Each Savetarget In TargetList
                    TB_MAIN.RowStyles.Add(New RowStyle(SizeType.Absolute, 90.0F))
                    TB_MAIN.Controls.Add(Savetarget, 0, TB_MAIN.RowStyles.Count - 1)
                    Savetarget.Dock = DockStyle.Fill
                    TB_MAIN.Height = TB_MAIN.RowStyles.Count * 90 + 1
                Next
                ' Added after the height is set, so with 2 tiles the height stays at 181.
                AddDummy()

            End If

        End If
    End Sub
End Class

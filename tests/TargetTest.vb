''' <summary>
''' Exercises the save target tiles through the list the main form holds: adding up to five, tile
''' settings, context menu, event object, opening folders and counting files. Most checks read the
''' result back through SaveConfig, so they test what reaches the saved Target elements, not only
''' what the tile shows.
''' </summary>
Public Class TargetTest
    Inherits MainFormTest

    <Fact>
    Public Sub AddTargetAddsDistinctDesktopTargetsUpToFive()
        ' Start-up already made one target, so the count after each click runs from 2 to 5.
        For added As Integer = 2 To 5
            Assert.True(MainForm.MB_ADD_TARGET.Enabled)
            MainForm.MB_ADD_TARGET.PerformClick()
            Assert.Equal(added, Targets().Count)
        Next
        Assert.False(MainForm.MB_ADD_TARGET.Enabled)
        Assert.Equal(5, Targets().Select(Function(t) t.GetTargetGuid()).Distinct().Count())
        Assert.All(Targets(), Sub(t) Assert.Equal({"Desktop", "JPG"}, {t.GetTargetName(), t.GetFileType()}))
    End Sub

    <Fact>
    Public Sub TargetAddedWithAFileTypeKeepsItOnceShown()
        ' DoEvents lets the new tile finish showing before the save; the PDF passed in must
        ' survive that. Index 1 skips the start-up target.
        MainForm.SaveTargetConfigControl1.SaveTargetControlList1.AddSaveTarget("Scans", "", Guid.NewGuid().ToString(), "PDF", True)
        Application.DoEvents()
        Assert.Equal("PDF", SavedTargets(SaveConfig())(1).Attribute("filetype").Value)
    End Sub

    <Fact>
    Public Sub TileSettingsReachItsTarget()
        Dim tile As SaveTargetControl = Targets()(0)
        ' Solid colours replace the four icons, so the pixel check at the end proves the tile
        ' shows the first one, red.
        Dim colours As Color() = {Color.Red, Color.Lime, Color.Blue, Color.Yellow}
        For i As Integer = 0 To 3
            Dim icon As New Bitmap(48, 48)
            Graphics.FromImage(icon).Clear(colours(i))
            tile.ImageList1.Images(i) = icon
        Next
        ' Quality position 8 is expected saved as 9, file type position 3 as PDF.
        tile.MC_QUAL.SelectedIndex = 8
        tile.MC_FILETYPE.SelectedIndex = 3
        tile.MCHECK_AUTO.Checked = True
        tile.MCHECK_SPACE.Checked = True
        tile.MCHECK_AUTONAME.Checked = True
        ' Checking the custom choice opens a folder dialog; closing it unanswered must fall back
        ' to Desktop with an empty path.
        AnswerDialog(Nothing, accept:=False)
        tile.MR_CUSTOM.Checked = True

        Assert.True(tile.MR_DESKTOP.Checked)
        Assert.Equal("Desktop", tile.ML_PATH.Text)
        Dim target As XElement = SavedTargets(SaveConfig()).Single()
        Assert.Equal({"", "PDF", "9", "1", "1", "1"},
                     {"path", "filetype", "quality", "autoscan", "spacetarget", "autoname"}.Select(Function(a) target.Attribute(a).Value))
        Assert.Equal(Color.Red.ToArgb(), CType(tile.NameTile.TileImage, Bitmap).GetPixel(0, 0).ToArgb())
    End Sub

    <Fact>
    Public Sub TargetMenuRenamesHidesTheFolderAndRemoves()
        Dim tile As SaveTargetControl = Targets()(0)
        AnswerDialog("Archiv")
        tile.ÄndereNameToolStripMenuItem.PerformClick()
        ' An empty name leaves the earlier one on both the target and its tile.
        AnswerDialog("")
        tile.ÄndereNameToolStripMenuItem.PerformClick()
        Assert.Equal({"Archiv", "Archiv"}, {tile.GetTargetName(), tile.NameTile.Text})

        ' The menu item toggles the folder button: the first click saves 0, the second 1.
        tile.OrdnerSichtbarToolStripMenuItem.PerformClick()
        Assert.Equal("0", SavedTargets(SaveConfig()).Single().Attribute("folderbutton").Value)
        tile.OrdnerSichtbarToolStripMenuItem.PerformClick()
        Assert.Equal("1", SavedTargets(SaveConfig()).Single().Attribute("folderbutton").Value)

        MainForm.MB_ADD_TARGET.PerformClick()
        MainForm.MB_ADD_TARGET.PerformClick()
        Dim kept As SaveTargetControl() = {Targets()(0), Targets()(2)}
        ' Removing the middle of three targets must close the gap: the other two sit in rows 0 and
        ' 1 and are saved in that order.
        Targets()(1).EntferneZielToolStripMenuItem.PerformClick()
        Dim table As TableLayoutPanel = MainForm.SaveTargetConfigControl1.SaveTargetControlList1.TB_MAIN
        Assert.Equal({0, 1}, kept.Select(Function(t) table.GetRow(t)))
        Assert.Equal(kept.Select(Function(t) t.GetTargetGuid()), SavedTargets(SaveConfig()).Select(Function(t) t.Attribute("guid").Value))
    End Sub

    <Fact>
    Public Sub FolderTileOpensTheTargetFolderInExplorer()
        Dim log As String = IO.Path.Combine(Folder, "explorer.log")
        ' The stubs folder four levels above the output folder goes first on PATH; EXPLORER_LOG
        ' names the file whose "explorer.exe: open" lines are checked.
        Dim stubs As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
        MainForm.MB_ADD_TARGET.PerformClick()
        Targets()(1).SetTargetText("Scans", Folder, "JPG")

        Targets()(0).DirTile.PerformClick()
        ' Waiting for the first line before the second click keeps the lines in click order.
        WaitForLines(log, 1)
        Targets()(1).DirTile.PerformClick()
        Dim opened As String() = WaitForLines(log, 2)

        Assert.Equal({"explorer.exe: open " & Desktop, "explorer.exe: open " & Folder}, opened)
    End Sub

    ''' <summary>
    ''' Polls up to 100 times at 100 ms and returns whatever matching lines it has, so a timeout
    ''' shows as a failed comparison.
    ''' </summary>
    Private Function WaitForLines(log As String, count As Integer) As String()
        Dim lines As String() = {}
        For tries As Integer = 1 To 100
            If IO.File.Exists(log) Then lines = IO.File.ReadAllLines(log).Where(Function(l) l.StartsWith("explorer.exe: open ")).ToArray()
            If lines.Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return lines
    End Function

    <Fact>
    Public Sub FileCountsShowTheFilesInEachTargetFolder()
        Dim scans As String = IO.Path.Combine(Folder, "Scans")
        IO.Directory.CreateDirectory(IO.Path.Combine(scans, "sub"))
        ' Scans holds a.jpg, b.pdf and sub/c.jpg and must show 2, so only top-level files count,
        ' of any type; the Desktop with d.png shows 1, and the empty folder hides its counter.
        For Each name As String In {"a.jpg", "b.pdf", "sub/c.jpg"}
            IO.File.WriteAllText(IO.Path.Combine(scans, name), "")
        Next
        IO.File.WriteAllText(IO.Path.Combine(Desktop, "d.png"), "")
        MainForm.MB_ADD_TARGET.PerformClick()
        MainForm.MB_ADD_TARGET.PerformClick()
        Targets()(1).SetTargetText("Scans", scans, "JPG")
        Targets()(2).SetTargetText("Empty", IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Empty")).FullName, "JPG")

        MainForm.SaveTargetConfigControl1.SaveTargetControlList1.UpdateFileCounts()

        Assert.Equal({"1", "2"}, Targets().Take(2).Select(Function(t) t.ML_COUNTER.Text))
        Assert.Equal({True, True, False}, Targets().Select(Function(t) t.ML_COUNTER.Visible))
    End Sub

    <Fact>
    Public Sub TileRaisesNameClickAndDeleteOnItsEventObject()
        Dim tile As SaveTargetControl = Targets()(0)
        Dim events As New clsSaveTargetEvent
        Dim raised As New List(Of String)
        ' "t Is tile" becomes True or False in the recorded text, proving the tile passes itself.
        AddHandler events.TargetNameClicked, Sub(ByRef t As SaveTargetControl) raised.Add("name " & (t Is tile))
        AddHandler events.DeleteTarget, Sub(ByRef t As SaveTargetControl) raised.Add("delete " & (t Is tile))
        tile.SetEventObj(events)

        tile.NameTile.PerformClick()
        tile.EntferneZielToolStripMenuItem.PerformClick()

        Assert.Equal({"name True", "delete True"}, raised)
    End Sub

End Class

''' <summary>
''' Checks the main window right after start-up, and a start without the language folder, which must
''' load with no unhandled exception and an empty language list.
''' </summary>
Public Class StartTest
    Inherits MainFormTest

    <Fact>
    Public Sub MainWindowShowsOptionsOneDefaultTargetAndTheLanguages()
        Assert.True(MainForm.OptionsControlMain.Visible)
        Assert.True(MainForm.MB_SAVE_CONFIG.Visible)
        Assert.True(MainForm.MB_ADD_TARGET.Enabled)
        Dim target As SaveTargetControl = Assert.Single(Targets())
        Assert.Equal("Desktop", target.GetTargetName())
        Assert.Equal("", target.GetTargetPath())
        Assert.Equal("JPG", target.GetFileType())
        Assert.Equal(7, target.GetQuality())
        ' The entries are the two .lng files the base class writes, without extension; sorting
        ' keeps the check independent of listing order.
        Assert.Equal({"deutsch", "english"}, MainForm.MC_LANGUAGE.Items.Cast(Of String)().OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub FirstRunWithoutTheLanguageFolderLoadsWithAnEmptyList()
        IO.Directory.Delete(LanguageFolder, True)
        Dim failure As Exception = Nothing
        Dim record As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
        AddHandler Application.ThreadException, record
        Using form As New Form1()
            form.Show()
            RemoveHandler Application.ThreadException, record
            Assert.Null(failure)
            Assert.Empty(form.MC_LANGUAGE.Items)
        End Using
    End Sub

End Class

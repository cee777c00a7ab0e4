''' <summary>
''' Checks that the toggle caption changes before CheckedChanged fires, so handlers see On. After
''' switching to deutsch, checked shows Ein while Off remains, as that file lacks TOGGLE_OFF.
''' </summary>
Public Class ToggleTest
    Inherits MainFormTest

    <Fact>
    Public Sub CaptionFollowsStateAndLanguageBeforeCheckedChanged()
        Dim toggle As ToggleControl = MainForm.OptionsControlMain.TG_D_LED
        Dim captions As New List(Of String)
        AddHandler toggle.CheckedChanged, Sub() captions.Add(toggle.MetroLabel1.Text)
        Assert.Equal("Off", toggle.MetroLabel1.Text)

        toggle.Checked = True
        Assert.Equal({"On"}, captions)

        toggle.SetLngObj(New Telratro.ClsLanguage(IO.Path.Combine(LanguageFolder, "deutsch.lng")))
        Assert.Equal("Ein", toggle.MetroLabel1.Text)
        toggle.Checked = False
        toggle.Checked = True
        Assert.Equal({"On", "Off", "Ein"}, captions)
    End Sub

End Class

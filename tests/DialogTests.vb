''' <summary>
''' Drives the profile and About dialogs from the main window's menu items and checks them through
''' their default instances in My.Forms. Settings are read and written under the shared d8 key,
''' which the base class clears before each test.
''' </summary>
Public Class DialogTests
    Inherits FormTest

    <Fact>
    Public Sub ConfigureProfiles_LoadsSavedValuesAndOkSavesThem()
        SaveSetting(d8, "Options", "p1c", "7")
        Dim f = Main()
        f.oConfig.PerformClick()
        Dim c = Global.d8timer.My.MyProject.Forms.ProfileConfig
        Assert.True(c.Visible)
        Assert.True(c.TopMost)
        ' NumericUpDown values are Decimal, so the saved string "7" must come back as 7D.
        Assert.Equal(7D, c.p1c.Value)
        c.p2x.Value = 4
        c.buttonOK.PerformClick()
        ' OK writes the edited field and keeps the loaded one unchanged.
        Assert.Equal("4", GetSetting(d8, "Options", "p2x"))
        Assert.Equal("7", GetSetting(d8, "Options", "p1c"))
        Assert.True(c.IsDisposed)
    End Sub

    <Fact>
    Public Sub ConfigureProfiles_DefaultsResetAndCancelSavesNothing()
        SaveSetting(d8, "Options", "p1c", "7")
        Main().oConfig.PerformClick()
        Dim c = Global.d8timer.My.MyProject.Forms.ProfileConfig
        c.p2p.Value = 30
        c.buttonDefaults.PerformClick()
        ' Defaults replaces both the loaded 7 and the typed 30 with 9 and 8 on the form only.
        Assert.Equal(9D, c.p1c.Value)
        Assert.Equal(8D, c.p2p.Value)
        c.buttonCancel.PerformClick()
        Assert.Equal("7", GetSetting(d8, "Options", "p1c"))
        ' GetSetting returns an empty string for a key never saved, which shows that Cancel wrote
        ' nothing.
        Assert.Equal("", GetSetting(d8, "Options", "p2p"))
    End Sub

    <Fact>
    Public Sub About_ShowsLogoAndDescriptionAndWritesTheLicence()
        Main().oAbout.PerformClick()
        Dim a = Global.d8timer.My.MyProject.Forms.About
        Assert.True(a.Visible)
        Assert.Equal(48, a.LogoPictureBox.Image.Width)
        Assert.Contains("debate timer", a.TextBoxDescription.Text)
        Dim written = IO.Path.Combine(IO.Path.GetTempPath(), "d8timer license.txt")
        ' The file is deleted first so that the read below sees what the click wrote, not a file
        ' left from an earlier run.
        IO.File.Delete(written)
        Try
            a.License.PerformClick()
        Catch ex As ComponentModel.Win32Exception
            ' Mono's Process.Start refuses a file that is not executable; the file is written first.
        End Try
        ' The written file must match the license resource exactly.
        Assert.Equal(Global.d8timer.My.Resources.license, IO.File.ReadAllText(written))
        IO.File.Delete(written)
        a.OK.PerformClick()
        Assert.True(a.IsDisposed)
    End Sub
End Class

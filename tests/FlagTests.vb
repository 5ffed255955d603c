''' <summary>
''' Checks Form1's flag checks through FormDriver's helpers. The theory clicks each button after
''' putting a wrong or a two-character string in its box. It expects exactly one box titled "Uyarı",
''' the second player logging yanlis.mp3, and all three settings left as they were. The icon test
''' pumps for 1200 ms after changing settings so the form's periodic update has run. Since "hacked"
''' shows the active root icon but "Hacked" does not, the match is exact and case-sensitive, and an
''' empty value shows the passive one. The last test clicks each box on screen and expects only that
''' box to be emptied. Each test calls Settings.Reload so that unsaved changes do not leak into
''' later tests.
''' </summary>
Public Class FlagTests

    <Theory>
    <InlineData("Button1", "ReactorTextBox1", "not the flag")>
    <InlineData("Button1", "ReactorTextBox1", "ab")>
    <InlineData("Button2", "ReactorTextBox2", "not the flag")>
    <InlineData("Button2", "ReactorTextBox2", "ab")>
    Public Sub WrongOrShortFlagWarnsAndKeepsSettings(button As String, box As String, flag As String)
        Dim form = ShowForm()
        Try
            Settings.atomroot = "root before"
            Settings.atomuser = "user before"
            Settings.atomrootflag = "flag before"
            form.Controls.Find(box, True)(0).Text = flag
            Dim titles As String = Nothing
            Dim output = Run(Sub() CType(form.Controls.Find(button, True)(0), Button).PerformClick(), titles)
            Assert.Equal("Uyarı;", titles)
            Assert.Contains("AxWindowsMediaPlayer2: play songs/yanlis.mp3", output)
            Assert.Equal("root before", Settings.atomroot)
            Assert.Equal("user before", Settings.atomuser)
            Assert.Equal("flag before", Settings.atomrootflag)
        Finally
            form.Dispose()
            Settings.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub SolvedIconsFollowSettingsOnEachTick()
        Dim form = ShowForm()
        Try
            Settings.atomroot = "hacked"
            Settings.atomuser = "Hacked"
            Pump(1200)
            Assert.True(form.aktifroot.Visible)
            Assert.False(form.pasifroot.Visible)
            Assert.False(form.aktifuser.Visible)
            Assert.True(form.pasifuser.Visible)
            Settings.atomroot = ""
            Settings.atomuser = "hacked"
            Pump(1200)
            Assert.False(form.aktifroot.Visible)
            Assert.True(form.pasifroot.Visible)
            Assert.True(form.aktifuser.Visible)
            Assert.False(form.pasifuser.Visible)
        Finally
            form.Dispose()
            Settings.Reload()
        End Try
    End Sub

    <Fact>
    Public Sub ClickClearsFlagBoxes()
        Dim form = ShowForm()
        Try
            form.ReactorTextBox1.Text = "typed root"
            form.ReactorTextBox2.Text = "typed user"
            ClickOn(form.ReactorTextBox1)
            Assert.Equal("", form.ReactorTextBox1.Text)
            Assert.Equal("typed user", form.ReactorTextBox2.Text)
            ClickOn(form.ReactorTextBox2)
            Assert.Equal("", form.ReactorTextBox2.Text)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class

''' <summary>
''' Holds F7 for half a second through xdotool and counts the form's VisibleChanged events. Exactly
''' one change is expected while CheckBox1 is ticked and none otherwise. The TopMost test reads the
''' property right after setting CheckBox2, without pumping, so the change must be made at once by
''' the checkbox.
''' </summary>
Public Class HotkeyTests

    Private Shared Function VisibilityChangesWhileF7Held(hideTicked As Boolean) As Integer
        Dim form = ShowForm()
        Try
            form.CheckBox1.Checked = hideTicked
            Dim changes As Integer = 0
            AddHandler form.VisibleChanged, Sub() changes += 1
            Xdotool("keydown F7 sleep 0.5 keyup F7")
            Return changes
        Finally
            form.Dispose()
        End Try
    End Function

    <Fact>
    Public Sub F7TogglesVisibilityOnlyWhileHideIsTicked()
        ' Half a second spans several ticks; the held key still toggles only once.
        Assert.Equal(1, VisibilityChangesWhileF7Held(True))
        Assert.Equal(0, VisibilityChangesWhileF7Held(False))
    End Sub

    <Fact>
    Public Sub AlwaysOnTopSetsAndClearsTopMost()
        Dim form = ShowForm()
        Try
            form.CheckBox2.Checked = True
            Assert.True(form.TopMost)
            form.CheckBox2.Checked = False
            Assert.False(form.TopMost)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class

' Saves three settings to disk before showing the form. It then expects the ID box to hold the
' stub's 16-hex-digit processor ID followed by the machine name, and the three flag boxes to show
' the saved values. Finally the earlier values are put back and saved again, because Save keeps
' them beyond this test.
Imports System.Management

Public Class StartTests

    <Fact>
    Public Sub StartShowsIdAndSavedFlags()
        Dim saved = {Settings.atomroot, Settings.atomuser, Settings.atomrootflag}
        Settings.atomroot = "root text"
        Settings.atomuser = "user text"
        Settings.atomrootflag = "saved flag"
        Settings.Save()
        Dim form = ShowForm()
        Try
            Dim processorId = New ManagementClass("win32_processor").GetInstances()(0).Properties("processorID").Value
            Assert.Matches("^[0-9A-F]{16}$", processorId)
            Assert.Equal(processorId & Environment.MachineName, form.ReactorTextBox3.Text)
            Assert.Equal("saved flag", form.rootflagg.Text)
            Assert.Equal("root text", form.ReactorTextBox1.Text)
            Assert.Equal("user text", form.ReactorTextBox2.Text)
        Finally
            form.Dispose()
            Settings.atomroot = saved(0)
            Settings.atomuser = saved(1)
            Settings.atomrootflag = saved(2)
            Settings.Save()
        End Try
    End Sub
End Class

''' <summary>
''' The sound test runs everything inside one Run call and compares the whole list of output lines.
''' That checks each play and stop, their order, and that nothing else was logged, since the stub
''' player writes a line for each URL set and each stop. Bilgi must raise exactly one box, titled
''' "Nasıl Kullanılır?". The drag test presses on Yankı at Y 20 and at Y 48, on either side of a
''' 40-pixel title strip. It expects the first drag to move the form by (60, 40) and the second to
''' leave it there.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub SoundsPlayAndStopButtonStopsBothPlayers()
        Dim form = ShowForm()
        Try
            Dim titles As String = Nothing
            Dim output = Run(Sub()
                                 form.hazir.PerformClick()
                                 ClickOn(form.PictureBox6)
                                 ClickOn(form.PictureBox2)
                                 form.Button4.PerformClick()
                             End Sub, titles)
            Assert.Equal({"AxWindowsMediaPlayer2: play songs/thanks.mp3",
                          "AxWindowsMediaPlayer1: play songs/atom.mp3",
                          "AxWindowsMediaPlayer1: play songs/Quareto-TheHack .wav",
                          "AxWindowsMediaPlayer1: stop",
                          "AxWindowsMediaPlayer2: stop"}, output.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub InformationButtonShowsHowToUse()
        Dim form = ShowForm()
        Try
            Dim titles As String = Nothing
            Run(Sub() form.Bilgi.PerformClick(), titles)
            Assert.Equal("Nasıl Kullanılır?;", titles)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DraggingTitleStripMovesWindowAndBodyDoesNot()
        Dim form = ShowForm()
        Try
            Dim start = form.Location
            Dim title = form.Yankı.PointToScreen(New Drawing.Point(100, 20))
            Xdotool("mousemove " & title.X & " " & title.Y & " mousedown 1 mousemove " & title.X + 60 & " " & title.Y + 40 & " mouseup 1")
            Assert.Equal(New Drawing.Point(start.X + 60, start.Y + 40), form.Location)
            Dim body = form.Yankı.PointToScreen(New Drawing.Point(300, 48))
            Xdotool("mousemove " & body.X & " " & body.Y & " mousedown 1 mousemove " & body.X + 60 & " " & body.Y + 40 & " mouseup 1")
            Assert.Equal(New Drawing.Point(start.X + 60, start.Y + 40), form.Location)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class

' Checks flags typed into two text boxes by hashing each with MD5 and comparing the hex digest
' with a fixed digest. On a match it records success in application settings, so the result
' survives restarts. Form1_Load fills the boxes from those settings, and the atom timer keeps
' reading the same settings to show the active or passive indicator for each flag. A second timer,
' enabled from a check box, polls F7 to hide and show the window. Two embedded media players give
' audio feedback, and several buttons open web pages.
Imports System.Text
Imports System.Management
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Runtime.InteropServices

Public Class Form1

    ''' <summary>
    ''' Toggles between 0 and 1 across clicks on PictureBox2, choosing whether the next click plays
    ''' audio or opens a page.
    ''' </summary>
    Dim soundPlayed As Integer = 0
    Dim b As Integer = 0
    Dim c As Integer = 0
    Dim d As Integer
    Private Const MouseEVENT_LEFTDOWN = &H2
    Private Const MouseEVENT_LEFTUP = &H4
    Private Const MouseEVENT_RIGHTDOWN = &H8
    Private Const MouseEVENT_RIGHTUP = &H10
    ''' <summary>
    ''' Caches the first processor ID read by GetHWID; it starts as Nothing, which VB's = operator
    ''' treats as equal to "".
    ''' </summary>
    Private cpuInfo As String
    ''' <summary>
    ''' Key state seen on the previous gizle tick, so only the change from up to down acts.
    ''' </summary>
    Private f7WasDown As Boolean

    Public Declare Sub mouse_event Lib "user32" (ByVal dwFlags As Long, ByVal dx As Long, ByVal dy As Long, ByVal cButtons As Long, ByVal dwExtraInfo As Long)
    Public Declare Function GetAsyncKeyState Lib "user32.dll" (ByVal vKey As Integer) As UShort

    ''' <summary>
    ''' Queries WMI for processor instances and stores the first processor ID; once cpuInfo holds a
    ''' value, later calls skip the assignment and return the cached string.
    ''' </summary>
    Public Function GetHWID()
        Dim mc As New ManagementClass("win32_processor")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        For Each mo As ManagementObject In moc
            If cpuInfo = "" Then
                cpuInfo = mo.Properties("processorID").Value.ToString()
                Exit For
            End If
        Next
        Return cpuInfo
    End Function
    ''' <summary>
    ''' Produces a 32-character lowercase hex MD5 digest of the ASCII bytes of the input; characters
    ''' outside ASCII become '?' before hashing, so different non-ASCII inputs can give the same
    ''' digest.
    ''' </summary>
    Public Function MDhash(ByVal password As String)
        Dim md5 As MD5 = New MD5CryptoServiceProvider()
        'String pasword adını Bytes arrauye convert eder
        Dim data As Byte() = md5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(password))
        Dim sb As New Text.StringBuilder
        'data.length kadar döngü çalışır.
        For i As Integer = 0 To data.Length - 1
            ' "x2" writes each byte as two lowercase hex digits and pads small values, e.g. 10
            ' becomes "0a" and 255 becomes "ff".
            sb.Append(data(i).ToString("x2"))
        Next
        Return sb.ToString
    End Function

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AxWindowsMediaPlayer1.settings.volume = 100
        AxWindowsMediaPlayer2.settings.volume = 100
        ' Shows the processor ID followed directly by the machine name, with no separator.
        ReactorTextBox3.Text = GetHWID() + My.Computer.Name 'Set TextBox3 to hwid
        rootflagg.Text = My.Settings.atomrootflag
        ' ReactorTextBox1 and ReactorTextBox2 receive the stored status strings, not the flags, so
        ' after a solve they show "hacked"; only rootflagg shows a saved flag.
        ReactorTextBox1.Text = My.Settings.atomroot
        ReactorTextBox2.Text = My.Settings.atomuser
        rootflagg.Text = My.Settings.atomrootflag
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' gizle runs only while this box is checked, so F7 hiding works only after opting in.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            gizle.Enabled = True
        Else
            gizle.Enabled = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub

    Private Sub hazir_Click(sender As Object, e As EventArgs) Handles hazir.Click
        AxWindowsMediaPlayer2.URL = "songs/thanks.mp3"
    End Sub

    Private Sub Bilgi_Click(sender As Object, e As EventArgs) Handles Bilgi.Click
        MsgBox("Bu program ile ralberex tarafından yapılan ctf flaglerinin doğruluğunu test etmek ve çeşitli yarışmalar için yapılmıştır.Made by Ralberex.", MsgBoxStyle.Information, "Nasıl Kullanılır?")
    End Sub

    Private Sub iletisim_Click(sender As Object, e As EventArgs) Handles iletisim.Click
        Process.Start("https://author.example/") 'Site açar
        AxWindowsMediaPlayer2.URL = "songs/thanks.mp3"
        MsgBox("Hello my name is pritavik nick name is ralberex.I am an engineer who specializes in information security and penetration testing.I am making these ctf machines for you. Good hacks O7", MsgBoxStyle.Information, "Who Am I?")
    End Sub

    Private Sub gizle_Tick(sender As Object, e As EventArgs) Handles gizle.Tick
        ' The timer polls the key rather than handling a key event, so F7 works while the form is
        ' hidden. Only the tick that first sees the key down toggles visibility.
        Dim f7Down As Boolean = (GetAsyncKeyState(Keys.F7) And &H8000) <> 0
        If f7Down AndAlso Not f7WasDown Then
            If Me.Visible Then
                Me.Visible = False
            Else
                Me.Visible = True
            End If
        End If
        ' Without storing the state, holding F7 across several ticks would flip visibility on
        ' every tick.
        f7WasDown = f7Down
    End Sub

    Private Sub temel_Tick(sender As Object, e As EventArgs) Handles temel.Tick

    End Sub

    Private Sub süreler_Tick(sender As Object, e As EventArgs) Handles süreler.Tick

    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Private Sub TabPage5_Click(sender As Object, e As EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub TabPage6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label91_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Mirrors the two settings onto paired indicators on each tick, so changes saved by the flag
    ''' buttons appear without reopening the form; any value other than "hacked", including an empty
    ''' one, shows the passive indicator.
    ''' </summary>
    Private Sub atom_Tick(sender As Object, e As EventArgs) Handles atom.Tick

        If My.Settings.atomroot = "hacked" Then
            aktifroot.Visible = True
            pasifroot.Visible = False
        Else
            aktifroot.Visible = False
            pasifroot.Visible = True
        End If
        If My.Settings.atomuser = "hacked" Then
            aktifuser.Visible = True
            pasifuser.Visible = False
        Else
            aktifuser.Visible = False
            pasifuser.Visible = True
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

    End Sub

    ''' <summary>
    ''' Clicking clears the box, wiping a restored status value before a new flag is typed.
    ''' </summary>
    Private Sub ReactorTextBox1_Click(sender As Object, e As EventArgs) Handles ReactorTextBox1.Click
        ReactorTextBox1.Text = ""
    End Sub

    Private Sub ReactorTextBox2_Click(sender As Object, e As EventArgs) Handles ReactorTextBox2.Click
        ReactorTextBox2.Text = ""
    End Sub

    ''' <summary>
    ''' Stops both players, silencing both feedback sounds and background tracks.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        AxWindowsMediaPlayer2.Ctlcontrols.stop()
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        AxWindowsMediaPlayer1.URL = "songs/atom.mp3"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim root As String = "32647dc830ac4d290b9bfd71ebecaaba"

        Dim hashed As String = MDhash(ReactorTextBox1.Text)
        ' InStr returns the 1-based position of root in hashed, or 0; both strings are 32 hex
        ' characters, so the result is 1 only when the digests match exactly, and VB treats any
        ' nonzero value as True in the If below.
        Dim result = InStr(hashed, root)


        ' Inputs shorter than three characters are rejected here, even though their hash was
        ' already computed above.
        If ReactorTextBox1.Text.Length >= 3 Then
            If result Then
                AxWindowsMediaPlayer2.URL = "songs/dogru.mp3"
                MsgBox("Flag True", MsgBoxStyle.Information, "Bilgi")
                ' Save persists the flag text and the "hacked" marker; Form1_Load reads them back
                ' on the next start, and atom_Tick turns the marker into the active indicator.
                My.Settings.atomrootflag = ReactorTextBox1.Text
                My.Settings.atomroot = "hacked"
                My.Settings.Save()
                Try

                Catch ex As Exception

                End Try
                Exit Sub
            Else
                AxWindowsMediaPlayer2.URL = "songs/yanlis.mp3"
                MsgBox("Wrong Flag Code", MsgBoxStyle.Critical, "Uyarı")
                Exit Sub
            End If
        Else
            AxWindowsMediaPlayer2.URL = "songs/yanlis.mp3"
            MsgBox("Wrong Flag Code", MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Runs the same check as Button1_Click against the user digest; on success only the "hacked"
    ''' marker is saved, not the flag text.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim userflag As String = "68a6146a0fbc6465a195d028a3a1c0f6"
        Dim hashed As String = MDhash(ReactorTextBox2.Text)
        Dim result_user = InStr(hashed, userflag)
        If ReactorTextBox2.Text.Length >= 3 Then
            If result_user Then
                AxWindowsMediaPlayer2.URL = "songs/dogru.mp3"
                MsgBox("Flag True", MsgBoxStyle.Information, "Bilgi")
                My.Settings.atomuser = "hacked"
                My.Settings.Save()
                Try

                Catch ex As Exception

                End Try
                Exit Sub
            Else
                AxWindowsMediaPlayer2.URL = "songs/yanlis.mp3"
                MsgBox("Wrong Flag Code", MsgBoxStyle.Critical, "Uyarı")
                Exit Sub
            End If
        Else
            AxWindowsMediaPlayer2.URL = "songs/yanlis.mp3"
            MsgBox("Wrong Flag Code", MsgBoxStyle.Critical, "Uyarı")
            Exit Sub
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Process.Start("https://downloads.example/machines")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Process.Start("https://code.example/author")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Process.Start("https://author.example/")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("https://code.example/author")
    End Sub

    ''' <summary>
    ''' First click plays the bundled track and sets soundPlayed to 1; the next opens a web page in
    ''' the default browser and resets it to 0.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If soundPlayed = 1 Then
            Process.Start("https://www.youtube.com/watch?v=seXu5Q9v9Ys&t=79s")
            soundPlayed = 0
        Else

            AxWindowsMediaPlayer1.URL = "songs/Quareto-TheHack .wav"
            soundPlayed = 1
        End If
    End Sub
End Class

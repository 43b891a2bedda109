''' <summary>
''' Restores three check boxes from string settings when the form loads and writes them back when it
''' closes, while driving music playback through BassMod. Setup runs init, then loads "Music.mod"
''' from the executable's folder, then plays. The button checks the playing state to choose stop or
''' play. Closing stops and frees the music before freeing the library, reversing setup.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the exact string "True" checks a box, so blank or any other stored value leaves it
        ' unchecked; Boolean.ToString on close writes "True" or "False" to match.
        CheckBox1.Checked = (My.Settings.Checkbox1 = "True")
        CheckBox2.Checked = (My.Settings.Checkbox2 = "True")
        CheckBox3.Checked = (My.Settings.Checkbox3 = "True")
        BassMod.InitBass(-1, 44100, BassMod.BASSInit.None)
        BassMod.LoadMusic(0, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Music.mod"), 0, 0, 0)
        BassMod.PlayMusic()
    End Sub

    Private Sub MusicButton_Click(sender As Object, e As EventArgs) Handles MusicButton.Click
        If BassMod.IsMusicActive() = BassMod.StateOn Then
            BassMod.StopMusic()
        Else
            BassMod.PlayMusic()
        End If
    End Sub

    Private Sub MainForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.Checkbox1 = CheckBox1.Checked.ToString()
        My.Settings.Checkbox2 = CheckBox2.Checked.ToString()
        My.Settings.Checkbox3 = CheckBox3.Checked.ToString()
        BassMod.StopMusic()
        BassMod.FreeMusic()
        BassMod.FreeBass()
    End Sub
End Class

''' <summary>
''' Tests startup, setting persistence and music control on MainForm. A private subclass of the
''' application class reaches its protected form-creation step. The settings test blanks the stored
''' values, changes two boxes on one form and expects a second form to restore them. The music test
''' checks BassMod's state after each button click and after closing.
''' </summary>
Public Class MainFormTests

    Private Class Program
        Inherits Global.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass calls it and then returns the MainForm
        ''' property that call assigns.
        ''' </summary>
        Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub StartupCreatesTheMainFormWithItsPicture()
        Dim form = New Program().CreatedMainForm()
        Assert.IsType(Of MainForm)(form)
        Assert.NotNull(DirectCast(form, MainForm).PictureBox1.Image)
        form.Dispose()
    End Sub

    <Fact>
    Sub OptionsAreRememberedForTheNextForm()
        ' Blank values start every box unchecked, since only "True" checks one.
        Global.My.Settings.Checkbox1 = ""
        Global.My.Settings.Checkbox2 = ""
        Global.My.Settings.Checkbox3 = ""
        Dim first As New MainForm()
        first.Show()
        Assert.False(first.CheckBox1.Checked Or first.CheckBox2.Checked Or first.CheckBox3.Checked)
        first.CheckBox1.Checked = True
        first.CheckBox3.Checked = True
        ' Closing raises FormClosed, which saves the states the second form reads on load.
        first.Close()
        Dim second As New MainForm()
        second.Show()
        Assert.Equal({True, False, True}, {second.CheckBox1.Checked, second.CheckBox2.Checked, second.CheckBox3.Checked})
        second.Close()
    End Sub

    <Fact>
    Sub MusicPlaysAndTheButtonSwitchesItUntilTheFormCloses()
        Dim form As New MainForm()
        form.Show()
        Assert.Equal(BassMod.StateOn, BassMod.IsMusicActive())
        form.MusicButton.PerformClick()
        Assert.Equal(BassMod.StateOff, BassMod.IsMusicActive())
        form.MusicButton.PerformClick()
        Assert.Equal(BassMod.StateOn, BassMod.IsMusicActive())
        form.Close()
        ' FormClosed stops the music, so the state reads off afterwards.
        Assert.Equal(BassMod.StateOff, BassMod.IsMusicActive())
    End Sub
End Class

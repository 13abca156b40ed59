' Each job of the form, driven through the form's own controls and event handlers, on a WAV file
' that the test writes.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test and calls Dispose after it, so every
    ''' test gets its own form and temporary file.
    ''' </summary>
    Private ReadOnly form As New Form1
    Private ReadOnly wav As String = IO.Path.GetTempFileName()

    Public Sub New()
        ' Ten seconds of silence.
        Using writer As New NAudio.Wave.WaveFileWriter(wav, New NAudio.Wave.WaveFormat(8000, 16, 1))
            ' At 8000 samples a second, 16 bits and one channel, a second takes 16000 bytes, so
            ' 160000 zero bytes give the file a length of exactly 10 seconds.
            writer.Write(New Byte(159999) {}, 0, 160000)
        End Using
        ' Showing the form runs its Load event and creates its controls' handles before any test
        ' drives them.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        IO.File.Delete(wav)
    End Sub

    ' Raises an event of a control, timer or dialog the way Windows Forms does, through its
    ' protected On... method.
    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        ' GetMethod with Instance and NonPublic also finds protected methods inherited from
        ' Control, Timer or FileDialog. When e is omitted, the method gets EventArgs.Empty.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ' File > Open, as the dialog hands the chosen file on.
    Private Sub Open()
        form.OpenFileDialog1.FileName = wav
        ' The dialog is never shown. Raising FileOk with a CancelEventArgs whose Cancel is False
        ' runs the form's handler as if the user had picked the file.
        Raise(form.OpenFileDialog1, "OnFileOk", New CancelEventArgs)
    End Sub

    ' Plays past the loop end and lets the loop timer tick.
    Private Sub PassLoopEnd()
        ' For example, a To of 5 puts the player at 5.5 seconds before the tick.
        form.MP.Ctlcontrols.currentPosition = CDbl(form.TxtTo.Text) + 0.5
        Raise(form.LoopTmr, "OnTick")
    End Sub

    <Fact>
    Public Sub StartShowsTheMainFormAtFullSpeedAndVolume()
        Dim app As New My.MyApplication
        ' The VB application framework creates its main form the same way at start-up. MainForm is
        ' protected, so it is read by reflection.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form1 = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        main.Show()
        Assert.Equal("RewindRewind", main.Text)
        Assert.Equal("100", main.lblPercentmanual.Text)
        Assert.Equal(100, main.TrkSpeed.TrackBarElement.Value)
        Assert.Equal(100, main.TrkVolume.TrackBarElement.Value)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub OpenPlaysTheFileAtTheSliderVolumeAndTheTimerFollowsIt()
        ' The slider is set before the file opens, so the volume of 40 can only come from the form
        ' reading the slider when it opens the file.
        form.TrkVolume.TrackBarElement.Value = 40
        Open()
        Assert.Equal(3, form.MP.playState)
        Assert.Equal(40, form.MP.settings.volume)
        Assert.True(form.PositionTmr.Enabled)
        form.MP.Ctlcontrols.currentPosition = 4
        Raise(form.PositionTmr, "OnTick")
        ' After one tick, the bars' maximum is the 10-second length and the position bar shows the
        ' player's 4 seconds.
        Assert.Equal(10, form.MPPositionTrack.TrackBarElement.Maximum)
        Assert.Equal(4, form.MPPositionTrack.TrackBarElement.Value)
        Assert.Equal(10, form.TrkFrom.TrackBarElement.Maximum)
        Assert.Equal(10, form.TrkTo.TrackBarElement.Maximum)
    End Sub

    <Fact>
    Public Sub PlayAndPausePicturesSwapAndFollowThePlayer()
        Open()
        Raise(form.PictureBox2, "OnClick")
        Assert.Equal(2, form.MP.playState)
        Assert.True(form.PictureBox1.Visible)
        Assert.False(form.PictureBox2.Visible)
        Raise(form.PictureBox1, "OnClick")
        Assert.Equal(3, form.MP.playState)
        Assert.True(form.PictureBox2.Visible)
        ' The player is paused behind the form's back, so only the position timer's tick can bring
        ' the pictures back in line with playState 3 to 2.
        form.MP.Ctlcontrols.pause()
        Raise(form.PositionTmr, "OnTick")
        Assert.True(form.PictureBox1.Visible)
        Assert.False(form.PictureBox2.Visible)
    End Sub

    <Fact>
    Public Sub PositionBarSeeks()
        Open()
        ' The tick first sizes the position bar to the file's length, as the test above shows.
        Raise(form.PositionTmr, "OnTick")
        form.MPPositionTrack.TrackBarElement.Value = 6
        Raise(form.MPPositionTrack, "OnClick")
        ' The player keeps playing after the seek, so its position may have moved on a little past
        ' 6.
        Assert.InRange(form.MP.Ctlcontrols.currentPosition, 6, 6.5)
    End Sub

    <Fact>
    Public Sub VolumeBarSetsTheVolume()
        Open()
        form.TrkVolume.TrackBarElement.Value = 30
        Raise(form.TrkVolume, "OnClick")
        Assert.Equal(30, form.MP.settings.volume)
    End Sub

    <Fact>
    Public Sub ManualSpeedPlaysAtTheSliderPercentUntilTurnedOff()
        Open()
        form.ChkSpdEn.Checked = True
        form.TrkSpeed.TrackBarElement.Value = 150
        Raise(form.TrkSpeed, "OnClick")
        Assert.Equal("150", form.lblPercentmanual.Text)
        Assert.True(form.Timer1.Enabled)
        Raise(form.Timer1, "OnTick")
        ' The rate reaches the player only on Timer1's tick: 150 percent gives a rate of 1.5.
        Assert.Equal(1.5, form.MP.settings.rate)
        form.ChkSpdEn.Checked = False
        Assert.False(form.Timer1.Enabled)
        Assert.Equal(1, form.MP.settings.rate)
    End Sub

    <Fact>
    Public Sub ManualSpeedTurnedOnWhileTheTrainerIsOnTakesOver()
        Open()
        form.ChkAutoEn.Checked = True
        form.TrkSpeed.TrackBarElement.Value = 120
        Raise(form.TrkSpeed, "OnClick")
        ' Turning manual speed on unchecks the trainer, and the 120 already on the slider then
        ' gives a rate of 1.2.
        form.ChkSpdEn.Checked = True
        Assert.False(form.ChkAutoEn.Checked)
        Assert.True(form.Timer1.Enabled)
        Raise(form.Timer1, "OnTick")
        Assert.Equal(1.2, form.MP.settings.rate)
    End Sub

    <Fact>
    Public Sub LoopJumpsBackToFromOncePastTo()
        Open()
        form.TxtSpSpeed.Text = "" ' the trainer's final speed, which manual practice leaves empty
        Raise(form.PositionTmr, "OnTick")
        form.TrkFrom.TrackBarElement.Value = 2
        Raise(form.TrkFrom, "OnClick")
        Assert.Equal("2", form.txtFrom.Text)
        form.MP.Ctlcontrols.currentPosition = 5
        Raise(form.BtnLoopEndSet, "OnClick")
        Assert.Equal(5, form.TrkTo.TrackBarElement.Value)
        ' To takes the player's position, which has run on slightly past 5, while the To slider
        ' shows the whole 5.
        Assert.InRange(CDbl(form.TxtTo.Text), 5, 5.5)
        form.ChkLoop.Checked = True
        Assert.True(form.LoopTmr.Enabled)
        form.MP.Ctlcontrols.currentPosition = 3
        Raise(form.LoopTmr, "OnTick")
        ' A position inside From to To is left alone by the loop tick.
        Assert.InRange(form.MP.Ctlcontrols.currentPosition, 3, 3.5)
        PassLoopEnd()
        Assert.InRange(form.MP.Ctlcontrols.currentPosition, 2, 2.5)
        ' While the user retypes From or To, playback goes on.
        form.txtFrom.Text = ""
        PassLoopEnd()
        ' With From empty, passing the end no longer jumps back. The player stays near 5.5, and
        ' the tick throws nothing.
        Assert.InRange(form.MP.Ctlcontrols.currentPosition, 5.5, 6)
        form.TxtTo.Text = ""
        Raise(form.LoopTmr, "OnTick")
        Assert.InRange(form.MP.Ctlcontrols.currentPosition, 5.5, 6)
    End Sub

    <Fact>
    Public Sub TrainerRaisesTheSpeedEveryLoopsUpToTheFinalSpeedThenStartsOver()
        Open()
        form.TxtSpSpeed.Text = "90"
        form.TxtPctInc.Text = "10"
        form.TxtTo.Text = "5"
        form.ChkLoop.Checked = True
        form.ChkSpdEn.Checked = True
        form.ChkAutoEn.Checked = True
        ' Turning the trainer on unchecks manual speed but leaves Timer1 running for the trainer.
        Assert.False(form.ChkSpdEn.Checked)
        Assert.True(form.Timer1.Enabled)
        Raise(form.Timer1, "OnTick")
        ' The trainer starts at 75 percent.
        Assert.Equal(0.75, form.MP.settings.rate)
        PassLoopEnd()
        ' After the first pass it still holds 75. The second pass adds the 10 percent step to
        ' reach 85, and the third pass is capped at the final speed of 90 rather than 95. The
        ' fourth pass starts over at 75.
        Assert.Equal("75", form.lbltempspeed.Text)
        PassLoopEnd()
        Assert.Equal("85", form.lbltempspeed.Text)
        Raise(form.Timer1, "OnTick")
        ' Each new speed reaches the player only on the next Timer1 tick.
        Assert.Equal(0.85, form.MP.settings.rate)
        PassLoopEnd()
        Assert.Equal("90", form.lbltempspeed.Text)
        Raise(form.Timer1, "OnTick")
        Assert.Equal(0.9, form.MP.settings.rate)
        PassLoopEnd()
        Assert.Equal("75", form.lbltempspeed.Text)
        form.ChkAutoEn.Checked = False
        ' Turning the trainer off puts the player back to normal speed.
        Assert.Equal(1, form.MP.settings.rate)
    End Sub

    <Fact>
    Public Sub TrainerLeavesTheRateAloneUnderAFinalSpeedOf40()
        Open()
        form.TxtSpSpeed.Text = "30"
        form.ChkAutoEn.Checked = True
        Raise(form.Timer1, "OnTick")
        ' A final speed of 30, below 40, leaves the rate at 1 even on a tick.
        Assert.Equal(1, form.MP.settings.rate)
    End Sub

    <Fact>
    Public Sub ResetReturnsTheTrainerToTheStartSpeed()
        form.ChkAutoEn.Checked = True
        form.lbltempspeed.Text = "95"
        ' No file is open, so Reset works on the trainer's label alone and puts 95 back to the 75
        ' start speed.
        Raise(form.btnReset, "OnClick")
        Assert.Equal("75", form.lbltempspeed.Text)
    End Sub
End Class

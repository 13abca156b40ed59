Imports Nevron.UI.WinForm.Controls

Public Class Form1


    'Trackbar

    Private Sub NExplorerBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NExplorerBar1.Click

    End Sub
    Private Sub NGroupBoxEx1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NGroupBoxEx1.Click

    End Sub
    Private Sub MPPositionTrack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MPPositionTrack.Click


        MP.Ctlcontrols.currentPosition = MPPositionTrack.TrackBarElement.Value 'makes the media position change with this

    End Sub
    Private Sub PositionTmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PositionTmr.Tick
        ' PositionTmr ticks every 1000 ms. It starts only once a file is opened, so currentMedia
        ' is set by then.
        MPPositionTrack.TrackBarElement.Maximum = MP.currentMedia.duration 'Set the maximum and value to the length of the track and the current position
        MPPositionTrack.TrackBarElement.Value = MP.Ctlcontrols.currentPosition
        ' playState 3 is playing, 1 is stopped and 2 is paused in the Windows Media Player
        ' control.
        If MP.playState = 3 Then 'Checks if media is playing to set the values of the loop to 1-length of track
            TrkFrom.TrackBarElement.Maximum = MP.currentMedia.duration
            TrkTo.TrackBarElement.Maximum = MP.currentMedia.duration
        End If
       

        ' The play and pause icons are also synced here, so they follow state changes the buttons
        ' didn't cause.
        If MP.playState = 1 Or MP.playState = 2 Then 'Checks if media is stopped or paused, to set the button state 
            PictureBox2.Visible = False
            PictureBox1.Visible = True
        End If
        If MP.playState = 3 Then
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            End If


    End Sub

    'Form Load
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The manual speed, volume and trainer speed all start at 100.
        lblPercentmanual.Text = 100 'reset the manual speed to 100 percent
        TrkSpeed.TrackBarElement.Value = 100
        TrkVolume.TrackBarElement.Value = 100
        lbltempspeed.Text = TrkSpeed.TrackBarElement.Value
    End Sub

    Private Sub TrackSpeed_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    'Manual Speed Settings

    'Set the percent of speed for manual control
    Private Sub TrkSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrkSpeed.Click
        lblPercentmanual.Text = TrkSpeed.TrackBarElement.Value 'change the displayed %
        lbltempspeed.Text = TrkSpeed.TrackBarElement.Value 'Used to play the speed

    End Sub

    'Auto Speed Control
    Private Sub LoopTmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoopTmr.Tick
        ' LoopTmr ticks every 200 ms and runs only while looping is enabled, so the jump
        ' back happens up to 200 ms after the loop end.
        Dim tempcount As Double
        If ChkLoop.Checked = True Then 'Check if loop is enabled
            ' Positions are in seconds. The text in TxtTo and txtFrom is converted to Double
            ' implicitly, so non-numeric text throws here. While either is empty, as when the
            ' user is typing a new value, playback does not jump back.
            If TxtTo.Text <> "" AndAlso txtFrom.Text <> "" AndAlso MP.Ctlcontrols.currentPosition >= TxtTo.Text Then 'If the marker is after the end of the loop then go back to the start
                MP.Ctlcontrols.currentPosition = txtFrom.Text
                If ChkAutoEn.Checked Then

                    tempcount = lbltempspeed.Text
                    Dim lbltempcount2 As Double
                    ' lbltempcount is a hidden label that counts passes at the current speed.
                    ' txtxtimes sets how many passes are needed before a speed step.
                    lbltempcount2 = lbltempcount.Text 'read the number of loops played at the current speed

                    If lbltempcount2 >= txtxtimes.Text Then
                        ' The count restarts at 1, not 0.
                        lbltempcount2 = 1 'reset the loop count
                        lbltempcount.Text = 1
                        If tempcount < Val(TxtSpSpeed.Text) Then 'if the current temp speed is less than the final speed then increase the temp speed by the increment
                            ' The increment is applied only while the speed is below the final
                            ' speed, and the step stops at the final speed. tempcount keeps the speed
                            ' of the pass just played.
                            lbltempspeed.Text = Math.Min(tempcount + TxtPctInc.Text, Val(TxtSpSpeed.Text))
                        End If
                    Else
                        lbltempcount.Text = lbltempcount.Text + 1
                    End If


                End If

            End If
            ' tempcount only gets a value when playback has just jumped back to the loop start. On
            ' other ticks it stays 0, so no reset happens. The reset comes after a pass at the final
            ' speed. An empty final speed field reads as 0.
            If tempcount >= Val(TxtSpSpeed.Text) Then 'If the tempspeed has reached the final speed then go back to the start speed
                ' A final speed under 40 also leaves the trainer speed where it is.
                If Val(TxtSpSpeed.Text) >= 40 Then

                    lbltempspeed.Text = txtStSpeed.Text

                End If
            End If
        Else
        End If
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        MP.URL = OpenFileDialog1.FileName 'Sets the URL of the media player object to the selected file from the open dialog box
        ' The volume slider only applies on click, so its value is pushed when a file is opened.
        PositionTmr.Enabled = True 'Starts the position update timer
        MP.settings.volume = TrkVolume.TrackBarElement.Value
    End Sub

    Private Sub ChkSpdEn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ChkSpdEn.Checked Then ' set the update of the speed to timer1 so they can update hopefully independently of everything
            Timer1.Enabled = True
        Else 'if ther speed control is unchecked then set the speed to 1 and stop updating it
            Timer1.Enabled = False
            MP.settings.rate = 1
        End If

    End Sub

    Private Sub TrkFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrkFrom.Click
        txtFrom.Text = TrkFrom.TrackBarElement.Value 'Loop from position
    End Sub

    Private Sub TrkTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrkTo.Click
        TxtTo.Text = TrkTo.TrackBarElement.Value 'loop to position
    End Sub

    Private Sub BtnLoopStartSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoopStartSet.Click
        TrkFrom.TrackBarElement.Value = MP.Ctlcontrols.currentPosition 'sets the loop from marker to the current position
        txtFrom.Text = MP.Ctlcontrols.currentPosition
    End Sub

    Private Sub BtnLoopEndSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoopEndSet.Click
        TrkTo.TrackBarElement.Value = MP.Ctlcontrols.currentPosition 'sets the loop to marker to the current position
        TxtTo.Text = MP.Ctlcontrols.currentPosition
    End Sub

    Private Sub MP_CurrentMediaItemAvailable(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_CurrentMediaItemAvailableEvent) Handles MP.CurrentMediaItemAvailable

    End Sub

    Private Sub MP_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MP.Enter

    End Sub

    Private Sub ChkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLoop.CheckedChanged

        If ChkLoop.Checked Then
            LoopTmr.Enabled = True
        Else
            LoopTmr.Enabled = False
        End If

    End Sub

    Private Sub ChkAutoEn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAutoEn.CheckedChanged
        If ChkAutoEn.Checked Then 'turns off the manual speed and starts the trainer at the start speed
            ' Unchecking ChkSpdEn runs its handler, which turns Timer1 off and sets the rate to 1.
            ' Timer1 must be enabled after that line, or the trainer speed never reaches the
            ' player.
            ChkSpdEn.Checked = False
            lbltempspeed.Text = txtStSpeed.Text
            ' lbltempspeed is a hidden label that holds the trainer's current speed in percent.
            ' Timer1 reads it on each tick.
            Timer1.Enabled = True
        Else 'turning the trainer off returns to normal speed, as turning off manual speed does

            Timer1.Enabled = False
            MP.settings.rate = 1
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If ChkSpdEn.Checked Then
            ' TrkSpeed goes up to 200, so the manual rate ranges up to 2.0. For example, 150 gives
            ' 1.5.
            MP.settings.rate = CType(lblPercentmanual.Text, Double) / 100

        ElseIf ChkAutoEn.Checked = True Then
            ' A final speed under 40, or an empty one, leaves the rate unchanged while the trainer is on.
            If Val(TxtSpSpeed.Text) < 40 Then
            Else
                ' The percent becomes a rate, so a speed of 75 plays at 0.75.
                MP.settings.rate = CType(lbltempspeed.Text, Double) / 100 'If the Auto speed is checked then take the temp speed as the used value
            End If
        End If

    End Sub

    'Button controls for pause and play

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' play() is called only from stopped or paused. The icons swap in every case.
        If MP.playState = 1 Or MP.playState = 2 Then
            MP.Ctlcontrols.play() 'start playing the music
        End If
        PictureBox1.Visible = False
        PictureBox2.Visible = True
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If MP.playState = 3 Then
            MP.Ctlcontrols.pause() 'pause the music
        End If
        PictureBox2.Visible = False
        PictureBox1.Visible = True
    End Sub



    'Menu Bar
    Private Sub OpenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    'End Menu bar file opening

    Private Sub NCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSpdEn.CheckedChanged
        If ChkSpdEn.Checked Then ' set the update of the speed to timer1 so they can update hopefully independently of everything
            ChkAutoEn.Checked = False
            Timer1.Enabled = True
        Else 'if ther speed control is unchecked then set the speed to 1 and stop updating it
            Timer1.Enabled = False
            MP.settings.rate = 1
        End If
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub TxtPctInc_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles TxtPctInc.MaskInputRejected

    End Sub

    Private Sub TxtSpSpeed_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles TxtSpSpeed.MaskInputRejected

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub NExpander2_StateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NExpander2.StateChanged

    End Sub

    Private Sub txtStSpeed_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtStSpeed.MaskInputRejected

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub lblPercentmanual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPercentmanual.Click

    End Sub

    Private Sub NExpander3_StateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NExpander3.StateChanged

    End Sub

    Private Sub TrkVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrkVolume.Click
        MP.settings.volume = TrkVolume.TrackBarElement.Value
    End Sub

   
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Only the speed returns to the start speed. The pass count in lbltempcount is kept.
        lbltempspeed.Text = txtStSpeed.Text
    End Sub


End Class

''' <summary>
''' Plays internet radio streams in an embedded media player, chosen from a combo box, and shows a
''' matching logo. The Play handler sets the player's URL and logo, the Stop button and form closing
''' halt playback, and the slider sets volume. The logo box starts on the default image at load and
''' returns to it on Stop.
''' </summary>
Public Class Form1
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        ' Without a selection, the message shows and the sub carries on, but none of the later
        ' text tests match, so the player and logo stay as they were.
        If ComboBox1.SelectedItem = Nothing Then
            MessageBox.Show("Please select a station", "Select a station", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The tests are separate Ifs matched on the exact item text, so at most one matches; an
        ' item with no branch leaves the URL and logo unchanged. Setting the URL starts that
        ' stream when the player autostarts, which is its default.
        If ComboBox1.SelectedItem = "HITZ" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/amp_hitz/"
            image.Image = My.Resources.hitz
        End If
        If ComboBox1.SelectedItem = "THR Raaga" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_THRR"
            image.Image = My.Resources.thr
        End If
        ' Both of these stations use the same logo resource.
        If ComboBox1.SelectedItem = "THR Gegar" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_THRG"
            image.Image = My.Resources.thr
        End If
        If ComboBox1.SelectedItem = "ERA" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_ERA"
            image.Image = My.Resources.era
        End If
        If ComboBox1.SelectedItem = "SINAR" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_SINAR"
            image.Image = My.Resources.sinar
        End If
        If ComboBox1.SelectedItem = "MIX" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_MIX"
            image.Image = My.Resources.mix
        End If
        If ComboBox1.SelectedItem = "XFRESH" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_XFM"
            image.Image = My.Resources.xfresh
        End If
        If ComboBox1.SelectedItem = "MINNAL" Then
            MediaPlayer.URL = "http://bkj-station1.jaring.my/minnalfm"
            image.Image = My.Resources.minnal
        End If
        If ComboBox1.SelectedItem = "LITE" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_LITE"
            image.Image = My.Resources.lite
        End If
        If ComboBox1.SelectedItem = "TRAXX" Then
            MediaPlayer.URL = "http://bkj-station1.jaring.my/traxxfm"
            image.Image = My.Resources.traxx
        End If
        If ComboBox1.SelectedItem = "988" Then
            MediaPlayer.URL = "http://75.125.106.155:8000/"
            image.Image = My.Resources._988
        End If
        If ComboBox1.SelectedItem = "MY" Then
            MediaPlayer.URL = "mms://rs5.radiostreamer.com/AMP_MYFM"
            image.Image = My.Resources.my
        End If

        If ComboBox1.SelectedItem = "AI" Then
            MediaPlayer.URL = "http://bkj-station4.jaring.my/aifm"
            image.Image = My.Resources.ai
        End If
        If ComboBox1.SelectedItem = "FLY" Then
            MediaPlayer.URL = "http://rs9.radiostreamer.com:11000/"
            image.Image = My.Resources.fly
        End If

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The slider value is scaled by ten into the player's 0 to 100 volume range, so a value of
        ' 7 gives a volume of 70.
        MediaPlayer.settings.volume = (TrackBar1.Value) * 10
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' After stopping, the logo goes back to the default image shown at load.
        MediaPlayer.Ctlcontrols.stop()
        image.Image = My.Resources.main
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the stream when the window closes.
        MediaPlayer.Ctlcontrols.stop()

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        image.Image = My.Resources.main
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Opens the About form without blocking, so this form stays usable.
        About.Show()

    End Sub
End Class

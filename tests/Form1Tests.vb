''' <summary>
''' Drives Form1 through its controls and checks what a listener would see: the title, station list,
''' volume, stream URL, playing state and pictures. Each test shows the form's default instance,
''' then selects stations and clicks buttons. It reads the media player's URL, Playing and volume
''' afterwards. Pictures are compared by one pixel's colour. Disposing the form at the end lets
''' My.Forms hand the next test a fresh Form1.
''' </summary>
Public Class Form1Tests

    ' The placeholders are one flat colour each, so one pixel tells which picture is shown.
    Private Shared Function Colour(ByVal picture As Image) As Color
        ' The cast throws if the image is not a Bitmap; pixel (0, 0) is the top-left corner.
        Return CType(picture, Bitmap).GetPixel(0, 0)
    End Function

    Private Shared Function ShownForm1() As selnemex.Form1
        Dim form As selnemex.Form1 = selnemex.My.Forms.Form1
        ' Show raises Load, so setup done there has run before a test reads the controls.
        form.Show()
        Return form
    End Function

    Private Shared Sub Play(ByVal form As selnemex.Form1, ByVal station As String)
        form.ComboBox1.SelectedItem = station
        ' PerformClick only raises Click when the button can be selected, which needs the form
        ' shown.
        form.btnPlay.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsTitleBannerStationsAndVolume()
        Using form = ShownForm1()
            Assert.Equal("Valvoro Radio", form.Text)
            Assert.Equal(Colour(selnemex.My.Resources.main), Colour(form.image.Image))
            Assert.Equal(14, form.ComboBox1.Items.Count)
            Assert.Equal(7, form.TrackBar1.Value)
        End Using
    End Sub

    <Fact>
    Public Sub PlayStreamsTheChosenStationAndShowsItsLogo()
        Using form = ShownForm1()
            Play(form, "HITZ")
            Assert.Equal("mms://rs5.radiostreamer.com/amp_hitz/", form.MediaPlayer.URL)
            Assert.True(form.MediaPlayer.Playing)
            Assert.Equal(Colour(selnemex.My.Resources.hitz), Colour(form.image.Image))
            ' A second station replaces the URL without a stop in between.
            Play(form, "THR Gegar")
            Assert.Equal("mms://rs5.radiostreamer.com/AMP_THRG", form.MediaPlayer.URL)
        End Using
    End Sub

    <Fact>
    Public Sub PlayWithNoStationShowsTheErrorAndSetsNoUrl()
        Using form = ShownForm1()
            Dim title As String = Nothing
            ' A modal window would block PerformClick; this timer ticks inside its message loop,
            ' records the caption of the first other open form and closes it.
            Dim closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open IsNot form Then
                            title = open.Text
                            open.Close()
                            closer.Stop()
                            ' Closing changes OpenForms, so enumeration must not continue.
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            form.btnPlay.PerformClick()
            Assert.Equal("Select a station", title)
            Assert.Null(form.MediaPlayer.URL)
        End Using
    End Sub

    <Fact>
    Public Sub VolumeIsTheSliderTimesTen()
        Using form = ShownForm1()
            form.TrackBar1.Value = 4
            ' Setting Value does not raise Scroll, so the protected OnScroll is invoked as a drag
            ' would; 4 becomes volume 40.
            GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.TrackBar1, {EventArgs.Empty})
            Assert.Equal(40, form.MediaPlayer.settings.volume)
        End Using
    End Sub

    <Fact>
    Public Sub StopStopsThePlayerAndRestoresTheBanner()
        Using form = ShownForm1()
            Play(form, "ERA")
            form.Button1.PerformClick()
            Assert.False(form.MediaPlayer.Playing)
            Assert.Equal(Colour(selnemex.My.Resources.main), Colour(form.image.Image))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowStopsThePlayer()
        ' No Using here, because Close on a shown modeless form already disposes it.
        Dim form = ShownForm1()
        Play(form, "MIX")
        form.Close()
        Assert.False(form.MediaPlayer.Playing)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutWindow()
        Using form = ShownForm1()
            form.Button2.PerformClick()
            ' Single throws unless exactly one About window is open.
            Dim about = Application.OpenForms.OfType(Of selnemex.About)().Single()
            Assert.Equal(Colour(selnemex.My.Resources.about), Colour(about.BackgroundImage))
            about.Close()
        End Using
    End Sub
End Class

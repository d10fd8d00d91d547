''' <summary>
''' Checks the window as it opens and its view controls. Opening logs device 0 and loads the first
''' family and key C, with the middle 1 key at 60. Timer1 then fades the window in until it is fully
''' opaque. The opacity bar sets tenths of full opacity, and the help button opens a second window.
''' </summary>
<Collection("the form")>
Public Class StartTests

    <Fact>
    Public Sub StartLoadsTheFirstFamilyInCAndFadesIn()
        Using player As New Player()
            Dim form = player.Form
            Assert.Same(Global.MoQu.My.MyProject.Forms.Form1, form)
            Assert.Equal(New String() {"midiOutOpen 0"}, player.Received())
            Assert.Equal("Stand-in MIDI out", ForMusic.Caps.Label)
            ' -1 as a Short has all sixteen channel bits set.
            Assert.Equal(CShort(-1), ForMusic.Caps.ChannelMask)
            Assert.Equal("F1|钢琴", form.ComboBox1.Text)
            Assert.Equal("C", form.ComboBox2.Text)
            Assert.Equal(60, form.MNote)
            Assert.Equal(8, form.ComboBox3.Items.Count)
            Assert.Equal("1|大钢琴（声学钢琴） ", form.ComboBox3.Items(0))
            Assert.Equal(form.color2, form.Num15.ForeColor)
            Assert.Equal(form.color2, form.Num21.ForeColor)
            Assert.Equal(form.color1, form.Num22.ForeColor)
            Assert.True(form.Opacity < 1)

            Dim waited = Stopwatch.StartNew()
            ' Pumps messages so Timer1 can tick, and gives up after five seconds so that a stalled
            ' fade fails the check below instead of hanging.
            While form.Timer1.Enabled AndAlso waited.ElapsedMilliseconds < 5000
                Application.DoEvents()
            End While
            Assert.False(form.Timer1.Enabled)
            Assert.Equal(1.0, form.Opacity)
        End Using
    End Sub

    <Fact>
    Public Sub OpacityBarSetsTenthsAndTildeRestoresIt()
        Using player As New Player()
            Dim form = player.Form
            Player.Slide(form.HScrollBar2, 3)
            ' A bar value of 3 gives opacity 0.3, compared to two decimal places; tilde puts both
            ' the opacity and the bar back at full.
            Assert.Equal(0.3, form.Opacity, 2)

            player.Press(Keys.Oemtilde)
            Assert.Equal(1.0, form.Opacity)
            Assert.Equal(10, form.HScrollBar2.Value)

            Player.Raise(form.HScrollBar2, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal("按 ~ 键恢复", form.Label4.Text)
            Player.Raise(form.HScrollBar2, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal("窗体透明度:", form.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpButtonShowsTheHelpMessage()
        Using player As New Player()
            Dim caption As String = Nothing
            ' Ticks every 100 ms while PerformClick runs. It records the caption of the first open
            ' form other than the main one, then closes that form so the help window does not stay
            ' open.
            Dim closer As New Timer() With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open IsNot player.Form Then
                            caption = open.Text
                            closer.Stop()
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            player.Form.Button1.PerformClick()
            closer.Dispose()
            Assert.Equal("墨曲X 1.1帮助信息", caption)
        End Using
    End Sub

End Class

''' <summary>
''' Checks the toggle button for beep mode: turning it on locks the MIDI choices and volume bar and
''' retitles the window, and turning it off restores both.
''' </summary>
<Collection("the form")>
Public Class BeepTests

    <Fact>
    Public Sub BeepModeBeepsTheRowAndDegreeAndLocksTheMidiControls()
        Using player As New Player()
            Dim form = player.Form
            form.Button2.PerformClick()
            Assert.False(form.ComboBox1.Enabled Or form.ComboBox2.Enabled Or form.ComboBox3.Enabled Or form.HScrollBar1.Enabled)
            Assert.Equal("墨曲X 1.1 --Beep模式", form.Text)
            player.Received()

            ' NumPad1 is the middle row, degree 1, so Beepm(15) = 262. U with E held is row 3,
            ' degree 7, so Beepm(28) = 988. F3 beeps nothing and leaves the family choice alone.
            player.Tap(Keys.NumPad1)
            player.Press(Keys.E)
            player.Tap(Keys.U)
            player.Release(Keys.E)
            player.Tap(Keys.F3)
            Assert.Equal(New String() {"Beep 262 300", "Beep 988 300"}, player.Received())
            Assert.Equal(0, form.ComboBox1.SelectedIndex)

            form.Button2.PerformClick()
            Assert.True(form.ComboBox1.Enabled And form.ComboBox2.Enabled And form.ComboBox3.Enabled And form.HScrollBar1.Enabled)
            Assert.Equal("墨曲X 1.1", form.Text)
        End Using
    End Sub

End Class

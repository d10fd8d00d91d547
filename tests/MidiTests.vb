''' <summary>
''' Drives MIDI mode through key and control events and checks the short messages logged between
''' calls of Received, read as hex bytes velocity, note and status (80 note off, 90 note on, c0
''' program change). Each note key first silences the last note, and the octave keys shift it by 12
''' semitones per row. The family, voice, key and volume controls set what the next message carries.
''' Received is called first to drop what setup logged.
''' </summary>
<Collection("the form")>
Public Class MidiTests

    <Fact>
    Public Sub NoteKeySilencesThePreviousNoteAndSoundsOncePerPress()
        Using player As New Player()
            Dim form = player.Form
            player.Received()
            ' 7f3c80 is note off for 0x3c = 60 at velocity 127, then 643c90 is note on for 60 at
            ' velocity 100; a second press of a held key sends nothing.
            player.Press(Keys.NumPad1)
            Assert.Equal(New String() {"midiOutShortMsg 7f3c80", "midiOutShortMsg 643c90"}, player.Received())
            Assert.Equal(form.color3, form.Num15.ForeColor)
            player.Press(Keys.NumPad1)
            Assert.Empty(player.Received())
            player.Release(Keys.NumPad1)
            Assert.Equal(form.color2, form.Num15.ForeColor)

            ' OemComma is degree 2, so note on for 0x3e = 62 follows the note off for 60.
            player.Press(Keys.OemComma)
            Assert.Equal(New String() {"midiOutShortMsg 7f3c80", "midiOutShortMsg 643e90"}, player.Received())
        End Using
    End Sub

    <Fact>
    Public Sub RestSilencesTheLastNote()
        Using player As New Player()
            player.Tap(Keys.J)
            player.Received()
            ' J sounded 0x41 = 65, and Space and NumPad0 each send its note off again.
            player.Press(Keys.Space)
            Assert.Equal(New String() {"midiOutShortMsg 7f4180"}, player.Received())
            player.Press(Keys.NumPad0)
            Assert.Equal(New String() {"midiOutShortMsg 7f4180"}, player.Received())
        End Using
    End Sub

    ''' <summary>The note that the middle 1 key sends now.</summary>
    Private Shared Function NoteOfOne(ByVal player As Player) As String
        player.Received()
        player.Tap(Keys.NumPad1)
        ' Characters 18 and 19 of a line such as midiOutShortMsg 643c90 are the note byte in hex.
        Return player.Received().Last().Substring(18, 2)
    End Function

    <Fact>
    Public Sub OctaveKeysShiftAndFallBackToAKeyStillHeld()
        Using player As New Player()
            Dim form = player.Form
            player.Press(Keys.E)
            Assert.Equal(form.color2, form.Num22.ForeColor)
            Assert.Equal(form.color1, form.Num15.ForeColor)
            ' E adds 12 (0x48 = 72) and D takes away 12 (0x30 = 48); releasing D falls back to E,
            ' still held, rather than to the middle row.
            Assert.Equal("48", NoteOfOne(player))
            player.Press(Keys.D)
            Assert.Equal(form.color2, form.Dot8.ForeColor)
            Assert.Equal("30", NoteOfOne(player))
            player.Release(Keys.D)
            Assert.Equal("48", NoteOfOne(player))
            player.Release(Keys.E)
            Assert.Equal(form.color1, form.Num22.ForeColor)
            Assert.Equal(form.color2, form.Num15.ForeColor)
            Assert.Equal("3c", NoteOfOne(player))

            ' S and F are two rows out: 60 + 24 = 0x54 and 60 - 24 = 0x24.
            player.Press(Keys.S)
            Assert.Equal("54", NoteOfOne(player))
            player.Release(Keys.S)
            player.Press(Keys.F)
            Assert.Equal("24", NoteOfOne(player))
            Assert.Equal(form.color2, form.Num1.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub KeyChoiceMovesTheNote()
        Using player As New Player()
            ' Index 5 gives MNote 62, so the middle 1 key sends 0x3e.
            player.Form.ComboBox2.SelectedIndex = 5
            Assert.Equal(62, player.Form.MNote)
            Assert.Equal("3e", NoteOfOne(player))
        End Using
    End Sub

    <Fact>
    Public Sub VolumeBarSetsTheNextVelocity()
        Using player As New Player()
            Dim form = player.Form
            Player.Slide(form.HScrollBar1, 40)
            player.Received()
            player.Tap(Keys.NumPad1)
            Assert.Equal("midiOutShortMsg 283c90", player.Received().Last())
        End Using
    End Sub

    <Fact>
    Public Sub FamilyChoiceChangesProgramAndRefillsVoices()
        Using player As New Player()
            Dim form = player.Form
            player.Received()
            form.ComboBox1.SelectedIndex = 4
            ' Family index 4 sends program 0x20 = 32 and refills the voices; F3 then picks index 2
            ' and program 0x10 = 16, so each family starts at index times 8.
            Assert.Contains("midiOutShortMsg 0020c0", player.Received())
            Assert.Equal("1|大贝司（声学贝司） ", form.ComboBox3.Items(0))

            player.Tap(Keys.F3)
            Dim sent = player.Received()
            Assert.NotEmpty(sent)
            Assert.All(sent, Sub(line) Assert.Equal("midiOutShortMsg 0010c0", line))
            Assert.Equal(2, form.ComboBox1.SelectedIndex)
            Assert.Equal(8, form.ComboBox3.Items.Count)
            Assert.Equal("1|击杆风琴 ", form.ComboBox3.Items(0))
        End Using
    End Sub

    <Fact>
    Public Sub VoiceChoiceAddsItsIndexToTheFamilyStart()
        Using player As New Player()
            Dim form = player.Form
            player.Tap(Keys.F2)
            player.Received()
            ' Voice 3 of the F2 family is 8 + 3 = 0x0b. Key 2 picks voice index 1, so 0x09, and
            ' key 9 is past the eight voices and sends nothing.
            form.ComboBox3.SelectedIndex = 3
            Assert.Equal(New String() {"midiOutShortMsg 000bc0"}, player.Received())
            player.Tap(Keys.D2)
            Assert.Contains("midiOutShortMsg 0009c0", player.Received())
            Assert.Equal(1, form.ComboBox3.SelectedIndex)
            player.Tap(Keys.D9)
            Assert.Empty(player.Received())
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowClosesTheDevice()
        Using player As New Player()
            player.Received()
            player.Form.Close()
            Assert.Equal(New String() {"midiOutClose"}, player.Received())
        End Using
    End Sub

End Class

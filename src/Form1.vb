' Turns keystrokes into notes for a playable keyboard. The seven note keys (M , . J K L U or
' numpad 1–7) play a major scale, and the register keys E, D, S and F shift that scale while they
' are held. KeyDown plays each note either as a MIDI message through ForMusic or as a tone through
' forBeep, then recolors cells 1 to 35 of a display through UIset.setColor; KeyUp re-arms the key
' and restores the colors. The fields cc, ccpd, ccLine, NumK and KeyMe carry register and key
' state between the two handlers, and Form1_Load sets them before play begins. Combo boxes and
' scroll bars choose the instrument group, instrument, base note, volume and opacity.
Option Explicit On
Public Class Form1

    ''' <summary>
    ''' color1 marks an inactive register row, color2 the active row or a released key, and color3 a
    ''' note key being pressed.
    ''' </summary>
    Public color1 As Color = Color.FromArgb(255, 100, 197, 255)
    Public color2 As Color = Color.FromArgb(255, 163, 221, 43)
    Public color3 As Color = Color.FromArgb(255, 240, 179, 29)
    ''' <summary>
    ''' Held flags for E, D, S and F, in that order; KeyUp reads them to fall back to another
    ''' register key that is still down.
    ''' </summary>
    Public cc(3) As Boolean
    ''' <summary>
    ''' First display cell minus one for the current register row, so that note n lights cell
    ''' ccpd+n: 0 for F, 7 for D, 14 for the middle row, 21 for E and 28 for S.
    ''' </summary>
    Public ccpd As Integer
    ''' <summary>
    ''' One flag per note key, cleared on KeyDown and set again on KeyUp. Auto-repeated KeyDown
    ''' events from a held key therefore sound the note only once.
    ''' </summary>
    Public NumK(6) As Boolean

    Public MVolume As Integer
    Public MNote As Integer
    ''' <summary>
    ''' Octave shift of the active register, from -2 to 2. Each step moves the MIDI note by 12, and
    ''' it selects a block of seven entries in the beep table.
    ''' </summary>
    Public ccLine As Integer
    ''' <summary>
    ''' The last MIDI note sent. The rest key turns it off, and it is passed to Note_On with each
    ''' new note.
    ''' </summary>
    Public KeyMe As Integer
    ''' <summary>
    ''' Fade-in counter for Timer1, counted in hundredths of full opacity.
    ''' </summary>
    Public stime As Integer
    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click

    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ForMusic.MidiClose()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode

            ' Restores full opacity and moves the opacity scroll bar back to match it, since the
            ' bar's value is the opacity times 10.
            Case Keys.Oemtilde
                Me.Opacity = 1
                HScrollBar2.Value = 10
            ' Each register key marks itself held, moves ccpd and ccLine to its row, dims the
            ' middle row (cells 15–21), and highlights its own seven cells. For E those are cells
            ' 22–28.
            Case Keys.E
                cc(0) = True
                ccpd = 21
                ccLine = 1
                UIset.setColor("Num", 15, 7, color1)
                UIset.setColor("Dot", 22, 7, color2)
                UIset.setColor("Num", 22, 7, color2)


            Case Keys.D
                cc(1) = True
                ccpd = 7
                ccLine = -1
                UIset.setColor("Num", 15, 7, color1)
                UIset.setColor("Dot", 8, 7, color2)
                UIset.setColor("Num", 8, 7, color2)


            Case Keys.S
                cc(2) = True
                ccpd = 28
                ccLine = 2
                UIset.setColor("Num", 15, 7, color1)
                UIset.setColor("Dot", 29, 7, color2)
                UIset.setColor("Num", 29, 7, color2)


            Case Keys.F
                cc(3) = True
                ccpd = 0
                ccLine = -2
                UIset.setColor("Num", 15, 7, color1)
                UIset.setColor("Dot", 1, 7, color2)
                UIset.setColor("Num", 1, 7, color2)


            ' Raw MIDI short message with status 0x80 (note off, channel 0), KeyMe as the note
            ' byte and 127 as the velocity. With KeyMe = 60 it sends 0x7F3C80.
            Case Keys.Space, Keys.NumPad0
                ForMusic.midiOutShortMsg(ForMusic.hmo, (&H7F0000) + (KeyMe * &H100) + &H80)

            ' Scale degrees 1 to 7 map to semitone offsets 0, 2, 4, 5, 7, 9 and 11 above MNote
            ' plus 12 per ccLine. With MNote 60 and E held (ccLine 1), degree 5 gives 60 + 12 + 7
            ' = 79.
            Case Keys.M, Keys.NumPad1
                If NumK(0) Then

                    ' In beep mode the tone is looked up at index (ccLine+2)*BeepNote + degree.
                    ' With BeepNote 7 this spans 1 to 35. For example, the middle row with degree
                    ' 3 gives 2*7+3 = 17.
                    If pdBeep = True Then
                        forBeep.Beep(forBeep.Beepm((ccLine + 2) * BeepNote + 1), forBeep.Beeptime)
                    Else
                        ForMusic.Note_On(MNote + ccLine * 12 + 0, MVolume, KeyMe)
                        KeyMe = MNote + ccLine * 12 + 0
                    End If
                    UIset.setColor("Num", ccpd + 1, 1, color3)
                    ' The middle register recolors only its "Num" cells and leaves its "Dot" cells
                    ' unchanged.
                    If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 1, 1, color3)


                    NumK(0) = False
                End If

            Case Keys.OemComma, Keys.NumPad2
                If NumK(1) Then

                    If pdBeep = True Then
                        forBeep.Beep(forBeep.Beepm((ccLine + 2) * BeepNote + 2), forBeep.Beeptime)
                    Else
                        ForMusic.Note_On(MNote + ccLine * 12 + 2, MVolume, KeyMe)
                        KeyMe = MNote + ccLine * 12 + 2
                    End If
                    UIset.setColor("Num", ccpd + 2, 1, color3)
                    If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 2, 1, color3)


                    NumK(1) = False
                End If

            Case Keys.OemPeriod, Keys.NumPad3
                If NumK(2) Then

                    If pdBeep = True Then
                        forBeep.Beep(forBeep.Beepm((ccLine + 2) * BeepNote + 3), forBeep.Beeptime)
                    Else
                        ForMusic.Note_On(MNote + ccLine * 12 + 4, MVolume, KeyMe)
                        KeyMe = MNote + ccLine * 12 + 4
                    End If
                    UIset.setColor("Num", ccpd + 3, 1, color3)
                    If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 3, 1, color3)


                    NumK(2) = False
                End If

            Case Keys.J, Keys.NumPad4

                If NumK(3) Then

                    If pdBeep = True Then
                        forBeep.Beep(forBeep.Beepm((ccLine + 2) * BeepNote + 4), forBeep.Beeptime)
                    Else
                        ForMusic.Note_On(MNote + ccLine * 12 + 5, MVolume, KeyMe)
                        KeyMe = MNote + ccLine * 12 + 5
                    End If
                    UIset.setColor("Num", ccpd + 4, 1, color3)
                    If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 4, 1, color3)


                    NumK(3) = False
                End If


            Case Keys.K, Keys.NumPad5
                If NumK(4) Then

                    If pdBeep = True Then
                        forBeep.Beep(forBeep.Beepm((ccLine + 2) * BeepNote + 5), forBeep.Beeptime)
                    Else
                        ForMusic.Note_On(MNote + ccLine * 12 + 7, MVolume, KeyMe)
                        KeyMe = MNote + ccLine * 12 + 7
                    End If
                    UIset.setColor("Num", ccpd + 5, 1, color3)
                    If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 5, 1, color3)


                    NumK(4) = False
                End If

            Case Keys.L, Keys.NumPad6
                If NumK(5) Then

                    If pdBeep = True Then
                        forBeep.Beep(forBeep.Beepm((ccLine + 2) * BeepNote + 6), forBeep.Beeptime)
                    Else
                        ForMusic.Note_On(MNote + ccLine * 12 + 9, MVolume, KeyMe)
                        KeyMe = MNote + ccLine * 12 + 9
                    End If
                    UIset.setColor("Num", ccpd + 6, 1, color3)
                    If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 6, 1, color3)


                    NumK(5) = False
                End If

            Case Keys.U, Keys.NumPad7
                If NumK(6) Then

                    If pdBeep = True Then
                        forBeep.Beep(forBeep.Beepm((ccLine + 2) * BeepNote + 7), forBeep.Beeptime)
                    Else
                        ForMusic.Note_On(MNote + ccLine * 12 + 11, MVolume, KeyMe)
                        KeyMe = MNote + ccLine * 12 + 11
                    End If
                    UIset.setColor("Num", ccpd + 7, 1, color3)
                    If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 7, 1, color3)


                    NumK(6) = False
                End If


        End Select

    End Sub

    ''' <summary>
    ''' Releasing a register key returns its row to color1. If other register keys are still held,
    ''' they are checked in a fixed order and the last one found wins. For example, releasing E
    ''' while D and F are down leaves F's row active.
    ''' </summary>
    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode
            Case Keys.E
                cc(0) = False
                UIset.setColor("Dot", 22, 7, color1)
                UIset.setColor("Num", 22, 7, color1)

                If cc(1) Then
                    ccpd = 7
                    ccLine = -1

                End If
                If cc(2) Then
                    ccpd = 28
                    ccLine = 2

                End If
                If cc(3) Then
                    ccpd = 0
                    ccLine = -2

                End If

            Case Keys.D
                cc(1) = False
                UIset.setColor("Dot", 8, 7, color1)
                UIset.setColor("Num", 8, 7, color1)
                If cc(0) Then
                    ccpd = 21
                    ccLine = 1

                End If
                If cc(2) Then
                    ccpd = 28
                    ccLine = 2

                End If
                If cc(3) Then
                    ccpd = 0
                    ccLine = -2

                End If

            Case Keys.S
                cc(2) = False
                UIset.setColor("Dot", 29, 7, color1)
                UIset.setColor("Num", 29, 7, color1)
                If cc(0) Then
                    ccpd = 21
                    ccLine = 1

                End If
                If cc(1) Then
                    ccpd = 7
                    ccLine = -1

                End If
                If cc(3) Then
                    ccpd = 0
                    ccLine = -2

                End If
            Case Keys.F
                cc(3) = False
                UIset.setColor("Dot", 1, 7, color1)
                UIset.setColor("Num", 1, 7, color1)
                If cc(0) Then
                    ccpd = 21
                    ccLine = 1

                End If
                If cc(1) Then
                    ccpd = 7
                    ccLine = -1

                End If
                If cc(2) Then
                    ccpd = 28
                    ccLine = 2

                End If

            ' Re-arms the note key so that its next KeyDown sounds again, and returns its cell
            ' from color3 to color2.
            Case Keys.M, Keys.NumPad1
                NumK(0) = True
                UIset.setColor("Num", ccpd + 1, 1, color2)
                If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 1, 1, color2)


            Case Keys.OemComma, Keys.NumPad2
                NumK(1) = True
                UIset.setColor("Num", ccpd + 2, 1, color2)
                If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 2, 1, color2)


            Case Keys.OemPeriod, Keys.NumPad3
                NumK(2) = True
                UIset.setColor("Num", ccpd + 3, 1, color2)
                If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 3, 1, color2)


            Case Keys.J, Keys.NumPad4

                NumK(3) = True
                UIset.setColor("Num", ccpd + 4, 1, color2)
                If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 4, 1, color2)


            Case Keys.K, Keys.NumPad5
                NumK(4) = True
                UIset.setColor("Num", ccpd + 5, 1, color2)
                If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 5, 1, color2)


            Case Keys.L, Keys.NumPad6
                NumK(5) = True
                UIset.setColor("Num", ccpd + 6, 1, color2)
                If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 6, 1, color2)


            Case Keys.U, Keys.NumPad7
                NumK(6) = True
                UIset.setColor("Num", ccpd + 7, 1, color2)
                If ccpd <> 14 Then UIset.setColor("Dot", ccpd + 7, 1, color2)


            ' Other keys are passed to UIset.setYueQi as instrument shortcuts, but only while
            ' ComboBox1 is enabled, which means outside beep mode.
            Case Else
                If ComboBox1.Enabled = True Then
                    UIset.setYueQi(e.KeyCode)
                End If

        End Select
        ' Once no register key is held, the middle row is re-highlighted and the shift is reset to
        ' 0. The ccpd <> 14 test skips this when the middle row is already active.
        If (cc(0) Or cc(1) Or cc(2) Or cc(3)) = False And ccpd <> 14 Then
            UIset.setColor("Num", 15, 7, color2)
            ccpd = 14
            ccLine = 0
        End If

    End Sub

    Public pdBeep As Boolean
    Public BeepNote As Integer
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        stime = 0
        UIset.iYueQiNum = 0
        ' iYueQi holds the starting program number of each instrument group, so subtracting
        ' consecutive entries gives the group's size. If iYueQi(0) were 0 and iYueQi(1) were 8,
        ' group 0 would list 8 instruments.
        UIset.iYinSeNum = UIset.iYueQi(UIset.iYueQiNum + 1) - UIset.iYueQi(UIset.iYueQiNum)

        Me.MaximizeBox = False

        ComboBox1.Text = ComboBox1.Items(0).ToString
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList


        ComboBox2.Text = ComboBox2.Items(3).ToString
        ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList


        ComboBox3.Items.Clear()

        For i As Integer = 0 To (UIset.iYinSeNum - 1) Step 1
            ' Each entry reads "position|name", where the name is taken from sYinSe starting at
            ' the group's first program number.
            ComboBox3.Items.Add((i + 1).ToString & "|" & UIset.sYinSe((UIset.iYueQi(UIset.iYueQiNum)) + i))
        Next i
        ComboBox3.Text = ComboBox3.Items(0).ToString
        ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        ' The text is cleared after the list is filled, so no instrument is shown as chosen at
        ' startup.
        ComboBox3.Text = ""
        UIset.setColor("Num", 15, 7, color2)
        cc(0) = False
        cc(1) = False
        cc(2) = False
        cc(3) = False
        ' The form starts in the middle register with every note key armed.
        ccpd = 14
        NumK(0) = True
        NumK(1) = True
        NumK(2) = True
        NumK(3) = True
        NumK(4) = True
        NumK(5) = True
        NumK(6) = True

        MVolume = HScrollBar1.Value
        UIset.MProgram = 0
        ' The base note 60 matches item 3 of ComboBox2, since that handler uses index + 57.
        MNote = 60
        ccLine = 0
        KeyMe = 60
        pdBeep = False
        BeepNote = 7
        ' MIDI program change on channel 0. MProgram is sent as the program byte and must stay
        ' within 0 to 127.
        ForMusic.midiOutShortMsg(ForMusic.hmo, (UIset.MProgram * &H100) + &HC0)
        ForMusic.MidiOpen(0)

    End Sub

    ''' <summary>
    ''' While the pointer is over the opacity bar, the label shows a hint about the ~ key, which
    ''' restores full opacity.
    ''' </summary>
    Private Sub HScrollBar2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.MouseEnter
        Label4.Text = "按 ~ 键恢复"
    End Sub

    Private Sub HScrollBar2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.MouseLeave
        Label4.Text = "窗体透明度:"
    End Sub

    Private Sub HScrollBar2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        ' The bar's value is divided by 10, so a value of 3 gives 30% opacity.
        Me.Opacity = HScrollBar2.Value / 10
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        MVolume = HScrollBar1.Value
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        UIset.iYueQiNum = ComboBox1.SelectedIndex
        ' The same group-size calculation as in Form1_Load, done for the newly chosen group.
        ' ComboBox3 is then refilled to match.
        UIset.iYinSeNum = UIset.iYueQi(UIset.iYueQiNum + 1) - UIset.iYueQi(UIset.iYueQiNum)


        ComboBox3.Items.Clear()

        For i As Integer = 0 To (UIset.iYinSeNum - 1) Step 1
            ComboBox3.Items.Add((i + 1).ToString & "|" & UIset.sYinSe((UIset.iYueQi(UIset.iYueQiNum)) + i))
        Next i

        ComboBox3.Text = ComboBox3.Items(0).ToString
        ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList


        ' A new group starts on its first program, and a program change (status 0xC0, channel 0)
        ' is sent immediately.
        UIset.MProgram = UIset.iYueQi(UIset.iYueQiNum)
        ForMusic.midiOutShortMsg(ForMusic.hmo, (UIset.MProgram * &H100) + &HC0)
        ' Moves focus off the combo box so that the following key presses are not consumed by the
        ' list.
        Label1.Focus()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Index 0 gives MIDI note 57, and each later item is one semitone higher.
        MNote = ComboBox2.SelectedIndex + 57
        Label1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("墨曲X，方便的音乐弹奏软件。" & vbLf & "通过小键盘的1、2、3、4、5、6、7弹奏音符，0是休止，使用字母键E、D、S、F控制音高，对应的分别是高音、低音、倍高音、倍低音。" & vbLf & "笔记本用户，可以使用M、逗号、句号、J、K、L、U进行音符弹奏，空格是休止。" & vbLf & "可以选择128种音色，各种曲调，设置音量。" & vbLf & "音色通过快捷键F1——F12、-、=、[、]键可以快速设置乐器，并且可以通过大键盘的1——9数字键设置乐器种类。" & vbLf & "可以设置窗体透明度，以便对照着屏幕上的谱弹奏，按 ~ 键恢复。" & vbLf & "可以使用Beep模式，以便没有音响设备的计算机也同样可以进行音乐弹奏。" & vbLf & vbLf & "feedback@mail.example" & vbLf & "欢迎来信反馈" & vbLf & vbLf & "墨曲X 1.1" & vbLf & "design by misavan", MsgBoxStyle.OkOnly, "墨曲X 1.1帮助信息")

        Label1.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds 10, so opacity rises in steps of 0.1. On the eleventh tick stime reaches
        ' 110 and the timer stops.
        stime += 10

        If stime <= 100 Then
            Me.Opacity = stime / 100

        Else
            Timer1.Enabled = False

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The mode is read from the button's caption, so changing either caption string changes
        ' which branch runs. Beep mode disables the instrument, base-note and volume controls
        ' because the beep path does not use them.
        If Button2.Text = "Beep模式" Then
            Button2.Text = "正常模式"
            ComboBox1.Enabled = False
            ComboBox2.Enabled = False
            ComboBox3.Enabled = False
            HScrollBar1.Enabled = False
            Me.Text = "墨曲X 1.1 --Beep模式"
            pdBeep = True
        Else
            Button2.Text = "Beep模式"
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
            ComboBox3.Enabled = True
            HScrollBar1.Enabled = True
            Me.Text = "墨曲X 1.1"
            pdBeep = False
        End If
        Label1.Focus()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' The program number is the group's first program plus the list position. A group starting
        ' at 8 with item 2 selected sends program 10, packed as 10*256 + 0xC0 = 0x0AC0.
        UIset.MProgram = UIset.iYueQi(UIset.iYueQiNum) + ComboBox3.SelectedIndex
        ForMusic.midiOutShortMsg(ForMusic.hmo, (UIset.MProgram * &H100) + &HC0)
        Label1.Focus()
    End Sub
End Class

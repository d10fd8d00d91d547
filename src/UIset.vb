' Maps keyboard keys and combo-box choices to MIDI program changes on the handle opened in
' ForMusic. The 128 program names are split into 16 groups of 8 by the boundary table iYueQi.
' setYueQi1 picks a group: it fills ComboBox3 with that group's names and sends the group's first
' program. setyinse1 then picks an entry inside the current group, so it depends on iYueQiNum and
' ComboBox3 having been set by setYueQi1.
Imports System.Windows.Forms

Module UIset

    ''' <summary>
    ''' Position in this array is the program number sent in a program change, so order must not
    ''' change.
    ''' </summary>
    Public sYinSe() As String = {"大钢琴（声学钢琴） ", "明亮的钢琴 ", "电钢琴 ", "酒吧钢琴 ", "柔和的电钢琴 ", "加合唱效果的电钢琴 ", _
"羽管键琴（拨弦古钢琴） ", "科拉维科特琴（击弦古钢琴） ", "钢片琴 ", "钟琴 ", "八音盒 ", "颤音琴 ", "马林巴 ", "木琴 ", "管钟 ", _
"大扬琴 ", "击杆风琴 ", "打击式风琴 ", "摇滚风琴 ", "教堂风琴 ", "簧管风琴 ", "手风琴 ", "口琴 ", "探戈手风琴 ", "尼龙弦吉他 ", _
"钢弦吉他 ", "爵士电吉他 ", "清音电吉他 ", "闷音电吉他 ", "加驱动效果的电吉他 ", "加失真效果的电吉他 ", "吉他和音 ", _
"大贝司（声学贝司） ", "电贝司（指弹） ", "电贝司（拨片） ", "无品贝司 ", "掌击Bass1 ", "掌击Bass2 ", "电子合成Bass1 ", _
"电子合成Bass2 ", "小提琴 ", "中提琴 ", "大提琴 ", "低音大提琴 ", "弦乐群颤音音色 ", "弦乐群拨弦音色 ", "竖琴 ", "定音鼓 ", _
"弦乐合奏音色1 ", "弦乐合奏音色2 ", "合成弦乐合奏音色1 ", "合成弦乐合奏音色2 ", "人声合唱'啊'", "人声'嘟'", "合成人声 ", _
"管弦乐敲击齐奏 ", "小号 ", "长号 ", "大号 ", "加弱音器小号 ", "法国号（圆号） ", "铜管组 ", "合成铜管音色1 ", _
"合成铜管音色2 ", "高音萨克斯风 ", "次中音萨克斯风 ", "中音萨克斯风 ", "低音萨克斯风 ", "双簧管 ", "英国管 ", "巴松（大管） ", _
"单簧管（黑管） ", "短笛 ", "长笛 ", "竖笛 ", "排箫 ", "BottleBlow ", "日本尺八 ", "口哨声 ", "奥卡雷那 ", "合成主音1（方波） ", _
"合成主音2（锯齿波） ", "合成主音3 ", "合成主音4 ", "合成主音5 ", "合成主音6（人声） ", "合成主音7（平行五度） ", _
"合成主音8（贝司加主管） ", "合成音色1（新世纪） ", "合成音色2（温暖） ", "合成音色3 ", "合成音色4（合唱） ", "合成音色5 ", _
"合成音色6（金属声） ", "合成音色7（光环） ", "合成音色8 ", "合成效果1雨声 ", "合成效果2音轨 ", "合成效果3水晶 ", "合成效果4大气 ", _
"合成效果5明亮 ", "合成效果6鬼怪 ", "合成效果7回声 ", "合成效果8科幻 ", "西塔尔（印度） ", "班卓琴（美洲） ", "三昧线（日本） ", _
"十三弦筝（日本） ", "卡林巴 ", "风笛 ", "民族提琴 ", "山奈 ", "叮当铃 ", "Agogo ", "钢鼓 ", "木鱼 ", "太鼓 ", "通通鼓 ", "合成鼓 ", _
"铜钹 ", "吉他换把杂音 ", "呼吸声 ", "海浪声 ", "鸟鸣 ", "电话铃 ", "直升机 ", "鼓掌声 ", "枪声"}
    ''' <summary>
    ''' Group boundaries: group g spans programs iYueQi(g) to iYueQi(g+1)-1. The final 128 only
    ''' closes the last group and is never a start.
    ''' </summary>
    Public iYueQi() As Integer = {0 _
            , 0 + 8 _
            , 0 + 16 _
            , 0 + 24 _
            , 0 + 32 _
            , 0 + 40 _
            , 0 + 48 _
            , 0 + 56 _
            , 0 + 64 _
            , 0 + 72 _
            , 0 + 80 _
            , 0 + 88 _
            , 0 + 96 _
            , 0 + 104 _
            , 0 + 112 _
            , 0 + 120 _
            , 0 + 128}


    Public iYinSeNum, iYueQiNum As Integer
    Public MProgram As Integer

    ''' <summary>
    ''' Recolors the controls named name followed by num1 through num1+num2-1. For example, "Label",
    ''' 5, 3 touches Label5 to Label7, and num2 of zero or less touches none.
    ''' </summary>
    Public Sub setColor(ByVal name As String, ByVal num1 As Integer, ByVal num2 As Integer, ByVal color As System.Drawing.Color)
        For i As Integer = num1 To num1 + num2 - 1
            Form1.Controls(name + i.ToString).ForeColor = color
        Next
    End Sub

    ''' <summary>
    ''' F1–F12, minus, plus and the two bracket keys select groups 1–16, digits 1–9 select an entry
    ''' in the current group, and other keys are ignored.
    ''' </summary>
    Public Sub setYueQi(ByVal keycode As Keys)
        Select Case keycode
            Case Keys.F1
                setYueQi1(1)
            Case Keys.F2
                setYueQi1(2)
            Case Keys.F3
                setYueQi1(3)
            Case Keys.F4
                setYueQi1(4)
            Case Keys.F5
                setYueQi1(5)
            Case Keys.F6
                setYueQi1(6)
            Case Keys.F7
                setYueQi1(7)
            Case Keys.F8
                setYueQi1(8)
            Case Keys.F9
                setYueQi1(9)
            Case Keys.F10
                setYueQi1(10)
            Case Keys.F11
                setYueQi1(11)
            Case Keys.F12
                setYueQi1(12)
            Case Keys.OemMinus
                setYueQi1(13)
            Case Keys.Oemplus
                setYueQi1(14)
            Case Keys.OemOpenBrackets
                setYueQi1(15)
            Case Keys.OemCloseBrackets
                setYueQi1(16)
            Case Keys.D1
                setyinse1(1)
            Case Keys.D2
                setyinse1(2)
            Case Keys.D3
                setyinse1(3)
            Case Keys.D4
                setyinse1(4)
            Case Keys.D5
                setyinse1(5)
            Case Keys.D6
                setyinse1(6)
            Case Keys.D7
                setyinse1(7)
            Case Keys.D8
                setyinse1(8)
            Case Keys.D9
                setyinse1(9)

        End Select
    End Sub

    Public Sub setYueQi1(ByVal num As Integer)
        iYueQiNum = num - 1
        ' Always 8 with the current table, since every boundary gap is 8.
        iYinSeNum = iYueQi(iYueQiNum + 1) - iYueQi(iYueQiNum)
        Form1.ComboBox3.Items.Clear()
        For i As Integer = 0 To iYinSeNum - 1
            ' Entries read "1|name" onward. For group 3 (iYueQiNum 2) these are sYinSe(16) to
            ' sYinSe(23).
            Form1.ComboBox3.Items.Add((i + 1).ToString + "|" + sYinSe(iYueQi(iYueQiNum) + i))
        Next
        Form1.ComboBox1.SelectedIndex = iYueQiNum
        ' Items(0) always exists here because every group has 8 entries.
        Form1.ComboBox3.Text = Form1.ComboBox3.Items(0).ToString
        Form1.ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList

        MProgram = iYueQi(iYueQiNum)
        ' Program change (&HC0) on channel 0 with MProgram as the program number. For example,
        ' program 16 sends 16*256 + &HC0 = 4288.
        midiOutShortMsg(hmo, MProgram * 256 + &HC0)
        Form1.Label1.Focus()
    End Sub

    Public Sub setyinse1(ByVal num As Integer)
        ' Only acts when num is within the listed entries, so key 9 does nothing while groups hold
        ' 8 entries. It also does nothing before any group is loaded.
        If Form1.ComboBox3.Items.Count >= num Then
            Form1.ComboBox3.SelectedIndex = num - 1
            ' Example: group index 2 and num 3 give program 16 + 2 = 18, sent as 18*256 + &HC0 =
            ' 4800.
            MProgram = iYueQi(iYueQiNum) + num - 1
            midiOutShortMsg(hmo, MProgram * 256 + &HC0)
            Form1.Label1.Focus()
        End If
    End Sub

End Module

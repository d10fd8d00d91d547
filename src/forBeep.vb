Module forBeep

    ''' <summary>
    ''' The speaker beep: frequency in Hz, length in milliseconds.
    ''' </summary>
    Public Declare Function Beep Lib "kernel32" Alias "Beep" (ByVal dwFreq As Integer, ByVal dwDuration As Integer) As Integer

    ''' <summary>
    ''' Beep frequencies in Hz, indexed row * 7 + degree. Index 0 is unused; rows 0 to 4 run from
    ''' the lowest (key F) through the middle (row 2) to the highest (key S), and degrees 1 to 7
    ''' are the major scale from C.
    ''' </summary>
    Public Beepm() As Integer = {0, _
            65, 73, 82, 87, 98, 110, 123, _
            131, 147, 165, 175, 196, 220, 247, _
            262, 294, 330, 349, 392, 440, 494, _
            523, 587, 659, 698, 784, 880, 988, _
            1047, 1175, 1319, 1397, 1568, 1760, 1976}

    ''' <summary>
    ''' Length of one beep in milliseconds.
    ''' </summary>
    Public Beeptime As Integer = 300

End Module

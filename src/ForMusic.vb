' Drives one Windows MIDI output device through winmm, sharing the handle hmo with every caller.
' MidiOpen must run first: it reads capabilities into Caps and then opens the device into hmo.
' Note_On and UIset's program changes send short messages on hmo, and MidiClose releases it.
' Failures show a message box with the nonzero result and never throw.
Imports System.Runtime.InteropServices

Module ForMusic

    Public hmo As IntPtr
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
    Public Structure MIDIOUTCAPS
        Public ManufacturerID As Short
        Public ProductID As Short
        Public DriverVersion As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public Label As String
        Public Technology As Short
        Public Voices As Short
        Public Notes As Short
        Public ChannelMask As Short
        Public Support As Integer
    End Structure
    Public Caps As MIDIOUTCAPS
    Dim RetVal As Integer

    Public Declare Function midiOutGetNumDevs Lib "winmm.dll" Alias "midiOutGetNumDevs" () As Integer
    <DllImport("winmm.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Function midiOutGetDevCaps(ByVal uDeviceID As Integer, ByRef lpMidiOutCaps As MIDIOUTCAPS, ByVal cbMidiOutCaps As Integer) As Integer
    End Function
    Public Declare Function midiOutOpen Lib "winmm.dll" Alias "midiOutOpen" (ByRef lphmo As IntPtr, ByVal uDeviceID As Integer, ByVal dwCallback As Integer, ByVal dwCallbackInstance As Integer, ByVal dwFlags As Integer) As Integer
    Public Declare Function midiOutClose Lib "winmm.dll" Alias "midiOutClose" (ByVal hmo As IntPtr) As Integer
    Public Declare Function midiOutShortMsg Lib "winmm.dll" Alias "midiOutShortMsg" (ByVal hmo As IntPtr, ByVal dwMsg As Integer) As Integer

    Public Function MidiOpen(ByVal DevID As Integer) As MIDIOUTCAPS
        ' If reading the capabilities fails, the device is not opened and hmo keeps its previous
        ' value.
        RetVal = midiOutGetDevCaps(DevID, Caps, Marshal.SizeOf(Caps))
        If RetVal <> 0 Then MsgBox("Midi设备获取失败 " & RetVal.ToString) : Return Caps
        RetVal = midiOutOpen(hmo, DevID, 0, 0, 0)
        If RetVal <> 0 Then MsgBox("Midi设备打开失败 " & RetVal.ToString) : Return Caps
        Return Caps
    End Function
    Public Sub Note_On(ByVal Note As Byte, ByVal Volume As Byte, ByVal KeyMe1 As Integer)
        ' KeyMe1 is released first with a note-off (&H80) on channel 0. Status sits in the low
        ' byte, note in the second, velocity in the third.
        midiOutShortMsg(hmo, 127 * 65536 + KeyMe1 * 256 + &H80)
        ' Example: Note 60 at Volume 100 gives 100*65536 + 60*256 + &H90 = 6569104.
        RetVal = midiOutShortMsg(hmo, Volume * 65536 + Note * 256 + &H90)
        If RetVal <> 0 Then MsgBox("发音失败 " & RetVal.ToString)
    End Sub
    Public Sub MidiClose()
        RetVal = midiOutClose(hmo)
        If RetVal <> 0 Then MsgBox("关闭失败 " & RetVal.ToString)
    End Sub

End Module

Imports System.IO
Imports System.Reflection

''' <summary>
''' Starts the program's form as My.Application does, raises its events as Windows Forms would,
''' and reads what the MIDI and speaker stand-ins in stubs/ received (through STUB_LOG).
''' </summary>
Public Class Player
    Implements IDisposable

    Public ReadOnly Form As Form1
    Private ReadOnly LogPath As String = Path.Combine(Path.GetTempPath(), "moqu-tests.log")

    Public Sub New()
        Environment.SetEnvironmentVariable("STUB_LOG", LogPath)
        File.Delete(LogPath)
        Dim app = Global.MoQu.My.MyProject.Application
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Form = CType(app.GetType().GetProperty("MainForm", hidden).GetValue(app), Form1)
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Lines the devices received since the last call.</summary>
    Public Function Received() As String()
        If Not File.Exists(LogPath) Then Return New String() {}
        Dim lines = File.ReadAllLines(LogPath)
        File.Delete(LogPath)
        Return lines
    End Function

    Public Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        Dim method = target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic)
        method.Invoke(target, New Object() {e})
    End Sub

    ''' <summary>Moves a bar as a user's drag does: its value, then its Scroll event.</summary>
    Public Shared Sub Slide(ByVal bar As ScrollBar, ByVal value As Integer)
        bar.Value = value
        Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, value))
    End Sub

    Public Sub Press(ByVal key As Keys)
        Raise(Form, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Public Sub Release(ByVal key As Keys)
        Raise(Form, "OnKeyUp", New KeyEventArgs(key))
    End Sub

    Public Sub Tap(ByVal key As Keys)
        Press(key)
        Release(key)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.Close()
        Environment.SetEnvironmentVariable("STUB_LOG", Nothing)
    End Sub
End Class

<CollectionDefinition("the form", DisableParallelization:=True)>
Public Class FormCollection
End Class

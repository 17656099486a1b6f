' Test helper: opens Form1 as Main does, on a chat transcript the test writes, with the
' chat-client stand-in from stubs/ (LD_LIBRARY_PATH) and a display (DISPLAY).
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module ChatRoom
    Friend ReadOnly Chat As String = Path.Combine(Path.GetTempPath(), "pokerslotscard-test-chat.txt")

    ''' <summary>Writes the transcript (Nothing: the client is not running) and shows a new card.</summary>
    Friend Function Open(transcript As String, Optional avatars As String = "Alice,Bob", Optional buttons As String = "") As Form1
        If transcript Is Nothing Then File.Delete(Chat) Else File.WriteAllText(Chat, transcript)
        Environment.SetEnvironmentVariable("VZ_CHAT", Chat)
        Environment.SetEnvironmentVariable("VZ_AVATARS", avatars)
        Environment.SetEnvironmentVariable("VZ_BUTTONS", buttons)
        Dim card As New Form1()
        card.Show()
        Application.DoEvents()
        Return card
    End Function

    ''' <summary>Adds lines to the transcript as the host would send them.</summary>
    Friend Sub Host(ParamArray lines() As String)
        File.AppendAllText(Chat, String.Join(vbCrLf, lines) & vbCrLf)
    End Sub

    Friend Function Transcript() As String()
        Return File.ReadAllLines(Chat)
    End Function

    ''' <summary>Clicks a label or picture, which have no PerformClick.</summary>
    Friend Sub ClickOn(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action, answers each message box it shows, and returns their texts.</summary>
    Friend Function Answering(answer As DialogResult, action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                    If TypeOf box Is Form1 Then Continue For
                    shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.DialogResult = answer
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return shown
    End Function
End Module

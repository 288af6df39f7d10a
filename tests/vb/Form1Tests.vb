''' <summary>
''' The VB demo's jobs, through Form1 as the program creates it, read from the trace that the
''' stand-in skin library writes to the file named by SKINENGINE_TRACE.
''' </summary>
Public Class Form1Tests

    Private Shared ReadOnly TracePath As String = Path.Combine(Path.GetTempPath(), "skinengine-vb-tests.trace")

    Shared Sub New()
        Environment.SetEnvironmentVariable("SKINENGINE_TRACE", TracePath)
    End Sub

    Private Shared Sub ClearTrace()
        File.WriteAllText(TracePath, "")
    End Sub

    Private Shared Function Lines() As String()
        Return File.ReadAllLines(TracePath)
    End Function

    ' Presses a key on a control as the message loop delivers it: pre-processing first
    ' (dialog keys such as Enter and Escape), then the control's own window procedure.
    Private Shared Sub Press(ByVal control As Control, ByVal key As Keys)
        Dim m As Message = Message.Create(control.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        If Not control.PreProcessMessage(m) Then
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {m})
        End If
    End Sub

    ' Once a modal dialog is open, types text into its focused field (when text is given) and
    ' presses the key.
    Private Shared Sub Answer(ByVal text As String, ByVal key As Keys)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog IsNot Nothing Then
                    timer.Dispose()
                    If text IsNot Nothing Then dialog.ActiveControl.Text = text
                    Press(dialog.ActiveControl, key)
                End If
            End Sub
        timer.Start()
    End Sub

    Private Shared Function Start() As dotnet_vb.Form1
        ClearTrace()
        Dim form As New dotnet_vb.Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsAllControlsAndHandsSkinAndKeyToTheEngine()
        Using form As dotnet_vb.Form1 = Start()
            Assert.True(form.Visible)
            Assert.Equal("SkinEngine VB.NET", form.Text)
            Assert.Equal(31, form.Controls.Count)
            ' Each list view item that the designer declares is shown in one of the two lists.
            Assert.Equal(10, DirectCast(form.Controls("listView2"), ListView).Items.Count)
            Assert.Equal(New String() {
                "skinengine: InitSkinEngine",
                "skinengine: LoadSkinFromFile ..\\skins\\aqua.skin",
                "skinengine: SetSkinEngineCallback set",
                "skinengine: ApplySkinEngine",
                "skinengine: ProvideLicenseKey demoonly"}, Lines())
        End Using
    End Sub

    <Fact>
    Public Sub OpenSkinLoadsTheChosenFileAndCancelChangesNothing()
        Dim skin As String = Path.Combine(Path.GetTempPath(), "green.skin")
        File.WriteAllText(skin, "")
        Using form As dotnet_vb.Form1 = Start()
            Dim hue = DirectCast(form.Controls("TrackBar4"), TrackBar)
            Dim open = DirectCast(form.Controls("cmdEnabled"), Button)
            hue.Value = 100
            ClearTrace()
            Answer(skin, Keys.Enter)
            open.PerformClick()
            Assert.Equal(New String() {"skinengine: LoadSkinFromFile " & skin}, Lines())
            Assert.Equal(0, hue.Value)

            hue.Value = 100
            ClearTrace()
            Answer(Nothing, Keys.Escape)
            open.PerformClick()
            Assert.Empty(Lines())
            Assert.Equal(100, hue.Value)
        End Using
    End Sub

    <Fact>
    Public Sub HueSliderSendsItsValue()
        Using form As dotnet_vb.Form1 = Start()
            ClearTrace()
            Press(form.Controls("TrackBar4"), Keys.End)
            Assert.Equal(New String() {"skinengine: ChangeSkinHue 255"}, Lines())
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowDisablesAndFreesTheEngineAndEndsTheProgram()
        ClearTrace()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                timer.Dispose()
                Application.OpenForms.OfType(Of dotnet_vb.Form1)().Single().Close()
            End Sub
        timer.Start()
        GetType(dotnet_vb.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Assert.Equal(New String() {"skinengine: DisableSkinEngine", "skinengine: FreeSkinEngine"}, Lines().Skip(5))
        Assert.Empty(Application.OpenForms.OfType(Of dotnet_vb.Form1)())
    End Sub
End Class

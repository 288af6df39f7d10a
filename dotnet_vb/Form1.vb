Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Form methods "
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' On application exit, terminate the Skin Engine
        SkinEngine.SkinEngine.TerminateSkinEngine()
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnabled.Click
        If Not (openFileDialog1.ShowDialog() = DialogResult.Cancel) Then
            ' Load the skin on the form
            skinEngine1.LoadSkinFile(openFileDialog1.FileName)
            ' Setting Value from code does not raise Scroll, so the slider returns to 0
            ' without sending a hue change to the newly loaded skin.
            TrackBar4.Value = 0
        End If
    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        ' TrackBar4 runs from 0 to 255, and its value goes to the engine unchanged.
        skinEngine1.ChangeSkinHueNet(TrackBar4.Value)
    End Sub

    Private Sub cmdSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelected.Click

    End Sub
End Class

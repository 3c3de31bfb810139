Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    Dim n As Integer

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Runtime button with no text, position or click handler set here.
        Dim Ctrl As Control = New Button()
        ' The name lets code find it through Controls by key.
        Ctrl.Name = "CmdTurno"
        Controls.Add(Ctrl)

        n = 3


    End Sub
End Class

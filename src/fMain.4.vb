Partial Friend Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Index_T = 27
        ' Boxes show the three positions after Index_T: here 28, 29 and 30, so the leading-space
        ' padding never applies.
        TextBox1.Text = IIf((Index_T + 1) >= 10, CStr(Index_T + 1), " " + CStr(Index_T + 1))
        TextBox2.Text = IIf((Index_T + 2) >= 10, CStr(Index_T + 2), " " + CStr(Index_T + 2))
        TextBox3.Text = IIf((Index_T + 3) >= 10, CStr(Index_T + 3), " " + CStr(Index_T + 3))
        ImpostaColore()
    End Sub

End Class

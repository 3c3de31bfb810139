Imports VB = Microsoft.VisualBasic
Partial Friend Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Page button n sets Index_T to 3*(n-1) and shows rows Index_T+1 to Index_T+3.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Index_T is the page offset: rows Index_T + 1 to Index_T + 3 are shown, so this button
        ' shows rows 1 to 3 and Button10 (Index_T = 27) rows 28 to 30. ImpostaColore highlights a
        ' page button only for the ten values 0, 3, ..., 27 set by these handlers.
        Index_T = 0
        ' One-digit numbers get a leading space to line up with two-digit ones; the true arm
        ' yields a number and the false arm a string, and both end up as the box text.
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ' Repaints the page buttons so the one matching the new Index_T turns Lime; the machine
        ' buttons and stopMacchina are repainted too but do not change.
        ImpostaColore()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Index_T = 3
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Rows 7, 8 and 9: the last page where every number is padded with a space.
        Index_T = 6
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' From this page on every shown number is 10 or more, so none is padded.
        Index_T = 9
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Index_T = 12
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Index_T = 15
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub


    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Index_T = 18
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Index_T = 21
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Index_T = 24
        TextBox1.Text = VB.IIf(Index_T + 1 >= 10, Index_T + 1, " " & Index_T + 1)
        TextBox2.Text = VB.IIf(Index_T + 2 >= 10, Index_T + 2, " " & Index_T + 2)
        TextBox3.Text = VB.IIf(Index_T + 3 >= 10, Index_T + 3, " " & Index_T + 3)
        ImpostaColore()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Index_T = 27
        ' Uses CStr and + on strings instead of the VB.IIf and & form of the other buttons; the
        ' text comes out the same, here "28", "29" and "30".
        TextBox1.Text = IIf((Index_T + 1) >= 10, CStr(Index_T + 1), " " + CStr(Index_T + 1))
        TextBox2.Text = IIf((Index_T + 2) >= 10, CStr(Index_T + 2), " " + CStr(Index_T + 2))
        TextBox3.Text = IIf((Index_T + 3) >= 10, CStr(Index_T + 3), " " + CStr(Index_T + 3))
        ImpostaColore()
    End Sub

End Class

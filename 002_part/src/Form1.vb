''' <summary>
''' Computes the change from 100 for the amount in TextBox1, splits it greedily into 50, 10 and 5
''' coins, and shows each count and the remainder.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim kingaku As Integer
        Dim nokori As Integer

        Dim gojuen As Integer
        Dim juen As Integer
        Dim goen As Integer

        kingaku = CInt(TextBox1.Text)

        nokori = 100 - kingaku

        ' For example, 23 leaves 77, giving one 50, two 10s, one 5 and a remainder of 2.
        gojuen = nokori \ 50
        nokori = nokori - (gojuen * 50)
        Label2.Text = CStr(gojuen)


        juen = nokori \ 10
        nokori = nokori - (juen * 10)
        Label4.Text = CStr(juen)

        goen = nokori \ 5
        nokori = nokori - (goen * 5)
        Label6.Text = CStr(goen)

        Label8.Text = CStr(nokori)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class

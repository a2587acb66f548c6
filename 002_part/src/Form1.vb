Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim hensu1 As Integer
        Dim nokori As Integer
        Dim nokori2 As Integer

        Dim gokaku As Integer
        Dim grokaku As Integer
        Dim goryokaku As Integer

        ' CInt throws on non-numeric text, such as the initial prompt.
        hensu1 = CInt(TextBox1.Text)

        ' E.g. 38 leaves 62: one 50, one 10, no 5, two 1 coins.
        nokori = 100 - hensu1

        ' Largest coin first, so each remainder stays below the coin just used.
        gokaku = CInt(nokori) \ 50
        nokori = nokori - (gokaku * 50)
        Label2.Text = CStr(gokaku)


        grokaku = nokori \ 10
        nokori = nokori - (grokaku * 10)
        Label4.Text = CStr(grokaku)

        goryokaku = nokori \ 5
        nokori = nokori - (goryokaku * 5)
        Label6.Text = CStr(goryokaku)

        nokori2 = nokori
        Label8.Text = CStr(nokori2)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class

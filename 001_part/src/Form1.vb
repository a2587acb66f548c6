''' <summary>
''' Clicking Button1 builds a tab-separated table of three items, each with its mass, its length and
''' their product, then adds a totals row and shows the result in TextBox1.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim name() As String = {"５番", "２１番", "３２番"}
        Dim mass() As Integer = {9, 8, 7}
        Dim length() As Single = {10.5, 9.3, 15.6}
        Dim product As Single
        Dim i As Integer
        ' Must equal the last index of all three arrays, since a higher value would throw
        ' IndexOutOfRangeException.
        Dim lastIndex As Integer = 2
        Dim totalmass As Integer = 0
        Dim totallength As Single = 0
        Dim totalproduct As Single = 0
        Dim ret As String = "番号" & vbTab & "検査Ａ" & vbTab & "検査Ｂ" & vbTab & "結果" & vbCrLf

        For i = 0 To lastIndex
            ' Integer times Single yields Single, e.g. 9 * 10.5 = 94.5.
            product = mass(i) * length(i)
            totalmass += mass(i)
            totallength += length(i)
            totalproduct += product

            ret &= name(i) & vbTab
            ret &= String.Format("{0,4}", mass(i)) & vbTab
            ret &= String.Format("{0,4:F1}", length(i)) & vbTab
            ret &= String.Format("{0,5:F1}", product) & vbCrLf
        Next

        ret &= "合計" & vbTab
        ' Widths match the item rows so totals stay aligned.
        ret &= String.Format("{0,4}", totalmass) & vbTab
        ret &= String.Format("{0,4:F1}", totallength) & vbTab
        ' Sums the products rather than multiplying the totals: 94.5 + 74.4 + 109.2 = 278.1.
        ret &= String.Format("{0,5:F1}", totalproduct) & vbCrLf
        TextBox1.Text = ret
    End Sub
End Class

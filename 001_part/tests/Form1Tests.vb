''' <summary>
''' Tests Form1 of the 配列 project: one runs the application to read the startup form's title, the
''' other clicks Button1 and compares TextBox1's whole text.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Start_opens_Form1_titled_配列()
        Dim app As New Global.プロジェクト例_配列_.My.MyApplication()
        Dim title As String = Nothing
        ' Run blocks until the main form closes, so this timer reads the title and closes the form
        ' from inside the message loop, letting Run return.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                closer.Stop()
                Dim main As Form = Application.OpenForms.OfType(Of Form1)().Single()
                title = main.Text
                main.Close()
            End Sub
        closer.Start()
        app.Run(New String() {})
        Assert.Equal("配列", title)
    End Sub

    <Fact>
    Public Sub 実行_fills_the_table_with_each_item_and_the_totals()
        Dim form As Form1 = Global.プロジェクト例_配列_.My.MyProject.Forms.Form1
        form.Show()
        form.Button1.PerformClick()
        ' Each 結果 is 検査Ａ times 検査Ｂ, e.g. 9 × 10.5 = 94.5, and 合計 sums each column, e.g. 94.5 +
        ' 74.4 + 109.2 = 278.1.
        Dim expected As String =
            "番号" & vbTab & "検査Ａ" & vbTab & "検査Ｂ" & vbTab & "結果" & vbCrLf &
            "５番" & vbTab & "   9" & vbTab & "10.5" & vbTab & " 94.5" & vbCrLf &
            "２１番" & vbTab & "   8" & vbTab & " 9.3" & vbTab & " 74.4" & vbCrLf &
            "３２番" & vbTab & "   7" & vbTab & "15.6" & vbTab & "109.2" & vbCrLf &
            "合計" & vbTab & "  24" & vbTab & "35.4" & vbTab & "278.1" & vbCrLf
        Assert.Equal(expected, form.TextBox1.Text)
        form.Close()
    End Sub
End Class

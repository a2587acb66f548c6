''' <summary>
''' Tests Form1 of the お釣り project: the startup form's title, the coin counts shown for a valid
''' amount, and the exception raised when the prefilled prompt text is submitted.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Start_opens_Form1_titled_お釣り()
        Dim app As New Global.プロジェクト例_お釣り_.My.MyApplication()
        Dim title As String = Nothing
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
        Assert.Equal("お釣り", title)
    End Sub

    <Fact>
    Public Sub 実行_shows_the_change_from_100_yen_in_coins_largest_first()
        Dim form As Form1 = Global.プロジェクト例_お釣り_.My.MyProject.Forms.Form1
        form.Show()
        form.TextBox1.Text = "38"
        form.Button1.PerformClick()
        ' 100 − 38 = 62 yen, shown as one 50, one 10, no 5 and two 1-yen coins.
        Assert.Equal({"1", "1", "0", "2"}, {form.Label2.Text, form.Label4.Text, form.Label6.Text, form.Label8.Text})
        form.Close()
    End Sub

    <Fact>
    Public Sub 実行_with_text_that_is_not_a_number_throws_from_CInt()
        Dim form As Form1 = Global.プロジェクト例_お釣り_.My.MyProject.Forms.Form1
        form.Show()
        Assert.Equal("1～100円の金額", form.TextBox1.Text)
        ' PerformClick runs the handler synchronously, so the InvalidCastException from CInt on
        ' the prompt text reaches Assert.Throws.
        Assert.Throws(Of InvalidCastException)(Sub() form.Button1.PerformClick())
        form.Close()
    End Sub
End Class

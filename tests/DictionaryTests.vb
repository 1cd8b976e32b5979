Public Class DictionaryTests

    <Fact>
    Public Sub SearchListsProductNamesThenGenericNamesAndSaysWhenNothingMatches()
        Using form = OpenForm1()
            Assert.True(form.Panel1.Visible)
            form.TextBox1.Text = "ﾛｷ"
            form.Button1.PerformClick()
            Assert.Equal("ロキ", form.TextBox1.Text)
            Assert.Equal({"ロキソニン", "ロキソプロフェンナトリウム", "レボフロキサシン"}, form.ListBox1.Items.Cast(Of String)())

            form.TextBox1.Text = "ゾゾ"
            Dim messages = CloseDialogs(DialogResult.OK, Sub() form.Button1.PerformClick())
            Assert.Equal({"検索条件に合致する薬剤が見つかりませんでした。"}, messages)
            Assert.Empty(form.ListBox1.Items)
        End Using
    End Sub

End Class

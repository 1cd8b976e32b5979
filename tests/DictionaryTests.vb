''' <summary>
''' Drives the dictionary search on the main window through its real controls: a name typed into
''' TextBox1 is searched with Button1, and matches fill ListBox1. Picking a list entry fills the
''' detail boxes and recolours the slot labels Label101 to Label104 against the slots loaded from
''' the List file. Each test opens its own Form1 through OpenForm1 and disposes it at the end.
''' </summary>
Public Class DictionaryTests

    <Fact>
    Public Sub SearchListsProductNamesThenGenericNamesAndSaysWhenNothingMatches()
        Using form = OpenForm1()
            Assert.True(form.Panel1.Visible)
            ' Half-width input is rewritten to full width in the box, as the next assert shows.
            ' The match is by part of the name: レボフロキサシン contains ロキ. Product names come before
            ' generic names.
            form.TextBox1.Text = "ﾛｷ"
            form.Button1.PerformClick()
            Assert.Equal("ロキ", form.TextBox1.Text)
            Assert.Equal({"ロキソニン", "ロキソプロフェンナトリウム", "レボフロキサシン"}, form.ListBox1.Items.Cast(Of String)())

            form.TextBox1.Text = "ゾゾ"
            ' A search with no match opens a message box; CloseDialogs answers it with OK and
            ' returns its text.
            Dim messages = CloseDialogs(DialogResult.OK, Sub() form.Button1.PerformClick())
            Assert.Equal({"検索条件に合致する薬剤が見つかりませんでした。"}, messages)
            Assert.Empty(form.ListBox1.Items)
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAMedicineShowsItsFieldsAndColoursTheSlotsByItsLists()
        ' The List file gives sixteen comma-separated slots: three names, an empty third slot, and
        ' twelve more commas for twelve more empty slots.
        Using form = OpenForm1("ロキソニン,カロナール,,クラリス" & New String(","c, 12))
            form.TextBox1.Text = "ワーファリン"
            form.Button1.PerformClick()
            form.ListBox1.SelectedIndex = 0
            Assert.Equal({"ワーファリン", "ワルファリンカリウム", "抗凝固薬", "抗凝固薬"}, {form.TextBox2.Text, form.TextBox3.Text, form.TextBox4.Text, form.TextBox5.Text})
            Assert.StartsWith("血栓塞栓症", form.RichTextBox2.Text)
            form.RichTextBox1.Select(0, 1)
            Assert.Equal(Color.Blue.ToArgb(), form.RichTextBox1.SelectionColor.ToArgb())
            ' For ワーファリン, slots 1 and 4 turn yellow, カロナール in slot 2 turns light cyan and the
            ' empty slot turns grey.
            Assert.Equal({Color.Yellow, Color.LightCyan, Color.Gray, Color.Yellow}, {form.Label101.BackColor, form.Label102.BackColor, form.Label103.BackColor, form.Label104.BackColor})

            form.TextBox1.Text = "ベルソムラ"
            form.Button1.PerformClick()
            form.ListBox1.SelectedIndex = 0
            ' For ベルソムラ, slot 4 (クラリス) is red with white text, so red and yellow are both possible
            ' outcomes for the same slot, depending on the medicine.
            Assert.Equal({Color.LightCyan, Color.Red}, {form.Label101.BackColor, form.Label104.BackColor})
            Assert.Equal(Color.White, form.Label104.ForeColor)
        End Using
    End Sub

End Class

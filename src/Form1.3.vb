' Runs the medicine dictionary screen and the patient screen. Searches go over the product-name
' list ListBox2 and the generic-name list ListBox3. Every detail view puts the chosen name in
' TextBox12, calls Button12_Click, then splits TextBox100 on '@'; field 4 holds interaction text
' whose markers are coloured. A patient's medicines in ListBox5 are loaded by Button3_Click from a
' file named by a six-digit number and saved by Button13_Click in the same layout: names joined by
' '@', then an optional '*****' and the notes kept in Form3.TextBox1. Button enablement is set by
' hand in each handler, so searching, adding, moving and saving are enabled by a load and disabled
' again by a save or by switching to patient mode.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to the events of these controls.
    ''' </summary>
    Friend WithEvents お薬事典モードToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 患者管理モードToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button

    ''' <summary>
    ''' Patient-mode search: RadioButton7 or RadioButton8 picks ListBox2 or ListBox3, and
    ''' RadioButton5 or RadioButton6 picks prefix or substring matching; results keep the source
    ''' list's order.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Widening first means half-width input is compared in full-width form, and the box shows
        ' the converted text.
        TextBox7.Text = StrConv(TextBox7.Text, VbStrConv.Wide)
        ' Cleared first so each search replaces the previous results instead of adding to them.
        ListBox4.Items.Clear()
        If RadioButton7.Checked Then '薬品名
            If RadioButton5.Checked Then '前方一致
                For i = 0 To ListBox2.Items.Count - 1
                    ' For the text 'ＡＢ', an item 'ＡＢＣ' matches here but 'ＣＡＢ' only matches under
                    ' substring matching below.
                    If ListBox2.Items(i).ToString.StartsWith(TextBox7.Text) Then
                        ListBox4.Items.Add(ListBox2.Items(i))
                    End If
                Next
            ElseIf RadioButton6.Checked Then '部分一致
                For i = 0 To ListBox2.Items.Count - 1
                    If ListBox2.Items(i).ToString.Contains(TextBox7.Text) Then
                        ListBox4.Items.Add(ListBox2.Items(i))
                    End If
                Next
            End If
        ElseIf RadioButton8.Checked Then '成分名
            If RadioButton5.Checked Then '前方一致
                For i = 0 To ListBox3.Items.Count - 1
                    If ListBox3.Items(i).ToString.StartsWith(TextBox7.Text) Then
                        ListBox4.Items.Add(ListBox3.Items(i))
                    End If
                Next
            ElseIf RadioButton6.Checked Then '部分一致
                For i = 0 To ListBox3.Items.Count - 1
                    If ListBox3.Items(i).ToString.Contains(TextBox7.Text) Then
                        ListBox4.Items.Add(ListBox3.Items(i))
                    End If
                Next
            End If
        End If
        ' If neither button of a group is checked, nothing is added and this message appears; an
        ' empty search text matches every item, since every string starts with and contains the
        ' empty string.
        If ListBox4.Items.Count = 0 Then
            MessageBox.Show("検索条件に合致する薬剤が見つかりませんでした。")
        End If
    End Sub

    ''' <summary>
    ''' The dictionary search: every product name, then every generic name, that contains the
    ''' widened text of TextBox1 goes to ListBox1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Widened as in Button5_Click, so both searches compare text in the same width.
        TextBox1.Text = StrConv(TextBox1.Text, VbStrConv.Wide)
        ListBox1.Items.Clear()
        ' ListBox2 items come first, then ListBox3, so a name present in both lists appears twice
        ' in the results.
        For Each names As ListBox In {ListBox2, ListBox3}
            For Each item In names.Items
                If item.ToString.Contains(TextBox1.Text) Then
                    ListBox1.Items.Add(item)
                End If
            Next
        Next
        If ListBox1.Items.Count = 0 Then
            MessageBox.Show("検索条件に合致する薬剤が見つかりませんでした。")
        End If
    End Sub

    ''' <summary>
    ''' The dictionary's details for the medicine selected in ListBox1, with the interaction
    ''' markers coloured as in ListBox4_SelectedIndexChanged; then the slots are coloured for it.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The details are cleared before anything else, so a deselection or a name with no record
        ' leaves all fields empty.
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        RichTextBox2.Text = ""
        RichTextBox1.Text = ""
        If ListBox1.SelectedIndex <> -1 Then
            ' The name is placed in TextBox12 before Button12_Click runs, and TextBox100 is read
            ' only after it; an empty TextBox100 leaves the fields empty.
            TextBox12.Text = ListBox1.SelectedItem
            Button12_Click(ListBox1, e)
            If TextBox100.Text <> "" Then
                ' The record needs at least five '@'-separated fields; index 4 is the interaction
                ' text whose markers are coloured below.
                Dim fields() = TextBox100.Text.Split("@")
                TextBox2.Text = ListBox1.SelectedItem
                TextBox3.Text = fields(0)
                TextBox4.Text = fields(1)
                TextBox5.Text = fields(2)
                RichTextBox2.Text = fields(3)
                RichTextBox1.Text = fields(4)
                ' Resets the whole text to black so colours from a previously shown medicine do
                ' not carry over before the markers are coloured again.
                RichTextBox1.ForeColor = Color.Black
                For Each marker In {"【併用禁忌】", "【併用注意】", "【外科的処置注意】"}
                    Dim j As Integer = RichTextBox1.Text.IndexOf(marker)
                    ' Searching again from j + 1 finds the next occurrence; for '【併用禁忌】A【併用禁忌】', j
                    ' is 0, then 7, then -1, which ends the loop.
                    Do While j <> -1
                        RichTextBox1.Select(j, marker.Length)
                        RichTextBox1.SelectionColor = If(marker = "【併用注意】", Color.Blue, Color.Red)
                        j = RichTextBox1.Text.IndexOf(marker, j + 1)
                    Loop
                Next
                ' Collapses the selection to the start so no marker stays highlighted and the box
                ' shows its beginning.
                RichTextBox1.Select(0, 0)
            End If
        End If
        ' Runs whether or not an item is selected, including after a deselection.
        Button6_Click(ListBox1, e)
    End Sub

    ''' <summary>
    ''' Shows the notes of the loaded patient, which Button13_Click saves with the medicines.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' ShowDialog is modal, so the notes in Form3.TextBox1 are edited before control returns to
        ' this form.
        Form3.ShowDialog()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Moves one place up; ListBox5_SelectedIndexChanged disables Button17 at index 0, which
        ' keeps the insert inside the list.
        MoveSelectedMedicine(-1)
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Moves one place down; Button18 is disabled on the last entry, so the new index stays
        ' within the list.
        MoveSelectedMedicine(1)
    End Sub

    ''' <summary>
    ''' Moves the selected ListBox5 entry by the given number of places and keeps it selected, so
    ''' that Button13_Click saves the new order.
    ''' </summary>
    Private Sub MoveSelectedMedicine(places As Integer)
        ' Precondition: an entry is selected and i + places is a valid index, which the enabling
        ' of Button17 and Button18 provides.
        Dim i As Integer = ListBox5.SelectedIndex
        Dim medicine = ListBox5.Items(i)
        ' Removing and then inserting at i + places moves the entry by exactly that count: for A,
        ' B, C with B selected and places 1, removal gives A, C and insertion at 2 gives A, C, B.
        ListBox5.Items.RemoveAt(i)
        ListBox5.Items.Insert(i + places, medicine)
        ' Setting the index raises ListBox5_SelectedIndexChanged, which shows the moved entry's
        ' details and sets the up and down buttons for its new position.
        ListBox5.SelectedIndex = i + places
    End Sub

    ''' <summary>
    ''' Lists each pair of the patient's medicines where the interactions field of one names the
    ''' other or the other's generic name.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim pairs As New List(Of String)
        ' The double loop visits each unordered pair once, e.g. for three medicines (0,1), (0,2)
        ' and (1,2); both directions are tested because only one record's text may name the other.
        For i = 0 To ListBox5.Items.Count - 2
            For j = i + 1 To ListBox5.Items.Count - 1
                If NamesInInteractions(ListBox5.Items(i), ListBox5.Items(j)) OrElse NamesInInteractions(ListBox5.Items(j), ListBox5.Items(i)) Then
                    ' Each pair is reported in list order, joined by ' ⇔ ', one pair per line of
                    ' the message.
                    pairs.Add(ListBox5.Items(i) & " ⇔ " & ListBox5.Items(j))
                End If
            Next
        Next
        If pairs.Count = 0 Then
            MessageBox.Show("併用注意の組み合わせは見つかりませんでした。", "『併用注意』")
        Else
            MessageBox.Show(String.Join(vbCrLf, pairs), "『併用注意』")
        End If
    End Sub

    ''' <summary>
    ''' True where the interactions field (field 4) of the medicine's record names the other
    ''' medicine or the other's generic name (field 0).
    ''' </summary>
    Private Function NamesInInteractions(medicine As String, other As String) As Boolean
        ' The medicine name is the resource key; a name with no resource string, or an empty other
        ' name, gives False.
        Dim record As String = My.Resources.ResourceManager.GetString(medicine)
        If record Is Nothing OrElse other = "" Then Return False
        ' Only field 4 of the '@'-separated record is searched, so the record needs at least five
        ' fields.
        Dim interactions As String = record.Split("@")(4)
        Dim otherRecord As String = My.Resources.ResourceManager.GetString(other)
        ' The other's generic name comes from field 0 of its own record; when that record is
        ' missing, only the name itself is searched. If the text names X's field-0 name but not X
        ' itself, the result is still True.
        Return interactions.Contains(other) OrElse (otherRecord IsNot Nothing AndAlso interactions.Contains(otherRecord.Split("@")(0)))
    End Function

    ''' <summary>
    ''' Adds the search result selected in ListBox4 to the patient list and enables clearing; the
    ''' interaction check is enabled only from two entries on.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If ListBox4.SelectedIndex <> -1 Then
            ListBox5.Items.Add(ListBox4.SelectedItem)
            Button9.Enabled = True
            Button9.BackColor = Color.White
            Button11_Click(Button7, e)
            If ListBox5.Items.Count > 1 Then '選択一覧に2件以上ある時 『併用注意』ボタンを押せるようにする
                Button19.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected patient medicine and leaves nothing selected, so Button8 stays disabled
    ''' until another entry is selected.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If ListBox5.SelectedIndex <> -1 Then
            ListBox5.Items.RemoveAt(ListBox5.SelectedIndex)
            ListBox5.SelectedIndex = -1
            Button11_Click(Button8, e)
            Button8.Enabled = False
            ' Button9 and Button19 follow the remaining count: clearing needs at least one entry
            ' and the interaction check needs two.
            If ListBox5.Items.Count = 0 Then
                Button9.Enabled = False
                Button9.BackColor = SystemColors.Control
            Else
                Button9.Enabled = True
                Button9.BackColor = Color.White
            End If
            If ListBox5.Items.Count < 2 Then '選択一覧に2件以上ある時 『併用注意』ボタンを押せるようにする
                Button19.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Search results and the patient list share the detail fields TextBox8 to TextBox11 and
    ''' RichTextBox3/RichTextBox4, so selecting in one list clears the selection in the other.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox4.SelectedIndexChanged
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        RichTextBox3.Text = ""
        RichTextBox4.Text = ""
        If ListBox4.SelectedIndex <> -1 Then
            ' Clearing ListBox5's selection can raise its handler, which empties the same detail
            ' fields; that happens before they are filled below, so the filled values stay.
            ListBox5.SelectedIndex = -1
            ' From a search result, adding is possible but removing is not.
            Button7.Enabled = True
            Button8.Enabled = False
            If ListBox5.Items.Count = 0 Then
                Button9.Enabled = False
                Button9.BackColor = SystemColors.Control
            Else
                Button9.Enabled = True
                Button9.BackColor = Color.White
            End If
            Dim i As Integer = ListBox4.SelectedIndex
            TextBox12.Text = ListBox4.Items(i)
            Button12_Click(ListBox4, e)
            If TextBox100.Text <> "" Then
                ' The same five-field layout as in ListBox1_SelectedIndexChanged; field 4 goes to
                ' RichTextBox3 for colouring.
                Dim fields() = TextBox100.Text.Split("@")
                TextBox8.Text = ListBox4.Items(i)
                TextBox9.Text = fields(0)
                TextBox10.Text = fields(1)
                TextBox11.Text = fields(2)
                RichTextBox4.Text = fields(3)
                RichTextBox3.Text = fields(4)
                RichTextBox3.ForeColor = Color.Black
                ' A text of five characters or fewer cannot hold a six-character marker and is
                ' skipped.
                If RichTextBox3.TextLength > 5 Then
                    ' Each step compares the 6 characters starting at j - 6, so for a text of
                    ' length 20 the windows start at 0 through 14.
                    For j = 6 To RichTextBox3.TextLength
                        ' Windows equal to '【併用禁忌】' are coloured red and those equal to '【併用注意】'
                        ' blue.
                        If RichTextBox3.Text.Substring(j - 6, 6) = "【併用禁忌】" Then
                            RichTextBox3.Select(j - 6, 6)
                            RichTextBox3.SelectionColor = Color.Red
                        ElseIf RichTextBox3.Text.Substring(j - 6, 6) = "【併用注意】" Then
                            RichTextBox3.Select(j - 6, 6)
                            RichTextBox3.SelectionColor = Color.Blue
                        ElseIf RichTextBox3.Text.Substring(j - 6, 6) = "【外科的処置" Then
                            RichTextBox3.Select(j - 6, 9)
                            RichTextBox3.SelectionColor = Color.Red
                        End If
                        ' Colour applied to a selection stays after the selection is cleared, so
                        ' resetting the selection on every step does not undo earlier colours.
                        RichTextBox3.Select(0, 0)
                    Next
                    RichTextBox3.Select(0, 0)
                End If
            End If
        End If
        Button10_Click(ListBox4, e)
    End Sub

    ''' <summary>
    ''' Shows the selected patient medicine with the same record layout and colouring as
    ''' ListBox4_SelectedIndexChanged, and sets the move buttons for its position.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox5.SelectedIndexChanged
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        RichTextBox3.Text = ""
        RichTextBox4.Text = ""
        ' With no selection, both move buttons are disabled, since MoveSelectedMedicine needs a
        ' selected entry.
        If ListBox5.SelectedIndex = -1 Then
            Button17.Enabled = False
            Button18.Enabled = False
        Else
            ' Clearing ListBox4's selection runs its handler with no selection, which empties the
            ' detail fields before they are filled below.
            ListBox4.SelectedIndex = -1
            Button7.Enabled = False
            Button8.Enabled = True
            Button9.Enabled = True
            Button9.BackColor = Color.White
            Button17.Enabled = True
            Button18.Enabled = True
            ' The first entry cannot move up and the last cannot move down; a single entry has
            ' both buttons disabled.
            If ListBox5.SelectedIndex = 0 Then
                Button17.Enabled = False
            End If
            If ListBox5.SelectedIndex = ListBox5.Items.Count - 1 Then
                Button18.Enabled = False
            End If
            Dim i As Integer = ListBox5.SelectedIndex
            TextBox12.Text = ListBox5.Items(i)
            Button12_Click(ListBox5, e)
            If TextBox100.Text <> "" Then
                Dim fields() = TextBox100.Text.Split("@")
                TextBox8.Text = ListBox5.Items(i)
                TextBox9.Text = fields(0)
                TextBox10.Text = fields(1)
                TextBox11.Text = fields(2)
                RichTextBox4.Text = fields(3)
                RichTextBox3.Text = fields(4)
                RichTextBox3.ForeColor = Color.Black
                If RichTextBox3.TextLength > 5 Then
                    For j = 6 To RichTextBox3.TextLength
                        If RichTextBox3.Text.Substring(j - 6, 6) = "【併用禁忌】" Then
                            RichTextBox3.Select(j - 6, 6)
                            RichTextBox3.SelectionColor = Color.Red
                        ElseIf RichTextBox3.Text.Substring(j - 6, 6) = "【併用注意】" Then
                            RichTextBox3.Select(j - 6, 6)
                            RichTextBox3.SelectionColor = Color.Blue
                        ElseIf RichTextBox3.Text.Substring(j - 6, 6) = "【外科的処置" Then
                            RichTextBox3.Select(j - 6, 9)
                            RichTextBox3.SelectionColor = Color.Red
                        End If
                        RichTextBox3.Select(0, 0)
                    Next
                    RichTextBox3.Select(0, 0)
                End If
            End If
        End If
        Button10_Click(ListBox5, e)
    End Sub

    ''' <summary>
    ''' Dictionary mode shows Panel1 and empties its search box, results and detail fields.
    ''' </summary>
    Private Sub お薬事典モードToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles お薬事典モードToolStripMenuItem.Click
        Panel1.Visible = True
        TextBox1.Text = ""
        ListBox1.Items.Clear()
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        RichTextBox2.Text = ""
        RichTextBox1.Text = ""
        Button6_Click(お薬事典モードToolStripMenuItem, e)
    End Sub

    Private Sub 患者管理モードToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 患者管理モードToolStripMenuItem.Click
        ' Patient mode hides Panel1 and returns to the state before a patient is loaded: only
        ' TextBox6 and Button3 stay usable, and both lists are emptied without writing the patient
        ' file.
        Panel1.Visible = False
        TextBox6.Text = ""
        TextBox6.Enabled = True
        Button3.Enabled = True
        TextBox7.Text = ""
        TextBox7.Enabled = False
        Label18.Enabled = False
        Button4.Enabled = False
        Label17.Enabled = False
        Label25.Enabled = False
        GroupBox4.Enabled = False
        GroupBox5.Enabled = False
        GroupBox6.Enabled = False
        Button5.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button9.BackColor = SystemColors.Control
        Button17.Enabled = False
        Button18.Enabled = False
        Button19.Enabled = False
        Button13.Enabled = False
        Button16.Enabled = False
        Button16.BackColor = SystemColors.ControlLight
        ListBox4.Items.Clear()
        ListBox5.Items.Clear()
        ListBox4.Enabled = False
        ListBox5.Enabled = False
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        RichTextBox3.Text = ""
        RichTextBox4.Text = ""
        Button10_Click(患者管理モードToolStripMenuItem, e)
        Button11_Click(患者管理モードToolStripMenuItem, e)
    End Sub

    ''' <summary>
    ''' Clears the search text and results; with no result left to add, Button7 is disabled.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TextBox7.Text = ""
        ListBox4.Items.Clear()
        Button7.Enabled = False
    End Sub

    ''' <summary>
    ''' Entries of ListBox5 that also appear in ListBox3 are drawn in blue and others in black; a
    ''' selected entry uses e.ForeColor as given for the selected state.
    ''' </summary>
    Private Sub ListBox5_DrawItem(sender As Object, e As DrawItemEventArgs) Handles ListBox5.DrawItem
        '背景描画
        e.DrawBackground()

        ' An index of -1 has no item, so only the background and focus rectangle are drawn.
        If e.Index > -1 Then
            Dim myBrush As Brush = Nothing
            If (e.State And DrawItemState.Selected) <> DrawItemState.Selected Then
                ' The test is an exact match of the entry's text against ListBox3's items.
                If ListBox3.Items.Contains(ListBox5.Items(e.Index).ToString) Then
                    myBrush = New SolidBrush(Color.Blue)
                Else
                    myBrush = New SolidBrush(Color.Black)
                End If
            Else
                myBrush = New SolidBrush(e.ForeColor)
            End If

            'ListBoxに描写
            Dim txt As String = CType(sender, ListBox).Items(e.Index).ToString()
            e.Graphics.DrawString(txt, e.Font, myBrush, e.Bounds.X, e.Bounds.Y)
            ' A new brush is created on every draw and disposed here after use.
            myBrush.Dispose()
        End If

        'フォーカス枠を描画
        e.DrawFocusRectangle()
    End Sub

    ''' <summary>
    ''' Loads the patient whose number is in TextBox6 from the folder under TextBox0; nothing
    ''' happens while TextBox0 is empty.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If TextBox0.Text <> "" Then
            ' CChar takes the first character, which also rules out an empty entry, and every
            ' character must be a digit. Char.IsDigit also accepts full-width digits, which the
            ' Narrow conversion below turns half-width.
            If Char.IsDigit(CChar(TextBox6.Text)) = False OrElse Array.TrueForAll(TextBox6.Text.ToCharArray(), AddressOf Char.IsDigit) = False Then '入力された文字が数字とは?
                MessageBox.Show("患者番号欄に入力できるのは『数字』のみです")
                Exit Sub
            End If
            ' Example: '１２' passes the digit check, becomes '12' here and '000012' on the next
            ' line; numbers longer than six digits are not shortened. The padded text stays in
            ' TextBox6, so Button13_Click writes to the same file name.
            TextBox6.Text = StrConv(TextBox6.Text, VbStrConv.Narrow) '半角に変換
            TextBox6.Text = TextBox6.Text.PadLeft(6, "0") '6桁(前詰めは０)
            Dim filePath As String = TextBox0.Text & "\OkusuriZiten\Patient\" & TextBox6.Text
            ' Cleared before reading, so a missing or empty file leaves an empty list.
            ListBox5.Items.Clear()
            If My.Computer.FileSystem.FileExists(filePath) = True Then
                Dim markIndex As Integer = -1 '*****が含まれているインデックスを初期化
                Dim medicines As String = "" '薬情報を初期化
                Dim content As String = My.Computer.FileSystem.ReadAllText(filePath)
                ' An empty file means a patient with neither medicines nor notes.
                If content = "" Then
                    TextBox6.Enabled = False
                    TextBox7.Enabled = True
                    Label18.Enabled = True
                    Button4.Enabled = True
                    Label17.Enabled = True
                    Label25.Enabled = True
                    GroupBox4.Enabled = True
                    GroupBox5.Enabled = True
                    GroupBox6.Enabled = True
                    Button5.Enabled = True
                    Button7.Enabled = False
                    Button8.Enabled = False
                    Button9.Enabled = False
                    Button9.BackColor = SystemColors.Control
                    Button17.Enabled = False
                    Button18.Enabled = False
                    Button19.Enabled = False
                    ListBox4.Enabled = True
                    ListBox5.Enabled = True
                    Form3.TextBox1.Text = ""
                ElseIf content.Contains("*****") Then
                    markIndex = content.IndexOf("*****")
                    medicines = content.Substring(0, markIndex) '処方
                    Form3.TextBox1.Text = content.Substring(markIndex + 5) '追記情報
                    ' '*****' at the very start means notes without medicines, as Button13_Click
                    ' writes for an empty list.
                    If medicines = "" Then
                        TextBox6.Enabled = False
                        TextBox7.Enabled = True
                        Label18.Enabled = True
                        Button4.Enabled = True
                        Label17.Enabled = True
                        Label25.Enabled = True
                        GroupBox4.Enabled = True
                        GroupBox5.Enabled = True
                        GroupBox6.Enabled = True
                        Button5.Enabled = True
                        Button7.Enabled = False
                        Button8.Enabled = False
                        Button9.Enabled = False
                        Button9.BackColor = SystemColors.Control
                        Button17.Enabled = False
                        Button18.Enabled = False
                        Button19.Enabled = False
                        ListBox4.Enabled = True
                        ListBox5.Enabled = True
                    Else
                        ' Each '@'-separated field becomes one list entry, in file order.
                        Dim names() As String = medicines.Split("@")
                        For count = 0 To names.Length - 1
                            ListBox5.Items.Add(names(count))
                        Next
                        TextBox6.Enabled = False
                        TextBox7.Enabled = True
                        Label18.Enabled = True
                        Button4.Enabled = True
                        Label17.Enabled = True
                        Label25.Enabled = True
                        GroupBox4.Enabled = True
                        GroupBox5.Enabled = True
                        GroupBox6.Enabled = True
                        Button5.Enabled = True
                        Button7.Enabled = False
                        Button8.Enabled = False
                        Button9.Enabled = True
                        Button9.BackColor = Color.White
                        Button17.Enabled = False
                        Button18.Enabled = False
                        If ListBox5.Items.Count < 2 Then '選択一覧に2件以上ある時 『併用注意』ボタンを押せるようにする
                            Button19.Enabled = False
                        Else
                            Button19.Enabled = True
                        End If
                        ListBox4.Enabled = True
                        ListBox5.Enabled = True
                    End If
                Else
                    Form3.TextBox1.Text = ""
                    ' A file without '*****' holds only medicine names, and the notes of a
                    ' previously loaded patient are cleared.
                    medicines = content
                    Dim names() As String = medicines.Split("@")
                    For count = 0 To names.Length - 1
                        ListBox5.Items.Add(names(count))
                    Next
                    TextBox6.Enabled = False
                    TextBox7.Enabled = True
                    Label18.Enabled = True
                    Button4.Enabled = True
                    Label17.Enabled = True
                    Label25.Enabled = True
                    GroupBox4.Enabled = True
                    GroupBox5.Enabled = True
                    GroupBox6.Enabled = True
                    Button5.Enabled = True
                    Button7.Enabled = False
                    Button8.Enabled = False
                    Button9.Enabled = True
                    Button9.BackColor = Color.White
                    Button17.Enabled = False
                    Button18.Enabled = False
                    If ListBox5.Items.Count < 2 Then '選択一覧に2件以上ある時 『併用注意』ボタンを押せるようにする
                        Button19.Enabled = False
                    Else
                        Button19.Enabled = True
                    End If
                    ListBox4.Enabled = True
                    ListBox5.Enabled = True
                End If
            Else
                ' With no file, the patient starts empty; the file is first written by
                ' Button13_Click.
                TextBox6.Enabled = False
                TextBox7.Enabled = True
                Label18.Enabled = True
                Button4.Enabled = True
                Label17.Enabled = True
                Label25.Enabled = True
                GroupBox4.Enabled = True
                GroupBox5.Enabled = True
                GroupBox6.Enabled = True
                Button5.Enabled = True
                Button7.Enabled = False
                Button8.Enabled = False
                Button9.Enabled = False
                Button9.BackColor = SystemColors.Control
                Button17.Enabled = False
                Button18.Enabled = False
                Button19.Enabled = False
                ListBox4.Enabled = True
                ListBox5.Enabled = True
                Form3.TextBox1.Text = ""
            End If
            ' Loading locks the number box and Button3 and enables saving and the notes button,
            ' until Button13_Click unlocks them again.
            Button11_Click(Button3, e)
            Button3.Enabled = False
            Button13.Enabled = True
            Button16.Enabled = True
            Button16.BackColor = Color.LawnGreen
        End If
    End Sub

    Private Sub TextBox6_Enter(sender As Object, e As EventArgs) Handles TextBox6.Enter
        ' Alphanumeric IME input for the digit-only patient number.
        TextBox6.ImeMode() = ImeMode.Alpha
    End Sub

    Private Sub TextBox6_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox6.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the number box loads the patient, the same as clicking Button3.
            Button3_Click(TextBox6, e)
        End If
    End Sub

    ''' <summary>
    ''' Saves ListBox5 and the notes to the patient file, then resets the screen as the patient-mode
    ''' menu item does; nothing happens without a folder in TextBox0 or a number in TextBox6.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If TextBox0.Text <> "" Then
            If TextBox6.Text <> "" Then
                Dim filePath As String = TextBox0.Text & "\OkusuriZiten\Patient\" & TextBox6.Text
                ' With an empty list and empty notes, an existing file is emptied and a missing
                ' one is not created.
                If ListBox5.Items.Count = 0 Then
                    If Form3.TextBox1.Text = "" Then
                        If My.Computer.FileSystem.FileExists(filePath) = True Then
                            My.Computer.FileSystem.WriteAllText(filePath, "", False)
                        End If
                    Else
                        If My.Computer.FileSystem.FileExists(filePath) = True Then
                            ' With append False an existing file is overwritten; with append True
                            ' on a missing file the file is created, so both branches store the
                            ' same content.
                            My.Computer.FileSystem.WriteAllText(filePath, "*****" & Form3.TextBox1.Text, False)
                        Else
                            My.Computer.FileSystem.WriteAllText(filePath, "*****" & Form3.TextBox1.Text, True)
                        End If
                    End If
                Else
                    ' Names are joined by '@' in list order, e.g. A, B, C gives 'A@B@C', which
                    ' Button3_Click splits back into the same entries.
                    Dim saveText As String = ListBox5.Items(0)
                    If ListBox5.Items.Count > 1 Then
                        For count = 1 To ListBox5.Items.Count - 1
                            saveText = saveText & "@" & ListBox5.Items(count)
                        Next
                    End If
                    If Form3.TextBox1.Text = "" Then
                        If My.Computer.FileSystem.FileExists(filePath) = True Then
                            My.Computer.FileSystem.WriteAllText(filePath, saveText, False)
                        Else
                            My.Computer.FileSystem.WriteAllText(filePath, saveText, True)
                        End If
                    Else
                        If My.Computer.FileSystem.FileExists(filePath) = True Then
                            ' The notes follow '*****', matching the split in Button3_Click.
                            My.Computer.FileSystem.WriteAllText(filePath, saveText & "*****" & Form3.TextBox1.Text, False)
                        Else
                            My.Computer.FileSystem.WriteAllText(filePath, saveText & "*****" & Form3.TextBox1.Text, True)
                        End If
                    End If
                End If
                ' After saving, the screen goes back to entering a new patient number.
                Button3.Enabled = True
                Button13.Enabled = False
                TextBox6.Enabled = True
                TextBox7.Enabled = False
                Label18.Enabled = False
                Button4.Enabled = False
                Label17.Enabled = False
                Label25.Enabled = False
                GroupBox4.Enabled = False
                GroupBox5.Enabled = False
                GroupBox6.Enabled = False
                Button5.Enabled = False
                Button7.Enabled = False
                Button8.Enabled = False
                Button9.Enabled = False
                Button9.BackColor = SystemColors.Control
                Button17.Enabled = False
                Button18.Enabled = False
                Button19.Enabled = False
                Button16.Enabled = False
                Button16.BackColor = SystemColors.ControlLight
                ListBox4.Items.Clear()
                ListBox5.Items.Clear()
                ListBox4.Enabled = False
                ListBox5.Enabled = False
                TextBox6.Text = ""
                TextBox7.Text = ""
                TextBox8.Text = ""
                TextBox9.Text = ""
                TextBox10.Text = ""
                TextBox11.Text = ""
                RichTextBox4.Text = ""
                RichTextBox3.Text = ""
                ' The notes are cleared too, so the next patient loaded does not inherit them.
                Form3.TextBox1.Text = ""
                Button10_Click(Button13, e)
                Button11_Click(Button13, e)
            End If
        End If
    End Sub

    Private Sub TextBox7_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox7.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the search box runs the patient-mode search.
            Button5_Click(TextBox7, e)
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Only a Yes answer clears the list; No leaves it unchanged.
        If MessageBox.Show("患者服用中の薬剤を全て削除します。" & vbCrLf & "よろしいですか？", "削除確認", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else
            ListBox5.Items.Clear()
            Button8.Enabled = False
            Button9.Enabled = False
            Button9.BackColor = SystemColors.Control
            Button17.Enabled = False
            Button18.Enabled = False
            Button19.Enabled = False
            ' TextBox100 is emptied along with the detail fields, so no record of the removed
            ' medicines stays behind.
            TextBox100.Text = ""
            TextBox8.Text = ""
            TextBox9.Text = ""
            TextBox10.Text = ""
            TextBox11.Text = ""
            RichTextBox3.Text = ""
            RichTextBox4.Text = ""
            Button10_Click(Button9, e)
            Button11_Click(Button9, e)
        End If
    End Sub

    Private Sub ListBox4_DoubleClick(sender As Object, e As EventArgs) Handles ListBox4.DoubleClick
        ' Double-clicking a search result adds it, the same as clicking Button7.
        Button7_Click(ListBox4, e)
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the dictionary search box runs the dictionary search.
            Button1_Click(TextBox1, e)
        End If
    End Sub

    Private Sub TextBox1_Enter(sender As Object, e As EventArgs) Handles TextBox1.Enter
        ' Hiragana IME input for the dictionary's name search, whose text Button1_Click widens to
        ' full width.
        TextBox1.ImeMode() = ImeMode.Hiragana
    End Sub

    Private Sub TextBox7_Enter(sender As Object, e As EventArgs) Handles TextBox7.Enter
        ' Hiragana IME input for the patient-mode medicine search, whose text Button5_Click widens
        ' to full width.
        TextBox7.ImeMode() = ImeMode.Hiragana
    End Sub

End Class

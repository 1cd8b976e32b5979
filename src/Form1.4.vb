' Lets the user edit sixteen named slots in a modal Form2 dialog, then mirrors the result into
' three rows of labels and a comma-separated List file. Label101 to Label116 hold the current slot
' texts and prefill Form2.ComboBox1 to ComboBox16 before the dialog opens. On OK, each combo's
' text is copied into the matching 1xx, 2xx and 3xx labels and joined into one line that is saved
' under the folder named in TextBox0.Text. Four button handlers then run so they see the updated
' labels and file. Cancelling changes nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clause on the click handler below attach to this menu item's
    ''' Click event.
    ''' </summary>
    Friend WithEvents 薬剤設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Label116 down to Label101 hold the sixteen slot values, with an empty Text meaning the slot
    ''' is unset; LabelN feeds ComboBox(N-100), so Label107 pairs with ComboBox7.
    ''' </summary>
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label

    ''' <summary>
    ''' Needs TextBox0.Text to hold a base folder path, because the OK branch writes beneath it; the
    ''' whole round trip runs synchronously on the UI thread.
    ''' </summary>
    Private Sub 薬剤設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 薬剤設定ToolStripMenuItem.Click
        ' An empty label is shown as the placeholder "（無し）" instead of a blank combo; on OK both
        ' blank and the placeholder map back to empty, so an unset slot stays unset after a round
        ' trip.
        If Label101.Text = "" Then
            Form2.ComboBox1.Text = "（無し）"
        Else
            Form2.ComboBox1.Text = Label101.Text
        End If
        ' The same label-to-combo prefill repeats for each slot, so the combos always start from
        ' the labels, not from whatever they held when the dialog last closed.
        If Label102.Text = "" Then
            Form2.ComboBox2.Text = "（無し）"
        Else
            Form2.ComboBox2.Text = Label102.Text
        End If
        If Label103.Text = "" Then
            Form2.ComboBox3.Text = "（無し）"
        Else
            Form2.ComboBox3.Text = Label103.Text
        End If
        If Label104.Text = "" Then
            Form2.ComboBox4.Text = "（無し）"
        Else
            Form2.ComboBox4.Text = Label104.Text
        End If
        If Label105.Text = "" Then
            Form2.ComboBox5.Text = "（無し）"
        Else
            Form2.ComboBox5.Text = Label105.Text
        End If
        If Label106.Text = "" Then
            Form2.ComboBox6.Text = "（無し）"
        Else
            Form2.ComboBox6.Text = Label106.Text
        End If
        If Label107.Text = "" Then
            Form2.ComboBox7.Text = "（無し）"
        Else
            Form2.ComboBox7.Text = Label107.Text
        End If
        If Label108.Text = "" Then
            Form2.ComboBox8.Text = "（無し）"
        Else
            Form2.ComboBox8.Text = Label108.Text
        End If
        If Label109.Text = "" Then
            Form2.ComboBox9.Text = "（無し）"
        Else
            Form2.ComboBox9.Text = Label109.Text
        End If
        If Label110.Text = "" Then
            Form2.ComboBox10.Text = "（無し）"
        Else
            Form2.ComboBox10.Text = Label110.Text
        End If
        If Label111.Text = "" Then
            Form2.ComboBox11.Text = "（無し）"
        Else
            Form2.ComboBox11.Text = Label111.Text
        End If
        If Label112.Text = "" Then
            Form2.ComboBox12.Text = "（無し）"
        Else
            Form2.ComboBox12.Text = Label112.Text
        End If
        If Label113.Text = "" Then
            Form2.ComboBox13.Text = "（無し）"
        Else
            Form2.ComboBox13.Text = Label113.Text
        End If
        If Label114.Text = "" Then
            Form2.ComboBox14.Text = "（無し）"
        Else
            Form2.ComboBox14.Text = Label114.Text
        End If
        If Label115.Text = "" Then
            Form2.ComboBox15.Text = "（無し）"
        Else
            Form2.ComboBox15.Text = Label115.Text
        End If
        If Label116.Text = "" Then
            Form2.ComboBox16.Text = "（無し）"
        Else
            Form2.ComboBox16.Text = Label116.Text
        End If
        ' ShowDialog blocks until Form2 closes, so the code below runs only after the user has
        ' finished editing.
        Form2.ShowDialog()
        ' Checks Form2's own DialogResult property after the dialog closes; any other outcome,
        ' such as Cancel or the close box, leaves every label and the List file untouched.
        If Form2.DialogResult = Windows.Forms.DialogResult.OK Then
            ' zyouhou collects the sixteen slots as one comma-joined line; slot 1 adds no comma
            ' and each later slot adds exactly one, even when empty, so the line always has
            ' fifteen separators and sixteen positional fields.
            Dim zyouhou As String = ""
            ' Blank text and the placeholder count as no entry; the three labels of a slot (1xx,
            ' 2xx, 3xx) are always set to the same value, so the three rows stay in step.
            If Form2.ComboBox1.Text = "" Or Form2.ComboBox1.Text = "（無し）" Then
                zyouhou = ""
                Label101.Text = ""
                Label201.Text = ""
                Label301.Text = ""
            Else
                zyouhou = Form2.ComboBox1.Text
                Label101.Text = Form2.ComboBox1.Text
                Label201.Text = Form2.ComboBox1.Text
                Label301.Text = Form2.ComboBox1.Text
            End If
            ' From slot 2 on, an empty slot still appends a bare comma, so the later slots keep
            ' their positions in the saved line.
            If Form2.ComboBox2.Text = "" Or Form2.ComboBox2.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label102.Text = ""
                Label202.Text = ""
                Label302.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox2.Text
                Label102.Text = Form2.ComboBox2.Text
                Label202.Text = Form2.ComboBox2.Text
                Label302.Text = Form2.ComboBox2.Text
            End If
            If Form2.ComboBox3.Text = "" Or Form2.ComboBox3.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label103.Text = ""
                Label203.Text = ""
                Label303.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox3.Text
                Label103.Text = Form2.ComboBox3.Text
                Label203.Text = Form2.ComboBox3.Text
                Label303.Text = Form2.ComboBox3.Text
            End If
            If Form2.ComboBox4.Text = "" Or Form2.ComboBox4.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label104.Text = ""
                Label204.Text = ""
                Label304.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox4.Text
                Label104.Text = Form2.ComboBox4.Text
                Label204.Text = Form2.ComboBox4.Text
                Label304.Text = Form2.ComboBox4.Text
            End If
            If Form2.ComboBox5.Text = "" Or Form2.ComboBox5.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label105.Text = ""
                Label205.Text = ""
                Label305.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox5.Text
                Label105.Text = Form2.ComboBox5.Text
                Label205.Text = Form2.ComboBox5.Text
                Label305.Text = Form2.ComboBox5.Text
            End If
            If Form2.ComboBox6.Text = "" Or Form2.ComboBox6.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label106.Text = ""
                Label206.Text = ""
                Label306.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox6.Text
                Label106.Text = Form2.ComboBox6.Text
                Label206.Text = Form2.ComboBox6.Text
                Label306.Text = Form2.ComboBox6.Text
            End If
            If Form2.ComboBox7.Text = "" Or Form2.ComboBox7.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label107.Text = ""
                Label207.Text = ""
                Label307.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox7.Text
                Label107.Text = Form2.ComboBox7.Text
                Label207.Text = Form2.ComboBox7.Text
                Label307.Text = Form2.ComboBox7.Text
            End If
            ' Slot 8 follows the same rule; for example, if only slots 1 and 3 hold text, the line
            ' reads so far as "A,,B" followed by five bare commas.
            If Form2.ComboBox8.Text = "" Or Form2.ComboBox8.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label108.Text = ""
                Label208.Text = ""
                Label308.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox8.Text
                Label108.Text = Form2.ComboBox8.Text
                Label208.Text = Form2.ComboBox8.Text
                Label308.Text = Form2.ComboBox8.Text
            End If
            If Form2.ComboBox9.Text = "" Or Form2.ComboBox9.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label109.Text = ""
                Label209.Text = ""
                Label309.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox9.Text
                Label109.Text = Form2.ComboBox9.Text
                Label209.Text = Form2.ComboBox9.Text
                Label309.Text = Form2.ComboBox9.Text
            End If
            If Form2.ComboBox10.Text = "" Or Form2.ComboBox10.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label110.Text = ""
                Label210.Text = ""
                Label310.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox10.Text
                Label110.Text = Form2.ComboBox10.Text
                Label210.Text = Form2.ComboBox10.Text
                Label310.Text = Form2.ComboBox10.Text
            End If
            If Form2.ComboBox11.Text = "" Or Form2.ComboBox11.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label111.Text = ""
                Label211.Text = ""
                Label311.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox11.Text
                Label111.Text = Form2.ComboBox11.Text
                Label211.Text = Form2.ComboBox11.Text
                Label311.Text = Form2.ComboBox11.Text
            End If
            If Form2.ComboBox12.Text = "" Or Form2.ComboBox12.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label112.Text = ""
                Label212.Text = ""
                Label312.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox12.Text
                Label112.Text = Form2.ComboBox12.Text
                Label212.Text = Form2.ComboBox12.Text
                Label312.Text = Form2.ComboBox12.Text
            End If
            If Form2.ComboBox13.Text = "" Or Form2.ComboBox13.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label113.Text = ""
                Label213.Text = ""
                Label313.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox13.Text
                Label113.Text = Form2.ComboBox13.Text
                Label213.Text = Form2.ComboBox13.Text
                Label313.Text = Form2.ComboBox13.Text
            End If
            If Form2.ComboBox14.Text = "" Or Form2.ComboBox14.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label114.Text = ""
                Label214.Text = ""
                Label314.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox14.Text
                Label114.Text = Form2.ComboBox14.Text
                Label214.Text = Form2.ComboBox14.Text
                Label314.Text = Form2.ComboBox14.Text
            End If
            If Form2.ComboBox15.Text = "" Or Form2.ComboBox15.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label115.Text = ""
                Label215.Text = ""
                Label315.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox15.Text
                Label115.Text = Form2.ComboBox15.Text
                Label215.Text = Form2.ComboBox15.Text
                Label315.Text = Form2.ComboBox15.Text
            End If
            ' Last slot; with only slot 1 "A" and slot 3 "B" set, zyouhou ends as "A,,B" followed
            ' by thirteen commas, which makes fifteen separators in all.
            If Form2.ComboBox16.Text = "" Or Form2.ComboBox16.Text = "（無し）" Then
                zyouhou = zyouhou & ","
                Label116.Text = ""
                Label216.Text = ""
                Label316.Text = ""
            Else
                zyouhou = zyouhou & "," & Form2.ComboBox16.Text
                Label116.Text = Form2.ComboBox16.Text
                Label216.Text = Form2.ComboBox16.Text
                Label316.Text = Form2.ComboBox16.Text
            End If
            ' Every path is built by appending "\OkusuriZiten" and further parts to TextBox0.Text,
            ' so the folder layout sits directly under that base path.
            If My.Computer.FileSystem.DirectoryExists(TextBox0.Text & "\OkusuriZiten") Then
                ' When List already exists, append is False, so the new line replaces the previous
                ' contents rather than adding to them.
                If My.Computer.FileSystem.FileExists(TextBox0.Text & "\OkusuriZiten\List") Then
                    My.Computer.FileSystem.WriteAllText(TextBox0.Text & "\OkusuriZiten\List", zyouhou, False)
                Else
                    ' Passing append True to a missing file creates the file with zyouhou as its
                    ' only content, which gives the same result as the overwrite branch.
                    My.Computer.FileSystem.WriteAllText(TextBox0.Text & "\OkusuriZiten\List", zyouhou, True)
                End If
            Else
                ' With no OkusuriZiten folder yet, both it and its Patient subfolder are created
                ' before List is written, so the write does not fail on a missing directory.
                My.Computer.FileSystem.CreateDirectory(TextBox0.Text & "\OkusuriZiten")
                My.Computer.FileSystem.CreateDirectory(TextBox0.Text & "\OkusuriZiten\Patient")
                My.Computer.FileSystem.WriteAllText(TextBox0.Text & "\OkusuriZiten\List", zyouhou, True)
            End If
            ' These four handlers run only after the labels and List have been updated, so they
            ' see the new values; they run in this order, with the menu item as sender and the
            ' original EventArgs passed through.
            Button14_Click(薬剤設定ToolStripMenuItem, e)
            Button6_Click(薬剤設定ToolStripMenuItem, e)
            Button10_Click(薬剤設定ToolStripMenuItem, e)
            Button11_Click(薬剤設定ToolStripMenuItem, e)
        End If
    End Sub

End Class

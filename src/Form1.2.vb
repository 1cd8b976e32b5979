' Colors sixteen slot labels, Label301 to Label316, by matching each slot's key against category
' lists in records reached through ListBox5. Button11_Click first gives every label a base color
' and black text. It then walks ListBox5: each entry goes into TextBox12 and Button12_Click runs,
' after which a record is read from TextBox100 and the slot keys from TextBox101 to TextBox116. A
' key in the record's field 5 list turns its label red, and a key in field 6 turns it yellow.
' Colors build up over all entries and are not reset between them, so the final state covers every
' listed record together.
Imports System.IO.File, System.Text.Encoding, System.Text.RegularExpressions, System.Math
Imports System.Threading.Thread

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives each ListBox5 entry in turn just before Button12_Click runs; after the loop it
    ''' holds the last entry's text.
    ''' </summary>
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only its emptiness is tested here: when empty, labels with text get the default control
    ''' color instead of LightCyan in the reset.
    ''' </summary>
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Source list for the flagging loop; an empty list leaves only the reset colors.
    ''' </summary>
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Label301 to Label316 form the sixteen slots; empty text marks a slot as unused, and it is
    ''' shown gray in both the reset and the loop.
    ''' </summary>
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its click runs the whole reset-and-flag pass in Button11_Click.
    ''' </summary>
    Friend WithEvents Button11 As System.Windows.Forms.Button

    ''' <summary>
    ''' Two phases that must stay in this order: a reset that sets each label's base color and black
    ''' text, then a loop that can only raise labels to yellow or red. Because nothing is reset
    ''' inside the loop, a label made red by one entry stays red for the rest of the pass. Yellow
    ''' from an earlier entry also survives later entries that match nothing.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click

        ' Base color rule, repeated for each label: empty label text gives gray whatever TextBox6
        ' holds; otherwise an empty TextBox6 gives the default control color and any other text
        ' gives LightCyan. The gray test comes first, so an unused slot is never LightCyan.
        If Label301.Text = "" Then
            Label301.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label301.BackColor = SystemColors.Control
        Else
            Label301.BackColor = Color.LightCyan
        End If
        If Label302.Text = "" Then
            Label302.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label302.BackColor = SystemColors.Control
        Else
            Label302.BackColor = Color.LightCyan
        End If
        If Label303.Text = "" Then
            Label303.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label303.BackColor = SystemColors.Control
        Else
            Label303.BackColor = Color.LightCyan
        End If
        If Label304.Text = "" Then
            Label304.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label304.BackColor = SystemColors.Control
        Else
            Label304.BackColor = Color.LightCyan
        End If
        If Label305.Text = "" Then
            Label305.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label305.BackColor = SystemColors.Control
        Else
            Label305.BackColor = Color.LightCyan
        End If
        If Label306.Text = "" Then
            Label306.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label306.BackColor = SystemColors.Control
        Else
            Label306.BackColor = Color.LightCyan
        End If
        If Label307.Text = "" Then
            Label307.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label307.BackColor = SystemColors.Control
        Else
            Label307.BackColor = Color.LightCyan
        End If
        If Label308.Text = "" Then
            Label308.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label308.BackColor = SystemColors.Control
        Else
            Label308.BackColor = Color.LightCyan
        End If
        If Label309.Text = "" Then
            Label309.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label309.BackColor = SystemColors.Control
        Else
            Label309.BackColor = Color.LightCyan
        End If
        If Label310.Text = "" Then
            Label310.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label310.BackColor = SystemColors.Control
        Else
            Label310.BackColor = Color.LightCyan
        End If
        If Label311.Text = "" Then
            Label311.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label311.BackColor = SystemColors.Control
        Else
            Label311.BackColor = Color.LightCyan
        End If
        If Label312.Text = "" Then
            Label312.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label312.BackColor = SystemColors.Control
        Else
            Label312.BackColor = Color.LightCyan
        End If
        If Label313.Text = "" Then
            Label313.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label313.BackColor = SystemColors.Control
        Else
            Label313.BackColor = Color.LightCyan
        End If
        If Label314.Text = "" Then
            Label314.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label314.BackColor = SystemColors.Control
        Else
            Label314.BackColor = Color.LightCyan
        End If
        If Label315.Text = "" Then
            Label315.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label315.BackColor = SystemColors.Control
        Else
            Label315.BackColor = Color.LightCyan
        End If
        If Label316.Text = "" Then
            Label316.BackColor = Color.Gray
        ElseIf TextBox6.Text = "" Then
            Label316.BackColor = SystemColors.Control
        Else
            Label316.BackColor = Color.LightCyan
        End If

        ' The loop sets white text on red labels, so text goes back to black here; without this a
        ' label that was red on an earlier click would keep white text on its new base color.
        Label301.ForeColor = Color.Black
        Label302.ForeColor = Color.Black
        Label303.ForeColor = Color.Black
        Label304.ForeColor = Color.Black
        Label305.ForeColor = Color.Black
        Label306.ForeColor = Color.Black
        Label307.ForeColor = Color.Black
        Label308.ForeColor = Color.Black
        Label309.ForeColor = Color.Black
        Label310.ForeColor = Color.Black
        Label311.ForeColor = Color.Black
        Label312.ForeColor = Color.Black
        Label313.ForeColor = Color.Black
        Label314.ForeColor = Color.Black
        Label315.ForeColor = Color.Black
        Label316.ForeColor = Color.Black

        ' With no entries the method ends here, leaving only the base colors from the reset.
        If ListBox5.Items.Count = 0 Then Exit Sub '何も登録されていない場合

        ' Each pass loads one entry, fetches its record and slot texts, and can only add red or
        ' yellow to the labels.
        For i = 0 To ListBox5.Items.Count - 1
            ' The entry is handed over through TextBox12, and the record and slot texts below are
            ' read only after the next call.
            TextBox12.Text = ListBox5.Items(i)
            ' Calling the handler directly runs it to completion on the UI thread before the next
            ' line, with Button11 as sender and the click's own event arguments.
            Button12_Click(Button11, e)
            ' An empty record skips this entry without touching any label, so it adds no flags.
            If TextBox100.Text = "" Then Continue For
            ' The record needs at least seven '@' fields, or recordFields(5) and recordFields(6) throw
            ' IndexOutOfRangeException.
            Dim recordFields As String() = TextBox100.Text.Split("@"c)
            ' Wrapping the list in '、' on both ends lets Contains find whole items only. Example:
            ' field 5 'A、BC' becomes '、A、BC、'; key 'BC' searches for '、BC、' and matches, while key
            ' 'B' searches for '、B、' and does not. If field 5 is empty the text is '、、', which an
            ' empty key also matches.
            Dim notCombinedCategories As String = "、" & recordFields(5) & "、" '防おう
            ' Built the same way from field 6 and used only for the yellow check.
            Dim careCategories As String = "、" & recordFields(6) & "、" '要注意

            '【ST】================================================================【1】
            If Label301.Text = "" Then
                Label301.BackColor = Color.Gray
            Else
                ' Each label LabelN pairs with TextBox(N-200); e.g. Label301 with TextBox101 and
                ' Label316 with TextBox116. Field 2 of the comma list is the key. With fewer than
                ' three fields, including empty text, slotFields(2) throws.
                Dim slotFields As String() = TextBox101.Text.Split(","c)
                ' The field 5 list is tested first, so a key found in both lists turns the label
                ' red. Red is set without checking the current color, so it overrides yellow or
                ' HotPink left by an earlier entry.
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label301.BackColor = Color.Red
                    Label301.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    ' Yellow never replaces red or HotPink. Color equality also checks whether a
                    ' color is named, so this test relies on labels being given the named colors
                    ' Color.Red and Color.HotPink. Example: entry 1 puts the key in the field 5
                    ' list and entry 2 only in the field 6 list; the label stays red.
                    If Label301.BackColor <> Color.Red And Label301.BackColor <> Color.HotPink Then
                        Label301.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【Ⅰ】================================================================【2】
            If Label302.Text = "" Then
                Label302.BackColor = Color.Gray
            Else
                ' Same rule as the first slot, with Label302 reading its key from TextBox102.
                Dim slotFields As String() = TextBox102.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label302.BackColor = Color.Red
                    Label302.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label302.BackColor <> Color.Red And Label302.BackColor <> Color.HotPink Then
                        Label302.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【Ⅱ】================================================================【3】
            If Label303.Text = "" Then
                Label303.BackColor = Color.Gray
            Else
                ' Label303 takes its key from TextBox103; a match in neither list leaves whatever
                ' color it already has.
                Dim slotFields As String() = TextBox103.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label303.BackColor = Color.Red
                    Label303.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label303.BackColor <> Color.Red And Label303.BackColor <> Color.HotPink Then
                        Label303.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【Ⅲ】================================================================【4】
            If Label304.Text = "" Then
                Label304.BackColor = Color.Gray
            Else
                ' Label304 and TextBox104 follow the same red-then-yellow order as the slots
                ' above.
                Dim slotFields As String() = TextBox104.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label304.BackColor = Color.Red
                    Label304.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label304.BackColor <> Color.Red And Label304.BackColor <> Color.HotPink Then
                        Label304.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【肝炎】`
            '【結核】'
            If Label305.Text = "" Then
                Label305.BackColor = Color.Gray
            Else
                ' The two headings above precede this single block, which checks Label305 against
                ' TextBox105.
                Dim slotFields As String() = TextBox105.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label305.BackColor = Color.Red
                    Label305.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label305.BackColor <> Color.Red And Label305.BackColor <> Color.HotPink Then
                        Label305.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【精神病】`
            '【てんかん】'
            If Label306.Text = "" Then
                Label306.BackColor = Color.Gray
            Else
                ' Label306 reads TextBox106; as in every slot, an empty TextBox106 gives a
                ' one-item array and slotFields(2) throws.
                Dim slotFields As String() = TextBox106.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label306.BackColor = Color.Red
                    Label306.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label306.BackColor <> Color.Red And Label306.BackColor <> Color.HotPink Then
                        Label306.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【呼吸器】================================================================【7】
            If Label307.Text = "" Then
                Label307.BackColor = Color.Gray
            Else
                ' Label307 with TextBox107; white text is set only together with red, so yellow
                ' labels keep the black text from the reset.
                Dim slotFields As String() = TextBox107.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label307.BackColor = Color.Red
                    Label307.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label307.BackColor <> Color.Red And Label307.BackColor <> Color.HotPink Then
                        Label307.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【循環器】================================================================【8】
            If Label308.Text = "" Then
                Label308.BackColor = Color.Gray
            Else
                ' Label308 with TextBox108, checked against the same two wrapped lists built once
                ' for this entry.
                Dim slotFields As String() = TextBox108.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label308.BackColor = Color.Red
                    Label308.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label308.BackColor <> Color.Red And Label308.BackColor <> Color.HotPink Then
                        Label308.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【腎臓】`
            '【消化器】================================================================【10】
            If Label309.Text = "" Then
                Label309.BackColor = Color.Gray
            Else
                ' Label309 with TextBox109; the lists are rebuilt from each entry's record, so a
                ' later record can still turn this label red.
                Dim slotFields As String() = TextBox109.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label309.BackColor = Color.Red
                    Label309.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label309.BackColor <> Color.Red And Label309.BackColor <> Color.HotPink Then
                        Label309.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【肝臓】`
            '【骨・関節系】`
            '【痛風】'
            If Label310.Text = "" Then
                Label310.BackColor = Color.Gray
            Else
                ' The three headings above precede this single block for Label310 and TextBox110.
                Dim slotFields As String() = TextBox110.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label310.BackColor = Color.Red
                    Label310.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label310.BackColor <> Color.Red And Label310.BackColor <> Color.HotPink Then
                        Label310.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【アレルギー】================================================================【12】
            If Label311.Text = "" Then
                Label311.BackColor = Color.Gray
            Else
                ' Label311 with TextBox111; only field 2 of the comma list is compared, and other
                ' fields never affect the color.
                Dim slotFields As String() = TextBox111.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label311.BackColor = Color.Red
                    Label311.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label311.BackColor <> Color.Red And Label311.BackColor <> Color.HotPink Then
                        Label311.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【皮膚】================================================================【13】
            If Label312.Text = "" Then
                Label312.BackColor = Color.Gray
            Else
                ' Label312 with TextBox112, using the same whole-item match, so a key that is only
                ' part of a listed item does not flag.
                Dim slotFields As String() = TextBox112.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label312.BackColor = Color.Red
                    Label312.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label312.BackColor <> Color.Red And Label312.BackColor <> Color.HotPink Then
                        Label312.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【眼科】================================================================【14】
            If Label313.Text = "" Then
                Label313.BackColor = Color.Gray
            Else
                ' Label313 with TextBox113; a slot already red is left red even when this entry
                ' matches only the field 6 list.
                Dim slotFields As String() = TextBox113.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label313.BackColor = Color.Red
                    Label313.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label313.BackColor <> Color.Red And Label313.BackColor <> Color.HotPink Then
                        Label313.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【感染症】================================================================【15】
            If Label314.Text = "" Then
                Label314.BackColor = Color.Gray
            Else
                ' Label314 with TextBox114, following the same red-first order.
                Dim slotFields As String() = TextBox114.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label314.BackColor = Color.Red
                    Label314.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label314.BackColor <> Color.Red And Label314.BackColor <> Color.HotPink Then
                        Label314.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【ビタミン】
            '【がん】
            If Label315.Text = "" Then
                Label315.BackColor = Color.Gray
            Else
                ' The two headings above precede this single block for Label315 and TextBox115.
                Dim slotFields As String() = TextBox115.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label315.BackColor = Color.Red
                    Label315.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label315.BackColor <> Color.Red And Label315.BackColor <> Color.HotPink Then
                        Label315.BackColor = Color.Yellow
                    End If
                End If
            End If
            '【アミノ酸】
            If Label316.Text = "" Then
                Label316.BackColor = Color.Gray
            Else
                ' Last slot, Label316 with TextBox116; after it the loop takes the next entry, and
                ' the labels keep the colors reached so far.
                Dim slotFields As String() = TextBox116.Text.Split(","c)
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label316.BackColor = Color.Red
                    Label316.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    If Label316.BackColor <> Color.Red And Label316.BackColor <> Color.HotPink Then
                        Label316.BackColor = Color.Yellow
                    End If
                End If
            End If

        Next
    End Sub

End Class

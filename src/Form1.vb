' Colours three rows of sixteen medicine slots by checking each slot's category against two
' category lists in the record of the medicine on show. At load, slot names come from a
' comma-separated List file in the Documents folder and are copied into the three label rows.
' Button14_Click then turns each name into a "name,generic name,category" line in TextBox101 to
' TextBox116, and slot i is always paired with control number 100 + i or 200 + i. Button6_Click
' and Button10_Click read those lines and the "@"-separated record in TextBox100, which
' Button12_Click fills from string resources, and paint Label101 to Label116 and Label201 to
' Label216. An empty slot is grey, a category in record field 5 is red with white text, one in
' field 6 is yellow, and anything else is light cyan. The slot lines must exist before either
' colouring handler runs, so Form1_Load calls Button14_Click first.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This box shows the selected medicine's name; when it is empty, categories are not compared
    ''' at all.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This holds the memo, the data record of the medicine on show. Its "@"-separated fields 5
    ''' and 6 are "、"-separated category lists, and the first list takes priority over the second.
    ''' </summary>
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox101 to TextBox116 each hold one slot line, "name,generic name,category", for the slot
    ''' numbered by their last two digits. Button14_Click writes them and both colouring handlers
    ''' read field 2, all through the form's Controls by name, so these boxes must stay direct
    ''' children of the form.
    ''' </summary>
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label201 to Label216 form the slot row that Button10_Click colours. Form1_Load finds them
    ''' through GroupBox6.Controls by name, so they must stay direct children of GroupBox6, and
    ''' Label200 + i reads its category from TextBox100 + i.
    ''' </summary>
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label

    ''' <summary>
    ''' Applies the same colour rules as Button6_Click to Label201 to Label216, written out once per
    ''' slot, but it is gated on TextBox8 instead of TextBox2. Adding or renumbering a slot means
    ''' changing the label and text box numbers together in its own block.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Every slot starts from the default look, so colours left by an earlier medicine never
        ' carry over to slots that a later branch leaves untouched.
        Label201.BackColor = SystemColors.Control
        Label202.BackColor = SystemColors.Control
        Label203.BackColor = SystemColors.Control
        Label204.BackColor = SystemColors.Control
        Label205.BackColor = SystemColors.Control
        Label206.BackColor = SystemColors.Control
        Label207.BackColor = SystemColors.Control
        Label208.BackColor = SystemColors.Control
        Label209.BackColor = SystemColors.Control
        Label210.BackColor = SystemColors.Control
        Label211.BackColor = SystemColors.Control
        Label212.BackColor = SystemColors.Control
        Label213.BackColor = SystemColors.Control
        Label214.BackColor = SystemColors.Control
        Label215.BackColor = SystemColors.Control
        Label216.BackColor = SystemColors.Control

        ' Only the red case sets white text, so without this reset a slot that was red and is now
        ' yellow or cyan would keep white text on a light background.
        Label201.ForeColor = Color.Black
        Label202.ForeColor = Color.Black
        Label203.ForeColor = Color.Black
        Label204.ForeColor = Color.Black
        Label205.ForeColor = Color.Black
        Label206.ForeColor = Color.Black
        Label207.ForeColor = Color.Black
        Label208.ForeColor = Color.Black
        Label209.ForeColor = Color.Black
        Label210.ForeColor = Color.Black
        Label211.ForeColor = Color.Black
        Label212.ForeColor = Color.Black
        Label213.ForeColor = Color.Black
        Label214.ForeColor = Color.Black
        Label215.ForeColor = Color.Black
        Label216.ForeColor = Color.Black

        ' With no record on show there are no lists to compare. Empty slots turn grey, filled
        ' slots keep the default colour set above, and the handler returns before the record is
        ' split.
        If TextBox100.Text = "" Then

            If Label201.Text = "" Then
                Label201.BackColor = Color.Gray
            End If
            If Label202.Text = "" Then
                Label202.BackColor = Color.Gray
            End If
            If Label203.Text = "" Then
                Label203.BackColor = Color.Gray
            End If
            If Label204.Text = "" Then
                Label204.BackColor = Color.Gray
            End If
            If Label205.Text = "" Then
                Label205.BackColor = Color.Gray
            End If
            If Label206.Text = "" Then
                Label206.BackColor = Color.Gray
            End If
            If Label207.Text = "" Then
                Label207.BackColor = Color.Gray
            End If
            If Label208.Text = "" Then
                Label208.BackColor = Color.Gray
            End If
            If Label209.Text = "" Then
                Label209.BackColor = Color.Gray
            End If
            If Label210.Text = "" Then
                Label210.BackColor = Color.Gray
            End If
            If Label211.Text = "" Then
                Label211.BackColor = Color.Gray
            End If
            If Label212.Text = "" Then
                Label212.BackColor = Color.Gray
            End If
            If Label213.Text = "" Then
                Label213.BackColor = Color.Gray
            End If
            If Label214.Text = "" Then
                Label214.BackColor = Color.Gray
            End If
            If Label215.Text = "" Then
                Label215.BackColor = Color.Gray
            End If
            If Label216.Text = "" Then
                Label216.BackColor = Color.Gray
            End If
            Exit Sub

        End If

        ' The record needs at least seven "@"-separated fields, because fields 5 and 6 are read
        ' directly. For example, "a@b@c@d@e@X、Y@Z" gives field 5 "X、Y" and field 6 "Z".
        Dim recordFields() As String = TextBox100.Text.Split("@") '患者memo
        ' Both lists are wrapped in "、" so that each item matches only whole. Field 5 "AB、C"
        ' becomes "、AB、C、", which contains "、AB、" and "、C、" but not "、B、", so category B does not
        ' match inside AB.
        Dim notCombinedCategories As String = "、" & recordFields(5) & "、"
        Dim careCategories As String = "、" & recordFields(6) & "、"

        ' Each of the sixteen blocks keeps one order. An empty slot is grey whatever else holds. A
        ' filled slot with no medicine name in TextBox8 keeps the default colour. Only after both
        ' checks is its category compared.
        If Label201.Text = "" Then
            Label201.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label201.BackColor = SystemColors.Control
            Else
                ' The slot line must have at least three comma-separated fields. Button14_Click
                ' produces three for every filled name in Label101 to Label116, which Form1_Load
                ' copies into this row.
                Dim slotFields As String() = TextBox101.Text.Split(",") 'お薬カテゴリ
                ' The first list is tested first, so a category found in both lists turns red with
                ' white text, never yellow. With field 5 "X" and field 6 "X、Y", category X is red
                ' and category Y is yellow.
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label201.BackColor = Color.Red
                    Label201.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label201.BackColor = Color.Yellow
                Else
                    ' Light cyan marks a filled slot whose category appears in neither list.
                    Label201.BackColor = Color.LightCyan
                End If
            End If
        End If

        ' The same rules apply to the second slot, and each later block changes only the label and
        ' text box numbers.
        If Label202.Text = "" Then
            Label202.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label202.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox102.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label202.BackColor = Color.Red
                    Label202.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label202.BackColor = Color.Yellow
                Else
                    Label202.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label203.Text = "" Then
            Label203.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label203.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox103.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label203.BackColor = Color.Red
                    Label203.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label203.BackColor = Color.Yellow
                Else
                    Label203.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label204.Text = "" Then
            Label204.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label204.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox104.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label204.BackColor = Color.Red
                    Label204.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label204.BackColor = Color.Yellow
                Else
                    Label204.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label205.Text = "" Then
            Label205.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label205.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox105.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label205.BackColor = Color.Red
                    Label205.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label205.BackColor = Color.Yellow
                Else
                    Label205.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label206.Text = "" Then
            Label206.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label206.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox106.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label206.BackColor = Color.Red
                    Label206.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label206.BackColor = Color.Yellow
                Else
                    Label206.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label207.Text = "" Then
            Label207.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label207.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox107.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label207.BackColor = Color.Red
                    Label207.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label207.BackColor = Color.Yellow
                Else
                    Label207.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label208.Text = "" Then
            Label208.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label208.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox108.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label208.BackColor = Color.Red
                    Label208.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label208.BackColor = Color.Yellow
                Else
                    Label208.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label209.Text = "" Then
            Label209.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label209.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox109.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label209.BackColor = Color.Red
                    Label209.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label209.BackColor = Color.Yellow
                Else
                    Label209.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label210.Text = "" Then
            Label210.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label210.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox110.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label210.BackColor = Color.Red
                    Label210.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label210.BackColor = Color.Yellow
                Else
                    Label210.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label211.Text = "" Then
            Label211.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label211.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox111.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label211.BackColor = Color.Red
                    Label211.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label211.BackColor = Color.Yellow
                Else
                    Label211.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label212.Text = "" Then
            Label212.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label212.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox112.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label212.BackColor = Color.Red
                    Label212.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label212.BackColor = Color.Yellow
                Else
                    Label212.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label213.Text = "" Then
            Label213.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label213.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox113.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label213.BackColor = Color.Red
                    Label213.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label213.BackColor = Color.Yellow
                Else
                    Label213.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label214.Text = "" Then
            Label214.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label214.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox114.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label214.BackColor = Color.Red
                    Label214.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label214.BackColor = Color.Yellow
                Else
                    Label214.BackColor = Color.LightCyan
                End If
            End If
        End If

        If Label215.Text = "" Then
            Label215.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label215.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox115.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label215.BackColor = Color.Red
                    Label215.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label215.BackColor = Color.Yellow
                Else
                    Label215.BackColor = Color.LightCyan
                End If
            End If
        End If

        ' The last slot pairs Label216 with TextBox116, the end of the 1 to 16 range that
        ' Form1_Load and Button14_Click loop over.
        If Label216.Text = "" Then
            Label216.BackColor = Color.Gray
        Else
            If TextBox8.Text = "" Then
                Label216.BackColor = SystemColors.Control
            Else
                Dim slotFields As String() = TextBox116.Text.Split(",") 'お薬カテゴリ
                If notCombinedCategories.Contains("、" & slotFields(2) & "、") Then
                    Label216.BackColor = Color.Red
                    Label216.ForeColor = Color.White
                ElseIf careCategories.Contains("、" & slotFields(2) & "、") Then
                    Label216.BackColor = Color.Yellow
                Else
                    Label216.BackColor = Color.LightCyan
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The data folder goes to TextBox0, and the slot names saved in its List file go back to the
    ''' three label rows, before the slots are looked up and coloured as after 薬剤設定.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The data folder is the user's Documents folder, and the List file below is read from its
        ' OkusuriZiten subfolder.
        TextBox0.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Without a List file the labels keep their designer text, and the handlers called below
        ' still run on whatever names those labels hold.
        If My.Computer.FileSystem.FileExists(TextBox0.Text & "\OkusuriZiten\List") Then
            ' The file is one comma-separated list and must hold at least sixteen names, one per
            ' slot in order. An empty entry, as in "A,,C,...", leaves that slot empty, so it is
            ' greyed later.
            Dim names() As String = My.Computer.FileSystem.ReadAllText(TextBox0.Text & "\OkusuriZiten\List").Split(",")
            For i = 1 To 16
                ' Controls(name) searches only the direct children of each container, so each
                ' label must sit directly in Panel1, GroupBox6 or the form. Entry i - 1 goes to
                ' slot i in all three rows, which keeps the rows aligned.
                Panel1.Controls("Label" & (100 + i)).Text = names(i - 1)
                GroupBox6.Controls("Label" & (200 + i)).Text = names(i - 1)
                Controls("Label" & (300 + i)).Text = names(i - 1)
            Next
        End If
        ' The order matters here: Button14_Click must fill TextBox101 to TextBox116 before
        ' Button6_Click and Button10_Click read field 2 of those lines to colour the two slot
        ' rows.
        Button14_Click(Me, e)
        Button6_Click(Me, e)
        Button10_Click(Me, e)
        Button11_Click(Me, e)
    End Sub

    ''' <summary>
    ''' TextBox100 gets the data record of the medicine named in TextBox12, or "" where there is
    ''' none.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' GetString gives Nothing when no resource has that name, and the If operator turns that
        ' into "". The colouring handlers therefore treat an unknown medicine as no record on
        ' show.
        TextBox100.Text = If(My.Resources.ResourceManager.GetString(TextBox12.Text), "")
    End Sub

    ''' <summary>
    ''' Fills TextBox101 to TextBox116 with "name,generic name,category" for the slot names in
    ''' Label101 to Label116. The records are read directly, so TextBox100 keeps the record of the
    ''' medicine on show.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Slot i is read from Label100 + i and written to TextBox100 + i, the same pairing that
        ' both colouring handlers use.
        For i = 1 To 16
            Dim name As String = Panel1.Controls("Label" & (100 + i)).Text
            Dim slotText As String = ""
            ' An empty name gives an empty slot line. Its label is grey, so its category is never
            ' read.
            If name <> "" Then
                Dim record As String = My.Resources.ResourceManager.GetString(name)
                ' A name with no resource still gets three fields, e.g. "Foo,,", so field 2 exists
                ' and is empty for the colouring handlers.
                If record Is Nothing Then
                    slotText = name & ",,"
                Else
                    ' Only fields 0 and 2 are used here, so the record needs at least three
                    ' "@"-separated fields. For slot name N, the record "G@x@C@..." gives the line
                    ' "N,G,C".
                    Dim fields() As String = record.Split("@")
                    slotText = name & "," & fields(0) & "," & fields(2)
                End If
            End If
            Controls("TextBox" & (100 + i)).Text = slotText
        Next
    End Sub

    ''' <summary>
    ''' Colours the dictionary's slots Label101 to Label116 by the rules of Button10_Click, for the
    ''' medicine shown in TextBox2.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Splitting an empty TextBox100 is harmless, because fields 5 and 6 are read only in the
        ' last branch, which runs only when TextBox100 is filled.
        Dim recordFields() As String = TextBox100.Text.Split("@")
        For i = 1 To 16
            Dim slot As Label = Panel1.Controls("Label" & (100 + i))
            ' Text colour is reset on each slot because only the red case turns it white.
            slot.ForeColor = Color.Black
            ' The checks run in a fixed order. An empty slot is grey even when no record or
            ' medicine is shown, and a filled slot keeps the default colour until both TextBox100
            ' and TextBox2 are filled.
            If slot.Text = "" Then
                slot.BackColor = Color.Gray
            ElseIf TextBox100.Text = "" OrElse TextBox2.Text = "" Then
                slot.BackColor = SystemColors.Control
            Else
                ' The category is field 2 of the matching slot line, wrapped in "、" like the lists
                ' so that only whole items match.
                Dim category As String = "、" & Controls("TextBox" & (100 + i)).Text.Split(",")(2) & "、"
                ' The lists are wrapped for each slot rather than once, with the same result as in
                ' Button10_Click. Field 5 is tested before field 6, so a category found in both
                ' turns red.
                If ("、" & recordFields(5) & "、").Contains(category) Then
                    slot.BackColor = Color.Red
                    slot.ForeColor = Color.White
                ElseIf ("、" & recordFields(6) & "、").Contains(category) Then
                    slot.BackColor = Color.Yellow
                Else
                    ' Light cyan marks a filled slot whose category is in neither list.
                    slot.BackColor = Color.LightCyan
                End If
            End If
        Next
    End Sub

End Class

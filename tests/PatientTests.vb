' Tests patient mode on the main window. LoadPatient writes a patient file under the window's data
' folder, then switches to patient mode and loads that number. The tests then search, add, move
' and remove medicines, check combined use, colour the slot rows, and save with Button13. A saved
' file holds the medicine names joined by "@", then "*****" and the notes from Form3 when there
' are notes. Form3 is the application's shared default instance, so its notes carry over from one
' test to the next unless a load or save clears them.
Imports System.IO
Imports System.Reflection
Imports お薬事典2022

Public Class PatientTests

    ''' <summary>
    ''' Writes the patient file, then loads that patient in patient mode.
    ''' </summary>
    Private Shared Function LoadPatient(form As Form1, number As String, Optional content As String = Nothing) As String
        ' The number is padded to six digits, so "42" becomes the file 000042.
        Dim file As String = Path.Combine(form.TextBox0.Text, "OkusuriZiten", "Patient", number.PadLeft(6, "0"c))
        ' With no content, no file is written; this lets a test load a patient who does not have a
        ' file yet.
        If content IsNot Nothing Then System.IO.File.WriteAllText(file, content)
        ' Patient mode is entered before every load; a load or save locks or clears the number box
        ' until this is clicked again.
        form.患者管理モードToolStripMenuItem.PerformClick()
        form.TextBox6.Text = number
        form.Button3.PerformClick()
        Return file
    End Function

    <Fact>
    Public Sub NotesTypedInForm3AreSavedWithThePatientAndLoadedAgain()
        Using form = OpenForm1()
            Dim file = LoadPatient(form, "42")
            Dim notes = Global.お薬事典2022.My.MyProject.Forms.Form3
            ' Fills the notes and closes Form3 as soon as it is shown, so the click on Button16
            ' can return.
            Dim type As EventHandler =
                Sub()
                    notes.TextBox1.Text = "ペニシリンで発疹"
                    notes.Close()
                End Sub
            AddHandler notes.Shown, type
            ' After a load, Button16 is lawn green.
            Assert.Equal(Color.LawnGreen, form.Button16.BackColor)
            form.Button16.PerformClick()
            ' The handler is removed so later shows of the shared Form3 are not filled and closed
            ' too.
            RemoveHandler notes.Shown, type
            form.Button13.PerformClick()
            ' There are no medicines, so the file is only the marker followed by the notes.
            Assert.Equal("*****ペニシリンで発疹", System.IO.File.ReadAllText(file))

            LoadPatient(form, "42")
            ' Loading the same number again puts the saved notes back into Form3.
            Assert.Equal("ペニシリンで発疹", notes.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MovingAnEntryUpOrDownChangesTheSavedOrder()
        Using form = OpenForm1()
            Dim file = LoadPatient(form, "7", "ロキソニン@カロナール@クラリス")
            form.ListBox5.SelectedIndex = 2
            ' Button17 moves the selected entry up. Index 2 (クラリス) goes to index 1, and the
            ' selection follows it.
            form.Button17.PerformClick()
            Assert.Equal({"ロキソニン", "クラリス", "カロナール"}, form.ListBox5.Items.Cast(Of String)())
            Assert.Equal(1, form.ListBox5.SelectedIndex)

            form.ListBox5.SelectedIndex = 0
            ' Button18 moves the selected entry down: クラリス at 0 swaps with ロキソニン. Empty notes add
            ' no "*****" to the saved text.
            form.Button18.PerformClick()
            Assert.Equal(1, form.ListBox5.SelectedIndex)
            form.Button13.PerformClick()
            Assert.Equal("クラリス@ロキソニン@カロナール", System.IO.File.ReadAllText(file))
        End Using
    End Sub

    <Fact>
    Public Sub CombinedUseCheckListsThePairsThatNameEachOther()
        Using form = OpenForm1()
            LoadPatient(form, "8", "ワーファリン@ボナロン@バイアスピリン")
            ' Only the pair whose lists name each other is reported; ボナロン pairs with neither of
            ' the other two.
            Assert.Equal({"ワーファリン ⇔ バイアスピリン"}, CloseDialogs(DialogResult.OK, Sub() form.Button19.PerformClick()))

            form.ListBox5.SelectedIndex = 2
            ' Button8 removes the selected entry, バイアスピリン, so no pair is left and the check says
            ' so.
            form.Button8.PerformClick()
            Assert.Equal({"併用注意の組み合わせは見つかりませんでした。"}, CloseDialogs(DialogResult.OK, Sub() form.Button19.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub LoadingPadsTheNumberAndReadsTheMedicinesAndTheNotes()
        Using form = OpenForm1()
            ' Text before "*****" is split on "@" into the list; text after it becomes the notes.
            LoadPatient(form, "42", "ロキソニン@アスピリン*****ペニシリンで発疹")
            Assert.Equal("000042", form.TextBox6.Text)
            Assert.Equal({"ロキソニン", "アスピリン"}, form.ListBox5.Items.Cast(Of String)())
            Assert.Equal("ペニシリンで発疹", Global.お薬事典2022.My.MyProject.Forms.Form3.TextBox1.Text)
            ' After a load, the number box is locked while the search box, save and combined-use
            ' check are enabled.
            Assert.False(form.TextBox6.Enabled)
            Assert.True(form.TextBox7.Enabled AndAlso form.Button13.Enabled AndAlso form.Button19.Enabled)

            form.患者管理モードToolStripMenuItem.PerformClick()
            ' Full-width digits are accepted and end up padded to 000042 as well.
            form.TextBox6.Text = "４２"
            form.Button3.PerformClick()
            Assert.Equal("000042", form.TextBox6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ANumberThatIsNotDigitsGivesTheMessageAndLoadsNothing()
        Using form = OpenForm1()
            ' A letter at either end fails the check, and so does an empty number.
            For Each number In {"a1", "1a", ""}
                form.患者管理モードToolStripMenuItem.PerformClick()
                form.TextBox6.Text = number
                Assert.Equal({"患者番号欄に入力できるのは『数字』のみです"}, CloseDialogs(DialogResult.OK, Sub() form.Button3.PerformClick()))
                ' After the rejection the number box stays open and saving stays off.
                Assert.True(form.TextBox6.Enabled)
                Assert.False(form.Button13.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AMissingFileStartsAnEmptyListWithNoNotes()
        Using form = OpenForm1()
            ' Stale notes are set to show that loading a patient who has no file clears them.
            Global.お薬事典2022.My.MyProject.Forms.Form3.TextBox1.Text = "前の患者"
            LoadPatient(form, "5")
            Assert.Empty(form.ListBox5.Items)
            Assert.Equal("", Global.お薬事典2022.My.MyProject.Forms.Form3.TextBox1.Text)
            Assert.True(form.TextBox7.Enabled)
            ' Button9, which clears the list, is off while the list is empty, and loading does not
            ' create the file.
            Assert.False(form.Button9.Enabled)
            Assert.False(System.IO.File.Exists(Path.Combine(form.TextBox0.Text, "OkusuriZiten", "Patient", "000005")))
        End Using
    End Sub

    <Fact>
    Public Sub SearchFindsProductOrGenericNamesByPrefixOrPartAndClears()
        Using form = OpenForm1()
            LoadPatient(form, "3")
            ' RadioButton8 or 7 chooses generic or product names; RadioButton6 or 5 chooses part
            ' or prefix matching.
            Dim search = Function(text As String, generic As Boolean, partMatch As Boolean)
                             form.RadioButton8.Checked = generic
                             form.RadioButton7.Checked = Not generic
                             form.RadioButton6.Checked = partMatch
                             form.RadioButton5.Checked = Not partMatch
                             form.TextBox7.Text = text
                             form.Button5.PerformClick()
                             Return form.ListBox4.Items.Cast(Of String)().ToArray()
                         End Function
            ' A prefix search on product names normalises the half-width input in TextBox7 as
            ' well.
            Assert.Equal({"ロキソニン"}, search("ﾛｷ", False, False))
            Assert.Equal("ロキ", form.TextBox7.Text)
            ' A part match on product names finds リン anywhere in the name.
            Assert.Equal({"サワシリン", "ワーファリン", "バイアスピリン"}, search("リン", False, True))
            Assert.Equal({"アセトアミノフェン", "アモキシシリン", "アスピリン", "アレンドロン酸ナトリウム"}, search("ア", True, False))
            Assert.Equal({"レボフロキサシン"}, search("ﾌﾛｷ", True, True))
            ' A search with no match shows the message and leaves ListBox4 empty.
            Assert.Equal({"検索条件に合致する薬剤が見つかりませんでした。"}, CloseDialogs(DialogResult.OK, Sub() search("ミノ", True, False)))
            Assert.Empty(form.ListBox4.Items)

            search("ロ", False, False)
            form.ListBox4.SelectedIndex = 0
            ' Button4 empties the search box and the result list, and turns off Button7, which
            ' adds the selection.
            form.Button4.PerformClick()
            Assert.Equal("", form.TextBox7.Text)
            Assert.Empty(form.ListBox4.Items)
            Assert.False(form.Button7.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheSelectedMedicineColoursTheSlotsRedOverYellowCyanForNeitherGreyWhenEmpty()
        ' In this slot layout, slot 1 holds クラリス, slot 2 ロキソニン, slot 3 is empty and slot 4 holds
        ' カロナール.
        Using form = OpenForm1("クラリス,ロキソニン,,カロナール" & New String(","c, 12))
            LoadPatient(form, "11", "ベルソムラ@ワーファリン")
            Dim slots = {form.Label201, form.Label202, form.Label203, form.Label204}
            ' Before anything is selected, only the empty slot is coloured (grey); the others keep
            ' the default control colour.
            Assert.Equal({SystemColors.Control, SystemColors.Control, Color.Gray, SystemColors.Control}, slots.Select(Function(l) l.BackColor))

            form.ListBox5.SelectedIndex = 0
            Assert.Equal({"ベルソムラ", "スボレキサント", "睡眠薬"}, {form.TextBox8.Text, form.TextBox9.Text, form.TextBox11.Text})
            form.RichTextBox3.Select(0, 1)
            Assert.Equal(Color.Red.ToArgb(), form.RichTextBox3.SelectionColor.ToArgb())
            ' With ベルソムラ selected, クラリス is red with white text, and the other two named slots are
            ' light cyan.
            Assert.Equal({Color.Red, Color.LightCyan, Color.Gray, Color.LightCyan}, slots.Select(Function(l) l.BackColor))
            Assert.Equal(Color.White, form.Label201.ForeColor)
            ' The first entry cannot move up, but it can move down.
            Assert.False(form.Button17.Enabled)
            Assert.True(form.Button18.Enabled)

            form.ListBox5.SelectedIndex = 1
            ' With ワーファリン selected, slots 1 and 2 turn yellow, and the text colour of slot 1 goes
            ' back to black.
            Assert.Equal({Color.Yellow, Color.Yellow, Color.Gray, Color.LightCyan}, slots.Select(Function(l) l.BackColor))
            Assert.Equal(Color.Black, form.Label201.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub MedicinesAreAddedRemovedAndClearedAfterTheConfirmation()
        Using form = OpenForm1()
            LoadPatient(form, "6")
            form.TextBox7.Text = "ﾛｷ"
            form.Button5.PerformClick()
            form.ListBox4.SelectedIndex = 0
            form.Button7.PerformClick()
            ' OnDoubleClick is protected, so it is called through reflection to imitate a
            ' double-click, which also adds the selection. Adding the same name twice keeps both
            ' copies.
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ListBox4, {EventArgs.Empty})
            Assert.Equal({"ロキソニン", "ロキソニン"}, form.ListBox5.Items.Cast(Of String)())
            ' The combined-use check is on with two entries and goes off again once only one is
            ' left.
            Assert.True(form.Button19.Enabled)

            form.ListBox5.SelectedIndex = 1
            form.Button8.PerformClick()
            Assert.Equal({"ロキソニン"}, form.ListBox5.Items.Cast(Of String)())
            Assert.False(form.Button19.Enabled)

            ' Answering No to the confirmation keeps the list; answering Yes clears it and turns
            ' the clear button off.
            CloseDialogs(DialogResult.No, Sub() form.Button9.PerformClick())
            Assert.Equal(1, form.ListBox5.Items.Count)
            CloseDialogs(DialogResult.Yes, Sub() form.Button9.PerformClick())
            Assert.Empty(form.ListBox5.Items)
            Assert.False(form.Button9.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheWholeListKeepsRedWhateverLaterMedicinesSayAndDrawsGenericNamesBlue()
        Using form = OpenForm1("クラリス,ロキソニン,,カロナール" & New String(","c, 12))
            ' Row 3 colours each slot from every listed medicine. クラリス stays red from ベルソムラ even
            ' though ワーファリン alone would make it yellow.
            LoadPatient(form, "12", "ベルソムラ@ワーファリン@未登録の薬@アスピリン")
            Assert.Equal({Color.Red, Color.Yellow, Color.Gray, Color.LightCyan}, {form.Label301, form.Label302, form.Label303, form.Label304}.Select(Function(l) l.BackColor))
            Assert.Equal(Color.White, form.Label301.ForeColor)

            Dim rows = form.ListBox5.ItemHeight
            Using picture As New Bitmap(form.ListBox5.Width, form.ListBox5.Height)
                form.ListBox5.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
                ' A pixel row counts as blue when blue is above 150 and red and green are both
                ' below 100.
                Dim blueRows = Enumerable.Range(0, picture.Height).Where(
                    Function(y) Enumerable.Range(0, picture.Width).Any(
                        Function(x) picture.GetPixel(x, y).B > 150 AndAlso picture.GetPixel(x, y).R < 100 AndAlso picture.GetPixel(x, y).G < 100)).ToArray()
                Assert.NotEmpty(blueRows)
                ' Only the fourth entry, アスピリン, a generic name, may hold blue pixels. With an item
                ' height of 13, y must lie between 39 and 56; the extra 4 pixels allow for the
                ' border.
                Assert.All(blueRows, Sub(y) Assert.InRange(y, 3 * rows, 4 * rows + 4))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SavingWritesTheNamesInListOrderAndTheNotesThenLocksTheWindow()
        Using form = OpenForm1()
            Dim file = LoadPatient(form, "9")
            ' Each half-width prefix is searched, and the first hit is added with Button7.
            For Each medicine In {"ﾜｰ", "ｶﾛ"}
                form.TextBox7.Text = medicine
                form.Button5.PerformClick()
                form.ListBox4.SelectedIndex = 0
                form.Button7.PerformClick()
            Next
            Global.お薬事典2022.My.MyProject.Forms.Form3.TextBox1.Text = "抜歯予定"
            ' Names are saved in list order, followed by the marker and the notes.
            form.Button13.PerformClick()
            Assert.Equal("ワーファリン@カロナール*****抜歯予定", System.IO.File.ReadAllText(file))
            Assert.True(form.TextBox6.Enabled AndAlso form.Button3.Enabled)
            ' After saving, only the number box and the load button stay usable, and the fields
            ' and notes are emptied.
            Assert.False(form.Button13.Enabled OrElse form.TextBox7.Enabled OrElse form.ListBox5.Enabled OrElse form.Button16.Enabled)
            Assert.Equal({"", ""}, {form.TextBox6.Text, Global.お薬事典2022.My.MyProject.Forms.Form3.TextBox1.Text})
            Assert.Empty(form.ListBox5.Items)

            LoadPatient(form, "9")
            ' Clearing both the notes and the list, then saving, leaves the file in place with
            ' empty text.
            Global.お薬事典2022.My.MyProject.Forms.Form3.TextBox1.Text = ""
            CloseDialogs(DialogResult.Yes, Sub() form.Button9.PerformClick())
            form.Button13.PerformClick()
            Assert.Equal("", System.IO.File.ReadAllText(file))
        End Using
    End Sub

End Class

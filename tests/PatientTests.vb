Imports System.IO
Imports お薬事典2022

Public Class PatientTests

    ''' <summary>
    ''' Writes the patient file, then loads that patient in patient mode.
    ''' </summary>
    Private Shared Function LoadPatient(form As Form1, number As String, Optional content As String = Nothing) As String
        Dim file As String = Path.Combine(form.TextBox0.Text, "OkusuriZiten", "Patient", number.PadLeft(6, "0"c))
        If content IsNot Nothing Then System.IO.File.WriteAllText(file, content)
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
            Dim type As EventHandler =
                Sub()
                    notes.TextBox1.Text = "ペニシリンで発疹"
                    notes.Close()
                End Sub
            AddHandler notes.Shown, type
            Assert.Equal(Color.LawnGreen, form.Button16.BackColor)
            form.Button16.PerformClick()
            RemoveHandler notes.Shown, type
            form.Button13.PerformClick()
            Assert.Equal("*****ペニシリンで発疹", System.IO.File.ReadAllText(file))

            LoadPatient(form, "42")
            Assert.Equal("ペニシリンで発疹", notes.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MovingAnEntryUpOrDownChangesTheSavedOrder()
        Using form = OpenForm1()
            Dim file = LoadPatient(form, "7", "ロキソニン@カロナール@クラリス")
            form.ListBox5.SelectedIndex = 2
            form.Button17.PerformClick()
            Assert.Equal({"ロキソニン", "クラリス", "カロナール"}, form.ListBox5.Items.Cast(Of String)())
            Assert.Equal(1, form.ListBox5.SelectedIndex)

            form.ListBox5.SelectedIndex = 0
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
            Assert.Equal({"ワーファリン ⇔ バイアスピリン"}, CloseDialogs(DialogResult.OK, Sub() form.Button19.PerformClick()))

            form.ListBox5.SelectedIndex = 2
            form.Button8.PerformClick()
            Assert.Equal({"併用注意の組み合わせは見つかりませんでした。"}, CloseDialogs(DialogResult.OK, Sub() form.Button19.PerformClick()))
        End Using
    End Sub

End Class

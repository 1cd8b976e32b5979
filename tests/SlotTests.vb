' Picks slots in the settings window and checks where they show up. Form2 is the application's
' shared default instance, so the Shown handler is added only around the menu click that opens it.
' The chosen names fill all three label rows on the main window and are written to the List file.
' A second Form1 is then opened on that text to check that it reads the slots back at load.
Imports System.IO
Imports お薬事典2022

Public Class SlotTests

    <Fact>
    Public Sub ChosenSlotsFillTheThreeRowsAndTheListFileAndAreReadAgainAtStart()
        Dim list As String
        Using form = OpenForm1()
            Dim settings = Global.お薬事典2022.My.MyProject.Forms.Form2
            Dim choose As EventHandler =
                Sub()
                    settings.ComboBox1.Text = "クラリス"
                    settings.ComboBox3.Text = "ロキソニン"
                    settings.Button1.PerformClick()
                End Sub
            AddHandler settings.Shown, choose
            ' The menu click opens the settings window; the handler picks slots 1 and 3 and
            ' confirms with OK.
            form.薬剤設定ToolStripMenuItem.PerformClick()
            RemoveHandler settings.Shown, choose

            For Each row In {form.Label101, form.Label201, form.Label301}
                Assert.Equal("クラリス", row.Text)
            Next
            Assert.Equal({"", "ロキソニン"}, {form.Label202.Text, form.Label303.Text})
            list = File.ReadAllText(Path.Combine(form.TextBox0.Text, "OkusuriZiten", "List"))
            ' Sixteen fields are written: クラリス, an empty second slot, ロキソニン, and thirteen commas
            ' for the thirteen empty slots after it.
            Assert.Equal("クラリス,,ロキソニン" & New String(","c, 13), list)
        End Using

        Using form = OpenForm1(list)
            ' Label116, the sixteenth slot, stays empty after reloading.
            Assert.Equal({"クラリス", "", "ロキソニン", ""}, {form.Label101.Text, form.Label202.Text, form.Label303.Text, form.Label116.Text})
        End Using
    End Sub

End Class

' Checks that the settings window shows sixteen combo boxes, that each one starts with the "（無し）"
' entry, and that Button1 closes the window with OK. Parallel test runs are turned off for the
' whole assembly because the tests share forms and the documents folder.
Imports お薬事典2022

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form2Tests

    <Fact>
    Public Sub ShowsSixteenListsAndClosesWithOk()
        Using form As New Form2()
            Dim firstItems As New List(Of String)
            ' The handler runs after the window appears. Its click on Button1 ends the modal loop,
            ' so ShowDialog returns instead of blocking the test.
            AddHandler form.Shown,
                Sub()
                    For Each box In form.Controls.OfType(Of ComboBox)()
                        firstItems.Add(box.Items(0).ToString())
                    Next
                    form.Button1.PerformClick()
                End Sub
            Assert.Equal(DialogResult.OK, form.ShowDialog())
            Assert.Equal(16, firstItems.Count)
            Assert.All(firstItems, Sub(item) Assert.Equal("（無し）", item))
        End Using
    End Sub

End Class

''' <summary>Form2, the city editor, as the button beside City on Form1 opens it.</summary>
Public Class CityTests
    Inherits ProgramTest

    <Fact>
    Public Sub SavedCitiesReachTheDatabaseAndForm1()
        Dim form = ShownForm1()

        ' Button8 opens the editor modally. The lambda runs while it is open, then ClickToDialog
        ' closes it and rethrows any failed assertion.
        ClickToDialog(form.Button8,
            Sub(dialog)
                Dim editor = DirectCast(dialog, WindowsApplication_Test.Form2)
                Dim grid = editor.T_Test2DataGridView
                Assert.Equal({"Taipei", "Tainan"}, Column(grid, 1))

                ' The new row lands at index 2, after the two seeded cities. After Save the
                ' database holds it with CityID 3, and Form1's city list shows it at once.
                editor.BindingNavigatorAddNewItem.PerformClick()
                grid.CurrentCell = grid.Rows(2).Cells(1)
                grid.CurrentCell.Value = "Kaohsiung"
                editor.T_Test2BindingNavigatorSaveItem.PerformClick()
                Assert.Equal({"1|Taipei", "2|Tainan", "3|Kaohsiung"}, Query("SELECT CityID, CityName FROM T_Test2 ORDER BY CityID"))
                Assert.Equal({"Taipei", "Tainan", "Kaohsiung"}, Cities(form))

                editor.T_Test2BindingSource.Position = 2
                editor.BindingNavigatorDeleteItem.PerformClick()
                editor.T_Test2BindingNavigatorSaveItem.PerformClick()
            End Sub)

        ' Deleting Kaohsiung and saving brings the table and Form1's list back to the two seeded
        ' cities.
        Assert.Equal({"1|Taipei", "2|Tainan"}, Query("SELECT CityID, CityName FROM T_Test2 ORDER BY CityID"))
        Assert.Equal({"Taipei", "Tainan"}, Cities(form))
    End Sub
End Class

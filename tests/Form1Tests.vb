''' <summary>
''' Checks Form1 just after it is shown, against the seeded four people and two cities: the names
''' and city IDs the grid lists, that the search panel starts hidden, and how the navigation buttons
''' move the current person.
''' </summary>
Public Class Form1Tests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsThePeopleAndTheCitiesWithTheSearchHidden()
        Dim form = ShownForm1()

        Assert.Equal({"Amy", "Ben", "Cai", "Amy"}, Column(form.T_Test1DataGridView, 1))
        Assert.Equal({"1", "2", "1", "2"}, Column(form.T_Test1DataGridView, 2))
        Assert.Equal({"Taipei", "Tainan"}, Cities(form))
        Assert.False(form.GroupBox1.Visible)
        Assert.False(form.Button14.Visible)
    End Sub

    <Fact>
    Public Sub TheFourButtonsMoveTheCurrentPerson()
        Dim form = ShownForm1()

        ' From the last person, Button3 steps back one, Button1 jumps to the first and Button2
        ' steps forward one.
        form.Button4.PerformClick()
        Assert.Equal("4", form.ID1TextBox.Text)
        form.Button3.PerformClick()
        Assert.Equal("3", form.ID1TextBox.Text)
        form.Button1.PerformClick()
        Assert.Equal("1", form.ID1TextBox.Text)
        form.Button2.PerformClick()
        Assert.Equal("2", form.ID1TextBox.Text)
        Assert.Equal("Ben", form.Name1TextBox.Text)
    End Sub
End Class

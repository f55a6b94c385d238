''' <summary>Form1's Add, Save, Delete and Find against the database.</summary>
Public Class PeopleTests
    Inherits ProgramTest

    <Fact>
    Public Sub AddedPersonIsSaved()
        Dim form = ShownForm1()

        ' Button5 adds a blank row. Click focuses Button6 before saving, so the combo box commits
        ' index 1, which is Tainan with CityID 2.
        form.Button5.PerformClick()
        Type(form.ID1TextBox, "7")
        Type(form.Name1TextBox, "Dan")
        form.CityIDComboBox.Focus()
        form.CityIDComboBox.SelectedIndex = 1
        Click(form.Button6)

        Assert.Contains("7|Dan|2", People())
    End Sub

    <Fact>
    Public Sub EditedPersonIsSaved()
        Dim form = ShownForm1()

        ' Button2 steps from Amy to Ben (ID 2). Only Ben's row changes, to Bea in city 1.
        form.Button2.PerformClick()
        Type(form.Name1TextBox, "Bea")
        form.CityIDComboBox.Focus()
        form.CityIDComboBox.SelectedIndex = 0
        Click(form.Button6)

        Assert.Equal({"1|Amy|1", "2|Bea|1", "3|Cai|1", "4|Amy|2"}, People())
    End Sub

    <Fact>
    Public Sub DeletedPersonIsGoneAfterSave()
        Dim form = ShownForm1()

        ' Button4 moves to the last person, ID 4, and Button7 deletes that row, so the database
        ' keeps the first three.
        form.Button4.PerformClick()
        form.Button7.PerformClick()
        Click(form.Button6)

        Assert.Equal({"1|Amy|1", "2|Ben|2", "3|Cai|1"}, People())
    End Sub

    <Fact>
    Public Sub RefusedSaveShowsItsMessageAndChangesNothing()
        ' Read straight from the database, so each refused save can be checked to leave the seeded
        ' rows untouched.
        Dim before = People()
        Dim form = ShownForm1()

        ' No ID: the DataSet refuses the row.
        form.Button5.PerformClick()
        Type(form.Name1TextBox, "Dan")
        Assert.Equal("Please Take sure ?" & vbCrLf & "Column 'ID1' does not allow nulls.", MessageOf(form.Button6))
        Assert.Equal(before, People())

        ' An ID that only the database holds (the grid shows a search result): the database refuses it.
        OpenFind(form, "Name", "Cai")
        form.Button10.PerformClick()
        form.Button5.PerformClick()
        Type(form.ID1TextBox, "1")
        Type(form.Name1TextBox, "Dan")
        Assert.Contains("Duplicate entry '1'", MessageOf(form.Button6))
        Assert.Equal(before, People())
    End Sub

    ''' <summary>Clicks Find and fills in the search panel.</summary>
    Private Shared Sub OpenFind(form As WindowsApplication_Test.Form1, field As String, text As String)
        ' Button9 shows the search panel, and ComboBox1's text picks the field to search by.
        form.Button9.PerformClick()
        form.ComboBox1.Text = field
        form.TextBox1.Text = text
    End Sub

    ''' <summary>
    ''' ID 2 matches Ben; Name Amy matches IDs 1 and 4; City Taipei matches the people in city 1,
    ''' Amy and Cai.
    ''' </summary>
    <Theory>
    <InlineData("ID", "2", "Ben")>
    <InlineData("Name", "Amy", "Amy,Amy")>
    <InlineData("City", "Taipei", "Amy,Cai")>
    Public Sub FindNowShowsOnlyTheMatchingPeople(field As String, text As String, names As String)
        Dim form = ShownForm1()

        OpenFind(form, field, text)
        Assert.True(form.GroupBox1.Visible)
        form.Button10.PerformClick()

        Assert.Equal(names.Split(","c), Column(form.T_Test1DataGridView, 1))
    End Sub

    <Fact>
    Public Sub FindNowWithAnIdThatIsNoNumberShowsTheErrorAndKeepsTheRows()
        Dim form = ShownForm1()

        ' The search is made with "two" in the ID field, which is not a number. MessageOf clicks
        ' Button10 and reads the message box, which names the bad text, and the grid still holds
        ' all four people.
        OpenFind(form, "ID", "two")

        Assert.Contains("two", MessageOf(form.Button10))
        Assert.Equal(4, Column(form.T_Test1DataGridView, 1).Count)
    End Sub

    <Fact>
    Public Sub UpdateAndCloseBringAllPeopleBack()
        Dim form = ShownForm1()

        OpenFind(form, "Name", "Ben")
        form.Button10.PerformClick()
        Assert.Single(Column(form.T_Test1DataGridView, 1))
        ' Button11 reloads every person while the panel stays open. Button14 also restores all
        ' four, hides the panel and shows Find again.
        form.Button11.PerformClick()
        Assert.Equal(4, Column(form.T_Test1DataGridView, 1).Count)

        form.Button10.PerformClick()
        form.Button14.PerformClick()
        Assert.Equal(4, Column(form.T_Test1DataGridView, 1).Count)
        Assert.False(form.GroupBox1.Visible)
        Assert.True(form.Button9.Visible)
    End Sub
End Class

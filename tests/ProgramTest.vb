<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as it runs: the default instances of its forms, and the database that its
''' connection setting names, holding four people in two cities at the start of each test.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Sub New()
        Execute("TRUNCATE TABLE T_Test1; TRUNCATE TABLE T_Test2; " &
                "INSERT INTO T_Test2 (CityID, CityName) VALUES (1, 'Taipei'), (2, 'Tainan'); " &
                "INSERT INTO T_Test1 (ID1, Name1, CityID) VALUES (1, 'Amy', 1), (2, 'Ben', 2), (3, 'Cai', 1), (4, 'Amy', 2)")
    End Sub

    Private Shared Function Connection() As MySqlConnection
        Dim result As New MySqlConnection(Configuration.ConfigurationManager.ConnectionStrings("db_TestConnectionString").ConnectionString)
        result.Open()
        Return result
    End Function

    Protected Shared Sub Execute(sql As String)
        Using connection As MySqlConnection = ProgramTest.Connection(), command As New MySqlCommand(sql, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows of a query, each as its values joined by "|".</summary>
    Protected Shared Function Query(sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As MySqlConnection = ProgramTest.Connection(), command As New MySqlCommand(sql, connection), reader = command.ExecuteReader()
            While reader.Read()
                rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
            End While
        End Using
        Return rows
    End Function

    Protected Shared Function People() As List(Of String)
        Return Query("SELECT ID1, Name1, CityID FROM T_Test1 ORDER BY ID1")
    End Function

    ''' <summary>Form1 as the program starts it: the default instance, shown.</summary>
    Protected Shared Function ShownForm1() As WindowsApplication_Test.Form1
        Dim form As WindowsApplication_Test.Form1 = Global.WindowsApplication_Test.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The names in Form1's city list.</summary>
    Protected Shared Function Cities(form As WindowsApplication_Test.Form1) As List(Of String)
        Return form.CityIDComboBox.Items.Cast(Of Object)().Select(Function(item) form.CityIDComboBox.GetItemText(item)).ToList()
    End Function

    ''' <summary>The values of one column of a grid's rows.</summary>
    Protected Shared Function Column(grid As DataGridView, index As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).Select(Function(row) row.Cells(index).Value.ToString()).ToList()
    End Function

    ''' <summary>Types into a control as a person would: focus, text, then on to the next control.</summary>
    Protected Shared Sub Type(control As Control, text As String)
        control.Focus()
        control.Text = text
    End Sub

    ''' <summary>Clicks a button as a person would: the focus moves to it first.</summary>
    Protected Shared Sub Click(button As Button)
        button.Focus()
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks a button that opens a modal window, runs handle on that window while it is open,
    ''' then closes it.
    ''' </summary>
    Protected Shared Sub ClickToDialog(button As Button, handle As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim handled As Boolean = False
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal AndAlso form.Visible)
                    If dialog Is Nothing Then Return
                    timer.Stop()
                    handled = True
                    Try
                        handle(dialog)
                    Catch ex As Exception
                        failure = ex
                    End Try
                    dialog.Close()
                End Sub
            timer.Start()
            Click(button)
        End Using
        If failure IsNot Nothing Then Throw New Exception("In the dialog: " & failure.Message, failure)
        Assert.True(handled, button.Text & " opened no window")
    End Sub

    ''' <summary>Clicks a button and returns the text of the message box that it shows.</summary>
    Protected Shared Function MessageOf(button As Button) As String
        Dim text As String = Nothing
        ClickToDialog(button, Sub(box) text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
        Return text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
    End Sub
End Class

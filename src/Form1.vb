''' <summary>
''' A Windows Forms screen that edits the T_Test1 table of a typed dataset through a binding source.
''' On load it fills T_Test2 and then T_Test1. Buttons move the current position, add or remove
''' rows, and write all pending changes back through the table adapter manager. Button9 shows a
''' search panel that refills T_Test1 by ID, Name or City, and Button14 closes the panel and refills
''' the whole table. Edits stay in the dataset until a save runs Validate, EndEdit and then
''' UpdateAll.
''' </summary>
Public Class Form1

    Private Sub T_Test1BindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        ' Validate commits the focused control's value and EndEdit pushes the binding source's
        ' open edit into the row, so that UpdateAll sees the latest change.
        Me.Validate()
        Me.T_Test1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Db_TestDataSet)

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the grid's empty new row turns into a pending row that stops the grid showing
        ' the rows of later fills; Add makes new rows there.
        T_Test1DataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.T_Test2TableAdapter.Fill(Me.Db_TestDataSet.T_Test2)
        Me.T_Test1TableAdapter.Fill(Me.Db_TestDataSet.T_Test1)
        ' The search panel and its close button start hidden, and Button9 reveals them.
        GroupBox1.Visible = False
        Button14.Visible = False


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        T_Test1BindingSource.MoveFirst()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        T_Test1BindingSource.MoveNext()

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        T_Test1BindingSource.MovePrevious()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        T_Test1BindingSource.MoveLast()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Form2.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        T_Test1BindingSource.AddNew()
        ' Mono's BindingSource stays on the current row; the new row is the last.
        T_Test1BindingSource.MoveLast()

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' The removal only marks the row in the dataset, and it reaches the database on the next
        ' save.
        T_Test1BindingSource.RemoveCurrent()

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Try

            Me.Validate()
            Me.T_Test1BindingSource.EndEdit()
            ' If UpdateAll throws, the message box shows the error and the edits remain in the
            ' dataset, so the user can correct them and save again.
            Me.TableAdapterManager.UpdateAll(Me.Db_TestDataSet)

        Catch ex As Exception
            MessageBox.Show("Please Take sure ?" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        GroupBox1.Visible = True
        Button14.Visible = True
        Button9.Visible = False

    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click


        GroupBox1.Visible = False
        Button14.Visible = False
        Button9.Visible = True
        ' This refill brings back the full table after a search has replaced its rows with a
        ' filtered subset.
        T_Test1TableAdapter.Fill(Me.Db_TestDataSet.T_Test1)


    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        T_Test1TableAdapter.Fill(Me.Db_TestDataSet.T_Test1)

    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        ' The text must match a case exactly, and any other text does nothing.
        Select Case ComboBox1.Text

            Case "ID"
                Try

                    ' CInt throws on text such as "abc", and the catch shows that error instead of
                    ' running the query.
                    T_Test1TableAdapter.FillByID1(Db_TestDataSet.T_Test1, CInt(TextBox1.Text))
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Case "Name"
                Try

                    T_Test1TableAdapter.FillByName1(Db_TestDataSet.T_Test1, TextBox1.Text)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Case "City"
                Try

                    T_Test1TableAdapter.FillByCityName(Db_TestDataSet.T_Test1, TextBox1.Text)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
        End Select


    End Sub

    Private Sub FillByToolStripButton_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub FillByName1ToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByName1ToolStripButton.Click
        Try

            ' The toolbar version of the Name search takes its value from its own text box rather
            ' than TextBox1.
            Me.T_Test1TableAdapter.FillByName1(Me.Db_TestDataSet.T_Test1, Me.Name1ToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class

''' <summary>
''' Edits T_Test2 in its own dataset, saves it through the adapter manager, and reloads Form1's
''' separate copy of the table so both forms show the same rows.
''' </summary>
Public Class Form2

    Private Sub T_Test2BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T_Test2BindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the pending grid edit into the dataset first, or UpdateAll
        ' would leave the current row's changes unsaved.
        Me.Validate()
        Me.T_Test2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Db_TestDataSet)
        My.Forms.Form1.T_Test2TableAdapter.Fill(My.Forms.Form1.Db_TestDataSet.T_Test2)
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' As on Form1: under Mono the navigator's Add item makes the new rows.
        T_Test2DataGridView.AllowUserToAddRows = Type.GetType("Mono.Runtime") Is Nothing
        Me.T_Test2TableAdapter.Fill(Me.Db_TestDataSet.T_Test2)
        My.Forms.Form1.T_Test2TableAdapter.Fill(My.Forms.Form1.Db_TestDataSet.T_Test2)

    End Sub
End Class

''' <summary>
''' Loads the materials table into the grid on open. When Button1 is clicked, it stores the first
''' cell of the first selected row in MID and closes, so the caller can read MID afterwards. With no
''' row selected, MID is left unchanged.
''' </summary>
Public Class Form2

    Public MID As String


    Private Sub MaterialsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Commits the row being edited into the dataset first, so UpdateAll writes it too.
        Me.MaterialsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MaterialsDataSet)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MaterialsTableAdapter.Fill(Me.MaterialsDataSet.materials)

    End Sub

    Private Sub MaterialsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MaterialsDataGridView.CellContentClick

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If MaterialsDataGridView.SelectedRows.Count = 0 Then

            Exit Sub
        End If

        ' Takes column 0 of the first entry in the selection.
        MID = MaterialsDataGridView.SelectedRows(0).Cells(0).Value
        Me.Close()
    End Sub
End Class

Imports WindowsApplication101.materialsDataSetTableAdapters

Public Class Form1


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FullInfoTableAdapter.Fill(Me.MaterialsDataSet.FullInfo)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using selectForm As Form2 = New Form2
            selectForm.ShowDialog()
            Dim materialId As String = selectForm.MID
            ' Closed without a choice: the earlier tube choice stays.
            If materialId Is Nothing Then Return
            ' ClearBeforeFill is set, so this replaces any earlier tube choice.
            Me.MaterialsTableAdapter.FillByMaterialID(Me.TubeDS.materials, materialId)
        End Using

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Using selectForm As Form2 = New Form2
            selectForm.ShowDialog()
            Dim materialId As String = selectForm.MID
            If materialId Is Nothing Then Return
            Me.MaterialsTableAdapter.FillByMaterialID(Me.CapDS.materials, materialId)
        End Using
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.Material_idTextBox.Text = "" Or Me.Material_idTextBox1.Text = "" Then Return
        ' Tube id goes first, cap id second; CInt needs whole numbers in both boxes.
        Try
            Me.ProductTableAdapter1.Insert(CInt(Me.Material_idTextBox.Text), CInt(Me.Material_idTextBox1.Text))
        Catch ex As System.Data.Common.DbException
            ' The database refuses the pair, as when that product is already stored: say so and keep both pickers.
            MsgBox(ex.Message)
            Return
        End Try
        Me.FullInfoTableAdapter.Fill(Me.MaterialsDataSet.FullInfo)
        ' Clearing both pickers and blanking their boxes means the next Add needs fresh selections.
        Me.CapDS.materials.Rows.Clear()
        Me.TubeDS.materials.Rows.Clear()
        ' Mono's bindings leave the last values in the boxes once the tables are empty.
        For Each box In {Me.Material_idTextBox, Me.Material_nameTextBox, Me.Material_infoTextBox, Me.Material_idTextBox1, Me.Material_nameTextBox1, Me.Material_infoTextBox1}
            box.Clear()
        Next
    End Sub
End Class

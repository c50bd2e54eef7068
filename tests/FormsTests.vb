' The jobs of Form1 and Form2, run as the program joins them, on a database made from src/materials.sql.
Public Class FormsTests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Points the |DataDirectory| token at this test's folder, so a connection string that uses
        ' the token finds the database built below instead of one beside the program.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        ' The schema script and both inserts run as one batch. The tests count on Steel, Plastic
        ' and Glass getting ids 1, 2 and 3, so product (1, 2) reads as Steel tube with Plastic
        ' cap.
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "materials.sql")) &
            "INSERT INTO materials (material_name, material_info) VALUES ('Steel', 'hard'), ('Plastic', 'light'), ('Glass', 'clear');" &
            "INSERT INTO Product (TubeID, CapID) VALUES (1, 2), (2, 3);")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    Private Function Execute(ByVal sql As String) As Object
        ' Each call opens its own connection to materials.db in the folder, so nothing stays open
        ' between the test's checks and the forms' own writes.
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(folder, "materials.db"))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Function Products() As String
        ' Sorting before concatenating makes the result independent of insert order: the seeded
        ' rows give "1-2 2-3" however they were stored.
        Return CStr(Execute("SELECT group_concat(TubeID || '-' || CapID, ' ') FROM (SELECT * FROM Product ORDER BY TubeID, CapID)"))
    End Function

    ' Clicks a button and answers the modal dialog of type T that it opens.
    Private Shared Sub Answer(Of T As Form)(ByVal button As Button, ByVal reply As Action(Of T))
        ' The timer is started before the click because the click blocks inside the dialog's modal
        ' loop, and only that loop can dispatch the ticks that find and answer the dialog.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' Requiring Modal skips Form1, which the tests open with
                                       ' Show, so even Answer(Of Form) matches only the dialog.
                                       Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(open) open.Modal)
                                       If dialog Is Nothing Then Return
                                       ' Stopping before the reply runs keeps a later tick from
                                       ' answering the same dialog again while the reply is still
                                       ' working.
                                       timer.Stop()
                                       reply(dialog)
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
    End Sub

    Private Shared Sub Pick(ByVal selectButton As Button, ByVal row As Integer)
        ' Row is a zero-based grid index, so with the seeded data row 2 is Glass with id 3 and row
        ' 0 is Steel with id 1.
        Answer(Of Form2)(selectButton, Sub(dialog)
                                 dialog.MaterialsDataGridView.Rows(row).Selected = True
                                 dialog.Button1.PerformClick()
                             End Sub)
    End Sub

    Private Class Start
        Inherits WindowsApplication101.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass exposes it to build the start form the
        ''' way the application does, without running the application.
        ''' </summary>
        Public Function CreateMainForm() As Form
            Me.OnCreateMainForm()
            Return Me.MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensForm1WithEveryProduct()
        Using form As Form1 = CType(New Start().CreateMainForm(), Form1)
            form.Show()
            ' Two rows match the two seeded products, and the first, 1-2, shows Steel in cell 0
            ' and Plastic in cell 4.
            Assert.Equal(2, form.FullInfoDataGridView.Rows.Count)
            Assert.Equal("Steel", form.FullInfoDataGridView.Rows(0).Cells(0).Value)
            Assert.Equal("Plastic", form.FullInfoDataGridView.Rows(0).Cells(4).Value)
            Assert.Equal("of 2", form.BindingNavigatorCountItem.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TubeSelectShowsTheChosenMaterial()
        Using form As New Form1
            form.Show()
            Pick(form.Button1, 2)
            Assert.Equal({"3", "Glass", "clear"}, {form.Material_idTextBox.Text, form.Material_nameTextBox.Text, form.Material_infoTextBox.Text})
            ' Only the tube boxes fill; the cap id box stays empty.
            Assert.Equal("", form.Material_idTextBox1.Text)
            ' Reopening and closing without a choice must leave the earlier pick, which Single
            ' checks as exactly one row.
            Answer(Of Form2)(form.Button1, Sub(dialog) dialog.Close())
            Assert.Equal("Glass", form.TubeDS.materials.Single().material_name)
        End Using
    End Sub

    <Fact>
    Public Sub CapSelectShowsTheChosenMaterial()
        Using form As New Form1
            form.Show()
            Pick(form.Button2, 1)
            Assert.Equal({"2", "Plastic", "light"}, {form.Material_idTextBox1.Text, form.Material_nameTextBox1.Text, form.Material_infoTextBox1.Text})
            Assert.Equal("", form.Material_idTextBox.Text)
            Answer(Of Form2)(form.Button2, Sub(dialog) dialog.Close())
            Assert.Equal("Plastic", form.CapDS.materials.Single().material_name)
        End Using
    End Sub

    <Fact>
    Public Sub SelectWithoutAFullRowKeepsTheDialogOpen()
        Using form As New Form1
            form.Show()
            Dim stayedOpen As Boolean
            Dim materialId As String = "2"
            ' The id is preset to "2" so that a click with no row selected can be seen to leave it
            ' unchanged and the dialog still visible.
            Answer(Of Form2)(form.Button1, Sub(dialog)
                                     dialog.MID = materialId
                                     dialog.MaterialsDataGridView.ClearSelection()
                                     dialog.Button1.PerformClick()
                                     stayedOpen = dialog.Visible
                                     materialId = dialog.MID
                                     dialog.Close()
                                 End Sub)
            Assert.True(stayedOpen)
            Assert.Equal("2", materialId)
        End Using
    End Sub

    <Fact>
    Public Sub AddStoresTheProductAndClearsThePickers()
        Using form As New Form1
            form.Show()
            Pick(form.Button1, 2)
            Pick(form.Button2, 0)
            form.Button3.PerformClick()
            Assert.Equal("1-2 2-3 3-1", Products())
            ' Equals(3) compares boxed values, so the match needs the cell to hold an Integer 3,
            ' the new tube id from Glass.
            Dim added As DataGridViewRow = form.FullInfoDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(row) row.Cells(6).Value.Equals(3))
            ' Tube Glass and cap Steel give the stored pair 3-1, shown as Glass in cell 0 and
            ' Steel in cell 4.
            Assert.Equal({"Glass", "Steel"}, {added.Cells(0).Value, added.Cells(4).Value})
            Assert.Equal(3, form.FullInfoDataGridView.Rows.Count)
            Assert.Equal(0, form.TubeDS.materials.Count + form.CapDS.materials.Count)
            Assert.Equal("", form.Material_idTextBox.Text & form.Material_idTextBox1.Text)
            ' The same pair again: the database refuses it, a message says so and both picks stay.
            Pick(form.Button1, 2)
            Pick(form.Button2, 0)
            Dim shown As Boolean
            Answer(Of Form)(form.Button3, Sub(box)
                                              shown = True
                                              box.Close()
                                          End Sub)
            Assert.True(shown)
            Assert.Equal("1-2 2-3 3-1", Products())
            ' Both picks stay, so the id boxes still hold "3" and "1", which join to "31".
            Assert.Equal("31", form.Material_idTextBox.Text & form.Material_idTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddWithAnEmptyIdBoxStoresNothing()
        Using form As New Form1
            form.Show()
            Pick(form.Button1, 2)
            ' Only the tube is picked, so the empty cap box blocks the insert and the tube pick
            ' stays.
            form.Button3.PerformClick()
            Assert.Equal("1-2 2-3", Products())
            Assert.Equal("3", form.Material_idTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Form2SaveWritesAnEditedMaterial()
        Using dialog As New Form2
            dialog.Show()
            dialog.MaterialsDataSet.materials(0).material_name = "Iron"
            ' The save handler is private, so reflection calls it directly with the dialog as
            ' sender.
            GetType(Form2).GetMethod("MaterialsBindingNavigatorSaveItem_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {dialog, EventArgs.Empty})
        End Using
        ' The dialog is disposed first, and then material 1, the seeded Steel, must read Iron from
        ' the file.
        Assert.Equal("Iron", Execute("SELECT material_name FROM materials WHERE material_id = 1"))
    End Sub

    <Fact>
    Public Sub UpdateAllWritesAddedAndDeletedProducts()
        Using form As New Form1
            Dim table As WindowsApplication101.materialsDataSet.ProductDataTable = form.MaterialsDataSet.Product
            Dim added As WindowsApplication101.materialsDataSet.ProductRow = table.NewProductRow()
            added.TubeID = 3
            added.CapID = 3
            table.AddProductRow(added)
            Dim deleted As WindowsApplication101.materialsDataSet.ProductRow = table.NewProductRow()
            deleted.TubeID = 1
            deleted.CapID = 2
            table.AddProductRow(deleted)
            ' Accepting first makes the row Unchanged, so Delete marks it Deleted rather than
            ' dropping it as an unsaved added row. That lets it delete the seeded 1-2.
            deleted.AcceptChanges()
            deleted.Delete()
            ' Two rows change: one insert of 3-3 and one delete of 1-2.
            Assert.Equal(2, form.TableAdapterManager.UpdateAll(form.MaterialsDataSet))
        End Using
        ' Seeded 1-2 is gone and 3-3 has joined 2-3.
        Assert.Equal("2-3 3-3", Products())
    End Sub
End Class

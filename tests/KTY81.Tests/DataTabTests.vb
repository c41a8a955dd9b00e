'The KTY-Series Data tab: two sensors, each with its own rows.
Public Class DataTabTests
    ''' <summary>
    ''' Sensor 1 gets two rows and sensor 2 gets three, so the file holds five KTY81Data rows in
    ''' all, which is the count the save test expects after restarting.
    ''' </summary>
    Private ReadOnly twoSensors As String = Data(Sensor(1, "S1"), Row(1, 0, 1000), Row(1, 10, 1100), Sensor(2, "S2"), Row(2, 0, 2000), Row(2, 10, 2100), Row(2, 20, 2200))

    'The IDs in the grid, but for its new-row line.
    Private Function GridIds(ByVal form As KTY81.MainForm) As List(Of Integer)
        Dim ids As New List(Of Integer)
        ' Each row's ID comes from the grid column named DataGridViewTextBoxColumn7; the new-row
        ' line is left out so the list holds only the shown sensor's rows.
        For Each r As DataGridViewRow In form.KTY81DataDataGridView.Rows
            If Not r.IsNewRow Then ids.Add(CInt(r.Cells("DataGridViewTextBoxColumn7").Value))
        Next
        Return ids
    End Function

    'Back to S1 from S2's third row, past S1's end.
    <Fact>
    Public Sub NavigatorBrowsesEachSensorWithItsOwnRows()
        Using form As KTY81.MainForm = Open(twoSensors)
            Assert.Equal("S1", form.NameTextBox.Text)
            Assert.Equal({1, 1}, GridIds(form))
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("S2", form.NameTextBox.Text)
            Assert.Equal({2, 2, 2}, GridIds(form))
            ' Row index 2 exists only under S2, so the current cell sits past S1's last row (index
            ' 1) when the navigator moves back.
            form.KTY81DataDataGridView.CurrentCell = form.KTY81DataDataGridView.Rows(2).Cells(1)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal("S1", form.NameTextBox.Text)
            Assert.Equal({1, 1}, GridIds(form))
        End Using
    End Sub

    <Fact>
    Public Sub ApplyChangesKeepsAnEditedName()
        Using form As KTY81.MainForm = Open(twoSensors)
            ' Focus then Apply moves the focus away from the edited box, as a user's click does,
            ' before the name is checked in the dataset.
            Type(form.NameTextBox, "Edited")
            Apply(form)
            Assert.Equal("Edited", form.KTYDataset.KTY81_X(0).Name)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheFileThatTheNextStartReads()
        Using form As KTY81.MainForm = Open(twoSensors)
            Type(form.NameTextBox, "Saved")
            Apply(form)
            ' Save writes KTYData.xml into the working folder that Open set, and Start builds a
            ' new form in that same folder, so it reads the saved file.
            form.KTY81_XBindingNavigatorSaveItem.PerformClick()
        End Using
        Using form As KTY81.MainForm = Start()
            Assert.Equal("Saved", form.NameTextBox.Text)
            Assert.Equal(5, form.KTYDataset.KTY81Data.Count)
        End Using
    End Sub

    <Fact>
    Public Sub AddNewWithAnIdGivesANewSensor()
        Using form As KTY81.MainForm = Open(twoSensors)
            ' A new sensor starts with an empty name and no grid rows.
            form.BindingNavigatorAddNewItem.PerformClick()
            Assert.Equal("", form.NameTextBox.Text)
            Assert.Empty(GridIds(form))
            Type(form.IDTextBox, "3")
            Type(form.NameTextBox, "S3")
            Apply(form)
            Assert.Equal("S1", form.KTYDataset.KTY81_X.FindByID(1).Name)
            Assert.Equal("S3", form.KTYDataset.KTY81_X.FindByID(3).Name)
            ' The new sensor is the third of three, and the navigator stays on it after Apply.
            Assert.Equal({"3", "of 3", "S3"}, {form.BindingNavigatorPositionItem.Text, form.BindingNavigatorCountItem.Text, form.NameTextBox.Text})
        End Using
    End Sub

    'Temperature typed into the new-row line's editing control, then another row clicked.
    <Fact>
    Public Sub ARowTypedIntoTheNewRowLineIsAddedToTheShownSensor()
        Using form As KTY81.MainForm = Open(twoSensors)
            form.BindingNavigatorMoveNextItem.PerformClick()
            Dim grid As DataGridView = form.KTY81DataDataGridView
            grid.Focus()
            ' Column 1 of the new-row line takes the temperature; moving to row 0 after the edit
            ' ends it and commits the row.
            grid.CurrentCell = grid(1, grid.NewRowIndex)
            Application.DoEvents()
            grid.BeginEdit(True)
            grid.EditingControl.Text = "30"
            grid.CurrentCell = grid(1, 0)
            Application.DoEvents()
            ' The committed row takes ID 2 from the sensor shown, S2.
            Assert.Equal(2, form.KTYDataset.KTY81Data.Select("Temperature = 30").Single()("ID"))
            Assert.Equal({2, 2, 2, 2}, GridIds(form))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSensorWithItsRows()
        Using form As KTY81.MainForm = Open(twoSensors)
            ' Open shows S1 first, so Delete removes sensor 1 and its rows, and the navigator then
            ' shows S2.
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Empty(form.KTYDataset.KTY81_X.Select("ID = 1"))
            Assert.Empty(form.KTYDataset.KTY81Data.Select("ID = 1"))
            Assert.Equal("S2", form.NameTextBox.Text)
            Assert.Equal({2, 2, 2}, GridIds(form))
        End Using
    End Sub
End Class

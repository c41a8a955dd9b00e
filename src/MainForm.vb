Public Class MainForm

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub KTY81_XBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KTY81_XBindingNavigatorSaveItem.Click
        ' Relative path: the file is resolved against the working directory, the same one Load
        ' reads from.
        Me.KTYDataset.WriteXml("KTYData.xml")
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the grid's rows keep their position when another sensor's rows replace them,
        ' and the grid fails on a position past the new rows' end: a refresh brings it back.
        AddHandler Me.KTY81DataBindingSource.CurrencyManager.MetaDataChanged, Sub() If Me.KTY81DataBindingSource.Position >= Me.KTY81DataBindingSource.Count Then Me.KTY81DataBindingSource.CurrencyManager.Refresh()
        AddHandler Me.KTYDataset.KTY81Data.RowDeleting, AddressOf KTY81Data_RowDeleting
        AddHandler Me.KTYDataset.KTY81Data.RowDeleted, AddressOf KTY81Data_RowDeleted
        Try
            Me.KTYDataset.ReadXml("KTYData.xml")
            ' The child list follows the new rows only after a reset, and the grid maps its columns
            ' only when its DataSource is set.
            Me.KTY81_XBindingSource.ResetBindings(False)
            Me.KTY81DataDataGridView.DataSource = Nothing
            Me.KTY81DataDataGridView.DataSource = Me.KTY81DataBindingSource
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub KTY81_XBindingSource_ListChanged(ByVal sender As Object, ByVal e As ComponentModel.ListChangedEventArgs) Handles KTY81_XBindingSource.ListChanged
        ' Mono's AddNew leaves the position where it was; .NET moves to the new row.
        If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.KTY81_XBindingSource(e.NewIndex), DataRowView).IsNew Then Me.KTY81_XBindingSource.Position = e.NewIndex
    End Sub

    ' Under Mono the grid adds a row of its own as soon as its new-row line becomes current, loses
    ' count of it and fails once the line is left or typed into; it adds none while the rows allow
    ' no new one. So its add is held off, and the line is backed by a row that neither the grid
    ' nor its currency manager hears of, kept once it has a Temperature.
    Private pendingRow As DataRowView

    Private Sub Quietly(ByVal action As Action)
        Me.KTY81DataBindingSource.RaiseListChangedEvents = False
        action()
        Me.KTY81DataBindingSource.RaiseListChangedEvents = True
    End Sub

    ' Until the click or key has been handled; quietly, so that the grid does not reset.
    Private Sub HoldOffAdd()
        Quietly(Sub() Me.KTY81DataBindingSource.AllowNew = False)
        Me.BeginInvoke(New MethodInvoker(Sub() Quietly(Sub() Me.KTY81DataBindingSource.AllowNew = True)))
    End Sub

    Private Sub KTY81DataDataGridView_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles KTY81DataDataGridView.RowEnter
        If Type.GetType("Mono.Runtime") Is Nothing OrElse e.RowIndex <> Me.KTY81DataDataGridView.RowCount - 1 Then Return
        HoldOffAdd()
        ' Following the position may have moved the current cell off the line.
        If Me.KTY81DataDataGridView.CurrentCellAddress.Y <> e.RowIndex Then Me.KTY81DataDataGridView.CurrentCell = Me.KTY81DataDataGridView(e.ColumnIndex, e.RowIndex)
        If pendingRow Is Nothing Then Quietly(Sub() pendingRow = CType(Me.KTY81DataBindingSource.List, DataView).AddNew())
    End Sub

    Private Sub KTY81DataDataGridView_RowLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles KTY81DataDataGridView.RowLeave
        If pendingRow Is Nothing OrElse e.RowIndex <> Me.KTY81DataDataGridView.RowCount - 1 Then Return
        Quietly(AddressOf pendingRow.CancelEdit)
        pendingRow = Nothing
    End Sub

    Private Sub KTY81DataDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles KTY81DataDataGridView.CellEndEdit
        If pendingRow Is Nothing Then Return
        ' Without a Temperature the line stays the new-row line.
        If IsDBNull(pendingRow("Temperature")) Then
            HoldOffAdd()
        Else
            Quietly(AddressOf pendingRow.EndEdit)
            pendingRow = Nothing
        End If
    End Sub

    Private Sub btApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btApply.Click
        ' Commits the bound text boxes to the current row only; nothing reaches disk until Save.
        Me.KTY81_XBindingSource.EndEdit()
    End Sub

    Private Sub RDataSource_ListChanged(ByVal sender As Object, ByVal e As ComponentModel.ListChangedEventArgs) Handles RaDataSource.ListChanged, RbDataSource.ListChanged, RcDataSource.ListChanged
        ' Mono leaves a combo unselected when its list changes, though it still shows its item;
        ' it takes its list's current row again.
        For Each combo As ComboBox In {cmBRa, cmBRb, cmBRc}
            If combo.DataSource Is sender Then combo.SelectedIndex = CType(sender, BindingSource).Position
        Next
    End Sub

    ' Mono moves a list onto the place of a row deleted before its current row while the combo's
    ' items still hold that row, which the combo then fails to show. So each list stands on its
    ' first row while a row is deleted, and then goes back to its row, or to the next one.
    Private Sub KTY81Data_RowDeleting(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        For Each combo As ComboBox In {cmBRa, cmBRb, cmBRc}
            Dim list As BindingSource = combo.DataSource
            Dim deleted As Integer = list.List.Cast(Of DataRowView)().TakeWhile(Function(view) view.Row IsNot e.Row).Count()
            combo.Tag = If(deleted < list.Position, list.Position - 1, list.Position)
            list.Position = 0
        Next
    End Sub

    Private Sub KTY81Data_RowDeleted(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        For Each combo As ComboBox In {cmBRa, cmBRb, cmBRc}
            combo.SelectedIndex = Math.Min(CInt(combo.Tag), combo.Items.Count - 1)
        Next
    End Sub

    Private Sub cmBRc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmBRc.SelectedIndexChanged

    End Sub

    Private Sub cmBR_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles cmBRa.KeyPress, cmBRb.KeyPress, cmBRc.KeyPress
        ' Mono's edit box clears the selection on Return or Escape, though it still shows the item
        ' picked in the open list: the key stops at the combo.
        If e.KeyChar = ControlChars.Cr OrElse e.KeyChar = ChrW(Keys.Escape) Then e.Handled = True
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmBRb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmBRb.SelectedIndexChanged

    End Sub

    Private Sub tbRs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRs.TextChanged

    End Sub

    Private Sub btCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCalculate.Click
        ' Order matters: ComputeRs reads tbRl.Text and ComputeRp reads tbRs.Text, so each value
        ' must be written before the next one is computed.
        tbRl.Text = Math.Abs(ComputeRl())
        tbRs.Text = ComputeRs()
        tbRp.Text = ComputeRp()
    End Sub

    Public Function ComputeRl() As Double
        Dim ra As Integer = CType(cmBRa.SelectedItem, DataRowView).Item("RTyp")
        Dim rb As Integer = CType(cmBRb.SelectedItem, DataRowView).Item("RTyp")
        Dim rc As Integer = CType(cmBRc.SelectedItem, DataRowView).Item("RTyp")
        ' Example: Ra 1000, Rb 1500, Rc 2100 gives 450000 / 100 = 4500. The "/" yields a Double,
        ' so when Rb sits exactly midway between Ra and Rc the result is Infinity or NaN, not an
        ' exception.
        Dim RL As Double = (rb * (ra + rc) - 2 * ra * rc) / (ra + rc - 2 * rb)
        Return RL
    End Function

    Public Function ComputeRs() As Double
        ' String-to-Double conversion follows the current culture. Empty or non-numeric text
        ' throws here, and the click handler does not catch it.
        Dim Vs As Double = tbVs.Text
        Dim [Is] As Double = tbIs.Text
        Dim rl As Double = tbRl.Text
        Dim rb As Integer = CType(cmBRb.SelectedItem, DataRowView).Item("RTyp")
        ' Example: Vs 5, Is 0.001, Rb 1500, Rl 4500: 5 / (0.001 * 1.333) = 3750.
        Dim rs As Double = Vs / ([Is] * (rb / rl + 1))
        Return rs
    End Function


    Public Function ComputeRp() As Double

        Dim rl As Double = tbRl.Text
        Dim rs As Double = tbRs.Text
        ' The result is negative whenever Rs is less than Rl.
        Dim rp As Double = 1 / (1 / rl - 1 / rs)
        Return rp
    End Function
    Private Function GetDrawDataRl() As DataSet
        Dim result As New DataSet
        Dim t As DataTable = result.Tables.Add("Werte")
        t.Columns.Add("Temperature")
        t.Columns.Add("Rcalc")
        t.Columns.Add("RLin")

        ' Any failure is shown, and no table is returned.
        Try


            Dim rl As Integer = CInt(tbRl.Text)

            Dim r As DataRow
            Dim temp As Double
            Dim index As Integer
            Dim rcal As Double
            For index = 0 To KTYDataset.KTY81Data.Rows.Count - 1
                temp = CInt(KTYDataset.KTY81Data.Rows(index)("Temperature"))
                rcal = 1 / (1 / (CInt(KTYDataset.KTY81Data.Rows(index)("RTyp"))) + 1 / rl)
                r = t.NewRow()
                r("Temperature") = temp
                r("Rcalc") = rcal
                t.Rows.Add(r)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
        Return result
    End Function

    Private Function GetDrawDataRsRp() As DataSet
        Dim result As New DataSet
        Dim t As DataTable = result.Tables.Add("Werte")
        t.Columns.Add("Temperature")
        t.Columns.Add("Rcalc")
        t.Columns.Add("RLin")

        Try


            Dim rs As Double = CDbl(tbRs.Text)
            Dim rp As Double = CDbl(tbRp.Text)
            Dim VS As Double = CDbl(tbVs.Text)
            Dim temp As Double
            Dim index As Integer
            Dim r As DataRow
            Dim irt, req, vrp As Double
            Dim rb As Double = CType(cmBRb.SelectedItem, DataRowView).Item("RTyp")
            req = 1 / (1 / rb + 1 / rp)
            irt = VS / (rs + req)
            ' Scale factor that maps the voltage at the Rb temperature onto Rb's RTyp. Example: Vs
            ' 5, Rs 1000, Rp 1000, Rb 1000: req 500, irt 1/300, V 1.667, vrp 600.
            vrp = rb / (irt * req)
            For index = 0 To KTYDataset.KTY81Data.Rows.Count - 1
                temp = CInt(KTYDataset.KTY81Data.Rows(index)("Temperature"))
                req = 1 / (1 / (CInt(KTYDataset.KTY81Data.Rows(index)("RTyp"))) + 1 / rp)
                irt = VS / (rs + req)
                r = t.NewRow()
                r("Temperature") = temp
                r("Rcalc") = irt * req * vrp
                t.Rows.Add(r)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
        Return result
    End Function

    'Fills the RLin Column of the selected Dataset
    Private Sub CalculateRLin(ByVal ds As DataSet, ByVal TableName As String, ByVal ValueName As String, ByVal ResultName As String, Optional ByVal Parallel As Boolean = False)
        ' Builds a straight line from the first row's value up through the table, rising one step
        ' for each row whose temperature is a multiple of 10. Rows between those (temperature Mod
        ' 10 <> 0) take the midpoint of the step around them. The table needs at least one row, or
        ' Rows(0) throws.
        Dim OddCount As Integer
        Dim StepSize, BaseValue As Integer
        Dim Gap As Integer
        Dim TempCount As Integer = ds.Tables(TableName).Rows.Count
        Dim tmpTemp, FirstValue, LastValue As Integer

        For Each row As DataRow In ds.Tables(TableName).Rows
            tmpTemp = CInt(row.Item("Temperature")) Mod 10
            If tmpTemp <> 0 Then
                OddCount = OddCount + 1
            End If
        Next
        FirstValue = CInt(ds.Tables(TableName).Rows(0).Item(ValueName))
        LastValue = CInt(ds.Tables(TableName).Rows(TempCount - 1).Item(ValueName))
        Gap = LastValue - FirstValue

        ' Example: first 1000, last 2000, 11 rows, all multiples of 10: StepSize = CInt(1000 / 10)
        ' = 100 and BaseValue = 1100. Row 0 gets 1000, row 1 gets 1100, row 2 gets 1200. A first
        ' row off the 10 grid (-55) is half a step from the next one. If the first row is the only
        ' one on the 10 grid, the divisor is zero and CInt overflows.
        Dim FirstStep As Double = If(CInt(ds.Tables(TableName).Rows(0).Item("Temperature")) Mod 10 = 0, 1, 0.5)
        StepSize = CInt(Gap / (TempCount - OddCount - FirstStep))
        BaseValue = CInt(StepSize * FirstStep) + FirstValue
        ds.Tables(TableName).Rows(0).Item(ResultName) = FirstValue
        For i As Integer = 1 To ds.Tables(TableName).Rows.Count - 1
            tmpTemp = CInt(ds.Tables(TableName).Rows(i).Item("Temperature")) Mod 10
            If tmpTemp = 0 Then
                ds.Tables(TableName).Rows(i).Item(ResultName) = BaseValue
                BaseValue = BaseValue + StepSize
            Else
                ds.Tables(TableName).Rows(i).Item(ResultName) = BaseValue - CInt(StepSize / 2)
            End If

        Next
        ' Shifts the whole line by the gap at the row whose temperature equals cmBRb.Text, so the
        ' line passes through the Rb point. If no row matches, Gap keeps last minus first
        ' from above.
        If Parallel Then
            For Each row As DataRow In ds.Tables(TableName).Rows
                tmpTemp = CInt(row.Item("Temperature"))
                If tmpTemp = CInt(cmBRb.Text) Then
                    Gap = CInt(row.Item(ValueName)) - CInt(row.Item(ResultName))
                    Exit For
                End If

            Next
            FirstValue = CInt(ds.Tables(TableName).Rows(0).Item(ValueName))
            ds.Tables(TableName).Rows(0).Item(ResultName) = FirstValue + Gap
            For i As Integer = 1 To ds.Tables(TableName).Rows.Count - 1
                ds.Tables(TableName).Rows(i).Item(ResultName) = Gap + CInt(ds.Tables(TableName).Rows(i).Item(ResultName))
            Next
        End If


    End Sub
    Private Sub btDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDraw.Click

        PlotSurface2D1.Clear()
        PlotSurface2D1.AddInteraction(New NPlot.Windows.PlotSurface2D.Interactions.VerticalGuideline())
        PlotSurface2D1.AddInteraction(New NPlot.Windows.PlotSurface2D.Interactions.HorizontalGuideline())
        PlotSurface2D1.AddInteraction(New NPlot.Windows.PlotSurface2D.Interactions.HorizontalRangeSelection(3.0R))
        PlotSurface2D1.AddInteraction(New NPlot.Windows.PlotSurface2D.Interactions.AxisDrag(True))


        PlotSurface2D1.Add(New NPlot.HorizontalLine(0.0R, Color.LightBlue))
        Dim PlotRtyp As New NPlot.LinePlot
        PlotRtyp.DataSource = KTYDataset
        PlotRtyp.DataMember = "KTY81Data"
        PlotRtyp.AbscissaData = "Temperature"
        PlotRtyp.OrdinateData = "Rtyp"
        PlotRtyp.Color = Color.Yellow
        ' RLin is written into KTYDataset's own table, not into a copy.
        CalculateRLin(KTYDataset, "KTY81Data", "RTyp", "RLin", True)
        Dim PlotRlin As New NPlot.LinePlot
        PlotRlin.DataSource = KTYDataset
        PlotRlin.DataMember = "KTY81Data"
        PlotRlin.AbscissaData = "Temperature"
        PlotRlin.OrdinateData = "RLin"
        PlotRlin.Color = Color.Black

        Dim PlotRc As New NPlot.LinePlot
        Dim DsRc As DataSet = GetDrawDataRl()
        If DsRc Is Nothing Then Return
        PlotRc.DataSource = DsRc
        PlotRc.DataMember = "Werte"
        PlotRc.Color = Color.Red
        PlotRc.AbscissaData = "Temperature"
        PlotRc.OrdinateData = "Rcalc"
        Dim PlotRcLin As New NPlot.LinePlot
        CalculateRLin(DsRc, "Werte", "Rcalc", "RLin", True)
        PlotRcLin.DataSource = DsRc
        PlotRcLin.DataMember = "Werte"
        PlotRcLin.Color = Color.Black
        PlotRcLin.AbscissaData = "Temperature"
        PlotRcLin.OrdinateData = "RLin"
        Dim PlotRsRp As New NPlot.LinePlot
        Dim DsRsRp As DataSet = GetDrawDataRsRp()
        If DsRsRp Is Nothing Then Return
        PlotRsRp.DataSource = DsRsRp
        PlotRsRp.DataMember = "Werte"
        PlotRsRp.Color = Color.Green
        PlotRsRp.AbscissaData = "Temperature"
        PlotRsRp.OrdinateData = "Rcalc"

        Dim PlotRsRpLin As New NPlot.LinePlot
        CalculateRLin(DsRsRp, "Werte", "Rcalc", "RLin", True)
        PlotRsRpLin.DataSource = DsRsRp
        PlotRsRpLin.DataMember = "Werte"
        PlotRsRpLin.Color = Color.Black
        PlotRsRpLin.AbscissaData = "Temperature"
        PlotRsRpLin.OrdinateData = "RLin"
        PlotSurface2D1.Add(PlotRtyp)
        PlotSurface2D1.Add(PlotRlin)
        PlotSurface2D1.Add(PlotRc)
        PlotSurface2D1.Add(PlotRcLin)
        PlotSurface2D1.Add(PlotRsRp)
        PlotSurface2D1.Add(PlotRsRpLin)

        ' YAxis1 is Nothing until a plot is added, so these settings must follow the Add calls.
        Me.PlotSurface2D1.YAxis1.FlipTicksLabel = True
        PlotSurface2D1.PlotBackColor = Color.DarkBlue
        PlotSurface2D1.BackColor = Color.Black
        PlotSurface2D1.XAxis1.Color = Color.White
        PlotSurface2D1.YAxis1.Color = Color.White
        PlotSurface2D1.Refresh()
    End Sub


    Private Sub lbXAxis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PlotSurface2D1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PlotSurface2D1.MouseMove
        Dim p As New Point(e.X, e.Y)
        Try
            ' The axis caches only exist after the first draw. Until then this throws, and the
            ' catch below ignores it.
            Dim x As Double = Me.PlotSurface2D1.PhysicalXAxis1Cache.PhysicalToWorld(p, True)
            Dim y As Double = Me.PlotSurface2D1.PhysicalYAxis1Cache.PhysicalToWorld(p, True)

            Me.lbXAxis.Text = x.ToString("g4")
            Me.lblYAxis.Text = y.ToString("g4")
        Catch ex As Exception
            ' If the user hits a point for which the X axis cache is unable to transform,
            ' assume they are not hovering inside the axis.
        End Try
    End Sub

End Class

Public Class MainFormTests

    <Fact>
    Public Sub LoadsTheShippedSensorAndTheAboutText()
        Using form As KTY81.MainForm = Open(Shipped)
            Assert.Equal("KTY81-110", form.KTYDataset.KTY81_X(0).Name)
            Assert.Equal(24, form.KTYDataset.KTY81Data.Count)
            Assert.Equal("of 1", form.BindingNavigatorCountItem.Text)
            Assert.Equal(-55, form.KTY81DataDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn1").Value)
            Assert.Equal(2211, form.KTY81DataDataGridView.Rows(23).Cells("DataGridViewTextBoxColumn4").Value)
            Assert.Contains("KTYData.xml", form.TextBox1.Text)
        End Using
    End Sub

    'Ra left at the shown -55 (RTyp 490), Rb 50 (1209) and Rc 100 (1696) picked.
    <Fact>
    Public Sub CalculateGivesRlRsAndRpWithRaAsShown()
        Using form As KTY81.MainForm = Open(Shipped)
            Calculate(form, 12, 17)
            Assert.Equal(4227.56, CDbl(form.tbRl.Text), 2)
            Assert.Equal(3888.08, CDbl(form.tbRs.Text), 2)
            Assert.Equal(-48419, CDbl(form.tbRp.Text), 0)
        End Using
    End Sub

    'Rb 50 and Rc 100 picked, then the row -40 deleted as the grid's Delete key deletes it: Ra keeps
    'the shown -55, and Rb and Rc their rows.
    <Fact>
    Public Sub CalculateAfterARowIsDeletedKeepsEachCombosRow()
        Using form As KTY81.MainForm = Open(Shipped)
            form.cmBRb.SelectedIndex = 12
            form.cmBRc.SelectedIndex = 17
            form.KTY81DataDataGridView.Rows(2).Selected = True
            GetType(DataGridView).GetMethod("ProcessDeleteKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.KTY81DataDataGridView, {Keys.Delete})
            Calculate(form, form.cmBRb.SelectedIndex, form.cmBRc.SelectedIndex)
            Assert.Equal(4227.56, CDbl(form.tbRl.Text), 2)
        End Using
    End Sub

    'Down and Return in Rb's open list, sent as the keyboard's messages (key down, key down, the
    'Return character), as a user picks with the keys.
    <Fact>
    Public Sub AnItemPickedWithTheKeysInTheOpenListIsSelected()
        Using form As KTY81.MainForm = Open(Shipped)
            ShowTab(form, form.TabPage2)
            form.cmBRb.Focus()
            form.cmBRb.DroppedDown = True
            Dim keyMessage As MethodInfo = GetType(ComboBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
            For Each m As Message In {Message.Create(form.cmBRb.Handle, &H100, Keys.Down, 0), Message.Create(form.cmBRb.Handle, &H100, Keys.Return, 0), Message.Create(form.cmBRb.Handle, &H102, 13, 0)}
                keyMessage.Invoke(form.cmBRb, {m})
            Next
            Assert.Equal(1, form.cmBRb.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub RbMidwayGivesAnInfiniteRl()
        Using form As KTY81.MainForm = Open(Data(Sensor(1, "S"), Row(1, 0, 1000), Row(1, 50, 1500), Row(1, 100, 2000)))
            Calculate(form, 1, 2)
            Assert.True(Double.IsPositiveInfinity(CDbl(form.tbRl.Text)))
            Assert.Equal(5000, CDbl(form.tbRs.Text), 6)
            Assert.Equal(-5000, CDbl(form.tbRp.Text), 6)
        End Using
    End Sub

    'Ra 0, Rb 50, Rc 100 on the shipped sensor, then Draw.
    Private Function Drawn() As KTY81.MainForm
        Dim form As KTY81.MainForm = Open(Shipped)
        form.cmBRa.SelectedIndex = 6
        Calculate(form, 12, 17)
        ShowTab(form, form.TabPage3)
        form.btDraw.PerformClick()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub DrawPlotsTheCurvesAndFillsRLin()
        Using form As KTY81.MainForm = Drawn()
            Assert.Empty(form.KTYDataset.KTY81Data.Select("RLin IS NULL"))
            Dim surface As NPlot.Windows.PlotSurface2D = form.PlotSurface2D1
            surface.SmoothingMode = Drawing2D.SmoothingMode.None
            Using picture As New Bitmap(surface.Width, surface.Height)
                surface.DrawToBitmap(picture, New Rectangle(Point.Empty, surface.Size))
                Dim colours As New HashSet(Of Integer)
                For x As Integer = 0 To picture.Width - 1
                    For y As Integer = 0 To picture.Height - 1
                        colours.Add(picture.GetPixel(x, y).ToArgb())
                    Next
                Next
                For Each plotted As Color In {Color.Yellow, Color.Red, Color.Green}
                    Assert.Contains(plotted.ToArgb(), colours)
                Next
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MouseOverThePlotShowsItsCoordinates()
        Using form As KTY81.MainForm = Drawn()
            Dim move As MethodInfo = GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance)
            move.Invoke(form.PlotSurface2D1, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0)})
            Assert.Equal("-55", form.lbXAxis.Text)
            Assert.True(CDbl(form.lblYAxis.Text) >= 2211)
            move.Invoke(form.PlotSurface2D1, {New MouseEventArgs(MouseButtons.None, 0, form.PlotSurface2D1.Width, form.PlotSurface2D1.Height, 0)})
            Assert.Equal("150", form.lbXAxis.Text)
            Assert.True(CDbl(form.lblYAxis.Text) < 490)
        End Using
    End Sub

    'A straight line rising one step of (2211 - 490) / 20.5 per 10 degrees, -55 being half a step
    'from -50, midway at 25, shifted through Rb's 1209 at 50. A table that starts on the 10 grid
    'rises a whole step from its first row, so a straight table is its own line.
    <Fact>
    Public Sub RLinRisesInEqualStepsThroughRb()
        Using form As KTY81.MainForm = Drawn()
            Dim rlin As New Dictionary(Of Integer, Integer)
            For Each r As KTY81.DataSet1.KTY81DataRow In form.KTYDataset.KTY81Data
                rlin(r.Temperature) = r.RLin
            Next
            Assert.Equal({327, 369, 957, 999, 1041, 1209, 2049}, {rlin(-55), rlin(-50), rlin(20), rlin(25), rlin(30), rlin(50), rlin(150)})
        End Using
        Using form As KTY81.MainForm = Open(Data(Sensor(1, "S"), Row(1, 0, 1000), Row(1, 10, 1100), Row(1, 20, 1200), Row(1, 30, 1300)))
            Calculate(form, 1, 3)
            ShowTab(form, form.TabPage3)
            form.btDraw.PerformClick()
            Assert.Equal({1000, 1100, 1200, 1300}, From r As KTY81.DataSet1.KTY81DataRow In form.KTYDataset.KTY81Data Select r.RLin)
        End Using
    End Sub

    'Draw before Calculate, and Draw with Vs emptied after it, each show their failure and draw nothing.
    <Fact>
    Public Sub DrawShowsAFailureAndKeepsTheProgramUp()
        Using form As KTY81.MainForm = Open(Shipped)
            ShowTab(form, form.TabPage3)
            Assert.Equal(1, MessagesShown(AddressOf form.btDraw.PerformClick))
            Calculate(form, 12, 17)
            form.tbVs.Text = ""
            ShowTab(form, form.TabPage3)
            Assert.Equal(1, MessagesShown(AddressOf form.btDraw.PerformClick))
            Assert.Null(form.PlotSurface2D1.XAxis1)
        End Using
    End Sub
End Class

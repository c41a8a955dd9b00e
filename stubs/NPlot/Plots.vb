' Stand-in for the NPlot charting library, which no package registry here serves: only what
' KTY81's MainForm calls, written from those calls.

'Anything the plot surface can draw between its axes.
Public Interface IDrawable
    Sub Draw(ByVal g As Graphics, ByVal xAxis As PhysicalAxis, ByVal yAxis As PhysicalAxis)
End Interface

Public Class Legend
End Class

'The world range of one axis and how it is drawn.
Public Class Axis
    Public Property Color As Color = Color.Black
    Public Property FlipTicksLabel As Boolean
    Friend WorldMin, WorldMax As Double

    Friend Sub New(ByVal value As Double)
        WorldMin = value
        WorldMax = value
    End Sub

    Friend Sub Include(ByVal value As Double)
        WorldMin = Math.Min(WorldMin, value)
        WorldMax = Math.Max(WorldMax, value)
    End Sub
End Class

'An axis laid out on the control, from the pixel of its WorldMin to that of its WorldMax.
Public Class PhysicalAxis
    Friend ReadOnly Axis As Axis
    Private ReadOnly physicalMin, physicalMax As Point

    Friend Sub New(ByVal axis As Axis, ByVal physicalMin As Point, ByVal physicalMax As Point)
        Me.Axis = axis
        Me.physicalMin = physicalMin
        Me.physicalMax = physicalMax
    End Sub

    'The world value at the pixel p, projected onto the axis; clip keeps it inside the axis' range.
    Public Function PhysicalToWorld(ByVal p As Point, ByVal clip As Boolean) As Double
        Dim dx As Integer = physicalMax.X - physicalMin.X
        Dim dy As Integer = physicalMax.Y - physicalMin.Y
        Dim t As Double = ((p.X - physicalMin.X) * dx + (p.Y - physicalMin.Y) * dy) / (dx * dx + dy * dy)
        If clip Then t = Math.Max(0, Math.Min(1, t))
        Return Axis.WorldMin + t * (Axis.WorldMax - Axis.WorldMin)
    End Function

    Friend Function WorldToPhysical(ByVal value As Double) As PointF
        Dim t As Double = (value - Axis.WorldMin) / (Axis.WorldMax - Axis.WorldMin)
        Return New PointF(CSng(physicalMin.X + t * (physicalMax.X - physicalMin.X)), CSng(physicalMin.Y + t * (physicalMax.Y - physicalMin.Y)))
    End Function

    'The axis line with six ticks and their numbers, outside the plot area unless FlipTicksLabel.
    Friend Sub Draw(ByVal g As Graphics, ByVal font As Font)
        Dim pen As New Pen(Axis.Color)
        Dim brush As New SolidBrush(Axis.Color)
        Dim side As Integer = If(Axis.FlipTicksLabel, -1, 1)
        g.DrawLine(pen, physicalMin, physicalMax)
        For i As Integer = 0 To 5
            Dim value As Double = Axis.WorldMin + i * (Axis.WorldMax - Axis.WorldMin) / 5
            Dim p As PointF = WorldToPhysical(value)
            Dim label As String = value.ToString("g4")
            Dim size As SizeF = g.MeasureString(label, font)
            If physicalMin.Y = physicalMax.Y Then
                g.DrawLine(pen, p.X, p.Y, p.X, p.Y + 4 * side)
                g.DrawString(label, font, brush, p.X - size.Width / 2, If(Axis.FlipTicksLabel, p.Y - 6 - size.Height, p.Y + 6))
            Else
                g.DrawLine(pen, p.X, p.Y, p.X - 4 * side, p.Y)
                g.DrawString(label, font, brush, If(Axis.FlipTicksLabel, p.X + 6, p.X - 6 - size.Width), p.Y - size.Height / 2)
            End If
        Next
    End Sub
End Class

'A line through the rows of table DataMember in the DataSet DataSource.
Public Class LinePlot
    Implements IDrawable

    Public Property DataSource As Object
    Public Property DataMember As String
    Public Property AbscissaData As String
    Public Property OrdinateData As String
    Public Property Color As Color = Color.Black

    'The (x, y) pairs of the rows where neither value is empty; columns are found as ADO.NET finds them.
    Friend Function Points() As List(Of Double())
        Dim result As New List(Of Double())
        For Each row As DataRow In CType(DataSource, DataSet).Tables(DataMember).Rows
            Dim x As Object = row(AbscissaData)
            Dim y As Object = row(OrdinateData)
            If x.ToString() <> "" AndAlso y.ToString() <> "" Then result.Add(New Double() {CDbl(x), CDbl(y)})
        Next
        Return result
    End Function

    Public Sub Draw(ByVal g As Graphics, ByVal xAxis As PhysicalAxis, ByVal yAxis As PhysicalAxis) Implements IDrawable.Draw
        Dim pixels As New List(Of PointF)
        For Each p As Double() In Points()
            pixels.Add(New PointF(xAxis.WorldToPhysical(p(0)).X, yAxis.WorldToPhysical(p(1)).Y))
        Next
        If pixels.Count > 1 Then g.DrawLines(New Pen(Color), pixels.ToArray())
    End Sub
End Class

'A line across the plot area at one world value of the Y axis.
Public Class HorizontalLine
    Implements IDrawable

    Private ReadOnly value As Double
    Private ReadOnly color As Color

    Public Sub New(ByVal value As Double, ByVal color As Color)
        Me.value = value
        Me.color = color
    End Sub

    Public Sub Draw(ByVal g As Graphics, ByVal xAxis As PhysicalAxis, ByVal yAxis As PhysicalAxis) Implements IDrawable.Draw
        If value < yAxis.Axis.WorldMin OrElse value > yAxis.Axis.WorldMax Then Return
        Dim y As Single = yAxis.WorldToPhysical(value).Y
        g.DrawLine(New Pen(color), xAxis.WorldToPhysical(xAxis.Axis.WorldMin).X, y, xAxis.WorldToPhysical(xAxis.Axis.WorldMax).X, y)
    End Sub
End Class

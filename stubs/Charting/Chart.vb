' Stand-in for System.Windows.Forms.DataVisualization.Charting (the .NET Framework chart control).
' Mono's System.Windows.Forms.DataVisualization is a shell whose collections throw
' NotImplementedException on Add, so no form with a chart can even be opened. These classes are
' compiled into the program in the framework's namespace (the compiler takes a type in the source
' before a referenced one). Only the members the forms use: the designer's Chart, ChartArea,
' Legend, Series and Title, Series.Points.DataBindXY, and data binding to Chart.DataSource through
' XValueMember/YValueMembers, which the chart does by itself before it is first drawn (as the
' framework's does). Drawing: the titles, then one column per point scaled to the largest value,
' labelled with its X value and Y value, and the series names as the legend.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column = 10
    End Enum

    ''' <summary>An element the chart's collections find by name.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        ''' <summary>The element of that name; the framework's throws when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("A chart element with the name '" & name & "' could not be found in the '" & GetType(T).Name & "' collection.")
            End Get
        End Property
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
        Public Property Font As Font
    End Class

    Public Class DataPoint
        ''' <summary>The X value as text, shown under the column.</summary>
        Public Property AxisLabel As String = ""
        Public Property YValues As Double() = New Double() {0}
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Owner As Series

        ' A change of points shows on the chart at its next drawing, as in the framework.
        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Owner?.Chart?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner?.Chart?.Invalidate()
        End Sub

        ''' <summary>
        ''' Copies the items of the two sources into points as they stand at the call: the X of each
        ''' point from xField of the nth item of xValue, its Y from yFields (the first field of a
        ''' comma list) of the nth item of yValue. Later changes to the sources are not seen.
        ''' </summary>
        Public Sub DataBindXY(xValue As IEnumerable, xField As String, yValue As IEnumerable, yFields As String)
            Clear()
            Dim xs As New List(Of Object)
            For Each item As Object In xValue
                xs.Add(FieldValue(item, xField))
            Next
            Dim i As Integer = 0
            For Each item As Object In yValue
                Dim point As New DataPoint()
                If i < xs.Count Then point.AxisLabel = Convert.ToString(xs(i))
                point.YValues = New Double() {ToDouble(FieldValue(item, yFields.Split(","c)(0).Trim()))}
                Add(point)
                i += 1
            Next
        End Sub

        Friend Shared Function FieldValue(item As Object, field As String) As Object
            If String.IsNullOrEmpty(field) Then Return item
            Dim rowView = TryCast(item, Global.System.Data.DataRowView)
            If rowView IsNot Nothing Then Return rowView(field)
            Dim prop = TypeDescriptor.GetProperties(item).Find(field, True)
            If prop Is Nothing Then Throw New ArgumentException("Field '" & field & "' is not found in the data source.")
            Return prop.GetValue(item)
        End Function

        Friend Shared Function ToDouble(value As Object) As Double
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return 0
            Return Convert.ToDouble(value)
        End Function
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property Font As Font
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property XValueMember As String = ""
        Public Property YValueMembers As String = ""
        Public ReadOnly Property Points As New DataPointCollection()
        Friend Chart As Chart

        Public Sub New()
            Points.Owner = Me
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Friend Owner As Chart

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Chart = Owner
        End Sub
    End Class

    Public Class Chart
        Inherits Control

        Private mDataSource As Object
        Private mBound As Boolean

        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)()
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)()
        Public ReadOnly Property Series As New SeriesCollection()
        Public ReadOnly Property Titles As New ChartNamedElementCollection(Of Title)()

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            Series.Owner = Me
        End Sub

        ''' <summary>Setting a source makes the chart bind to it again before it is next drawn.</summary>
        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value
                mBound = False
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Refills the points of every series that names an X or Y member from the items of
        ''' DataSource, one point per item.
        ''' </summary>
        Public Sub DataBind()
            mBound = True
            Dim source = TryCast(mDataSource, IEnumerable)
            If source Is Nothing Then Return
            For Each s As Series In Series
                If s.XValueMember = "" AndAlso s.YValueMembers = "" Then Continue For
                s.Points.Clear()
                For Each item As Object In source
                    Dim point As New DataPoint()
                    If s.XValueMember <> "" Then point.AxisLabel = Convert.ToString(DataPointCollection.FieldValue(item, s.XValueMember))
                    If s.YValueMembers <> "" Then point.YValues = New Double() {DataPointCollection.ToDouble(DataPointCollection.FieldValue(item, s.YValueMembers.Split(","c)(0).Trim()))}
                    s.Points.Add(point)
                Next
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not mBound AndAlso mDataSource IsNot Nothing Then DataBind()
            Dim g = e.Graphics
            Dim top As Single = 4
            For Each t As Title In Titles
                Dim f = If(t.Font, Font)
                Dim size = g.MeasureString(t.Text, f)
                g.DrawString(t.Text, f, Brushes.Black, (Width - size.Width) / 2, top)
                top += size.Height + 2
            Next
            ' The legend: one line per series at the right.
            Dim legendWidth As Single = 0
            For Each s As Series In Series
                legendWidth = Math.Max(legendWidth, g.MeasureString(s.Name, Font).Width + 20)
            Next
            Dim colors() As Brush = {Brushes.SteelBlue, Brushes.DarkOrange, Brushes.SeaGreen, Brushes.Firebrick}
            Dim ly As Single = top + 10
            For i = 0 To Series.Count - 1
                g.FillRectangle(colors(i Mod colors.Length), Width - legendWidth - 4, ly + 3, 10, 10)
                g.DrawString(Series(i).Name, Font, Brushes.Black, Width - legendWidth + 10, ly)
                ly += Font.Height + 4
            Next
            ' The plot area and its columns.
            Dim area As New RectangleF(40, top + 20, Width - legendWidth - 60, Height - top - 60)
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            g.DrawLine(Pens.Black, area.Left, area.Bottom, area.Right, area.Bottom)
            g.DrawLine(Pens.Black, area.Left, area.Top, area.Left, area.Bottom)
            Dim maxY As Double = 0
            Dim count As Integer = 0
            For Each s As Series In Series
                count = Math.Max(count, s.Points.Count)
                For Each p As DataPoint In s.Points
                    maxY = Math.Max(maxY, p.YValues(0))
                Next
            Next
            If count = 0 Then Return
            If maxY <= 0 Then maxY = 1
            Dim slot = area.Width / count
            Dim barWidth = slot * 0.6F / Math.Max(1, Series.Count)
            For si = 0 To Series.Count - 1
                Dim points = Series(si).Points
                For pi = 0 To points.Count - 1
                    Dim y = points(pi).YValues(0)
                    Dim h = CSng(Math.Max(0, y) / maxY * (area.Height - 16))
                    Dim x = area.Left + slot * pi + slot * 0.2F + barWidth * si
                    g.FillRectangle(colors(si Mod colors.Length), x, area.Bottom - h, barWidth, h)
                    Dim yText = y.ToString("0.##")
                    g.DrawString(yText, Font, Brushes.Black, x + (barWidth - g.MeasureString(yText, Font).Width) / 2, area.Bottom - h - Font.Height)
                    If si = 0 Then
                        Dim label = points(pi).AxisLabel
                        g.DrawString(label, Font, Brushes.Black, area.Left + slot * pi + (slot - g.MeasureString(label, Font).Width) / 2, area.Bottom + 4)
                    End If
                Next
            Next
        End Sub
    End Class

End Namespace

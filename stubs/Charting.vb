' Stellvertreter für das Diagramm-Steuerelement System.Windows.Forms.DataVisualization.Charting außerhalb von Windows
' (Monos Fassung ist nicht umgesetzt). Er behält, was das Programm setzt, und zeichnet schlicht: die Titel und die
' Punkte jeder eingeschalteten Reihe als Linie, Balken oder Tortenstücke. Die 3D-Einstellungen werden nur gehalten.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ' Nur die Werte, die das Programm nennt
    Public Enum SeriesChartType
        Column
        Line
        Spline
        Bar
        StackedBar
        StackedBar100
        StackedColumn
        StackedColumn100
        Pie
    End Enum

    Public Enum GradientStyle
        None
        TopBottom
        HorizontalCenter
    End Enum

    Public Enum ChartImageAlignmentStyle
        Center
    End Enum

    Public Enum ChartImageWrapMode
        Scaled
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum DateTimeIntervalType
        Days
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dot
    End Enum

    Public Enum ChartColorPalette
        None
        SeaGreen
        Bright
    End Enum

    Public Enum TextOrientation
        Horizontal
    End Enum

    Public Enum TextStyle
        Embed
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String
    End Class

    ' Elemente nach Position und nach Namen
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        Friend Diagramm As Chart

        Default Public Overloads ReadOnly Property Item(Name As String) As T
            Get
                Return Me.First(Function(Element) Element.Name = Name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If TypeOf item Is Series Then CType(CObj(item), Series).Diagramm = Diagramm
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
        Public Property IsVisibleInLegend As Boolean = True
        Public Property BorderDashStyle As ChartDashStyle
        Public Property CustomProperties As String

        Public Sub New()
        End Sub

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Reihe As Series

        ' Das Programm gibt X immer als Text: er wird zur Achsenbeschriftung
        Public Sub AddXY(xValue As Object, yValue As Object)
            ' X is always kept only as axis label text, with XValue 0. The real Chart instead
            ' keeps a numeric or date X as the point's X value.
            Add(New DataPoint(0, CDbl(yValue)) With {.AxisLabel = CStr(xValue)})
        End Sub

        Public Sub Invalidate()
            If Reihe.Diagramm IsNot Nothing Then Reihe.Diagramm.Invalidate()
        End Sub
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean = True
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Friend Diagramm As Chart
        Private Eingeschaltet As Boolean = True

        Public ReadOnly Property Points As New DataPointCollection With {.Reihe = Me}
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property CustomProperties As String
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property EmptyPointStyle As New DataPoint
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle

        Public Property Enabled As Boolean
            Get
                Return Eingeschaltet
            End Get
            Set(value As Boolean)
                Eingeschaltet = value
                If Diagramm IsNot Nothing Then Diagramm.Invalidate()
            End Set
        End Property
    End Class

    Public Class Axis
        Public Property Title As String
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color
        Public Property LineColor As Color
        Public Property LineWidth As Integer
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IntervalType As DateTimeIntervalType
    End Class

    Public Class ChartArea3DStyle
        ''' <summary>
        ''' The 3D settings are only stored and drawing stays flat, unlike the real Chart, which
        ''' renders a 3D area when Enable3D is set.
        ''' </summary>
        Public Property Enable3D As Boolean
        Public Property Inclination As Integer
        Public Property Perspective As Integer
        Public Property Rotation As Integer
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BackImage As String
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BackImageWrapMode As ChartImageWrapMode
    End Class

    Public Class Title
        Inherits ChartNamedElement

        Public Property Text As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property ShadowColor As Color
        Public Property TextOrientation As TextOrientation
        Public Property TextStyle As TextStyle
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ' Farben für Reihen ohne eigene Farbe und für Tortenstücke
        Private Shared ReadOnly Farben() As Color = {Color.SeaGreen, Color.RoyalBlue, Color.Orange, Color.Purple, Color.Goldenrod, Color.Teal,
            Color.Crimson, Color.OliveDrab, Color.SteelBlue, Color.Sienna, Color.MediumVioletRed, Color.DarkKhaki, Color.CadetBlue,
            Color.Tomato, Color.SlateGray, Color.YellowGreen}

        Public ReadOnly Property Series As New ChartNamedElementCollection(Of Series) With {.Diagramm = Me}
        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Titles As New ChartNamedElementCollection(Of Title)
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BackImageTransparentColor As Color
        Public Property BackImageWrapMode As ChartImageWrapMode
        Public Property BorderlineColor As Color
        Public Property Palette As ChartColorPalette

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim G As Graphics = e.Graphics
            Dim Oben As Single = 5
            G.Clear(BackColor)
            For Each Titel As Title In Titles
                G.DrawString(Titel.Text, Titel.Font, New SolidBrush(Titel.ForeColor), 10, Oben)
                Oben += Titel.Font.GetHeight(G) + 5
            Next
            Dim Fläche As New RectangleF(40, Oben + 10, Width - 60, Height - Oben - 40)
            Dim Reihen As List(Of Series) = Series.Where(Function(Reihe) Reihe.Enabled And Reihe.Points.Count > 0).ToList()
            If Reihen.Count = 0 Or Fläche.Width < 10 Or Fläche.Height < 10 Then Exit Sub

            If Reihen(0).ChartType = SeriesChartType.Pie Then
                Dim Summe As Double = Reihen(0).Points.Sum(Function(Punkt) Math.Abs(Punkt.YValues(0)))
                Dim Winkel As Single = 0
                Dim Kreis As Single = Math.Min(Fläche.Width, Fläche.Height)
                For n As Integer = 0 To Reihen(0).Points.Count - 1
                    Dim Anteil As Single = CSng(If(Summe = 0, 0, 360 * Math.Abs(Reihen(0).Points(n).YValues(0)) / Summe))
                    ' Slice colours come from the fixed Farben list and labels are drawn beside
                    ' the circle, so Palette and series colours have no effect on pies here,
                    ' unlike the real Chart.
                    G.FillPie(New SolidBrush(Farben(n Mod Farben.Length)), Fläche.X, Fläche.Y, Kreis, Kreis, Winkel, Anteil)
                    G.DrawString(Reihen(0).Points(n).AxisLabel, Font, Brushes.Black, Fläche.X + Kreis + 10, Fläche.Y + n * (Font.Height + 2))
                    Winkel += Anteil
                Next
                Exit Sub
            End If

            ' Y von 0 (oder dem kleinsten Wert) bis zum größten Wert aller eingeschalteten Reihen
            Dim Werte As List(Of Double) = Reihen.SelectMany(Function(Reihe) Reihe.Points.Select(Function(Punkt) Punkt.YValues(0))).ToList()
            Dim Minimum As Double = Math.Min(0, Werte.Min())
            Dim Spanne As Double = Math.Max(Werte.Max() - Minimum, 0.000001)
            Dim Anzahl As Integer = Reihen.Max(Function(Reihe) Reihe.Points.Count)
            Dim Schritt As Single = Fläche.Width / Anzahl
            ' Axes are drawn as bare gray lines. Axis titles, interval settings, legends and back
            ' images are stored but never drawn, unlike the real Chart.
            G.DrawLine(Pens.Gray, Fläche.Left, Fläche.Bottom, Fläche.Right, Fläche.Bottom)
            G.DrawLine(Pens.Gray, Fläche.Left, Fläche.Top, Fläche.Left, Fläche.Bottom)
            For r As Integer = 0 To Reihen.Count - 1
                Dim Reihe As Series = Reihen(r)
                Dim Farbe As Color = If(Reihe.Color.IsEmpty, Farben(Series.IndexOf(Reihe) Mod Farben.Length), Reihe.Color)
                Dim Punkte As New List(Of PointF)
                For n As Integer = 0 To Reihe.Points.Count - 1
                    Dim Y As Single = CSng(Fläche.Bottom - (Reihe.Points(n).YValues(0) - Minimum) / Spanne * Fläche.Height)
                    ' Every type except Line and Spline, including Bar and the stacked types, is
                    ' drawn as side-by-side vertical columns. The real Chart draws Bar types
                    ' horizontally and stacks the stacked ones. Spline is drawn here with straight
                    ' segments rather than a curve.
                    If Reihe.ChartType = SeriesChartType.Line Or Reihe.ChartType = SeriesChartType.Spline Then
                        Punkte.Add(New PointF(Fläche.Left + (n + 0.5F) * Schritt, Y))
                    Else
                        Dim Breite As Single = Schritt / Reihen.Count
                        G.FillRectangle(New SolidBrush(Farbe), Fläche.Left + n * Schritt + r * Breite, Math.Min(Y, Fläche.Bottom), Math.Max(Breite - 1, 1), Math.Abs(Fläche.Bottom - Y))
                    End If
                Next
                If Punkte.Count > 1 Then G.DrawLines(New Pen(Farbe, Math.Max(Reihe.BorderWidth, 1)), Punkte.ToArray())
            Next
        End Sub
    End Class

End Namespace

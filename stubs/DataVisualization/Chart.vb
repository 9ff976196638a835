' Stand-in for the chart control of System.Windows.Forms.DataVisualization: Mono's build of that
' assembly throws NotImplementedException. It keeps only the members Dorsavo uses, holds the
' points the program adds and paints them plainly: points as dots, lines as a polyline, scaled
' to the control, with the series names as a legend. It is no renderer.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point = 0
        Line = 3
    End Enum

    Public Enum ChartColorPalette
        Excel = 3
    End Enum

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Empty
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.owner = owner
        End Sub

        Public Function AddXY(ByVal xValue As Double, ByVal yValue As Double) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = New Double() {yValue}})
            owner.Invalidate()
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        ''' <summary>
        ''' In this stub a new Series defaults to Line, while the library's Series defaults to
        ''' Column, so a series whose ChartType is never set draws as a polyline here.
        ''' </summary>
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property ChartArea As String = ""
        Public ReadOnly Property Points As DataPointCollection

        Friend Sub New(ByVal name As String, ByVal owner As Chart)
            Me.Name = name
            Points = New DataPointCollection(owner)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.owner = owner
        End Sub

        Public Overloads Function Add(ByVal name As String) As Series
            If IndexOf(name) >= 0 Then
                Throw New ArgumentException("A series named '" & name & "' already exists.")
            End If
            Dim yeni As New Series(name, owner)
            Add(yeni)
            Return yeni
        End Function

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                Dim sira As Integer = IndexOf(name)
                If sira < 0 Then
                    Throw New ArgumentException("No series is named '" & name & "'.")
                End If
                Return Me(sira)
            End Get
        End Property

        Public Overloads Function IndexOf(ByVal name As String) As Integer
            For i As Integer = 0 To Count - 1
                If Me(i).Name = name Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' Series take these five colours by index and repeat from the sixth on. The Palette
        ''' property is never read, unlike the library chart, which colours its series from its
        ''' palette.
        ''' </summary>
        Private Shared ReadOnly renkler As Color() = {Color.RoyalBlue, Color.Firebrick, Color.ForestGreen, Color.DarkOrange, Color.Purple}

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public Property Palette As ChartColorPalette
        Public Property BorderlineColor As Color = Color.Empty

        Public Sub New()
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' All series share one plot rectangle and one axis scale. ChartAreas, Legends, their
        ''' BackColor and BorderlineColor are stored but never drawn, unlike the library chart.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim alan As New Rectangle(40, 10, Math.Max(Width - 160, 10), Math.Max(Height - 40, 10))
            e.Graphics.DrawRectangle(Pens.Gray, alan)
            Dim xEnKucuk As Double = Double.MaxValue, xEnBuyuk As Double = Double.MinValue
            Dim yEnKucuk As Double = Double.MaxValue, yEnBuyuk As Double = Double.MinValue
            For Each seri As Series In Series
                For Each nokta As DataPoint In seri.Points
                    If Gecerli(nokta) Then
                        xEnKucuk = Math.Min(xEnKucuk, nokta.XValue) : xEnBuyuk = Math.Max(xEnBuyuk, nokta.XValue)
                        yEnKucuk = Math.Min(yEnKucuk, nokta.YValues(0)) : yEnBuyuk = Math.Max(yEnBuyuk, nokta.YValues(0))
                    End If
                Next
            Next
            If xEnKucuk > xEnBuyuk Then Return
            If xEnBuyuk = xEnKucuk Then xEnBuyuk += 1
            If yEnBuyuk = yEnKucuk Then yEnBuyuk += 1
            e.Graphics.DrawString(yEnBuyuk.ToString("G4"), Font, Brushes.Black, 0, alan.Top)
            e.Graphics.DrawString(yEnKucuk.ToString("G4"), Font, Brushes.Black, 0, alan.Bottom - Font.Height)
            e.Graphics.DrawString(xEnKucuk.ToString("G4"), Font, Brushes.Black, alan.Left, alan.Bottom + 2)
            e.Graphics.DrawString(xEnBuyuk.ToString("G4"), Font, Brushes.Black, alan.Right - 40, alan.Bottom + 2)
            For s As Integer = 0 To Series.Count - 1
                Dim renk As Color = renkler(s Mod renkler.Length)
                Dim yer As New List(Of PointF)
                For Each nokta As DataPoint In Series(s).Points
                    If Gecerli(nokta) Then
                        yer.Add(New PointF(CSng(alan.Left + (nokta.XValue - xEnKucuk) / (xEnBuyuk - xEnKucuk) * alan.Width),
                                           CSng(alan.Bottom - (nokta.YValues(0) - yEnKucuk) / (yEnBuyuk - yEnKucuk) * alan.Height)))
                    End If
                Next
                Using kalem As New Pen(renk, 2), firca As New SolidBrush(renk)
                    If Series(s).ChartType = SeriesChartType.Line AndAlso yer.Count > 1 Then
                        e.Graphics.DrawLines(kalem, yer.ToArray())
                    Else
                        For Each p As PointF In yer
                            e.Graphics.FillEllipse(firca, p.X - 3, p.Y - 3, 6, 6)
                        Next
                    End If
                    e.Graphics.FillRectangle(firca, alan.Right + 10, alan.Top + 4 + s * 18, 10, 10)
                End Using
                e.Graphics.DrawString(Series(s).Name, Font, Brushes.Black, alan.Right + 24, alan.Top + s * 18)
            Next
        End Sub

        Private Shared Function Gecerli(ByVal nokta As DataPoint) As Boolean
            Return Not (Double.IsNaN(nokta.XValue) OrElse Double.IsInfinity(nokta.XValue) OrElse Double.IsNaN(nokta.YValues(0)) OrElse Double.IsInfinity(nokta.YValues(0)))
        End Function
    End Class
End Namespace

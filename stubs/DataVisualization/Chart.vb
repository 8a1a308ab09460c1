' Stand-in for System.Windows.Forms.DataVisualization.Charting (a renderer, not rebuilt here):
' only the members the main program's designer files and Form1.ReportCard.vb use. It draws nothing;
' DataBind copies the bound table's columns into each series' points, so what the chart would
' show can be read back.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point = 0
        Line = 3
        Column = 10
        StackedColumn = 11
        Radar = 25
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property Titles As New TitleCollection
        Public Property DataSource As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Copies, for each series, the rows of the bound table: X from XValueMember,
        ''' Y from YValueMembers.</summary>
        Public Sub DataBind()
            Dim tb As Data.DataTable = Nothing
            ' Only a DataSet (its first table) or a DataTable is bound in this stub, and any other
            ' source, such as a DataView or a list, leaves the points as they were, while the real
            ' chart binds those too.
            If TypeOf DataSource Is Data.DataSet Then tb = DirectCast(DataSource, Data.DataSet).Tables(0)
            If TypeOf DataSource Is Data.DataTable Then tb = DirectCast(DataSource, Data.DataTable)
            If tb Is Nothing Then Exit Sub
            For Each s As Series In Series
                s.Points.Clear()
                For Each row As Data.DataRow In tb.Rows
                    Dim p As New DataPoint
                    If s.XValueMember <> "" Then p.AxisLabel = CStr(row(s.XValueMember))
                    If s.YValueMembers <> "" AndAlso Not IsDBNull(row(s.YValueMembers)) Then p.YValues = New Double() {CDbl(row(s.YValueMembers))}
                    s.Points.Add(p)
                Next
            Next
        End Sub
    End Class

    Public Class ChartNamedElementCollection(Of T As {Class, INamed})
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each x As T In Me
                    ' An unknown name gives Nothing in this stub, unlike the real chart
                    ' collections, which throw ArgumentException.
                    If x.Name = name Then Return x
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Interface INamed
        Property Name As String
    End Interface

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)

        Public Overloads Function Add(name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)

        Public Overloads Function Add(text As String) As Title
            Dim t As New Title With {.Text = text}
            Add(t)
            Return t
        End Function
    End Class

    Public Class Series
        Implements INamed
        Public Property Name As String Implements INamed.Name
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property XValueMember As String = ""
        Public Property YValueMembers As String = ""
        Public ReadOnly Property Points As New Collection(Of DataPoint)
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValues As Double() = New Double() {0}
    End Class

    Public Class ChartArea
        Implements INamed
        Public Property Name As String Implements INamed.Name
        Public ReadOnly Property AxisX As New Axis
    End Class

    Public Class Axis
        Public Property Title As String = ""
        Public ReadOnly Property MajorGrid As New Grid
        ''' <summary>
        ''' The minor grid starts with Enabled True in this stub, while the real chart leaves minor
        ''' grids off by default.
        ''' </summary>
        Public ReadOnly Property MinorGrid As New Grid
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class Legend
        Implements INamed
        Public Property Name As String Implements INamed.Name
    End Class

    Public Class Title
        Implements INamed
        Public Property Name As String Implements INamed.Name
        Public Property Text As String
    End Class
End Namespace

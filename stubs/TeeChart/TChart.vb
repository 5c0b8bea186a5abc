' Stand-in for the Steema TeeChart charting control, which is not to be had here. It holds only
' the members that Form1.Designer.vb sets and draws nothing but an empty white chart area.
Namespace Steema.TeeChart
    ''' <summary>
    ''' Has only Value, unlike TeeChart, whose label styles also include Auto, Text and Mark.
    ''' </summary>
    Public Enum AxisLabelStyle
        Value
    End Enum

    Public Class TChart
        Inherits System.Windows.Forms.Control
        Public ReadOnly Property Aspect As New ChartAspect
        Public ReadOnly Property Axes As New ChartAxes
        Public ReadOnly Property Header As New ChartTitle
        ''' <summary>
        ''' Holds only Area series in a plain list, unlike TeeChart, whose Series collection accepts
        ''' any series type.
        ''' </summary>
        Public ReadOnly Property Series As New System.Collections.Generic.List(Of Styles.Area)

        Public Sub New()
            BackColor = System.Drawing.Color.White
        End Sub
    End Class

    Public Class ChartAspect
        Public Property ChartElevation As Integer
        Public Property ChartPerspective As Integer
        Public Property ChartRotation As Integer
        Public Property Orthogonal As Boolean
        Public Property View3D As Boolean
    End Class

    Public Class ChartAxes
        Public ReadOnly Property Bottom As New Axis
        Public ReadOnly Property Depth As New Axis
        Public ReadOnly Property Left As New Axis
        Public ReadOnly Property Right As New Axis
        Public ReadOnly Property Top As New Axis
    End Class

    Public Class Axis
        Public Property Increment As Double
        Public ReadOnly Property Labels As New AxisLabels
    End Class

    Public Class AxisLabels
        Public Property Angle As Integer
        Public Property Style As AxisLabelStyle
    End Class

    Public Class ChartTitle
        Public Property Text As String
    End Class
End Namespace

Namespace Steema.TeeChart.Styles
    Public Enum ValueListOrder
        None
        Ascending
    End Enum

    Public Class Area
        Public ReadOnly Property AreaLines As New AreaLines
        Public ReadOnly Property Pointer As New SeriesPointer
        Public ReadOnly Property XValues As New ValueList
        Public ReadOnly Property YValues As New ValueList
    End Class

    Public Class AreaLines
        Public Property Visible As Boolean
    End Class

    Public Class SeriesPointer
        Public Property InflateMargins As Boolean
    End Class

    Public Class ValueList
        Public Property DateTime As Boolean
        Public Property Name As String
        Public Property Order As ValueListOrder
    End Class
End Namespace

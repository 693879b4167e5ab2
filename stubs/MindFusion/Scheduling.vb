' Stand-in for the commercial MindFusion scheduling model (MindFusion.Scheduling, .Common, .Drawing):
' the resources, appointments, styles and schedule that the calendar control shows.
Imports System.Collections.ObjectModel

Namespace Drawing
    ''' <summary>Brushes a resource sets for itself; SecondaryBrush fills the resource's column.</summary>
    Public Class CustomBrushes
        Public Property SecondaryBrush As Global.System.Drawing.Brush
    End Class
End Namespace

Namespace Common
    ''' <summary>Arguments of an event about one calendar item.</summary>
    Public Class ItemEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As Scheduling.Appointment
        Public Sub New(item As Scheduling.Appointment)
            Me.Item = item
        End Sub
    End Class
End Namespace

Namespace Scheduling

    Public Class Style
        Public Property Brush As Brush
        Public Property Image As Image
    End Class

    Public Class Resource
        Public Property Id As String
        Public Property Name As String
        Public Property Tag As Object
        Public ReadOnly Property CustomBrushes As New Drawing.CustomBrushes
    End Class

    Public Class Appointment
        Public Property Subject As String
        Public Property HeaderText As String
        Public Property DescriptionText As String
        Public Property StartTime As Date
        Public Property EndTime As Date
        ''' <summary>True: the item covers its whole day.</summary>
        Public Property AllDayEvent As Boolean
        Public Property Tag As Object
        Public ReadOnly Property Resources As New List(Of Resource)
        ''' <summary>False: the user may change the item's times by its edges but not drag it whole.</summary>
        Public Property AllowMove As Boolean = True
        ''' <summary>True: the user can neither drag nor delete the item.</summary>
        Public Property Locked As Boolean
        Public Property Style As New Style
    End Class

    ''' <summary>The calendar's resources, looked up by Id.</summary>
    Public Class ResourceCollection
        Inherits ObservableCollection(Of Resource)
        Default Public Shadows ReadOnly Property Item(id As String) As Resource
            Get
                Return Me.FirstOrDefault(Function(r) r.Id = id)
            End Get
        End Property
    End Class

    Public Class Schedule
        Public ReadOnly Property Items As New ObservableCollection(Of Appointment)
    End Class

End Namespace

' Stand-in for the Infragistics UltraWinSchedule tasks that the Gantt view shows: a task list with
' custom task columns, written from frmOffering's calls.
Imports System.Collections.ObjectModel

Namespace Infragistics.Win.UltraWinSchedule
    Public Enum DateIntervalUnits
        Months
    End Enum

    ''' <summary>A timeline interval. Months is the only unit, so an interval steps by AddMonths.</summary>
    Public Class DateInterval
        Public Property IntervalUnits As DateIntervalUnits
        Public Property SynchronizingDate As DateTime
    End Class

    ''' <summary>The tasks and their custom columns; Changed tells the view to draw them again.</summary>
    Public Class CalendarInfo
        Public ReadOnly Property CustomTaskColumns As New CustomTaskColumnCollection
        Public ReadOnly Property Tasks As TaskCollection
        Friend Event Changed()

        Public Sub New()
            Tasks = New TaskCollection(Me)
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed()
        End Sub
    End Class

    Public Class CustomTaskColumn
        Public ReadOnly Property Key As String
        Public ReadOnly Property DataType As Type

        Friend Sub New(key As String, dataType As Type)
            Me.Key = key
            Me.DataType = dataType
        End Sub
    End Class

    Public Class CustomTaskColumnCollection
        Inherits Collection(Of CustomTaskColumn)

        ''' <summary>
        ''' allowNull is ignored and the column keeps only its key and type, whereas in Infragistics
        ''' it decides whether the column may hold null.
        ''' </summary>
        Public Overloads Sub Add(key As String, dataType As Type, allowNull As Boolean)
            Add(New CustomTaskColumn(key, dataType))
        End Sub
    End Class

    Public Class TaskCollection
        Inherits Collection(Of Task)
        Private ReadOnly Owner As CalendarInfo

        Friend Sub New(owner As CalendarInfo)
            Me.Owner = owner
        End Sub

        ''' <summary>
        ''' Add returns nothing here; the Infragistics TaskCollection.Add returns the new Task.
        ''' </summary>
        Public Overloads Sub Add(start As DateTime, duration As TimeSpan, name As String, projectKey As String)
            Add(New Task With {.StartDateTime = start, .Duration = duration, .Name = name, .ProjectKey = projectKey, .Owner = Owner})
        End Sub

        ''' <summary>Adds a task of no project.</summary>
        Public Overloads Sub Add(start As DateTime, duration As TimeSpan, durationFormat As TimeSpanFormat, name As String)
            Add(start, duration, name, "")
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Task)
            MyBase.InsertItem(index, item)
            Owner.OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Owner.OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.OnChanged()
        End Sub
    End Class

    Public Class Task
        Friend Owner As CalendarInfo
        Private ReadOnly CustomValues As New Dictionary(Of String, Object)
        Private _name As String
        Private _startDateTime As DateTime
        Private _duration As TimeSpan

        Public Property ProjectKey As String = ""

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
                Changed()
            End Set
        End Property

        Public Property StartDateTime As DateTime
            Get
                Return _startDateTime
            End Get
            Set(value As DateTime)
                _startDateTime = value
                Changed()
            End Set
        End Property

        Public Property Duration As TimeSpan
            Get
                Return _duration
            End Get
            Set(value As TimeSpan)
                _duration = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property EndDateTime As DateTime
            Get
                Return StartDateTime + Duration
            End Get
        End Property

        ''' <summary>Stores the value in the type of the custom column whose key matches exactly.</summary>
        Public Sub SetCustomProperty(key As String, value As Object)
            CustomValues(key) = Convert.ChangeType(value, Column(key).DataType)
            Changed()
        End Sub

        Public Function GetCustomProperty(key As String) As Object
            Column(key)
            Dim value As Object = Nothing
            CustomValues.TryGetValue(key, value)
            Return value
        End Function

        Private Function Column(key As String) As CustomTaskColumn
            If Owner IsNot Nothing Then
                For Each custom As CustomTaskColumn In Owner.CustomTaskColumns
                    If custom.Key = key Then Return custom
                Next
            End If
            Throw New ArgumentException("No custom task column has the key '" & key & "'.", "key")
        End Function

        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.OnChanged()
        End Sub
    End Class
End Namespace

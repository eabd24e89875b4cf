' Stand-in for the Infragistics UltraGanttView: one control that draws a grid part, a row a task
' with its visible columns, and a chart part, a column an interval and a bar a task. A click on a
' row makes its task active; dragging a bar moves its task by whole intervals. TaskSettings,
' appearances and the task dialog are plain settings.
Imports Infragistics.Win.UltraWinSchedule

Namespace Infragistics.Win.UltraWinGanttView
    Public Enum AutoDisplayTaskDialog
        All
    End Enum

    ''' <summary>
    ''' This args class has no Cancel, so a handler cannot stop the change and a click always makes
    ''' its task active; the Infragistics ActiveTaskChanging event can be cancelled.
    ''' </summary>
    Public Class ActiveTaskChangingEventArgs
        Inherits EventArgs
        Public ReadOnly Property CurrentActiveTask As Task
        Public ReadOnly Property NewActiveTask As Task

        Public Sub New(currentActiveTask As Task, newActiveTask As Task)
            Me.CurrentActiveTask = currentActiveTask
            Me.NewActiveTask = newActiveTask
        End Sub
    End Class

    Public Class ActiveTaskChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class TaskElementDragCompleteEventArgs
        Inherits EventArgs
    End Class

    Public Class TaskColumnSettings
        Public Property Visible As DefaultableBoolean = DefaultableBoolean.True
        Public Property VisiblePosition As Integer
    End Class

    ''' <summary>One settings object per column key, made on first use.</summary>
    Public Class TaskColumnSettingsCollection
        Private ReadOnly Settings As New Dictionary(Of String, TaskColumnSettings)

        Default Public ReadOnly Property Item(key As String) As TaskColumnSettings
            Get
                Return GetValue(key)
            End Get
        End Property

        Public Function GetValue(key As String) As TaskColumnSettings
            If Not Settings.ContainsKey(key) Then Settings(key) = New TaskColumnSettings
            Return Settings(key)
        End Function
    End Class

    Public Class GridSettings
        Public ReadOnly Property ColumnSettings As New TaskColumnSettingsCollection
    End Class

    Public Class TaskSettings
        Public Property AllowAddNew As DefaultableBoolean
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowEditDeadline As DefaultableBoolean
        Public Property AllowEditDuration As DefaultableBoolean
        Public Property AllowEditPercentComplete As DefaultableBoolean
        Public Property AllowEditStartDateTime As DefaultableBoolean
        Public Property Enabled As DefaultableBoolean
    End Class

    Public Class TimelineSettings
        Public Property PrimaryInterval As New DateInterval
    End Class

    Public Class UltraGanttView
        Inherits Control
        Implements ISupportInitialize
        Private Const RowHeight As Integer = 22, ColumnWidth As Integer = 90, IntervalWidth As Integer = 60
        Private _activeTask As Task
        Private DragTask As Task, DragX As Integer, DragStart As DateTime

        Public ReadOnly Property CalendarInfo As New CalendarInfo
        Public ReadOnly Property GridSettings As New GridSettings
        Public ReadOnly Property TaskSettings As New TaskSettings
        Public ReadOnly Property TimelineSettings As New TimelineSettings
        Public Property Appearance As Appearance
        Public Property AutoDisplayTaskDialog As AutoDisplayTaskDialog
        Public Property TextRenderingMode As TextRenderingMode
        Public Property UseOsThemes As DefaultableBoolean
        Public Property VerticalSplitterMinimumResizeWidth As Integer

        ''' <summary>Raised by a user's click on another task, before it becomes active.</summary>
        Public Event ActiveTaskChanging As EventHandler(Of ActiveTaskChangingEventArgs)
        Public Event ActiveTaskChanged As EventHandler(Of ActiveTaskChangedEventArgs)
        ''' <summary>Raised when the mouse is released after a task's bar was dragged.</summary>
        Public Event TaskElementDragComplete As EventHandler(Of TaskElementDragCompleteEventArgs)

        Public Sub New()
            DoubleBuffered = True
            AddHandler CalendarInfo.Changed, AddressOf CalendarInfoChanged
        End Sub

        ''' <summary>Set in code, it just changes; a task that leaves the list is no longer active.</summary>
        Public Property ActiveTask As Task
            Get
                Return _activeTask
            End Get
            Set(value As Task)
                _activeTask = value
                Invalidate()
            End Set
        End Property

        Private Sub CalendarInfoChanged()
            If Not CalendarInfo.Tasks.Contains(_activeTask) Then _activeTask = Nothing
            Invalidate()
        End Sub

        ''' <summary>The keys of the grid part's columns: the visible ones, in VisiblePosition order.</summary>
        Private Function GridColumns() As List(Of String)
            ' Only these four built-in columns exist here, while the Infragistics grid part also
            ' has built-in columns such as Deadline and PercentComplete.
            Dim keys As New List(Of String) From {"Name", "Duration", "StartDateTime", "EndDateTime"}
            keys.AddRange(From column In CalendarInfo.CustomTaskColumns Select column.Key)
            Return (From key In keys
                    Where GridSettings.ColumnSettings(key).Visible <> DefaultableBoolean.False
                    Order By GridSettings.ColumnSettings(key).VisiblePosition).ToList()
        End Function

        Private Shared Function CellText(task As Task, key As String) As String
            Select Case key
                Case "Name" : Return task.Name
                Case "Duration" : Return task.Duration.TotalDays & " days"
                Case "StartDateTime" : Return task.StartDateTime.ToShortDateString()
                Case "EndDateTime" : Return task.EndDateTime.ToShortDateString()
            End Select
            Return Convert.ToString(task.GetCustomProperty(key))
        End Function

        ''' <summary>Where a time falls on the chart part: a column a month from the synchronizing date.</summary>
        Private Function TimelineX(gridWidth As Integer, time As DateTime) As Single
            Dim sync As DateTime = TimelineSettings.PrimaryInterval.SynchronizingDate
            Dim index As Integer = (time.Year - sync.Year) * 12 + time.Month - sync.Month
            If sync.AddMonths(index) > time Then index -= 1
            Dim start As DateTime = sync.AddMonths(index)
            Return gridWidth + IntervalWidth * (index + CSng((time - start).Ticks / (start.AddMonths(1) - start).Ticks))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim columns As List(Of String) = GridColumns()
            Dim gridWidth As Integer = columns.Count * ColumnWidth
            Using textBrush As New SolidBrush(ForeColor)
                For index As Integer = 0 To columns.Count - 1
                    e.Graphics.DrawString(columns(index), Font, textBrush, index * ColumnWidth + 2, 4)
                Next
                For index As Integer = 0 To (Width - gridWidth) \ IntervalWidth
                    Dim x As Integer = gridWidth + index * IntervalWidth
                    e.Graphics.DrawLine(Pens.Silver, x, 0, x, Height)
                    e.Graphics.DrawString(TimelineSettings.PrimaryInterval.SynchronizingDate.AddMonths(index).ToString("MMM yy"), Font, textBrush, x + 2, 4)
                Next
                e.Graphics.DrawLine(Pens.Gray, 0, RowHeight, Width, RowHeight)
                For row As Integer = 0 To CalendarInfo.Tasks.Count - 1
                    Dim task As Task = CalendarInfo.Tasks(row)
                    Dim y As Integer = (row + 1) * RowHeight
                    If task Is ActiveTask Then e.Graphics.FillRectangle(Brushes.LightSteelBlue, 0, y, Width, RowHeight)
                    For index As Integer = 0 To columns.Count - 1
                        e.Graphics.DrawString(CellText(task, columns(index)), Font, textBrush, New RectangleF(index * ColumnWidth + 2, y + 4, ColumnWidth - 4, RowHeight - 4))
                    Next
                    e.Graphics.SetClip(New Rectangle(gridWidth, y, Width, RowHeight))
                    Dim left As Single = TimelineX(gridWidth, task.StartDateTime)
                    e.Graphics.FillRectangle(Brushes.SteelBlue, left, y + 5, TimelineX(gridWidth, task.EndDateTime) - left, RowHeight - 10)
                    e.Graphics.ResetClip()
                Next
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            DragTask = Nothing
            Dim row As Integer = e.Y \ RowHeight - 1
            If row < 0 OrElse row >= CalendarInfo.Tasks.Count Then Return
            Dim task As Task = CalendarInfo.Tasks(row)
            If task IsNot ActiveTask Then
                RaiseEvent ActiveTaskChanging(Me, New ActiveTaskChangingEventArgs(ActiveTask, task))
                ActiveTask = task
                RaiseEvent ActiveTaskChanged(Me, New ActiveTaskChangedEventArgs)
            End If
            Dim gridWidth As Integer = GridColumns().Count * ColumnWidth
            If e.Button = MouseButtons.Left AndAlso e.X >= TimelineX(gridWidth, task.StartDateTime) AndAlso e.X <= TimelineX(gridWidth, task.EndDateTime) Then
                DragTask = task
                DragX = e.X
                DragStart = task.StartDateTime
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If DragTask IsNot Nothing AndAlso e.Button = MouseButtons.Left Then
                ' Here a drag anywhere on the bar only moves the task's start, keeping its
                ' duration; the Infragistics view also lets the bar's end be dragged to change the
                ' duration.
                DragTask.StartDateTime = DragStart.AddMonths(CInt(Math.Round((e.X - DragX) / IntervalWidth)))
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If DragTask IsNot Nothing AndAlso DragTask.StartDateTime <> DragStart Then
                RaiseEvent TaskElementDragComplete(Me, New TaskElementDragCompleteEventArgs)
            End If
            DragTask = Nothing
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

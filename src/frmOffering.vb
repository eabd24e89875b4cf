''' <summary>
''' Lays out the aims of a course offering as tasks on a gantt view, where each task's position is
''' measured in months from the fixed course start date. Load adds the AimRef, Description and AimId
''' task columns, sets a monthly timeline and fills the offering drop down. Choosing an offering
''' rebuilds the tasks from offering rows. Selecting or dragging a task copies its values into the
''' edit controls, and the add and edit handlers turn those controls back into dates. All of this
''' shares CourseStartDate and the gantt view's ActiveTask.
''' </summary>
Public Class frmOffering
    ''' <summary>
    ''' Month 1 in every month number on this form maps to this date, and the string is converted to
    ''' a DateTime when the form is created.
    ''' </summary>
    Private CourseStartDate As DateTime = "2013/08/01"

    Private Sub frmOffering_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'Add the custom fields previously initialised to the offering gantt view.
        Dim myDateInterval As New Infragistics.Win.UltraWinSchedule.DateInterval
        ' The columns must exist before any task sets custom properties under these keys, as the
        ' add, edit and load code all do.
        ugvOffering.CalendarInfo.CustomTaskColumns.Add("AimRef", GetType(System.String), True)
        ugvOffering.CalendarInfo.CustomTaskColumns.Add("Description", GetType(System.String), True)
        ugvOffering.CalendarInfo.CustomTaskColumns.Add("AimId", GetType(System.Int32), True)
        ' AimId is kept on each task but hidden from the grid.
        ugvOffering.GridSettings.ColumnSettings("AimId").Visible = False
        ugvOffering.AutoDisplayTaskDialog = Infragistics.Win.UltraWinGanttView.AutoDisplayTaskDialog.All
        'Set the date so that the number axis works with this start date
        myDateInterval.SynchronizingDate = CourseStartDate
        myDateInterval.IntervalUnits = Infragistics.Win.UltraWinSchedule.DateIntervalUnits.Months
        ugvOffering.TimelineSettings.PrimaryInterval = myDateInterval
        'Populate the Offering drop down
        ucmbOffering.DataSource = GenerateExampleData()
    End Sub

    Private Sub btnNew_Click(sender As System.Object, e As System.EventArgs) Handles btnNew.Click
        ' Clears the chosen offering and every task, then reuses the clear handler to reset the
        ' edit controls.
        ucmbOffering.Text = ""
        ugvOffering.CalendarInfo.Tasks.Clear()
        btnclear_Click(sender, e)
    End Sub

    Private Sub btnclear_Click(sender As System.Object, e As System.EventArgs) Handles btnclear.Click
        txtaim.Text = ""
        lblaimtitle.Text = ""
        unumDuration.Value = 0
        ' Month start counts from one, so 1 means the course start month itself.
        unumMonthStart.Value = 1
    End Sub

    Private Sub btnAddQual_Click(sender As System.Object, e As System.EventArgs) Handles btnAddQual.Click, InsertTaskToolStripMenuItem.Click
        ' For example, month start 3 and duration 2 give a start of 2013/10/01 and an end of
        ' 2013/12/01, so PeriodDays is 31 + 30 = 61.
        Dim StartDateCalc As DateTime = CourseStartDate.AddMonths(CType(unumMonthStart.Value, Integer) - 1)
        Dim EndDateCalc As DateTime = StartDateCalc.AddMonths(CType(unumDuration.Value, Integer))

        Dim PeriodDays As Integer = DateDiff(DateInterval.Day, StartDateCalc, EndDateCalc)

        ' The task length is passed as whole days, so the same month count can give different
        ' lengths depending on which months it covers.
        ugvOffering.CalendarInfo.Tasks.Add(StartDateCalc, TimeSpan.FromDays(PeriodDays), Infragistics.Win.TimeSpanFormat.Days, txtaim.Text)
        ' The new task is taken to be the last one in the collection and made active, so the
        ' property calls below apply to it.
        ugvOffering.ActiveTask = ugvOffering.CalendarInfo.Tasks(ugvOffering.CalendarInfo.Tasks.Count - 1)
        ugvOffering.ActiveTask.SetCustomProperty("AimRef", txtaim.Text)
        ugvOffering.ActiveTask.SetCustomProperty("Description", lblaimtitle.Text)
        ' The AimId of -1 sets tasks added here apart from loaded tasks, which carry the AimId
        ' from the data.
        ugvOffering.ActiveTask.SetCustomProperty("AimId", -1)
    End Sub

    Private Sub DeleteTaskToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteTaskToolStripMenuItem.Click
        ' Removes whichever task is active.
        ugvOffering.CalendarInfo.Tasks.Remove(ugvOffering.ActiveTask)
    End Sub

    Private Sub EditTaskToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EditTaskToolStripMenuItem.Click
        ' Runs only with an active task, and it leaves AimId alone so a loaded task keeps its id.
        If Not IsNothing(ugvOffering.ActiveTask) Then
            Dim StartDateCalc As DateTime = CourseStartDate.AddMonths(CType(unumMonthStart.Value, Integer) - 1)
            Dim EndDateCalc As DateTime = StartDateCalc.AddMonths(CType(unumDuration.Value, Integer))

            ugvOffering.ActiveTask.Name = txtaim.Text
            ugvOffering.ActiveTask.StartDateTime = StartDateCalc
            ugvOffering.ActiveTask.Duration = TimeSpan.FromDays(DateDiff(DateInterval.Day, StartDateCalc, EndDateCalc))
            ugvOffering.ActiveTask.SetCustomProperty("AimRef", txtaim.Text)
            ugvOffering.ActiveTask.SetCustomProperty("Description", lblaimtitle.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs both on close-up and on leaving the combo, but only when the typed text matches a list
    ''' item, whose Value becomes the offering id.
    ''' </summary>
    Private Sub ucmbOffering_Leave(sender As System.Object, e As System.EventArgs) Handles ucmbOffering.AfterCloseUp, ucmbOffering.Leave
        If ucmbOffering.IsItemInList(ucmbOffering.Text) Then
            LoadOfferingData(ucmbOffering.Value)
        End If
    End Sub

    Private Sub ugvOffering_ActiveTaskChanged(sender As Object, e As Infragistics.Win.UltraWinGanttView.ActiveTaskChangedEventArgs) Handles ugvOffering.ActiveTaskChanged
        UpdateTaskInfo()
    End Sub
    ''' <summary>
    ''' Dragging changes a task's dates, so the controls are refreshed afterwards.
    ''' </summary>
    Private Sub ugvOffering_TaskElementDragComplete(sender As Object, e As Infragistics.Win.UltraWinGanttView.TaskElementDragCompleteEventArgs) Handles ugvOffering.TaskElementDragComplete
        UpdateTaskInfo()
    End Sub

    Private Sub LoadOfferingData(ByVal OfferingId As Integer)

        Dim OfferingData As DataTable
        Dim Duration As Integer
        Dim EndDateTime As DateTime
        Dim StartDateTime As DateTime
        ' Holds the index of the task just added, which matches the row index only because the
        ' collection is cleared first.
        Dim lngCurrentRecord As Integer = 0

        OfferingData = getOfferingData()

        ugvOffering.CalendarInfo.Tasks.Clear()

        If Not IsNothing(OfferingData) Then

            For Each row As DataRow In OfferingData.Rows
                ' EndMonth marks the start of its month, so it is exclusive. Aim 1 (months 1 to 8)
                ' runs from 2013/08/01 to 2014/03/01, which is 212 days and is shown as a 7-month
                ' duration.
                StartDateTime = CourseStartDate.AddMonths(row("StartMonth") - 1)
                EndDateTime = CourseStartDate.AddMonths(row("EndMonth") - 1)

                Duration = DateDiff(DateInterval.Day, StartDateTime, EndDateTime)

                ugvOffering.CalendarInfo.Tasks.Add(StartDateTime, TimeSpan.FromDays(Duration), row("AimRef"), "Offer")

                ugvOffering.CalendarInfo.Tasks(lngCurrentRecord).SetCustomProperty("AimRef", row("AimRef"))
                ugvOffering.CalendarInfo.Tasks(lngCurrentRecord).SetCustomProperty("Description", row("AimTitle"))
                ugvOffering.CalendarInfo.Tasks(lngCurrentRecord).SetCustomProperty("AimId", row("AimId"))

                lngCurrentRecord = lngCurrentRecord + 1

            Next
        End If

    End Sub
    ''' <summary>
    ''' Undoes the conversion in the add handler: a task from 2013/10/01 to 2013/12/01 gives a month
    ''' start of 3 and a duration of 2. Any exception is caught and ignored, so controls set before
    ''' the failure keep their new values.
    ''' </summary>
    Private Sub UpdateTaskInfo()
        Try
            If Not IsNothing(ugvOffering.ActiveTask) Then
                txtaim.Text = ugvOffering.ActiveTask.GetCustomProperty("AimRef")
                lblaimtitle.Text = ugvOffering.ActiveTask.GetCustomProperty("Description")
                unumMonthStart.Value = (DateDiff(DateInterval.Month, CourseStartDate, ugvOffering.ActiveTask.StartDateTime) + 1)  'The first month should be as a month rather than 0
                'Calculate the offering period
                unumDuration.Value = DateDiff(DateInterval.Month, ugvOffering.ActiveTask.StartDateTime, ugvOffering.ActiveTask.EndDateTime)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the one-row table for the offering drop down, and its untyped columns hold strings.
    ''' </summary>
    Private Function GenerateExampleData() As DataTable

        Dim myOfferings As New DataTable
        Dim myRow As DataRow

        myOfferings.Columns.Add("OfferingId")
        myOfferings.Columns.Add("OfferingCode")
        myOfferings.Columns.Add("OfferingName")

        myRow = myOfferings.NewRow
        myRow("OfferingId") = 1
        myRow("OfferingCode") = "ABC"
        myRow("OfferingName") = "An example"
        myOfferings.Rows.Add(myRow)

        Return myOfferings

    End Function

    Private Sub ugvOffering_ActiveTaskChanging(sender As Object, e As Infragistics.Win.UltraWinGanttView.ActiveTaskChangingEventArgs) Handles ugvOffering.ActiveTaskChanging
        'This just tests if a task is dragged into a different project or action, this kind of assumes the developer tests this sort of thing themselves. 
        If Not IsNothing(e.NewActiveTask) And Not IsNothing(e.CurrentActiveTask) Then
            ' Only shows a message when the two tasks have different ProjectKeys, and the change
            ' of active task still goes ahead.
            If e.CurrentActiveTask.ProjectKey <> e.NewActiveTask.ProjectKey Then
                MsgBox("oops")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the same three fixed aim rows. The columns are untyped, so StartMonth and EndMonth
    ''' are stored as strings and converted when the month arithmetic in LoadOfferingData runs.
    ''' </summary>
    Private Function getOfferingData() As DataTable
        Dim tempDataTable As New DataTable
        Dim tempDataRow As DataRow

        tempDataTable.Columns.Add("AimRef")
        tempDataTable.Columns.Add("AimId")
        tempDataTable.Columns.Add("AimTitle")
        tempDataTable.Columns.Add("StartMonth")
        tempDataTable.Columns.Add("EndMonth")

        tempDataRow = tempDataTable.NewRow
        tempDataRow("AimRef") = "12345689"
        tempDataRow("AimId") = 1
        tempDataRow("AimTitle") = "Aim 1"
        tempDataRow("StartMonth") = 1
        tempDataRow("EndMonth") = 8
        tempDataTable.Rows.Add(tempDataRow)

        tempDataRow = tempDataTable.NewRow
        tempDataRow("AimRef") = "46456434"
        tempDataRow("AimId") = 2
        tempDataRow("AimTitle") = "Aim 2"
        tempDataRow("StartMonth") = 2
        tempDataRow("EndMonth") = 6
        tempDataTable.Rows.Add(tempDataRow)

        tempDataRow = tempDataTable.NewRow
        tempDataRow("AimRef") = "65756745"
        tempDataRow("AimId") = 3
        tempDataRow("AimTitle") = "Aim 3"
        tempDataRow("StartMonth") = 5
        tempDataRow("EndMonth") = 7
        tempDataTable.Rows.Add(tempDataRow)

        Return tempDataTable

    End Function
End Class

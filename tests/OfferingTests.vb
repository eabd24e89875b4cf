Imports System.Reflection
Imports Infragistics.Win.UltraWinSchedule

''' <summary>
''' The offering window's jobs, driven through its controls as a user drives them. The Gantt view's
''' grid part has the visible columns AimRef, Description, Duration, StartDateTime and EndDateTime,
''' 90 pixels each; its rows and header are 22 pixels high; a month on the chart part is 60 pixels.
''' </summary>
Public Class OfferingTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for each fact and disposes it afterwards, so every
    ''' test gets a fresh window with nothing picked.
    ''' </summary>
    Private ReadOnly Form As New frmOffering
    ''' <summary>
    ''' Holds the text of each message box the timer closed, in the order the boxes appeared.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' This Windows Forms timer also ticks inside a message box's modal loop, so a box raised
    ''' during a click is closed before that click's handler returns.
    ''' </summary>
    Private ReadOnly MessageCloser As New Timer With {.Interval = 100}

    Public Sub New()
        ' Any message box is read (Mono keeps its text in msgbox_text) and answered, so that a test
        ' never waits on one.
        AddHandler MessageCloser.Tick, Sub()
                                           For Each open As Form In Application.OpenForms
                                               If open IsNot Form AndAlso open.Modal Then
                                                   ' Only one box is closed per tick, because closing
                                                   ' it changes OpenForms while the loop walks it.
                                                   Messages.Add(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                                                   open.Close()
                                                   Exit For
                                               End If
                                           Next
                                       End Sub
        MessageCloser.Start()
        ' Show runs the form's Load before any test starts, and DoEvents lets the window handle
        ' its pending messages.
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is disposed first so that no tick runs against a closing form.
        MessageCloser.Dispose()
        Form.Close()
    End Sub

    Private ReadOnly Property Tasks As TaskCollection
        Get
            Return Form.ugvOffering.CalendarInfo.Tasks
        End Get
    End Property

    ''' <summary>
    ''' Picks the first offering the way a user does; closing the list raises the combo's
    ''' AfterCloseUp, and the picking test shows that a pick loads the aims while typed text does
    ''' not.
    ''' </summary>
    Private Sub PickOffering()
        Form.ucmbOffering.DroppedDown = True
        Form.ucmbOffering.SelectedIndex = 0
        Form.ucmbOffering.DroppedDown = False
    End Sub

    Private Sub Mouse(action As String, x As Integer, y As Integer, Optional button As MouseButtons = MouseButtons.Left)
        ' GetMethod finds Control's protected OnMouseDown, OnMouseMove or OnMouseUp, and Invoke
        ' still reaches the Gantt view's overrides, so its row and drag logic runs as for real
        ' input.
        GetType(Control).GetMethod("OnMouse" & action, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form.ugvOffering, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    Private Sub ClickRow(row As Integer)
        ' The header takes the first 22 pixels, so row r spans 22(r+1) to 22(r+2) and 22r+33 is
        ' its middle; for row 1, y=55 gives 55\22-1=1. At x=10 the click lands in the grid part,
        ' left of every bar, so no drag starts.
        Mouse("Down", 10, 22 * row + 33)
        Mouse("Up", 10, 22 * row + 33)
    End Sub

    Private Sub FillQualification(aim As String, title As String, monthStart As Integer, duration As Integer)
        Form.txtaim.Text = aim
        Form.lblaimtitle.Text = title
        Form.unumMonthStart.Value = monthStart
        Form.unumDuration.Value = duration
    End Sub

    <Fact>
    Public Sub StartOffersTheOfferingAndSetsUpTheGanttView()
        ' A fresh form lists one offering but selects none, and the hidden AimId column still
        ' exists as a custom column.
        Assert.Equal({"ABC"}, From item As Object In Form.ucmbOffering.Items Select Form.ucmbOffering.GetItemText(item))
        Assert.Equal("", Form.ucmbOffering.Text)
        Assert.Equal({"AimRef", "Description", "AimId"}, From column In Form.ugvOffering.CalendarInfo.CustomTaskColumns Select column.Key)
        Assert.Equal(Infragistics.Win.DefaultableBoolean.False, Form.ugvOffering.GridSettings.ColumnSettings("AimId").Visible)
        Assert.Equal(New Date(2013, 8, 1), Form.ugvOffering.TimelineSettings.PrimaryInterval.SynchronizingDate)
        Assert.Equal(DateIntervalUnits.Months, Form.ugvOffering.TimelineSettings.PrimaryInterval.IntervalUnits)
    End Sub

    <Fact>
    Public Sub PickingAnOfferingLoadsItsAimsOnceAndTypedTextLoadsNothing()
        Form.ucmbOffering.Focus()
        ' Typing a name and leaving the combo must not load tasks; only a pick from the list does.
        Form.ucmbOffering.Text = "XYZ"
        Form.txtaim.Focus()
        Assert.Empty(Tasks)

        PickOffering()
        ' A second pick of the same offering leaves three tasks, not six.
        PickOffering()
        Assert.Equal({"12345689", "46456434", "65756745"}, From task In Tasks Select task.Name)
        Assert.Equal({New Date(2013, 8, 1), New Date(2013, 9, 1), New Date(2013, 12, 1)}, From task In Tasks Select task.StartDateTime)
        Assert.Equal({New Date(2014, 3, 1), New Date(2014, 1, 1), New Date(2014, 2, 1)}, From task In Tasks Select task.EndDateTime)
        Assert.Equal("46456434", Tasks(1).GetCustomProperty("AimRef"))
        Assert.Equal("Aim 2", Tasks(1).GetCustomProperty("Description"))
        Assert.Equal(2, Tasks(1).GetCustomProperty("AimId"))
    End Sub

    <Fact>
    Public Sub ClickingATaskShowsItsQualification()
        PickOffering()
        ClickRow(1)
        Assert.Equal("46456434", Form.txtaim.Text)
        Assert.Equal("Aim 2", Form.lblaimtitle.Text)
        ' With August 2013 as month 1, a September start is month 2, and September to January is 4
        ' months.
        Assert.Equal(2D, Form.unumMonthStart.Value)
        Assert.Equal(4D, Form.unumDuration.Value)
        ' The duration is counted from the task's own start, whatever today's date is.
        ClickRow(0)
        ' August to March is 7 months; December to February is 2.
        Assert.Equal(7D, Form.unumDuration.Value)
        ClickRow(2)
        Assert.Equal(2D, Form.unumDuration.Value)
    End Sub

    <Fact>
    Public Sub DraggingATaskMovesItByWholeMonths()
        PickOffering()
        ' The grid part is 450 pixels wide; task 1's bar runs from 510 (September) to 750
        ' (January), so x=600 grabs it. Moving 120 pixels is two 60-pixel months, giving November
        ' 1; the 122 days from September 1 to January 1 stay as they are.
        Mouse("Down", 600, 55)
        Mouse("Move", 720, 55)
        Mouse("Up", 720, 55)
        Assert.Equal(New Date(2013, 11, 1), Tasks(1).StartDateTime)
        Assert.Equal(TimeSpan.FromDays(122), Tasks(1).Duration)
        ' November is month 4, so the drag-complete event must have refreshed the month start.
        Assert.Equal(4D, Form.unumMonthStart.Value)
    End Sub

    <Fact>
    Public Sub ClickingIntoAnotherProjectSaysOops()
        PickOffering()
        ClickRow(1)
        ClickRow(0)
        ' Moving between loaded tasks shows no message.
        Assert.Empty(Messages)

        Form.btnAddQual.PerformClick()
        ClickRow(1)
        ' After an add, a click on another task shows the one message box, which the timer closed
        ' during ClickRow, and still fills in the clicked task's aim.
        Assert.Equal({"oops"}, Messages)
        Assert.Equal("46456434", Form.txtaim.Text)
    End Sub

    <Fact>
    Public Sub AddPutsTheTaskAtItsMonthStart()
        PickOffering()
        FillQualification("A100", "A new aim", 3, 2)
        Form.btnAddQual.PerformClick()
        Dim added As Task = Tasks(3)
        ' Month start 3 is October 2013, and a 2-month duration ends on December 1; a new aim gets
        ' AimId -1.
        Assert.Equal(New Date(2013, 10, 1), added.StartDateTime)
        Assert.Equal(New Date(2013, 12, 1), added.EndDateTime)
        Assert.Equal("A100", added.GetCustomProperty("AimRef"))
        Assert.Equal("A new aim", added.GetCustomProperty("Description"))
        Assert.Equal(-1, added.GetCustomProperty("AimId"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheQualification()
        FillQualification("A100", "A new aim", 3, 2)
        Form.btnclear.PerformClick()
        Assert.Equal("", Form.txtaim.Text)
        Assert.Equal("", Form.lblaimtitle.Text)
        Assert.Equal(0D, Form.unumDuration.Value)
        ' Clearing sets the duration to 0 but the month start to 1, the first month.
        Assert.Equal(1D, Form.unumMonthStart.Value)
    End Sub

    <Fact>
    Public Sub NewStartsAnEmptyOffering()
        PickOffering()
        ClickRow(1)
        Form.btnNew.PerformClick()
        Assert.Empty(Tasks)
        Assert.Equal("", Form.ucmbOffering.Text)
        Assert.Equal("", Form.txtaim.Text)
        Assert.Equal(1D, Form.unumMonthStart.Value)
        PickOffering()
        ' After New, picking the same offering again loads its three tasks.
        Assert.Equal(3, Tasks.Count)
    End Sub

    <Fact>
    Public Sub InsertTaskAddsTheQualificationAsATask()
        PickOffering()
        FillQualification("A100", "A new aim", 3, 2)
        Form.InsertTaskToolStripMenuItem.PerformClick()
        Assert.Equal(4, Tasks.Count)
        Assert.Same(Tasks(3), Form.ugvOffering.ActiveTask)
        ' The inserted task becomes the active one.
        Assert.Equal(New Date(2013, 10, 1), Tasks(3).StartDateTime)
    End Sub

    <Fact>
    Public Sub DeleteTaskRemovesTheActiveTask()
        PickOffering()
        ClickRow(1)
        Form.DeleteTaskToolStripMenuItem.PerformClick()
        Assert.Equal({"12345689", "65756745"}, From task In Tasks Select task.Name)
        ' ActiveTask ends up Nothing because the view drops an active task that leaves the list.
        Assert.Null(Form.ugvOffering.ActiveTask)
    End Sub

    <Fact>
    Public Sub EditTaskWritesTheQualificationIntoTheActiveTask()
        PickOffering()
        ClickRow(1)
        FillQualification("A200", "Edited aim", 4, 3)
        Form.EditTaskToolStripMenuItem.PerformClick()
        Assert.Equal(New Date(2013, 11, 1), Tasks(1).StartDateTime)
        Assert.Equal(New Date(2014, 2, 1), Tasks(1).EndDateTime)
        Assert.Equal("A200", Tasks(1).GetCustomProperty("AimRef"))
        Assert.Equal("Edited aim", Tasks(1).GetCustomProperty("Description"))
        ' Editing keeps the task's AimId while its start, end, aim and description change.
        Assert.Equal(2, Tasks(1).GetCustomProperty("AimId"))
    End Sub
End Class

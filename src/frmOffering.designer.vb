<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOffering
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateInterval2 As Infragistics.Win.UltraWinSchedule.DateInterval = New Infragistics.Win.UltraWinSchedule.DateInterval()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOffering))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OfferingId")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OfferingCode")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OfferingName")
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraFormManager1 = New Infragistics.Win.UltraWinForm.UltraFormManager(Me.components)
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me.frmOffering_Fill_Panel = New Infragistics.Win.Misc.UltraPanel()
        Me.ugvOffering = New Infragistics.Win.UltraWinGanttView.UltraGanttView()
        Me.GanttContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InsertTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraSplitter1 = New Infragistics.Win.Misc.UltraSplitter()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.btnclear = New Infragistics.Win.Misc.UltraButton()
        Me.btnAddQual = New Infragistics.Win.Misc.UltraButton()
        Me.unumDuration = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.unumMonthStart = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblaimtitle = New Infragistics.Win.Misc.UltraLabel()
        Me.txtaim = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblclear = New Infragistics.Win.Misc.UltraLabel()
        Me.ugbHeader = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ucmbOffering = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnNew = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmOffering_Fill_Panel.ClientArea.SuspendLayout()
        Me.frmOffering_Fill_Panel.SuspendLayout()
        CType(Me.ugvOffering, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GanttContextMenu.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.unumDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unumMonthStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugbHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbHeader.SuspendLayout()
        CType(Me.ucmbOffering, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraFormManager1
        '
        Me.UltraFormManager1.Form = Me
        Me.UltraFormManager1.FormStyleSettings.Style = Infragistics.Win.UltraWinForm.UltraFormStyle.WhidbeyMDIChild
        '
        '_frmDialogPRIME_UltraFormManager_Dock_Area_Top
        '
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.FormManager = Me.UltraFormManager1
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.Name = "_frmDialogPRIME_UltraFormManager_Dock_Area_Top"
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top.Size = New System.Drawing.Size(1043, 31)
        '
        '_frmDialogPRIME_UltraFormManager_Dock_Area_Bottom
        '
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.FormManager = Me.UltraFormManager1
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 510)
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.Name = "_frmDialogPRIME_UltraFormManager_Dock_Area_Bottom"
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom.Size = New System.Drawing.Size(1043, 8)
        '
        '_frmDialogPRIME_UltraFormManager_Dock_Area_Left
        '
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.FormManager = Me.UltraFormManager1
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 8
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.Location = New System.Drawing.Point(0, 31)
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.Name = "_frmDialogPRIME_UltraFormManager_Dock_Area_Left"
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left.Size = New System.Drawing.Size(8, 479)
        '
        '_frmDialogPRIME_UltraFormManager_Dock_Area_Right
        '
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.FormManager = Me.UltraFormManager1
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 8
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.Location = New System.Drawing.Point(1035, 31)
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.Name = "_frmDialogPRIME_UltraFormManager_Dock_Area_Right"
        Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right.Size = New System.Drawing.Size(8, 479)
        '
        'frmOffering_Fill_Panel
        '
        Appearance123.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.frmOffering_Fill_Panel.Appearance = Appearance123
        '
        'frmOffering_Fill_Panel.ClientArea
        '
        Me.frmOffering_Fill_Panel.ClientArea.Controls.Add(Me.ugvOffering)
        Me.frmOffering_Fill_Panel.ClientArea.Controls.Add(Me.UltraPanel1)
        Me.frmOffering_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmOffering_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frmOffering_Fill_Panel.Location = New System.Drawing.Point(8, 31)
        Me.frmOffering_Fill_Panel.Name = "frmOffering_Fill_Panel"
        Me.frmOffering_Fill_Panel.Size = New System.Drawing.Size(1027, 479)
        Me.frmOffering_Fill_Panel.TabIndex = 8
        '
        'ugvOffering
        '
        Appearance77.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Appearance77.ForeColor = System.Drawing.Color.Navy
        Me.ugvOffering.Appearance = Appearance77
        Me.ugvOffering.ContextMenuStrip = Me.GanttContextMenu
        Me.ugvOffering.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugvOffering.ForeColor = System.Drawing.Color.Navy
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Constraint").VisiblePosition = 6
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("ConstraintDateTime").VisiblePosition = 7
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Dependencies").Visible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Dependencies").VisiblePosition = 4
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Deadline").VisiblePosition = 8
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Duration").Visible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Duration").VisiblePosition = 1
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("EndDateTime").VisiblePosition = 3
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Milestone").VisiblePosition = 9
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Name").Visible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Name").VisiblePosition = 0
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Notes").VisiblePosition = 10
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("PercentComplete").VisiblePosition = 11
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Resources").Visible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("Resources").VisiblePosition = 5
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("StartDateTime").VisiblePosition = 2
        Me.ugvOffering.GridSettings.ColumnSettings.GetValue("RowNumber").VisiblePosition = 12
        Me.ugvOffering.Location = New System.Drawing.Point(0, 189)
        Me.ugvOffering.Name = "ugvOffering"
        Me.ugvOffering.Size = New System.Drawing.Size(1027, 290)
        Me.ugvOffering.TabIndex = 1
        Me.ugvOffering.TaskSettings.AllowAddNew = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugvOffering.TaskSettings.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugvOffering.TaskSettings.AllowEditDeadline = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugvOffering.TaskSettings.AllowEditDuration = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugvOffering.TaskSettings.AllowEditPercentComplete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugvOffering.TaskSettings.AllowEditStartDateTime = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugvOffering.TaskSettings.Enabled = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugvOffering.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        DateInterval2.IntervalUnits = Infragistics.Win.UltraWinSchedule.DateIntervalUnits.Months
        DateInterval2.SynchronizingDate = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.ugvOffering.TimelineSettings.PrimaryInterval = DateInterval2
        Me.ugvOffering.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugvOffering.VerticalSplitterMinimumResizeWidth = 10
        '
        'GanttContextMenu
        '
        Me.GanttContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertTaskToolStripMenuItem, Me.DeleteTaskToolStripMenuItem, Me.EditTaskToolStripMenuItem})
        Me.GanttContextMenu.Name = "GanttContextMenu"
        Me.GanttContextMenu.Size = New System.Drawing.Size(132, 70)
        '
        'InsertTaskToolStripMenuItem
        '
        Me.InsertTaskToolStripMenuItem.Name = "InsertTaskToolStripMenuItem"
        Me.InsertTaskToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.InsertTaskToolStripMenuItem.Text = "Insert task"
        '
        'DeleteTaskToolStripMenuItem
        '
        Me.DeleteTaskToolStripMenuItem.Name = "DeleteTaskToolStripMenuItem"
        Me.DeleteTaskToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.DeleteTaskToolStripMenuItem.Text = "Delete task"
        '
        'EditTaskToolStripMenuItem
        '
        Me.EditTaskToolStripMenuItem.Name = "EditTaskToolStripMenuItem"
        Me.EditTaskToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.EditTaskToolStripMenuItem.Text = "Edit task"
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraSplitter1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraGroupBox1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.ugbHeader)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(1027, 189)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraSplitter1
        '
        Me.UltraSplitter1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.UltraSplitter1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraSplitter1.Location = New System.Drawing.Point(0, 92)
        Me.UltraSplitter1.Name = "UltraSplitter1"
        Me.UltraSplitter1.RestoreExtent = 83
        Me.UltraSplitter1.Size = New System.Drawing.Size(1027, 14)
        Me.UltraSplitter1.TabIndex = 6
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.btnclear)
        Me.UltraGroupBox1.Controls.Add(Me.btnAddQual)
        Me.UltraGroupBox1.Controls.Add(Me.unumDuration)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox1.Controls.Add(Me.unumMonthStart)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Controls.Add(Me.lblaimtitle)
        Me.UltraGroupBox1.Controls.Add(Me.txtaim)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox1.Controls.Add(Me.lblclear)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Appearance140.ForeColor = System.Drawing.SystemColors.Highlight
        Me.UltraGroupBox1.HeaderAppearance = Appearance140
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 106)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(1027, 83)
        Me.UltraGroupBox1.TabIndex = 5
        Me.UltraGroupBox1.Text = "Qualification"
        Me.UltraGroupBox1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'btnclear
        '
        Me.btnclear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance103.BackColor = System.Drawing.SystemColors.ActiveCaption
        Appearance103.BackColor2 = System.Drawing.SystemColors.GradientActiveCaption
        Appearance103.ForeColor = System.Drawing.Color.Navy
        Appearance103.Image = My.Resources.Resources.Delete
        Appearance103.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(48, 48, 48, 48)
        Appearance103.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance103.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnclear.Appearance = Appearance103
        Me.btnclear.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnclear.Location = New System.Drawing.Point(878, 18)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(52, 52)
        Me.btnclear.TabIndex = 12
        Me.btnclear.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'btnAddQual
        '
        Me.btnAddQual.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance113.BackColor = System.Drawing.SystemColors.ActiveCaption
        Appearance113.BackColor2 = System.Drawing.SystemColors.GradientActiveCaption
        Appearance113.ForeColor = System.Drawing.Color.Navy
        Appearance113.Image = My.Resources.Resources.Add1
        Appearance113.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(48, 48, 48, 48)
        Appearance113.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance113.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnAddQual.Appearance = Appearance113
        Me.btnAddQual.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAddQual.Location = New System.Drawing.Point(956, 19)
        Me.btnAddQual.Name = "btnAddQual"
        Me.btnAddQual.Size = New System.Drawing.Size(52, 52)
        Me.btnAddQual.TabIndex = 10
        Me.btnAddQual.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'unumDuration
        '
        Appearance94.BackColor = System.Drawing.Color.Khaki
        Me.unumDuration.Appearance = Appearance94
        Me.unumDuration.BackColor = System.Drawing.Color.Khaki
        Me.unumDuration.Location = New System.Drawing.Point(668, 34)
        Me.unumDuration.Name = "unumDuration"
        Me.unumDuration.Size = New System.Drawing.Size(100, 23)
        Me.unumDuration.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.unumDuration.TabIndex = 8
        '
        'UltraLabel5
        '
        Appearance7.ForeColor = System.Drawing.Color.DarkBlue
        Me.UltraLabel5.Appearance = Appearance7
        Me.UltraLabel5.Location = New System.Drawing.Point(668, 18)
        Me.UltraLabel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel5.TabIndex = 9
        Me.UltraLabel5.Text = "Duration"
        '
        'unumMonthStart
        '
        Appearance20.BackColor = System.Drawing.Color.Khaki
        Me.unumMonthStart.Appearance = Appearance20
        Me.unumMonthStart.BackColor = System.Drawing.Color.Khaki
        Me.unumMonthStart.Location = New System.Drawing.Point(531, 35)
        Me.unumMonthStart.Name = "unumMonthStart"
        Me.unumMonthStart.Size = New System.Drawing.Size(100, 23)
        Me.unumMonthStart.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.unumMonthStart.TabIndex = 6
        '
        'UltraLabel4
        '
        Appearance16.ForeColor = System.Drawing.Color.DarkBlue
        Me.UltraLabel4.Appearance = Appearance16
        Me.UltraLabel4.Location = New System.Drawing.Point(531, 19)
        Me.UltraLabel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel4.TabIndex = 7
        Me.UltraLabel4.Text = "Month start"
        '
        'lblaimtitle
        '
        Appearance48.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblaimtitle.Appearance = Appearance48
        Me.lblaimtitle.Location = New System.Drawing.Point(171, 19)
        Me.lblaimtitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblaimtitle.Name = "lblaimtitle"
        Me.lblaimtitle.Size = New System.Drawing.Size(354, 39)
        Me.lblaimtitle.TabIndex = 5
        Me.lblaimtitle.Text = "Aim title"
        '
        'txtaim
        '
        Appearance6.BackColor = System.Drawing.Color.Khaki
        Me.txtaim.Appearance = Appearance6
        Me.txtaim.BackColor = System.Drawing.Color.Khaki
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Appearance4.BorderColor3DBase = System.Drawing.Color.White
        Appearance4.Image = My.Resources.Resources.Find
        EditorButton1.Appearance = Appearance4
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.txtaim.ButtonsRight.Add(EditorButton1)
        Me.txtaim.Location = New System.Drawing.Point(16, 34)
        Me.txtaim.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtaim.Name = "txtaim"
        Me.txtaim.Size = New System.Drawing.Size(149, 23)
        Me.txtaim.TabIndex = 4
        '
        'UltraLabel3
        '
        Appearance5.ForeColor = System.Drawing.Color.DarkBlue
        Me.UltraLabel3.Appearance = Appearance5
        Me.UltraLabel3.Location = New System.Drawing.Point(16, 18)
        Me.UltraLabel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(117, 24)
        Me.UltraLabel3.TabIndex = 3
        Me.UltraLabel3.Text = "Aim"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance8.ForeColor = System.Drawing.Color.Navy
        Me.UltraLabel6.Appearance = Appearance8
        Me.UltraLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(965, 69)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(37, 17)
        Me.UltraLabel6.TabIndex = 11
        Me.UltraLabel6.Text = "Add"
        Me.UltraLabel6.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'lblclear
        '
        Me.lblclear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance9.ForeColor = System.Drawing.Color.Navy
        Me.lblclear.Appearance = Appearance9
        Me.lblclear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblclear.Location = New System.Drawing.Point(887, 69)
        Me.lblclear.Name = "lblclear"
        Me.lblclear.Size = New System.Drawing.Size(37, 24)
        Me.lblclear.TabIndex = 13
        Me.lblclear.Text = "Clear"
        Me.lblclear.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'ugbHeader
        '
        Me.ugbHeader.Controls.Add(Me.UltraLabel9)
        Me.ugbHeader.Controls.Add(Me.UltraLabel8)
        Me.ugbHeader.Controls.Add(Me.UltraLabel7)
        Me.ugbHeader.Controls.Add(Me.ucmbOffering)
        Me.ugbHeader.Controls.Add(Me.UltraLabel1)
        Me.ugbHeader.Controls.Add(Me.UltraLabel2)
        Me.ugbHeader.Controls.Add(Me.btnNew)
        Me.ugbHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Appearance85.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ugbHeader.HeaderAppearance = Appearance85
        Me.ugbHeader.Location = New System.Drawing.Point(0, 0)
        Me.ugbHeader.Name = "ugbHeader"
        Me.ugbHeader.Size = New System.Drawing.Size(1027, 189)
        Me.ugbHeader.TabIndex = 3
        Me.ugbHeader.Text = "Offering"
        Me.ugbHeader.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'ucmbOffering
        '
        Appearance18.BackColor = System.Drawing.Color.Khaki
        Me.ucmbOffering.Appearance = Appearance18
        Appearance137.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Appearance137.BorderColor = System.Drawing.Color.DarkBlue
        Appearance137.FontData.Name = "Tahoma"
        Appearance137.FontData.SizeInPoints = 9.0!
        Me.ucmbOffering.DisplayLayout.Appearance = Appearance137
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.Caption = "Code"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.Caption = "Name"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 268
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.ucmbOffering.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ucmbOffering.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ucmbOffering.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance124.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance124.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance124.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance124.BorderColor = System.Drawing.SystemColors.Window
        Me.ucmbOffering.DisplayLayout.GroupByBox.Appearance = Appearance124
        Appearance136.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ucmbOffering.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance136
        Me.ucmbOffering.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance138.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance138.BackColor2 = System.Drawing.SystemColors.Control
        Appearance138.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance138.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ucmbOffering.DisplayLayout.GroupByBox.PromptAppearance = Appearance138
        Me.ucmbOffering.DisplayLayout.MaxColScrollRegions = 1
        Me.ucmbOffering.DisplayLayout.MaxRowScrollRegions = 1
        Appearance139.BackColor = System.Drawing.SystemColors.Window
        Appearance139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ucmbOffering.DisplayLayout.Override.ActiveCellAppearance = Appearance139
        Appearance84.BackColor = System.Drawing.SystemColors.Highlight
        Appearance84.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ucmbOffering.DisplayLayout.Override.ActiveRowAppearance = Appearance84
        Me.ucmbOffering.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ucmbOffering.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ucmbOffering.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ucmbOffering.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ucmbOffering.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance90.BackColor = System.Drawing.SystemColors.Window
        Me.ucmbOffering.DisplayLayout.Override.CardAreaAppearance = Appearance90
        Appearance86.BorderColor = System.Drawing.Color.Silver
        Appearance86.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ucmbOffering.DisplayLayout.Override.CellAppearance = Appearance86
        Me.ucmbOffering.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ucmbOffering.DisplayLayout.Override.CellPadding = 0
        Me.ucmbOffering.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance87.BackColor = System.Drawing.SystemColors.Control
        Appearance87.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance87.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance87.BorderColor = System.Drawing.SystemColors.Window
        Me.ucmbOffering.DisplayLayout.Override.GroupByRowAppearance = Appearance87
        Appearance88.TextHAlignAsString = "Left"
        Me.ucmbOffering.DisplayLayout.Override.HeaderAppearance = Appearance88
        Me.ucmbOffering.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ucmbOffering.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Appearance89.BorderColor = System.Drawing.Color.Silver
        Me.ucmbOffering.DisplayLayout.Override.RowAppearance = Appearance89
        Me.ucmbOffering.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ucmbOffering.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucmbOffering.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucmbOffering.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance91.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ucmbOffering.DisplayLayout.Override.TemplateAddRowAppearance = Appearance91
        Me.ucmbOffering.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ucmbOffering.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ucmbOffering.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ucmbOffering.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ucmbOffering.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ucmbOffering.DisplayMember = "OfferingCode"
        Me.ucmbOffering.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucmbOffering.Location = New System.Drawing.Point(17, 39)
        Me.ucmbOffering.Name = "ucmbOffering"
        Me.ucmbOffering.Size = New System.Drawing.Size(228, 22)
        Me.ucmbOffering.TabIndex = 0
        Me.ucmbOffering.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        Me.ucmbOffering.ValueMember = "OfferingId"
        '
        'UltraLabel1
        '
        Appearance92.ForeColor = System.Drawing.Color.Navy
        Me.UltraLabel1.Appearance = Appearance92
        Me.UltraLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(17, 21)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(70, 25)
        Me.UltraLabel1.TabIndex = 1
        Me.UltraLabel1.Text = "Offering"
        Me.UltraLabel1.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance45.ForeColor = System.Drawing.Color.Navy
        Me.UltraLabel2.Appearance = Appearance45
        Me.UltraLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(965, 72)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(37, 25)
        Me.UltraLabel2.TabIndex = 4
        Me.UltraLabel2.Text = "New"
        Me.UltraLabel2.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance95.BackColor = System.Drawing.SystemColors.ActiveCaption
        Appearance95.BackColor2 = System.Drawing.SystemColors.GradientActiveCaption
        Appearance95.ForeColor = System.Drawing.Color.Navy
        Appearance95.Image = My.Resources.Resources.Add1
        Appearance95.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(48, 48, 48, 48)
        Appearance95.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance95.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnNew.Appearance = Appearance95
        Me.btnNew.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNew.Location = New System.Drawing.Point(956, 21)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(52, 52)
        Me.btnNew.TabIndex = 2
        Me.btnNew.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(302, 16)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(299, 23)
        Me.UltraLabel7.TabIndex = 5
        Me.UltraLabel7.Text = "Steps to re-create error: "
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(303, 33)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(428, 23)
        Me.UltraLabel8.TabIndex = 6
        Me.UltraLabel8.Text = "1) Select the offering from the drop down on the left"
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(303, 53)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(514, 23)
        Me.UltraLabel9.TabIndex = 7
        Me.UltraLabel9.Text = "2) Without clicking anything else click on a task in the calendar."
        '
        'frmOffering
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1043, 518)
        Me.Controls.Add(Me.frmOffering_Fill_Panel)
        Me.Controls.Add(Me._frmDialogPRIME_UltraFormManager_Dock_Area_Left)
        Me.Controls.Add(Me._frmDialogPRIME_UltraFormManager_Dock_Area_Right)
        Me.Controls.Add(Me._frmDialogPRIME_UltraFormManager_Dock_Area_Top)
        Me.Controls.Add(Me._frmDialogPRIME_UltraFormManager_Dock_Area_Bottom)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOffering"
        Me.Text = "Offering"
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmOffering_Fill_Panel.ClientArea.ResumeLayout(False)
        Me.frmOffering_Fill_Panel.ResumeLayout(False)
        CType(Me.ugvOffering, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GanttContextMenu.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.unumDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unumMonthStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtaim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugbHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbHeader.ResumeLayout(False)
        Me.ugbHeader.PerformLayout()
        CType(Me.ucmbOffering, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraFormManager1 As Infragistics.Win.UltraWinForm.UltraFormManager
    Friend WithEvents frmOffering_Fill_Panel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents _frmDialogPRIME_UltraFormManager_Dock_Area_Left As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _frmDialogPRIME_UltraFormManager_Dock_Area_Right As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _frmDialogPRIME_UltraFormManager_Dock_Area_Top As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _frmDialogPRIME_UltraFormManager_Dock_Area_Bottom As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ucmbOffering As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btnNew As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ugbHeader As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents ugvOffering As Infragistics.Win.UltraWinGanttView.UltraGanttView
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GanttContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertTaskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteTaskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditTaskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lblaimtitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtaim As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents unumDuration As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents unumMonthStart As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblclear As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnclear As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddQual As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraSplitter1 As Infragistics.Win.Misc.UltraSplitter
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel

End Class

Partial Class frmMain
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblHhmmss = New System.Windows.Forms.Label
        Me.btnClearext = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnUnit = New System.Windows.Forms.Button
        Me.fraDezimal = New System.Windows.Forms.GroupBox
        Me.lblInputDecimal = New System.Windows.Forms.Label
        Me.lblInputDecimal1 = New System.Windows.Forms.Label
        Me.lblASecond = New System.Windows.Forms.Label
        Me.lblAminute = New System.Windows.Forms.Label
        Me.lblAhour = New System.Windows.Forms.Label
        Me.lblAday = New System.Windows.Forms.Label
        Me.lblAmonth = New System.Windows.Forms.Label
        Me.lblAweek = New System.Windows.Forms.Label
        Me.lblAyear = New System.Windows.Forms.Label
        Me.lblUnit = New System.Windows.Forms.Label
        Me.fraZeit = New System.Windows.Forms.GroupBox
        Me.lblDays = New System.Windows.Forms.Label
        Me.lblWeeks = New System.Windows.Forms.Label
        Me.lblMonths = New System.Windows.Forms.Label
        Me.lblYears = New System.Windows.Forms.Label
        Me.lblYears1 = New System.Windows.Forms.Label
        Me.lblMonths1 = New System.Windows.Forms.Label
        Me.lblWeeks1 = New System.Windows.Forms.Label
        Me.lblDays1 = New System.Windows.Forms.Label
        Me.lblHhmmss1 = New System.Windows.Forms.Label
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnSum = New System.Windows.Forms.Button
        Me._btnOperat_2 = New System.Windows.Forms.Button
        Me._btnOperat_1 = New System.Windows.Forms.Button
        Me.btnDecimalpoint = New System.Windows.Forms.Button
        Me.btnDoublepoint = New System.Windows.Forms.Button
        Me._btnLetter_0 = New System.Windows.Forms.Button
        Me._btnLetter_8 = New System.Windows.Forms.Button
        Me._btnLetter_7 = New System.Windows.Forms.Button
        Me._btnLetter_6 = New System.Windows.Forms.Button
        Me._btnLetter_5 = New System.Windows.Forms.Button
        Me._btnLetter_4 = New System.Windows.Forms.Button
        Me._btnLetter_3 = New System.Windows.Forms.Button
        Me._btnLetter_9 = New System.Windows.Forms.Button
        Me._btnLetter_1 = New System.Windows.Forms.Button
        Me._btnLetter_2 = New System.Windows.Forms.Button
        Me.btnTab = New System.Windows.Forms.Button
        Me.btnLetter = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.btnOperat = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuedit = New System.Windows.Forms.MenuItem
        Me.mnueditcopy = New System.Windows.Forms.MenuItem
        Me.mnueditpaste = New System.Windows.Forms.MenuItem
        Me.mnuhelp = New System.Windows.Forms.MenuItem
        Me.mnuhelphelp = New System.Windows.Forms.MenuItem
        Me.mnustripline1 = New System.Windows.Forms.MenuItem
        Me.mnuinfo = New System.Windows.Forms.MenuItem
        Me.fraDezimal.SuspendLayout()
        Me.fraZeit.SuspendLayout()
        CType(Me.btnLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOperat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHhmmss
        '
        Me.lblHhmmss.BackColor = System.Drawing.SystemColors.Control
        Me.lblHhmmss.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHhmmss.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHhmmss.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHhmmss.Location = New System.Drawing.Point(8, 144)
        Me.lblHhmmss.Name = "lblHhmmss"
        Me.lblHhmmss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHhmmss.Size = New System.Drawing.Size(201, 25)
        Me.lblHhmmss.TabIndex = 30
        Me.lblHhmmss.Text = "00:00:00"
        Me.lblHhmmss.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblHhmmss, "Stunde:Minute:Sekunde")
        '
        'btnClearext
        '
        Me.btnClearext.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearext.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnClearext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClearext.Location = New System.Drawing.Point(144, 304)
        Me.btnClearext.Name = "btnClearext"
        Me.btnClearext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearext.Size = New System.Drawing.Size(57, 33)
        Me.btnClearext.TabIndex = 3
        Me.btnClearext.TabStop = False
        Me.btnClearext.Text = "CE"
        Me.ToolTip1.SetToolTip(Me.btnClearext, "Esc")
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.SystemColors.Control
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnClear.Enabled = False
        Me.btnClear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClear.Location = New System.Drawing.Point(80, 304)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClear.Size = New System.Drawing.Size(57, 33)
        Me.btnClear.TabIndex = 0
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "C"
        Me.ToolTip1.SetToolTip(Me.btnClear, "Entf")
        '
        'btnUnit
        '
        Me.btnUnit.BackColor = System.Drawing.SystemColors.Control
        Me.btnUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnUnit.Enabled = False
        Me.btnUnit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUnit.Location = New System.Drawing.Point(16, 304)
        Me.btnUnit.Name = "btnUnit"
        Me.btnUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnUnit.Size = New System.Drawing.Size(57, 33)
        Me.btnUnit.TabIndex = 1
        Me.btnUnit.TabStop = False
        Me.btnUnit.Text = "Einheit"
        Me.ToolTip1.SetToolTip(Me.btnUnit, "Einheit (F2)")
        '
        'fraDezimal
        '
        Me.fraDezimal.BackColor = System.Drawing.SystemColors.Control
        Me.fraDezimal.Controls.Add(Me.lblInputDecimal)
        Me.fraDezimal.Controls.Add(Me.lblInputDecimal1)
        Me.fraDezimal.Controls.Add(Me.lblASecond)
        Me.fraDezimal.Controls.Add(Me.lblAminute)
        Me.fraDezimal.Controls.Add(Me.lblAhour)
        Me.fraDezimal.Controls.Add(Me.lblAday)
        Me.fraDezimal.Controls.Add(Me.lblAmonth)
        Me.fraDezimal.Controls.Add(Me.lblAweek)
        Me.fraDezimal.Controls.Add(Me.lblAyear)
        Me.fraDezimal.Controls.Add(Me.lblUnit)
        Me.fraDezimal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDezimal.Location = New System.Drawing.Point(8, 184)
        Me.fraDezimal.Name = "fraDezimal"
        Me.fraDezimal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDezimal.Size = New System.Drawing.Size(401, 105)
        Me.fraDezimal.TabIndex = 31
        Me.fraDezimal.TabStop = False
        Me.fraDezimal.Text = "Eingabe Dezimal"
        '
        'lblInputDecimal
        '
        Me.lblInputDecimal.BackColor = System.Drawing.SystemColors.Window
        Me.lblInputDecimal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInputDecimal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputDecimal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputDecimal.Location = New System.Drawing.Point(8, 16)
        Me.lblInputDecimal.Name = "lblInputDecimal"
        Me.lblInputDecimal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputDecimal.Size = New System.Drawing.Size(201, 25)
        Me.lblInputDecimal.TabIndex = 40
        Me.lblInputDecimal.Text = "0"
        Me.lblInputDecimal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInputDecimal1
        '
        Me.lblInputDecimal1.BackColor = System.Drawing.SystemColors.Control
        Me.lblInputDecimal1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInputDecimal1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInputDecimal1.Location = New System.Drawing.Point(224, 16)
        Me.lblInputDecimal1.Name = "lblInputDecimal1"
        Me.lblInputDecimal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInputDecimal1.Size = New System.Drawing.Size(65, 25)
        Me.lblInputDecimal1.TabIndex = 39
        Me.lblInputDecimal1.Text = "Dezimal"
        '
        'lblASecond
        '
        Me.lblASecond.BackColor = System.Drawing.SystemColors.Window
        Me.lblASecond.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblASecond.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblASecond.Location = New System.Drawing.Point(104, 80)
        Me.lblASecond.Name = "lblASecond"
        Me.lblASecond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblASecond.Size = New System.Drawing.Size(61, 17)
        Me.lblASecond.TabIndex = 38
        Me.lblASecond.Text = "Sekunde"
        Me.lblASecond.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAminute
        '
        Me.lblAminute.BackColor = System.Drawing.SystemColors.Window
        Me.lblAminute.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAminute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAminute.Location = New System.Drawing.Point(55, 80)
        Me.lblAminute.Name = "lblAminute"
        Me.lblAminute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAminute.Size = New System.Drawing.Size(48, 17)
        Me.lblAminute.TabIndex = 37
        Me.lblAminute.Text = "Minute"
        Me.lblAminute.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAminute.Visible = False
        '
        'lblAhour
        '
        Me.lblAhour.BackColor = System.Drawing.SystemColors.Window
        Me.lblAhour.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAhour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAhour.Location = New System.Drawing.Point(160, 57)
        Me.lblAhour.Name = "lblAhour"
        Me.lblAhour.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAhour.Size = New System.Drawing.Size(48, 17)
        Me.lblAhour.TabIndex = 36
        Me.lblAhour.Text = "Stunde"
        Me.lblAhour.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAhour.Visible = False
        '
        'lblAday
        '
        Me.lblAday.BackColor = System.Drawing.SystemColors.Window
        Me.lblAday.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAday.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAday.Location = New System.Drawing.Point(135, 57)
        Me.lblAday.Name = "lblAday"
        Me.lblAday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAday.Size = New System.Drawing.Size(30, 17)
        Me.lblAday.TabIndex = 35
        Me.lblAday.Text = "Tag"
        Me.lblAday.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAday.Visible = False
        '
        'lblAmonth
        '
        Me.lblAmonth.BackColor = System.Drawing.SystemColors.Window
        Me.lblAmonth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAmonth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAmonth.Location = New System.Drawing.Point(45, 57)
        Me.lblAmonth.Name = "lblAmonth"
        Me.lblAmonth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAmonth.Size = New System.Drawing.Size(45, 17)
        Me.lblAmonth.TabIndex = 34
        Me.lblAmonth.Text = "Monat"
        Me.lblAmonth.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAmonth.Visible = False
        '
        'lblAweek
        '
        Me.lblAweek.BackColor = System.Drawing.SystemColors.Window
        Me.lblAweek.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAweek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAweek.Location = New System.Drawing.Point(87, 57)
        Me.lblAweek.Name = "lblAweek"
        Me.lblAweek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAweek.Size = New System.Drawing.Size(48, 17)
        Me.lblAweek.TabIndex = 33
        Me.lblAweek.Text = "Woche"
        Me.lblAweek.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAweek.Visible = False
        '
        'lblAyear
        '
        Me.lblAyear.BackColor = System.Drawing.SystemColors.Window
        Me.lblAyear.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAyear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAyear.Location = New System.Drawing.Point(16, 56)
        Me.lblAyear.Name = "lblAyear"
        Me.lblAyear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAyear.Size = New System.Drawing.Size(33, 17)
        Me.lblAyear.TabIndex = 32
        Me.lblAyear.Text = "Jahr"
        Me.lblAyear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAyear.Visible = False
        '
        'lblUnit
        '
        Me.lblUnit.BackColor = System.Drawing.SystemColors.Window
        Me.lblUnit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblUnit.Location = New System.Drawing.Point(8, 48)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUnit.Size = New System.Drawing.Size(201, 49)
        Me.lblUnit.TabIndex = 41
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fraZeit
        '
        Me.fraZeit.BackColor = System.Drawing.SystemColors.Control
        Me.fraZeit.Controls.Add(Me.lblHhmmss)
        Me.fraZeit.Controls.Add(Me.lblDays)
        Me.fraZeit.Controls.Add(Me.lblWeeks)
        Me.fraZeit.Controls.Add(Me.lblMonths)
        Me.fraZeit.Controls.Add(Me.lblYears)
        Me.fraZeit.Controls.Add(Me.lblYears1)
        Me.fraZeit.Controls.Add(Me.lblMonths1)
        Me.fraZeit.Controls.Add(Me.lblWeeks1)
        Me.fraZeit.Controls.Add(Me.lblDays1)
        Me.fraZeit.Controls.Add(Me.lblHhmmss1)
        Me.fraZeit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraZeit.Location = New System.Drawing.Point(8, 0)
        Me.fraZeit.Name = "fraZeit"
        Me.fraZeit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraZeit.Size = New System.Drawing.Size(401, 177)
        Me.fraZeit.TabIndex = 20
        Me.fraZeit.TabStop = False
        Me.fraZeit.Text = "Zeit"
        '
        'lblDays
        '
        Me.lblDays.BackColor = System.Drawing.SystemColors.Control
        Me.lblDays.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDays.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDays.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDays.Location = New System.Drawing.Point(8, 112)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDays.Size = New System.Drawing.Size(201, 25)
        Me.lblDays.TabIndex = 29
        Me.lblDays.Text = "0"
        Me.lblDays.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWeeks
        '
        Me.lblWeeks.BackColor = System.Drawing.SystemColors.Control
        Me.lblWeeks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWeeks.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWeeks.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWeeks.Location = New System.Drawing.Point(8, 80)
        Me.lblWeeks.Name = "lblWeeks"
        Me.lblWeeks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWeeks.Size = New System.Drawing.Size(201, 25)
        Me.lblWeeks.TabIndex = 28
        Me.lblWeeks.Text = "0"
        Me.lblWeeks.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMonths
        '
        Me.lblMonths.BackColor = System.Drawing.SystemColors.Control
        Me.lblMonths.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonths.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMonths.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMonths.Location = New System.Drawing.Point(8, 48)
        Me.lblMonths.Name = "lblMonths"
        Me.lblMonths.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMonths.Size = New System.Drawing.Size(201, 25)
        Me.lblMonths.TabIndex = 27
        Me.lblMonths.Text = "0"
        Me.lblMonths.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYears
        '
        Me.lblYears.BackColor = System.Drawing.SystemColors.Control
        Me.lblYears.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYears.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYears.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYears.Location = New System.Drawing.Point(8, 16)
        Me.lblYears.Name = "lblYears"
        Me.lblYears.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYears.Size = New System.Drawing.Size(201, 25)
        Me.lblYears.TabIndex = 26
        Me.lblYears.Text = "0"
        Me.lblYears.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYears1
        '
        Me.lblYears1.BackColor = System.Drawing.SystemColors.Control
        Me.lblYears1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYears1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYears1.Location = New System.Drawing.Point(224, 16)
        Me.lblYears1.Name = "lblYears1"
        Me.lblYears1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYears1.Size = New System.Drawing.Size(57, 25)
        Me.lblYears1.TabIndex = 25
        Me.lblYears1.Text = "Jahre"
        '
        'lblMonths1
        '
        Me.lblMonths1.BackColor = System.Drawing.SystemColors.Control
        Me.lblMonths1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMonths1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMonths1.Location = New System.Drawing.Point(224, 48)
        Me.lblMonths1.Name = "lblMonths1"
        Me.lblMonths1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMonths1.Size = New System.Drawing.Size(57, 25)
        Me.lblMonths1.TabIndex = 24
        Me.lblMonths1.Text = "Monate"
        '
        'lblWeeks1
        '
        Me.lblWeeks1.BackColor = System.Drawing.SystemColors.Control
        Me.lblWeeks1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWeeks1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWeeks1.Location = New System.Drawing.Point(224, 80)
        Me.lblWeeks1.Name = "lblWeeks1"
        Me.lblWeeks1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWeeks1.Size = New System.Drawing.Size(57, 25)
        Me.lblWeeks1.TabIndex = 23
        Me.lblWeeks1.Text = "Wochen"
        '
        'lblDays1
        '
        Me.lblDays1.BackColor = System.Drawing.SystemColors.Control
        Me.lblDays1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDays1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDays1.Location = New System.Drawing.Point(224, 112)
        Me.lblDays1.Name = "lblDays1"
        Me.lblDays1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDays1.Size = New System.Drawing.Size(57, 25)
        Me.lblDays1.TabIndex = 22
        Me.lblDays1.Text = "Tage"
        '
        'lblHhmmss1
        '
        Me.lblHhmmss1.BackColor = System.Drawing.SystemColors.Control
        Me.lblHhmmss1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHhmmss1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHhmmss1.Location = New System.Drawing.Point(224, 144)
        Me.lblHhmmss1.Name = "lblHhmmss1"
        Me.lblHhmmss1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHhmmss1.Size = New System.Drawing.Size(168, 16)
        Me.lblHhmmss1.TabIndex = 21
        Me.lblHhmmss1.Text = "Stunden:Minuten:Sekunden"
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.Control
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBack.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(272, 304)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBack.Size = New System.Drawing.Size(97, 33)
        Me.btnBack.TabIndex = 19
        Me.btnBack.TabStop = False
        Me.btnBack.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnSum
        '
        Me.btnSum.BackColor = System.Drawing.SystemColors.Control
        Me.btnSum.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSum.Enabled = False
        Me.btnSum.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSum.Location = New System.Drawing.Point(208, 424)
        Me.btnSum.Name = "btnSum"
        Me.btnSum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSum.Size = New System.Drawing.Size(57, 33)
        Me.btnSum.TabIndex = 18
        Me.btnSum.TabStop = False
        Me.btnSum.Text = "="
        '
        '_btnOperat_2
        '
        Me._btnOperat_2.BackColor = System.Drawing.SystemColors.Control
        Me._btnOperat_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnOperat_2.Enabled = False
        Me._btnOperat_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnOperat_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOperat.SetIndex(Me._btnOperat_2, CType(2, Short))
        Me._btnOperat_2.Location = New System.Drawing.Point(208, 384)
        Me._btnOperat_2.Name = "_btnOperat_2"
        Me._btnOperat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnOperat_2.Size = New System.Drawing.Size(57, 33)
        Me._btnOperat_2.TabIndex = 17
        Me._btnOperat_2.TabStop = False
        Me._btnOperat_2.Text = "-"
        '
        '_btnOperat_1
        '
        Me._btnOperat_1.BackColor = System.Drawing.SystemColors.Control
        Me._btnOperat_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnOperat_1.Enabled = False
        Me._btnOperat_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnOperat_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOperat.SetIndex(Me._btnOperat_1, CType(1, Short))
        Me._btnOperat_1.Location = New System.Drawing.Point(208, 344)
        Me._btnOperat_1.Name = "_btnOperat_1"
        Me._btnOperat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnOperat_1.Size = New System.Drawing.Size(57, 33)
        Me._btnOperat_1.TabIndex = 16
        Me._btnOperat_1.TabStop = False
        Me._btnOperat_1.Text = "+"
        '
        'btnDecimalpoint
        '
        Me.btnDecimalpoint.BackColor = System.Drawing.SystemColors.Control
        Me.btnDecimalpoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDecimalpoint.Enabled = False
        Me.btnDecimalpoint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimalpoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDecimalpoint.Location = New System.Drawing.Point(80, 464)
        Me.btnDecimalpoint.Name = "btnDecimalpoint"
        Me.btnDecimalpoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDecimalpoint.Size = New System.Drawing.Size(57, 33)
        Me.btnDecimalpoint.TabIndex = 15
        Me.btnDecimalpoint.TabStop = False
        Me.btnDecimalpoint.Text = ","
        '
        'btnDoublepoint
        '
        Me.btnDoublepoint.BackColor = System.Drawing.SystemColors.Control
        Me.btnDoublepoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDoublepoint.Enabled = False
        Me.btnDoublepoint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoublepoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDoublepoint.Location = New System.Drawing.Point(208, 304)
        Me.btnDoublepoint.Name = "btnDoublepoint"
        Me.btnDoublepoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDoublepoint.Size = New System.Drawing.Size(57, 33)
        Me.btnDoublepoint.TabIndex = 14
        Me.btnDoublepoint.TabStop = False
        Me.btnDoublepoint.Text = ":"
        '
        '_btnLetter_0
        '
        Me._btnLetter_0.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_0.Enabled = False
        Me._btnLetter_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_0, CType(0, Short))
        Me._btnLetter_0.Location = New System.Drawing.Point(16, 464)
        Me._btnLetter_0.Name = "_btnLetter_0"
        Me._btnLetter_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_0.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_0.TabIndex = 13
        Me._btnLetter_0.TabStop = False
        Me._btnLetter_0.Text = "0"
        '
        '_btnLetter_8
        '
        Me._btnLetter_8.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_8.Enabled = False
        Me._btnLetter_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_8, CType(8, Short))
        Me._btnLetter_8.Location = New System.Drawing.Point(80, 344)
        Me._btnLetter_8.Name = "_btnLetter_8"
        Me._btnLetter_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_8.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_8.TabIndex = 12
        Me._btnLetter_8.TabStop = False
        Me._btnLetter_8.Text = "8"
        '
        '_btnLetter_7
        '
        Me._btnLetter_7.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_7.Enabled = False
        Me._btnLetter_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_7, CType(7, Short))
        Me._btnLetter_7.Location = New System.Drawing.Point(16, 344)
        Me._btnLetter_7.Name = "_btnLetter_7"
        Me._btnLetter_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_7.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_7.TabIndex = 11
        Me._btnLetter_7.TabStop = False
        Me._btnLetter_7.Text = "7"
        '
        '_btnLetter_6
        '
        Me._btnLetter_6.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_6.Enabled = False
        Me._btnLetter_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_6, CType(6, Short))
        Me._btnLetter_6.Location = New System.Drawing.Point(144, 384)
        Me._btnLetter_6.Name = "_btnLetter_6"
        Me._btnLetter_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_6.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_6.TabIndex = 10
        Me._btnLetter_6.TabStop = False
        Me._btnLetter_6.Text = "6"
        '
        '_btnLetter_5
        '
        Me._btnLetter_5.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_5.Enabled = False
        Me._btnLetter_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_5, CType(5, Short))
        Me._btnLetter_5.Location = New System.Drawing.Point(80, 384)
        Me._btnLetter_5.Name = "_btnLetter_5"
        Me._btnLetter_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_5.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_5.TabIndex = 9
        Me._btnLetter_5.TabStop = False
        Me._btnLetter_5.Text = "5"
        '
        '_btnLetter_4
        '
        Me._btnLetter_4.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_4.Enabled = False
        Me._btnLetter_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_4, CType(4, Short))
        Me._btnLetter_4.Location = New System.Drawing.Point(16, 384)
        Me._btnLetter_4.Name = "_btnLetter_4"
        Me._btnLetter_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_4.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_4.TabIndex = 8
        Me._btnLetter_4.TabStop = False
        Me._btnLetter_4.Text = "4"
        '
        '_btnLetter_3
        '
        Me._btnLetter_3.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_3.Enabled = False
        Me._btnLetter_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_3, CType(3, Short))
        Me._btnLetter_3.Location = New System.Drawing.Point(16, 424)
        Me._btnLetter_3.Name = "_btnLetter_3"
        Me._btnLetter_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_3.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_3.TabIndex = 7
        Me._btnLetter_3.TabStop = False
        Me._btnLetter_3.Text = "3"
        '
        '_btnLetter_9
        '
        Me._btnLetter_9.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_9.Enabled = False
        Me._btnLetter_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_9, CType(9, Short))
        Me._btnLetter_9.Location = New System.Drawing.Point(144, 344)
        Me._btnLetter_9.Name = "_btnLetter_9"
        Me._btnLetter_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_9.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_9.TabIndex = 6
        Me._btnLetter_9.TabStop = False
        Me._btnLetter_9.Text = "9"
        '
        '_btnLetter_1
        '
        Me._btnLetter_1.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_1.Enabled = False
        Me._btnLetter_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_1, CType(1, Short))
        Me._btnLetter_1.Location = New System.Drawing.Point(144, 424)
        Me._btnLetter_1.Name = "_btnLetter_1"
        Me._btnLetter_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_1.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_1.TabIndex = 5
        Me._btnLetter_1.TabStop = False
        Me._btnLetter_1.Text = "1"
        '
        '_btnLetter_2
        '
        Me._btnLetter_2.BackColor = System.Drawing.SystemColors.Control
        Me._btnLetter_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._btnLetter_2.Enabled = False
        Me._btnLetter_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._btnLetter_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLetter.SetIndex(Me._btnLetter_2, CType(2, Short))
        Me._btnLetter_2.Location = New System.Drawing.Point(80, 424)
        Me._btnLetter_2.Name = "_btnLetter_2"
        Me._btnLetter_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._btnLetter_2.Size = New System.Drawing.Size(57, 33)
        Me._btnLetter_2.TabIndex = 4
        Me._btnLetter_2.TabStop = False
        Me._btnLetter_2.Text = "2"
        '
        'btnTab
        '
        Me.btnTab.BackColor = System.Drawing.SystemColors.Control
        Me.btnTab.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTab.Enabled = False
        Me.btnTab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTab.Location = New System.Drawing.Point(144, 464)
        Me.btnTab.Name = "btnTab"
        Me.btnTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTab.Size = New System.Drawing.Size(121, 33)
        Me.btnTab.TabIndex = 2
        Me.btnTab.TabStop = False
        Me.btnTab.Text = "Tab"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuedit, Me.mnuhelp})
        '
        'mnuedit
        '
        Me.mnuedit.Index = 0
        Me.mnuedit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnueditcopy, Me.mnueditpaste})
        Me.mnuedit.Text = "&bearbeiten"
        '
        'mnueditcopy
        '
        Me.mnueditcopy.Index = 0
        Me.mnueditcopy.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        Me.mnueditcopy.Text = "&kopieren"
        '
        'mnueditpaste
        '
        Me.mnueditpaste.Index = 1
        Me.mnueditpaste.Shortcut = System.Windows.Forms.Shortcut.CtrlV
        Me.mnueditpaste.Text = "&einfügen"
        '
        'mnuhelp
        '
        Me.mnuhelp.Index = 1
        Me.mnuhelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuhelphelp, Me.mnustripline1, Me.mnuinfo})
        Me.mnuhelp.Text = "&?"
        '
        'mnuhelphelp
        '
        Me.mnuhelphelp.Index = 0
        Me.mnuhelphelp.Text = "&Hilfe"
        '
        'mnustripline1
        '
        Me.mnustripline1.Index = 1
        Me.mnustripline1.Text = "-"
        '
        'mnuinfo
        '
        Me.mnuinfo.Index = 2
        Me.mnuinfo.Text = "&Info"
        '
        'frmMain
        '
        Me.AcceptButton = Me.btnSum
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(420, 532)
        Me.Controls.Add(Me.fraDezimal)
        Me.Controls.Add(Me.fraZeit)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnSum)
        Me.Controls.Add(Me._btnOperat_2)
        Me.Controls.Add(Me._btnOperat_1)
        Me.Controls.Add(Me.btnDecimalpoint)
        Me.Controls.Add(Me.btnDoublepoint)
        Me.Controls.Add(Me._btnLetter_0)
        Me.Controls.Add(Me._btnLetter_8)
        Me.Controls.Add(Me._btnLetter_7)
        Me.Controls.Add(Me._btnLetter_6)
        Me.Controls.Add(Me._btnLetter_5)
        Me.Controls.Add(Me._btnLetter_4)
        Me.Controls.Add(Me._btnLetter_3)
        Me.Controls.Add(Me._btnLetter_9)
        Me.Controls.Add(Me._btnLetter_1)
        Me.Controls.Add(Me._btnLetter_2)
        Me.Controls.Add(Me.btnClearext)
        Me.Controls.Add(Me.btnTab)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnUnit)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(11, 49)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Zeitrechner"
        Me.fraDezimal.ResumeLayout(False)
        Me.fraZeit.ResumeLayout(False)
        CType(Me.btnLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOperat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
	#End Region 
#Region "Upgrade Support "
	Public WithEvents lblInputDecimal As System.Windows.Forms.Label
	Public WithEvents lblInputDecimal1 As System.Windows.Forms.Label
	Public WithEvents lblASecond As System.Windows.Forms.Label
	Public WithEvents lblAminute As System.Windows.Forms.Label
	Public WithEvents lblAhour As System.Windows.Forms.Label
	Public WithEvents lblAday As System.Windows.Forms.Label
	Public WithEvents lblAmonth As System.Windows.Forms.Label
	Public WithEvents lblAweek As System.Windows.Forms.Label
	Public WithEvents lblAyear As System.Windows.Forms.Label
	Public WithEvents lblUnit As System.Windows.Forms.Label
	Public WithEvents fraDezimal As System.Windows.Forms.GroupBox
	Public WithEvents lblHhmmss As System.Windows.Forms.Label
	Public WithEvents lblDays As System.Windows.Forms.Label
	Public WithEvents lblWeeks As System.Windows.Forms.Label
	Public WithEvents lblMonths As System.Windows.Forms.Label
	Public WithEvents lblYears As System.Windows.Forms.Label
	Public WithEvents lblYears1 As System.Windows.Forms.Label
	Public WithEvents lblMonths1 As System.Windows.Forms.Label
	Public WithEvents lblWeeks1 As System.Windows.Forms.Label
	Public WithEvents lblDays1 As System.Windows.Forms.Label
	Public WithEvents lblHhmmss1 As System.Windows.Forms.Label
	Public WithEvents fraZeit As System.Windows.Forms.GroupBox
	Public WithEvents btnBack As System.Windows.Forms.Button
	Public WithEvents btnSum As System.Windows.Forms.Button
	Public WithEvents _btnOperat_2 As System.Windows.Forms.Button
	Public WithEvents _btnOperat_1 As System.Windows.Forms.Button
	Public WithEvents btnDecimalpoint As System.Windows.Forms.Button
	Public WithEvents btnDoublepoint As System.Windows.Forms.Button
	Public WithEvents _btnLetter_0 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_8 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_7 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_6 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_5 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_4 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_3 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_9 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_1 As System.Windows.Forms.Button
	Public WithEvents _btnLetter_2 As System.Windows.Forms.Button
	Public WithEvents btnClearext As System.Windows.Forms.Button
	Public WithEvents btnTab As System.Windows.Forms.Button
	Public WithEvents btnClear As System.Windows.Forms.Button
	Public WithEvents btnUnit As System.Windows.Forms.Button
	Public WithEvents btnLetter As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents btnOperat As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents mnueditcopy As System.Windows.Forms.MenuItem
    Public WithEvents mnueditpaste As System.Windows.Forms.MenuItem
    Public WithEvents mnuedit As System.Windows.Forms.MenuItem
    Public WithEvents mnuhelphelp As System.Windows.Forms.MenuItem
    Public WithEvents mnustripline1 As System.Windows.Forms.MenuItem
    Public WithEvents mnuinfo As System.Windows.Forms.MenuItem
    Public WithEvents mnuhelp As System.Windows.Forms.MenuItem
    Public MainMenu1 As System.Windows.Forms.MainMenu
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region 
End Class

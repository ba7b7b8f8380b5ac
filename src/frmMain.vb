Option Strict Off
Option Explicit On
Friend Class frmMain
	Inherits System.Windows.Forms.Form
	Public caculate1 As New caculate 'Namespace wurde erstellt um die Funktion caculate1 am Stack zu registrieren

	Public help1 As New help 'Namespace wurde erstellt um die Funktion HTMLHelp_ShowTopic am Stack zu registrieren
    ''' <summary>
    ''' The current entry, in seconds.
    ''' </summary>
    Public dblSeconds As Double
    ''' <summary>
    ''' The running total in seconds that +, - and = work on.
    ''' </summary>
    Public dblSeconds1 As Double
    ''' <summary>
    ''' Holds "Plus", "Minus" or an empty string when no operation is pending.
    ''' </summary>
    Public strOperator As String
    Public blnDisplaychange As Boolean
    ''' <summary>
    ''' The unit code of the decimal field: ss, mm, hh, DD, WW, MM or YY. Case matters.
    ''' </summary>
    Public strUniton As String

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmMain
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Starts with the My.Forms default instance. The constructor records it as DefInstance because
	''' frmMain declares this entry point.
	''' </summary>
	<STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(My.Forms.frmMain)
	End Sub
	
    Public Shared Property DefInstance() As frmMain
        Get
            ' A new form is built when none exists or the old one was disposed. The flag tells the
            ' constructor to register itself as the default instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmMain
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmMain)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 

    Public Sub New()
        MyBase.New()
        ' Only the first instance becomes the default. When it is not built through DefInstance,
        ' it registers only if frmMain declares the program entry point. EntryPoint is Nothing in
        ' a library assembly, and the empty Catch keeps the resulting exception from stopping
        ' construction.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Private Sub btnBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnBack.Click
		Dim aControl As Control

		caculate1.controlControl(aControl) '----- Control festlegen  ------

		' The field is never left empty. The last character is replaced by "0", or by "00:00:00"
		' for hh:mm:ss, because the implicit Double conversions elsewhere fail on empty text.
		If Len(aControl.Text) > 1 Then '---- Löschen  ----

			aControl.Text = Strings.Left(aControl.Text, Len(aControl.Text) - 1) '------ String bilden  -----

		Else

			aControl.Text = "0"

            If aControl.Name = "lblHhmmss" Then

                aControl.Text = "00:00:00"

            End If

        End If

    End Sub

    Private Sub btnclear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClear.Click
        Dim aControl As Control

        caculate1.controlControl(aControl) '------- Controlobjekt festlegen ---------

        aControl.Text = "0" '------  Control auf Null -------

        If aControl.Name = "lblHhmmss" Then '------ Bei lblHhmmss Null als Text  ------

            lblHhmmss.Text = "00:00:00"

        End If

    End Sub

    Private Sub btnclearext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearext.Click

        dblSeconds = 0 '------ In diesen Variabeln wurde die Zeit berechnet  ------
        dblSeconds1 = 0
        strOperator = "" '------ Operator die Zuweisungen   ------

        lblYears.Text = "0" '------ Wechsel der Anzeige jede Box auf Null  ------
        lblMonths.Text = "0"
        lblWeeks.Text = "0"
        lblDays.Text = "0"
        lblInputDecimal.Text = "0"
        lblHhmmss.Text = "00:00:00"

        lblHhmmss.BackColor = System.Drawing.SystemColors.Control '------ Boxwechsel wieder am Anfang einstellen -------
        lblYears.BackColor = System.Drawing.SystemColors.Control
        lblMonths.BackColor = System.Drawing.SystemColors.Control
        lblWeeks.BackColor = System.Drawing.SystemColors.Control
        lblDays.BackColor = System.Drawing.SystemColors.Control
        lblInputDecimal.BackColor = System.Drawing.SystemColors.Window '----- Farbe der Einheitanzeige wieder am Anfang einstellen -------
        ' Sets the unit back to seconds, the same start value that frmMain_Activated sets.
        strUniton = "ss" '------ Einheit wieder am Anfang einstellen -------
        lblASecond.BackColor = System.Drawing.SystemColors.Window
        lblUnit.BackColor = System.Drawing.SystemColors.Window
        caculate1.Keylock(False, False, False, True, False, True, False) 'true / false Freigabe und sperrung der Tasten
        caculate1.Displaylock(strUniton) 'Freigabe und sperrung der Tasten
    End Sub

    Private Sub btnDoublepoint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDoublepoint.Click
        Dim lngBackColor As Integer

        lngBackColor = System.Drawing.ColorTranslator.ToOle(btnDoublepoint.BackColor)
        btnDoublepoint.BackColor = System.Drawing.ColorTranslator.FromOle(System.Drawing.ColorTranslator.ToOle(btnDoublepoint.BackColor) + 6) '-------Button Farbe_1 wechseln wegen Button wurde gedrückt  -------
        lblHhmmss.Text = lblHhmmss.Text & ":"
        btnDoublepoint.BackColor = System.Drawing.ColorTranslator.FromOle(lngBackColor) '-------Button Farbe_2 wechseln wegen Button wurde gedrückt  -------

    End Sub

    Private Sub btnUnit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnUnit.Click
        ' The unit codes are matched case-sensitively, so "mm" is minutes and "MM" is months. Each
        ' case converts the shown value to seconds by its own factor. Unless blnDisplaychange is
        ' set, it then calls the function named for the following unit in the order ss, mm, hh,
        ' DD, WW, MM, YY, with YY leading back to the seconds function.
        Select Case strUniton

            Case "ss"

                ' The text is converted with the current culture, so the comma that
                ' btnDecimalpoint appends only works as a decimal separator where the culture uses
                ' it.
                dblSeconds = lblInputDecimal.Text '------ conversion Control by double  ------
                ' Math.Round uses banker's rounding by default, so a half second goes to the even
                ' neighbour: 2.5 becomes 2 and 3.5 becomes 4.
                caculate1.caculateHHmmss(System.Math.Round(dblSeconds, 0))

                ' With blnDisplaychange True only the hh:mm:ss display is refreshed, and the
                ' decimal text stays as it is. btntab_Click relies on this when leaving the
                ' decimal field.
                If Not blnDisplaychange Then

                    lblInputDecimal.Text = caculate1.caculateMinute(dblSeconds, strUniton, blnDisplaychange) '------ Die Funktion gibt den Ausgabe wert zurück Siehe Funktion ------

                End If

            Case "mm"

                dblSeconds = lblInputDecimal.Text * 60 '----- bei Minuten wird Sekunden berechnet  -----
                caculate1.caculateHHmmss(System.Math.Round(dblSeconds, 0))

                If Not blnDisplaychange Then

                    lblInputDecimal.Text = caculate1.caculateHours(dblSeconds, strUniton) '------ Die Funktion gibt den Ausgabe wert zurück ------

                End If

            Case "hh"

                dblSeconds = lblInputDecimal.Text * 60 * 60 '----- bei Stunden wird Sekunden berechnet-----
                caculate1.caculateHHmmss(System.Math.Round(dblSeconds, 0))

                If Not blnDisplaychange Then

                    lblInputDecimal.Text = caculate1.caculateDays(dblSeconds, strUniton) '------ Die Funktion gibt den Ausgabe wert zurück ------

                End If

            Case "DD"

                dblSeconds = lblInputDecimal.Text * 24 * 60 * 60 '----- bei Tage wird Sekunden berechnet-----
                caculate1.caculateHHmmss(System.Math.Round(dblSeconds, 0))

                If Not blnDisplaychange Then

                    lblInputDecimal.Text = caculate1.caculateWeeks(dblSeconds, strUniton) '------ Die Funktion gibt den Ausgabe wert zurück ------

                End If

            Case "WW"

                dblSeconds = lblInputDecimal.Text * 7 * 24 * 60 * 60 '----- bei Wochen wird Sekunden berechnet-----
                caculate1.caculateHHmmss(System.Math.Round(dblSeconds, 0))

                If Not blnDisplaychange Then

                    lblInputDecimal.Text = caculate1.caculateMonth(dblSeconds, strUniton) '------ Die Funktion gibt den Ausgabe wert zurück ------

                End If

            Case "MM"

                dblSeconds = lblInputDecimal.Text * 30 * 24 * 60 * 60 '----- bei Monaten wird Sekunden berechnet-----
                caculate1.caculateHHmmss(System.Math.Round(dblSeconds, 0))

                If Not blnDisplaychange Then

                    lblInputDecimal.Text = caculate1.caculateYears(dblSeconds, strUniton) '------ Die Funktion gibt den Ausgabe wert zurück ------

                End If

            Case "YY"

                dblSeconds = lblInputDecimal.Text * 365 * 24 * 60 * 60 '----- bei Jahren wird Sekunden berechnet------
                caculate1.caculateHHmmss(System.Math.Round(dblSeconds, 0))

                If Not blnDisplaychange Then

                    lblInputDecimal.Text = caculate1.caculateseconds(dblSeconds, strUniton, blnDisplaychange) '------ Die Funktion gibt den Ausgabe wert zurück ------

                End If

        End Select

    End Sub

    Private Sub btnDecimalpoint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDecimalpoint.Click
        Dim aControl As Control
        Dim lngBackColor As Integer

        caculate1.controlControl(aControl) '------ Controlobjekt festlegen ------

        lngBackColor = System.Drawing.ColorTranslator.ToOle(btnDecimalpoint.BackColor)
        btnDecimalpoint.BackColor = System.Drawing.ColorTranslator.FromOle(System.Drawing.ColorTranslator.ToOle(btnDecimalpoint.BackColor) + 6) '-------Button Farbe_1 wechseln wegen Button wurde gedrückt  -------
        aControl.Text = aControl.Text & ","
        btnDecimalpoint.BackColor = System.Drawing.ColorTranslator.FromOle(lngBackColor) '-------Button Farbe_2 wechseln wegen Button wurde gedrückt  -------
        btnSum.Focus()

    End Sub

    Private Sub btnletter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLetter.Click
        ' The array index doubles as the digit appended below, so the SetIndex values in the
        ' designer must match the button captions. Keyboard digits reach the same index through
        ' KeyCode - Keys.NumPad0 or KeyCode - Keys.D0.
        Dim Index As Short = btnLetter.GetIndex(eventSender)

        Dim aControl As Control
        Dim lngBackColor As Integer

        caculate1.controlControl(aControl) '------ Controlobjekt festlegen ------
        ' A lone "0" or the blank time "00:00:00" is replaced rather than extended, so pressing 5
        ' gives "5" and not "05". The name test keeps lblHhmmss out of the first branch.
        If aControl.Text = "0" And aControl.Name <> "lblHhmmss" Then '----- Wenn Box Text Null ist Dan wird die in Text angegebene Zahl am Anfang eingefügt ------

            aControl.Text = ""

        ElseIf aControl.Text = "00:00:00" Then

            aControl.Text = ""

        End If

        lngBackColor = System.Drawing.ColorTranslator.ToOle(btnLetter(Index).BackColor)
        btnLetter(Index).BackColor = System.Drawing.ColorTranslator.FromOle(System.Drawing.ColorTranslator.ToOle(btnLetter(Index).BackColor) + 6) '-------Button Farbe_1 wechseln wegen Button wurde gedrückt  -------
        aControl.Text = aControl.Text & CStr(Index)
        btnLetter(Index).BackColor = System.Drawing.ColorTranslator.FromOle(lngBackColor) '-------Button Farbe_2 wechseln wegen Button wurde gedrückt  -------
        btnSum.Focus()

    End Sub

    Private Sub btnoperat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOperat.Click
        ' Index 1 is the "+" button and index 2 the "-" button. Any index other than 1 takes the
        ' minus path.
        Dim Index As Short = btnOperat.GetIndex(eventSender)
        Dim aControl As Control

        caculate1.controlControl(aControl) '------ Controlobjekt festlegen  ------

        ' Every time field is read here, not only the active one, and IsTime checks hh:mm:ss even
        ' when another field is active. A bad time leaves before any field is changed.
        If aControl.Name = "lblYears" Or aControl.Name = "lblMonths" Or aControl.Name = "lblWeeks" Or aControl.Name = "lblDays" Or aControl.Name = "lblHhmmss" Then
            '------ Die Datenerfassung aus den verschiedenen Zeitabschnitten  ------

            If caculate1.IsTime(lblHhmmss.Text) = False Then
                '----- Überprüfung die Eingabe Felder ob Zeit oder letzzahl wie 343:12:33 wird als keine Zeit  ------
                MsgBox("Dies ist keine Uhrzeit !", MsgBoxStyle.Critical, "Warnung")
                Exit Sub

            Else

                ' Fixed factors turn the fields into seconds: a year is 365 days, a month 30 days
                ' and a week 7 days. Example: 1 year, 2 months, 0 weeks and 3 days give 31,536,000
                ' + 5,184,000 + 259,200 = 36,979,200 seconds before the hh:mm:ss part is added.
                ' With Option Strict Off each label text is converted to Double implicitly, so an
                ' empty text would throw.
                dblSeconds = lblYears.Text * 365 * 24 * 60 * 60 + lblMonths.Text * 30 * 24 * 60 * 60 + lblWeeks.Text * 7 * 24 * 60 * 60 + lblDays.Text * 24 * 60 * 60
                dblSeconds += caculate1.hhmmssinseconds(lblHhmmss.Text)
                'tag Monat jahr in Sekunden
                lblYears.Text = "0"
                lblMonths.Text = "0"
                lblWeeks.Text = "0"
                lblDays.Text = "0"
                'Löschen der Box

            End If

        End If

        ' If the active control is neither a time field nor the decimal field, dblSeconds keeps
        ' its previous value.
        If aControl.Name = "lblInputDecimal" Then
            '------ Dezimaltwert wird Datenerfassung ------

            If caculate1.Decimalpointcontrol(lblInputDecimal.Text) = False Then
                '----- Überprüfung die Eingabe Felder ob  es gibt zwei oder mehr Kommas Dann wird als Falsch  ------
                MsgBox("Dies sind zu viele Kommas !", MsgBoxStyle.Critical, "Warnung")
                Exit Sub

            Else
                dblSeconds = caculate1.caculateseconds2(aControl, strUniton)
                '------ Zweit Datenerfassung mit Komma / umwandlung in Sekunden ------
            End If

        End If

        ' With Option Strict Off the integer 0 becomes the text "0".
        aControl.Text = 0
        lblHhmmss.Text = "00:00:00"
        ' Löschen der Box

        ' The pending operator takes the current entry into the running total, as in btnSum_Click.
        ' With none pending, at the start or after =, the entry starts the total.
        If strOperator = "Plus" Then
            dblSeconds1 = dblSeconds1 + dblSeconds
        ElseIf strOperator = "Minus" Then
            dblSeconds1 = dblSeconds1 - dblSeconds
        Else
            dblSeconds1 = dblSeconds
        End If

        If Index = 1 Then '------ Hier wird Plus + aufgrufen  -------

            strOperator = "Plus"

        Else '------ Hier wird Minus - aufgrufen ------

            strOperator = "Minus"

        End If

    End Sub

    Private Sub btnSum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSum.Click
        Dim aControl As Control

        caculate1.controlControl(aControl) '------ Controlobjekt festlegen  ------

        If aControl.Name = "lblYears" Or aControl.Name = "lblMonths" Or aControl.Name = "lblWeeks" Or aControl.Name = "lblDays" Or aControl.Name = "lblHhmmss" Then
            '------ Die Datenerfassung aus den verschiedenen Zeitabschnitten  ------

            If caculate1.IsTime(lblHhmmss.Text) = False Then
                '----- Überprüfung die Eingabe Felder ob Zeit oder letzzahl wie 343:12:33 wird als keine Zeit  ------
                MsgBox("Dies ist keine Uhrzeit !", MsgBoxStyle.Critical, "Warnung")
                Exit Sub

            Else

                ' Same factors as in btnoperat_Click and btntab_Click. All three places must stay
                ' equal or sums and conversions disagree.
                dblSeconds = lblYears.Text * 365 * 24 * 60 * 60 + lblMonths.Text * 30 * 24 * 60 * 60 + lblWeeks.Text * 7 * 24 * 60 * 60 + lblDays.Text * 24 * 60 * 60
                dblSeconds += caculate1.hhmmssinseconds(lblHhmmss.Text)
                'tag Monat jahr in Sekunden


            End If

        End If

        If aControl.Name = "lblInputDecimal" Then
            '------ Dezimaltwert wird Datenerfassung ------

            If caculate1.Decimalpointcontrol(lblInputDecimal.Text) = False Then
                '----- Überprüfung die Eingabe Felder ob  es gibt zwei oder mehr Kommas Dann wird als Falsch  ------
                MsgBox("Dies sind zu viele Kommas !", MsgBoxStyle.Critical, "Warnung")
                Exit Sub

            Else
                dblSeconds = caculate1.caculateseconds2(aControl, strUniton)
                '------ Zweit Datenerfassung mit Komma / umwandlung in Sekunden ------
            End If

        End If

        If strOperator = "Plus" Then

            dblSeconds1 = dblSeconds1 + dblSeconds

        ElseIf strOperator = "Minus" Then

            dblSeconds1 = dblSeconds1 - dblSeconds

        End If

        ' A negative total is not converted into the fields. dblSeconds1 keeps the negative value
        ' until btnclearext_Click sets it to zero.
        If dblSeconds1 < 0 Then '-----  wenn die Ergebnis kleiner als Null ist , dann .......  -------

            aControl.Text = "Negative Zeit" '-----  Anzeige als Negative Zeit -------
            'true / false Freigabe und sperrung der Tasten
            caculate1.Keylock(True, True, True, True, True, True, True) 'Tasten sperrung bis die C taste gedrückt wird

        Else

            ' Clearing the operator lets the next + or - continue from the shown result, which
            ' btnoperat_Click then takes as the start of the total.
            strOperator = ""
            'hier werden die Sekunden wieder in  Tage Monat jahr umgewandelt
            blnDisplaychange = True
            Select Case strUniton '------ Nur der Zeitwert wird angezeigt die nicht angeklickt wurde  -------

                Case "mm"
                    lblInputDecimal.Text = caculate1.caculateMinute(dblSeconds1, strUniton, blnDisplaychange) '------ Die Funktion gibt den Ausgabe wert zurück ------

                Case "hh"
                    lblInputDecimal.Text = caculate1.caculateHours(dblSeconds1, strUniton)

                Case "DD"
                    lblInputDecimal.Text = caculate1.caculateDays(dblSeconds1, strUniton)

                Case "WW"
                    lblInputDecimal.Text = caculate1.caculateWeeks(dblSeconds1, strUniton)

                Case "MM"
                    lblInputDecimal.Text = caculate1.caculateMonth(dblSeconds1, strUniton)

                Case "YY"
                    lblInputDecimal.Text = caculate1.caculateYears(dblSeconds1, strUniton)

                Case "ss"

                    lblInputDecimal.Text = caculate1.caculateseconds(dblSeconds1, strUniton, blnDisplaychange) '------ Die Funktion gibt den Ausgabe wert zurück ------

            End Select

            blnDisplaychange = False
            ' Unlike btnUnit_Click, the total is passed here without rounding.
            caculate1.caculateHHmmss(dblSeconds1)
            '------ Anzeige Sekunden Minuten Stunde von der Zeit bei die Zeit Tabb  ------

        End If


    End Sub

    Private Sub btntab_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTab.Click
        Dim aControl As Control

        caculate1.controlControl(aControl) '------ Controlobjekt festlegen  ------

        ' The BackColor is the only record of which field takes input, and the field painted
        ' SystemColors.Window is the active one. Tab moves it through decimal, years, months,
        ' weeks, days, hh:mm:ss and back to decimal. frmMain_KeyDown reads the same colors, so
        ' every color change here also changes the input state.
        If System.Drawing.ColorTranslator.ToOle(lblInputDecimal.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            '------- Wenn die Fläche Farbe Einheit nicht halb gefärbt ist Dann  --------

            lblInputDecimal.BackColor = System.Drawing.SystemColors.Control
            lblYears.BackColor = System.Drawing.SystemColors.Window
            lblUnit.BackColor = System.Drawing.SystemColors.Control
            lblASecond.BackColor = System.Drawing.SystemColors.Control
            lblAminute.BackColor = System.Drawing.SystemColors.Control
            lblAhour.BackColor = System.Drawing.SystemColors.Control
            lblAday.BackColor = System.Drawing.SystemColors.Control
            lblAweek.BackColor = System.Drawing.SystemColors.Control
            lblAmonth.BackColor = System.Drawing.SystemColors.Control
            lblAyear.BackColor = System.Drawing.SystemColors.Control
            caculate1.Keylock(True, False, False, True, False, True, False) 'true / false Freigabe und sperrung der Tasten
            ' Set around the call so btnUnit_Click only recomputes hh:mm:ss from the decimal value
            ' and does not move on to the next unit.
            blnDisplaychange = True
            btnUnit_Click(btnUnit, New System.EventArgs())
            blnDisplaychange = False

        ElseIf System.Drawing.ColorTranslator.ToOle(lblYears.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            '------- Wenn die Fläche Farbe Jahr halb gefärbt ist Dann  -------

            lblYears.BackColor = System.Drawing.SystemColors.Control
            lblMonths.BackColor = System.Drawing.SystemColors.Window
            caculate1.Keylock(True, False, False, True, False, True, False) 'true / false Freigabe und sperrung der Tasten

        ElseIf System.Drawing.ColorTranslator.ToOle(lblMonths.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then

            '------- Wenn die Fläche Farbe bis zum Jahr gefärbt ist Dann  -------

            lblMonths.BackColor = System.Drawing.SystemColors.Control
            lblWeeks.BackColor = System.Drawing.SystemColors.Window
            caculate1.Keylock(True, False, False, True, False, True, False) 'true / false Freigabe und sperrung der Tasten

        ElseIf System.Drawing.ColorTranslator.ToOle(lblWeeks.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then

            '------- Wenn die Fläche Farbe bis zur Woche gefärbt ist Dann  -------

            lblWeeks.BackColor = System.Drawing.SystemColors.Control
            lblDays.BackColor = System.Drawing.SystemColors.Window
            caculate1.Keylock(True, False, False, True, False, True, False) 'true / false Freigabe und sperrung der Tasten

        ElseIf System.Drawing.ColorTranslator.ToOle(lblDays.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then

            '------- Wenn die Fläche Farbe bis zum Tag gefärbt ist Dann  -------

            lblDays.BackColor = System.Drawing.SystemColors.Control
            lblHhmmss.BackColor = System.Drawing.SystemColors.Window
            caculate1.Keylock(True, False, False, False, False, True, False) 'true / false Freigabe und sperrung der Tasten

        ElseIf System.Drawing.ColorTranslator.ToOle(lblHhmmss.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then

            '------- Wenn die Fläche Farbe bis es gefärbt ist Dann  -------

            If caculate1.IsTime(lblHhmmss.Text) = False Then
                '----- Überprüfung die Eingabe Felder , Dann wird als  keine Zeit  angezeigt ------
                MsgBox("Dies ist keine Uhrzeit !", MsgBoxStyle.Critical, "Warnung")

            Else

                ' Only a valid hh:mm:ss moves on. On failure the field keeps the Window color and
                ' stays active.
                lblHhmmss.BackColor = System.Drawing.SystemColors.Control
                lblInputDecimal.BackColor = System.Drawing.SystemColors.Window
                ' Same factors as in btnoperat_Click and btnSum_Click. All three places must stay
                ' equal.
                dblSeconds = lblYears.Text * 365 * 24 * 60 * 60 + lblMonths.Text * 30 * 24 * 60 * 60 + lblWeeks.Text * 7 * 24 * 60 * 60 + lblDays.Text * 24 * 60 * 60
                dblSeconds += caculate1.hhmmssinseconds(lblHhmmss.Text)

                'tag Monat jahr in Sekunden
                lblASecond.BackColor = System.Drawing.SystemColors.Window
                lblAminute.BackColor = System.Drawing.SystemColors.Window
                lblAhour.BackColor = System.Drawing.SystemColors.Window
                lblAday.BackColor = System.Drawing.SystemColors.Window
                lblAweek.BackColor = System.Drawing.SystemColors.Window
                lblAmonth.BackColor = System.Drawing.SystemColors.Window
                lblAyear.BackColor = System.Drawing.SystemColors.Window
                ' The whole entry, from years down to seconds, is shown again as one decimal in
                ' the current unit.
                lblInputDecimal.Text = caculate1.caculateDecimal(dblSeconds, strUniton) '------ Siehe Beschreibung ------
                lblUnit.BackColor = System.Drawing.SystemColors.Window
                caculate1.Keylock(False, False, False, True, False, False, False) 'true / false Freigabe und sperrung der Tasten
            End If

        End If

    End Sub

    ''' <summary>
    ''' Activated fires every time the window regains focus, for example after the info dialog
    ''' closes. Only the first time, at the start, when no unit is set yet, does the unit go to
    ''' "ss" and the key locks to their start pattern; later the shown unit and locks stay.
    ''' </summary>
    Private Sub frmMain_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        If strUniton <> "" Then Exit Sub
        strUniton = "ss"
        caculate1.Keylock(False, False, False, True, False, True, False) 'true / false Freigabe und sperrung der Tasten

    End Sub

    Private Sub frmMain_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData carries the modifier bits above the key code, so integer division by &H10000
        ' leaves only them: Shift alone gives 1, Control 2, Alt 4. Pressing the Shift key itself
        ' yields Keys.ShiftKey with Shift = 1, which is what the colon shortcut below tests.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        '------------ Sicherheit sperre  ----------------

        If System.Drawing.ColorTranslator.ToOle(lblInputDecimal.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            '------- Wenn die Fläche Farbe Einheit nicht halb gefärbt ist Dann  --------

            If strUniton = "ss" Then
                caculate1.Keycodecontrol(KeyCode, Shift, True, True, True, False, True, False, True) 'true / false Freigabeund sperrung der Tasten
            Else
                caculate1.Keycodecontrol(KeyCode, Shift, True, True, True, False, True, True, True) 'true / false Freigabeund sperrung der Tasten
            End If

        End If

        If System.Drawing.ColorTranslator.ToOle(lblYears.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            caculate1.Keycodecontrol(KeyCode, Shift, True, True, True, False, True, False, True) 'true / false Freigabeund sperrung der Tasten
        End If

        If System.Drawing.ColorTranslator.ToOle(lblMonths.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            caculate1.Keycodecontrol(KeyCode, Shift, True, True, True, False, True, False, True) 'true / false Freigabeund sperrung der Tasten
        End If

        If System.Drawing.ColorTranslator.ToOle(lblWeeks.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            caculate1.Keycodecontrol(KeyCode, Shift, True, True, True, False, True, False, True) 'true / false Freigabeund sperrung der Tasten
        End If

        If System.Drawing.ColorTranslator.ToOle(lblDays.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            caculate1.Keycodecontrol(KeyCode, Shift, True, True, True, False, True, False, True) 'true / false Freigabeund sperrung der Tasten
        End If

        If System.Drawing.ColorTranslator.ToOle(lblHhmmss.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
            caculate1.Keycodecontrol(KeyCode, Shift, True, True, True, True, True, False, True) 'true / false Freigabeund sperrung der Tasten
        End If

        '---------- Keytaste aus und Eingabe Buttonaufruf  --------------

        If KeyCode >= Keys.NumPad0 And KeyCode <= Keys.NumPad9 Then
            btnLetter(KeyCode - Keys.NumPad0).Focus()
            btnletter_Click(btnLetter(KeyCode - Keys.NumPad0), New System.EventArgs()) 'Keyboad Zahlen (letterbutton)

        End If

        If KeyCode >= Keys.D0 And KeyCode <= Keys.D9 Then
            btnLetter(KeyCode - Keys.D0).Focus()
            btnletter_Click(btnLetter(KeyCode - Keys.D0), New System.EventArgs()) 'Keyboad Zahlen (letterbutton)
        End If

        If KeyCode = Keys.Escape Then '------ Esc ------
            btnclearext_Click(btnClearext, New System.EventArgs())

        End If

        If KeyCode = Keys.F2 Then '------ F2 ------
            btnUnit_Click(btnUnit, New System.EventArgs())

        End If

        If KeyCode = Keys.Decimal Or KeyCode = Keys.Oemcomma Then '------ . , ------
            btnDecimalpoint_Click(btnDecimalpoint, New System.EventArgs())

        End If

        If KeyCode = Keys.Delete Then '------ Entf ------
            btnclear_Click(btnClear, New System.EventArgs())

        End If

        If KeyCode = Keys.Back Then '------ Back ------
            btnBack_Click(btnBack, New System.EventArgs())

        End If

        If KeyCode = Keys.Add Then '------ ' + ------
            btnoperat_Click(btnOperat(1), New System.EventArgs())

        End If

        If KeyCode = Keys.Subtract Then '------ ' - ------
            btnoperat_Click(btnOperat(2), New System.EventArgs())

        End If

        If KeyCode = Keys.Separator Then '------ '= ------
            btnSum_Click(btnSum, New System.EventArgs())

        End If

        If KeyCode = Keys.Tab Then '------ Tab ------
            btntab_Click(btnTab, New System.EventArgs())
        End If

        ' This fires on pressing the Shift key alone. Shift held with another key reports that
        ' other key's code instead.
        If KeyCode = Keys.ShiftKey And Shift = 1 Then '------ Sind zwei markiert : punkt ------
            btnDoublepoint_Click(btnDoublepoint, New System.EventArgs())

        End If

        If KeyCode = Keys.F1 Then '----F1 HTML Hilfe--
            help1.HTMLHelp_ShowTopic("")

        End If

    End Sub

    Private Sub frmMain_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        caculate1 = Nothing
        help1 = Nothing
    End Sub

    Public Sub mnueditcopy_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnueditcopy.Popup
        mnueditcopy_Click(eventSender, eventArgs)
    End Sub
    Public Sub mnueditcopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnueditcopy.Click
        Dim aControlField As Control

        caculate1.controlControl(aControlField) '------ Controlobjekt festlegen  ------
        ' The second argument keeps the text on the clipboard after the application exits.
        Clipboard.SetDataObject(aControlField.Text, True)


    End Sub
    Public Sub mnueditpaste_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnueditpaste.Popup
        mnueditpaste_Click(eventSender, eventArgs)
    End Sub
    Public Sub mnueditpaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnueditpaste.Click
        Dim aControlField As Control

        Dim dObj As IDataObject = Clipboard.GetDataObject
        caculate1.controlControl(aControlField) '------ Controlobjekt festlegen  ------

        ' Pasted text replaces the field only if it passes IsTime for hh:mm:ss or IsNumeric for
        ' the other fields. Otherwise the field is left unchanged.
        If aControlField.Name = "lblHhmmss" Then
            If caculate1.IsTime(CStr(dObj.GetData(DataFormats.Text))) = True Then
                aControlField.Text = CStr(dObj.GetData(DataFormats.Text))
            End If

        Else

            If IsNumeric(CStr(dObj.GetData(DataFormats.Text))) = True Then
                aControlField.Text = CStr(dObj.GetData(DataFormats.Text))
            End If

        End If

    End Sub
    Public Sub mnuhelphelp_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhelphelp.Popup
        mnuhelphelp_Click(eventSender, eventArgs)
    End Sub
    Public Sub mnuhelphelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhelphelp.Click
        help1.HTMLHelp_ShowTopic("") 'Namespace help wurde erstellt um die Funktion HTMLHelp_ShowTopic am Stack zu registrieren

    End Sub
    Public Sub mnuinfo_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuinfo.Popup
        mnuinfo_Click(eventSender, eventArgs)
    End Sub
    Public Sub mnuinfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuinfo.Click
        frminfo.DefInstance.ShowDialog()
    End Sub
End Class

' Converts a duration held in seconds to and from seconds, minutes, hours, days, weeks, 30-day
' months and 365-day years, and drives the calculator form that shows it. Each caculate*
' conversion writes a unit code ("ss", "mm", "hh", "DD", "WW", "MM", "YY") back through its ByRef
' strUniton and calls Displaylock to show the matching unit label. caculateDecimal and
' caculateseconds2 use the same codes to convert between a unit and seconds. Keylock and
' Keycodecontrol gate the on-screen buttons and the keyboard. The remaining members validate and
' parse "hh:mm:ss" and comma input and find the active field.
Option Strict Off
Option Explicit On
Friend Class caculate
	
	
''' <summary>
''' Math.Round with no mode rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
''' </summary>
Function caculateseconds(ByRef dbltime As Double, ByRef strUniton As String, ByRef blnDisplaychange As Boolean) As Double
Dim SeconndTime As Double

	SeconndTime = dbltime
	SeconndTime = System.Math.Round(SeconndTime, 0)
	
	strUniton = "ss"
	
	
	If Not blnDisplaychange Then
		' Of the buttons, this disables only the double-point and decimal-point ones, because
		' positions four and six are True.
		Keylock(False, False, False, True, False, True, False)
	End If
	Displaylock(strUniton)
	
	caculateseconds = SeconndTime

End Function


''' <summary>
''' Divides by 60 with no rounding, so 90 seconds gives 1.5.
''' </summary>
Function caculateMinute(ByRef dbltime As Double, ByRef strUniton As String, ByRef blnDisplaychange As Boolean) As Double
Dim SeconndTime As Double

	SeconndTime = dbltime / 60
	
	strUniton = "mm"
	
	If Not blnDisplaychange Then
		' Unlike the seconds case, only the double-point button is disabled and the decimal point
		' stays usable.
		Keylock(False, False, False, True, False, False, False)
	End If
	Displaylock(strUniton)
	caculateMinute = SeconndTime

End Function

''' <summary>
''' This conversion and the ones below leave the button state alone because they never call Keylock.
''' </summary>
Function caculateHours(ByRef dbltime As Double, ByRef strUniton As String) As Double
Dim SeconndTime As Double

	SeconndTime = dbltime / (60 * 60)
	
	strUniton = "hh"
	Displaylock(strUniton)
	
	caculateHours = SeconndTime

End Function

Function caculateDays(ByRef dbltime As Double, ByRef strUniton As String) As Double
Dim SeconndTime As Double

	SeconndTime = dbltime / (60 * 60 * 24)
	
	strUniton = "DD"
	Displaylock(strUniton)
	caculateDays = SeconndTime

End Function

Function caculateWeeks(ByRef dbltime As Double, ByRef strUniton As String) As Double
Dim SeconndTime As Double

	SeconndTime = dbltime / (60 * 60 * 24 * 7)
	
	strUniton = "WW"
	Displaylock(strUniton)
	
	caculateWeeks = SeconndTime

End Function

''' <summary>
''' A month is fixed at 30 days, which is 2,592,000 seconds.
''' </summary>
Function caculateMonth(ByRef dbltime As Double, ByRef strUniton As String) As Double
Dim SeconndTime As Double
	
	SeconndTime = dbltime / (60 * 60 * 24 * 30)
	
	strUniton = "MM"
	Displaylock(strUniton)
	
	caculateMonth = SeconndTime

End Function

''' <summary>
''' A year is fixed at 365 days, which is 31,536,000 seconds.
''' </summary>
Function caculateYears(ByRef dbltime As Double, ByRef strUniton As String) As Double
Dim SeconndTime As Double
	
	
	SeconndTime = dbltime / (60 * 60 * 24 * 365)
	
	strUniton = "YY"
	Displaylock(strUniton)
	
	caculateYears = SeconndTime

End Function

''' <summary>
''' A unit code that matches no Case leaves the result at its default of 0. For example, 7200 with
''' "hh" gives 2.
''' </summary>
Function caculateDecimal(ByRef dblSeconds As Double, ByRef strUniton As String) As Double
	
	Select Case strUniton
			
		Case "ss"
			caculateDecimal = dblSeconds
		Case "mm"
			caculateDecimal = dblSeconds / 60
		Case "hh"
			caculateDecimal = dblSeconds / 60 / 60
		Case "DD"
			caculateDecimal = dblSeconds / 60 / 60 / 24
		Case "WW"
			caculateDecimal = dblSeconds / 60 / 60 / 24 / 7
		Case "MM"
			caculateDecimal = dblSeconds / 60 / 60 / 24 / 30
		Case "YY"
			caculateDecimal = dblSeconds / 60 / 60 / 24 / 365
	End Select
	
End Function

''' <summary>
''' The reverse of caculateDecimal. Because Option Strict is Off, the control's Text is implicitly
''' converted to Double, so non-numeric text throws. For example, "1.5" with "hh" gives 5400. An
''' unknown code returns 0.
''' </summary>
Function caculateseconds2(ByRef coninputfield As System.Windows.Forms.Control, ByRef strUniton As String) As Double
Dim SeconndTime As Double

	Select Case strUniton
		
		Case "ss"
			SeconndTime = coninputfield.Text
			caculateseconds2 = System.Math.Round(SeconndTime, 0)
			
		Case "mm"
			SeconndTime = coninputfield.Text
			caculateseconds2 = System.Math.Round(SeconndTime * 60, 0)
			
		Case "hh"
			SeconndTime = coninputfield.Text
			caculateseconds2 = System.Math.Round(SeconndTime * 60 * 60, 0)
			
		Case "DD"
			SeconndTime = coninputfield.Text
			caculateseconds2 = System.Math.Round(SeconndTime * 24 * 60 * 60, 0)
			
		Case "WW"
			SeconndTime = coninputfield.Text
			caculateseconds2 = System.Math.Round(SeconndTime * 7 * 24 * 60 * 60, 0)
			
		Case "MM"
			SeconndTime = coninputfield.Text
			caculateseconds2 = System.Math.Round(SeconndTime * 30 * 24 * 60 * 60, 0)
			
		Case "YY"
			SeconndTime = coninputfield.Text
			caculateseconds2 = System.Math.Round(SeconndTime * 365 * 24 * 60 * 60, 0)
			
	End Select

End Function

''' <summary>
''' Splits the seconds greedily from the largest unit down to the smallest. For example, 90061 gives
''' 0 years, 0 months, 0 weeks and 1 day, leaving 3661. That becomes 1 hour, then 1 minute, then 1
''' second, so the display shows "01:01:01" with 1 day.
''' </summary>
Sub caculateHHmmss(ByRef dbltime As Double)
Dim Seconds As Double
Dim HDays As Double
Dim Hours As Double
Dim Minutes As Double
Dim Weeks As Double
Dim Years As Double
Dim Months As Double
Dim Alles As Double


	' These are reset because each early GoTo skips the remaining units, which must then display
	' as 0.
	Hours = 0
	Minutes = 0
	Seconds = 0
	
	Years = Fix(dbltime / (60 * 60 * 24 * 365))
	Alles = dbltime - (Years * (60 * 60 * 24 * 365))
	
	If Alles = 0 Then GoTo Ausgabe
	
	Months = Fix(Alles / (60 * 60 * 24 * 30))
	Alles = Alles - (Months * (60 * 60 * 24 * 30))
	
	If Alles = 0 Then
		GoTo Ausgabe
	End If
	
	Weeks = Fix(Alles / (60 * 60 * 24 * 7))
	Alles = Alles - (Weeks * (60 * 60 * 24 * 7))
	
	If Alles = 0 Then
		GoTo Ausgabe
	End If
	
	HDays = Fix(Alles / (60 * 60 * 24))
	Alles = Alles - (HDays * (60 * 60 * 24))
	
	If Alles = 0 Then GoTo Ausgabe
	
	Hours = Fix(Alles / 3600)
	Alles = Alles - (Hours * 3600)
	
	If Alles = 0 Then GoTo Ausgabe
	
	Minutes = Fix(Alles / 60)
	
	Alles = Alles - (Minutes * 60)
	
	If Alles = 0 Then GoTo Ausgabe
	
	' If the input was not a whole number, the leftover is fractional. For example, 0.5 prints as
	' "0.5" and is not padded.
	Seconds = Alles
	
	
Ausgabe: 
	Dim sHours As String
	Dim sMinutes As String
	Dim sSeconds As String
	
	' Padding applies only when the text is one character long, so 5 becomes "05" and 12 stays
	' "12".
	If Len(CStr(Hours)) = 1 Then
		sHours = "0" & CStr(Hours)
	Else
		sHours = CStr(Hours)
	End If
	
	
	If Len(CStr(Minutes)) = 1 Then
		
		sMinutes = "0" & CStr(Minutes)
	Else
		sMinutes = CStr(Minutes)
	End If
	
	If Len(CStr(Seconds)) = 1 Then
		sSeconds = "0" & CStr(Seconds)
	Else
		sSeconds = CStr(Seconds)
	End If
	
	
	frmMain.DefInstance.lblDays.Text = CStr(HDays)
	frmMain.DefInstance.lblWeeks.Text = CStr(Weeks)
	frmMain.DefInstance.lblMonths.Text = CStr(Months)
	frmMain.DefInstance.lblYears.Text = CStr(Years)
	frmMain.DefInstance.lblHhmmss.Text = sHours & ":" & sMinutes & ":" & sSeconds
	
	
	
End Sub

'the field will active after caculate the time 2 sub for setting up the acitve Textfield
Sub Displaylock(ByRef strUniton As String)
	' All seven unit labels are hidden first, so afterwards exactly one is visible, or none if the
	' code is unknown.
	frmMain.DefInstance.lblAyear.Visible = False
	frmMain.DefInstance.lblAmonth.Visible = False
	frmMain.DefInstance.lblAweek.Visible = False
	frmMain.DefInstance.lblAday.Visible = False
	frmMain.DefInstance.lblAhour.Visible = False
	frmMain.DefInstance.lblAminute.Visible = False
	frmMain.DefInstance.lblASecond.Visible = False
	Select Case strUniton
		Case "ss"
			frmMain.DefInstance.lblASecond.Visible = True
		Case "mm"
			frmMain.DefInstance.lblAminute.Visible = True
		Case "hh"
			frmMain.DefInstance.lblAhour.Visible = True
		Case "DD"
			frmMain.DefInstance.lblAday.Visible = True
		Case "WW"
			frmMain.DefInstance.lblAweek.Visible = True
		Case "MM"
			frmMain.DefInstance.lblAmonth.Visible = True
		Case "YY"
			frmMain.DefInstance.lblAyear.Visible = True
	End Select
End Sub

Function IsTime(ByRef strtime As String) As Boolean
	
	IsTime = True
	' The string must be eight characters. Characters 3 and 6 are never inspected, so any
	' separator passes.
	If Len(strtime) <> 8 Then
		IsTime = False
	ElseIf Not IsNumeric(Mid(strtime, 1, 2)) Or Not IsNumeric(Mid(strtime, 4, 2)) Or Not IsNumeric(Mid(strtime, 7, 2)) Then
		IsTime = False
	ElseIf Mid(strtime, 1, 2) > 23 Or Mid(strtime, 4, 2) > 59 Or Mid(strtime, 7, 2) > 59 Then
		IsTime = False
	End If
	
	
End Function


''' <summary>
''' Every button is enabled first and then each group flagged True is disabled, so each call fully
''' defines the state regardless of the previous call.
''' </summary>
Sub Keylock(ByRef sUnit As Boolean, ByRef sLetter As Boolean, ByRef scaculate As Boolean, ByRef sdoublepoint As Boolean, ByRef sclear As Boolean, ByRef blnSDecimalpoint As Boolean, ByRef stab As Boolean)
	Dim i As Short
	
	frmMain.DefInstance.btnUnit.Enabled = True
	For i = 0 To 9
		frmMain.DefInstance.btnLetter(i).Enabled = True
	Next 
	
	
	frmMain.DefInstance.btnOperat(1).Enabled = True
	frmMain.DefInstance.btnOperat(2).Enabled = True
	frmMain.DefInstance.btnSum.Enabled = True
	
	
	frmMain.DefInstance.btnDoublepoint.Enabled = True
	frmMain.DefInstance.btnClear.Enabled = True
	
	frmMain.DefInstance.btnDecimalpoint.Enabled = True
	
	frmMain.DefInstance.btnTab.Enabled = True
	
	
	'Az eingabe sperren
	If sUnit = True Then frmMain.DefInstance.btnUnit.Enabled = False
	
	If sLetter = True Then
		For i = 0 To 9
			frmMain.DefInstance.btnLetter(i).Enabled = False
		Next 
	End If
	If scaculate = True Then
		frmMain.DefInstance.btnOperat(1).Enabled = False
		frmMain.DefInstance.btnOperat(2).Enabled = False
		frmMain.DefInstance.btnSum.Enabled = False
	End If
	
	
	'doublepoint sperren
	If sdoublepoint = True Then frmMain.DefInstance.btnDoublepoint.Enabled = False
	'clear sperren
	If sclear = True Then frmMain.DefInstance.btnClear.Enabled = False
	
	If blnSDecimalpoint = True Then frmMain.DefInstance.btnDecimalpoint.Enabled = False
	
	If stab = True Then frmMain.DefInstance.btnTab.Enabled = False
	
End Sub

''' <summary>
''' KeyCode is ByRef. Setting it to Keys.None swallows the key when its flag is False.
''' </summary>
Sub Keycodecontrol(ByRef KeyCode As Short, ByRef Shift As Short, ByRef sUnit As Boolean, ByRef sLetter As Boolean, ByRef scaculate As Boolean, ByRef sdoublepoint As Boolean, ByRef sclear As Boolean, ByRef blnSDecimalpoint As Boolean, ByRef stab As Boolean)
	
	' The sense of the flags here is the reverse of Keylock: True allows the key and False blocks
	' it.
	If KeyCode >= Keys.NumPad0 And KeyCode <= Keys.NumPad9 And sLetter = False Then KeyCode = Keys.None
	If KeyCode >= Keys.D0 And KeyCode <= Keys.D9 And sLetter = False Then KeyCode = Keys.None
	If (KeyCode = Keys.Decimal Or KeyCode = Keys.Oemcomma) And blnSDecimalpoint = False Then KeyCode = Keys.None
	' When Shift equals 1, the Shift key itself is blocked unless sdoublepoint is True.
	If KeyCode = Keys.ShiftKey And Shift = 1 And sdoublepoint = False Then KeyCode = Keys.None
	If KeyCode = Keys.Add And scaculate = False Then KeyCode = Keys.None
	If KeyCode = Keys.Subtract And scaculate = False Then KeyCode = Keys.None
	If KeyCode = Keys.Tab And stab = False Then KeyCode = Keys.None
	
	
	
End Sub

''' <summary>
''' The fields are checked in a fixed order and the first one with the system window background
''' wins. If none matches, coninputfield is left unchanged.
''' </summary>
Sub controlControl(ByRef coninputfield As System.Windows.Forms.Control)
	
	'get the activ field
	'The textfield is active when it has the background color of a textfield
	If System.Drawing.ColorTranslator.ToOle(frmMain.DefInstance.lblInputDecimal.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then
		coninputfield = frmMain.DefInstance.lblInputDecimal
	ElseIf System.Drawing.ColorTranslator.ToOle(frmMain.DefInstance.lblYears.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then 
		coninputfield = frmMain.DefInstance.lblYears
	ElseIf System.Drawing.ColorTranslator.ToOle(frmMain.DefInstance.lblMonths.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then 
		coninputfield = frmMain.DefInstance.lblMonths
	ElseIf System.Drawing.ColorTranslator.ToOle(frmMain.DefInstance.lblWeeks.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then 
		coninputfield = frmMain.DefInstance.lblWeeks
	ElseIf System.Drawing.ColorTranslator.ToOle(frmMain.DefInstance.lblDays.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then 
		coninputfield = frmMain.DefInstance.lblDays
	ElseIf System.Drawing.ColorTranslator.ToOle(frmMain.DefInstance.lblHhmmss.BackColor) = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.Window) Then 
		coninputfield = frmMain.DefInstance.lblHhmmss
	End If

End Sub
''' <summary>
''' Reads digits at positions 1–2, 4–5 and the last two, so the input is expected in the
''' eight-character form that IsTime accepts. For example, "01:02:03" gives 3723.
''' </summary>
Function hhmmssinseconds(ByRef Zeit As String) As Double
Dim Stunde As Double
Dim Minute As Double
Dim Sekunde As Double

	Stunde = CDbl(Left(Zeit, 2))
	Minute = CDbl(Mid(Zeit, 4, 2))
	Sekunde = CDbl(Right(Zeit, 2))
	hhmmssinseconds = Stunde * 60 * 60 + Minute * 60 + Sekunde
End Function


Function Decimalpointcontrol(ByRef Zeit As String) As Boolean
Dim firstComma As Integer
Dim secondComma As Integer
Dim erg As Boolean
erg = True

'The decimalfield is unique
firstComma = InStr(1, Zeit, ",", CompareMethod.Binary)
' With no comma, firstComma is 0, so the second search starts at 1 and also finds nothing, and the
' result is True. With "1,2,3", firstComma is 2 and secondComma is 4, so the result is False.
secondComma = InStr(firstComma + 1, Zeit, ",", CompareMethod.Binary)
If secondComma <> 0 Then erg = False
Decimalpointcontrol = erg
End Function
End Class

''' <summary>The rules of caculate that the jobs rest on.</summary>
Public Class CaculateTests
	''' <summary>
	''' One caculate instance serves every test; its results land in the window's labels, so those
	''' tests run their steps through Run on the window's thread.
	''' </summary>
	Private ReadOnly rules As New caculate

	<Theory>
	<InlineData("23:59:59", True)>
	<InlineData("1:02:03", False)>
	<InlineData("1a:00:00", False)>
	<InlineData("00:x0:00", False)>
	<InlineData("00:00:0y", False)>
	<InlineData("24:00:00", False)>
	<InlineData("00:60:00", False)>
	<InlineData("00:00:60", False)>
	Public Sub IsTime_WantsHhmmssWithinADay(ByVal time As String, ByVal expected As Boolean)
		' Each part must be two digits, hours below 24 and minutes and seconds below 60; a
		' one-digit hour or any letter fails.
		Assert.Equal(expected, rules.IsTime(time))
	End Sub

	<Theory>
	<InlineData("15", True)>
	<InlineData("1,5", True)>
	<InlineData("1,5,0", False)>
	Public Sub Decimalpointcontrol_RefusesOnlyASecondComma(ByVal text As String, ByVal expected As Boolean)
		' Text with no comma or one comma passes; only a second comma is refused.
		Assert.Equal(expected, rules.Decimalpointcontrol(text))
	End Sub

	''' <summary>
	''' Worked case: 37598706 less a 31536000 s year leaves 6062706, less two 2592000 s months
	''' leaves 878706, less a 604800 s week leaves 273906, less three 86400 s days leaves 14706,
	''' which is 04:05:06.
	''' </summary>
	<Theory>
	<InlineData(37598706, "1", "2", "1", "3", "04:05:06")>
	<InlineData(31536000, "1", "0", "0", "0", "00:00:00")>
	<InlineData(36000, "0", "0", "0", "0", "10:00:00")>
	Public Sub CaculateHHmmss_SplitsLargestPartFirst(ByVal seconds As Double, ByVal years As String, ByVal months As String, ByVal weeks As String, ByVal days As String, ByVal hhmmss As String)
		Run(Sub()
			rules.caculateHHmmss(seconds)
			Assert.Equal({years, months, weeks, days, hhmmss}, {Window.lblYears.Text, Window.lblMonths.Text, Window.lblWeeks.Text, Window.lblDays.Text, Window.lblHhmmss.Text})
		End Sub)
	End Sub

	''' <summary>
	''' Each case is 1,5 of the unit in seconds, read under the de-DE culture that Gui sets; Mm
	''' differs from MM only in case and gives 0 both ways.
	''' </summary>
	<Theory>
	<InlineData("ss", 1.5)>
	<InlineData("mm", 90)>
	<InlineData("hh", 5400)>
	<InlineData("DD", 129600)>
	<InlineData("WW", 907200)>
	<InlineData("MM", 3888000)>
	<InlineData("YY", 47304000)>
	<InlineData("Mm", 0)>
	Public Sub UnitCodes_ConvertBothWaysAndUnknownOnesGiveZero(ByVal unit As String, ByVal seconds As Double)
		Run(Sub()
			Dim field As New Label With {.Text = "1,5"}
			' caculateseconds2 returns a rounded count, so 1,5 seconds gives 2, while
			' caculateDecimal turns the seconds back into 1.5 of the unit.
			Assert.Equal(Math.Round(seconds), rules.caculateseconds2(field, unit))
			Assert.Equal(If(seconds = 0, 0, 1.5), rules.caculateDecimal(seconds, unit), 9)
		End Sub)
	End Sub

	<Fact>
	Public Sub Caculateseconds2_ThrowsOnTextThatIsNoNumber()
		Assert.Throws(Of InvalidCastException)(Sub() rules.caculateseconds2(New Label With {.Text = "vier"}, "ss"))
	End Sub

	<Fact>
	Public Sub Displaylock_ShowsOnlyTheMarkerOfAKnownUnit()
		Run(Sub()
			rules.Displaylock("WW")
			Dim markers() As Label = {Window.lblASecond, Window.lblAminute, Window.lblAhour, Window.lblAday, Window.lblAweek, Window.lblAmonth, Window.lblAyear}
			' Markers run from seconds to years, so WW leaves only the week marker shown, and an
			' unknown code hides every marker.
			Assert.Equal({False, False, False, False, True, False, False}, Array.ConvertAll(markers, Function(marker) marker.Visible))
			rules.Displaylock("xx")
			Assert.DoesNotContain(True, Array.ConvertAll(markers, Function(marker) marker.Visible))
		End Sub)
	End Sub

	<Fact>
	Public Sub Keylock_EachTrueFlagLocksItsButtonsAlone()
		Run(Sub()
			Dim groups()() As Button = {
				New Button() {Window.btnUnit},
				New Button() {Window.btnLetter(0), Window.btnLetter(9)},
				New Button() {Window.btnOperat(1), Window.btnOperat(2), Window.btnSum},
				New Button() {Window.btnDoublepoint},
				New Button() {Window.btnClear},
				New Button() {Window.btnDecimalpoint},
				New Button() {Window.btnTab}}
			' Each pass sets one flag true; that flag's group must be disabled and every other
			' group enabled.
			For flag As Integer = 0 To 6
				Dim f(6) As Boolean
				f(flag) = True
				rules.Keylock(f(0), f(1), f(2), f(3), f(4), f(5), f(6))
				For group As Integer = 0 To 6
					For Each button As Button In groups(group)
						Assert.Equal(group <> flag, button.Enabled)
					Next
				Next
			Next
		End Sub)
	End Sub

	<Theory>
	<InlineData(96, 0, 1)>
	<InlineData(57, 0, 1)>
	<InlineData(110, 0, 5)>
	<InlineData(188, 0, 5)>
	<InlineData(16, 1, 3)>
	<InlineData(107, 0, 2)>
	<InlineData(109, 0, 2)>
	<InlineData(9, 0, 6)>
	Public Sub Keycodecontrol_SwallowsAKeyWhoseFlagIsFalse(ByVal code As Short, ByVal shift As Short, ByVal flag As Integer)
		' With all flags true the code passes unchanged, and clearing the flag of its group makes
		' the method overwrite it with 0; the cases use the Keys values 96 and 57 for digits, 110
		' and 188 for comma, 16 with shift for colon, 107 and 109 for plus and minus, and 9 for
		' tab.
		Dim f() As Boolean = {True, True, True, True, True, True, True}
		Dim key As Short = code
		rules.Keycodecontrol(key, shift, f(0), f(1), f(2), f(3), f(4), f(5), f(6))
		Assert.Equal(code, key)
		f(flag) = False
		rules.Keycodecontrol(key, shift, f(0), f(1), f(2), f(3), f(4), f(5), f(6))
		Assert.Equal(0S, key)
	End Sub

	<Fact>
	Public Sub Keycodecontrol_KeepsTheShiftKeyWithoutShiftAndUnlistedKeys()
		' Code 16 without shift and F2 (113) stay unchanged even with every flag false.
		For Each pressed As Short() In {New Short() {16, 0}, New Short() {113, 0}}
			Dim key As Short = pressed(0)
			rules.Keycodecontrol(key, pressed(1), False, False, False, False, False, False, False)
			Assert.Equal(pressed(0), key)
		Next
	End Sub
End Class

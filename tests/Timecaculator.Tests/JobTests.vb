''' <summary>One test for each job of the window, driven by its own buttons, keys and menus.</summary>
Public Class JobTests

	<Fact>
	Public Sub Start_OpensAtSecondsWithTheKeypadUnlocked()
		' Gui returns the window once frmMain_Activated has unlocked the keypad at the start.
		Run(Sub()
			' The My.Forms instance and DefInstance must be the same window that Gui started.
			Assert.Same(Timecaculator.My.MyProject.Forms.frmMain, frmMain.DefInstance)
			Assert.Equal("Zeitrechner", Window.Text)
			Assert.True(Window.btnLetter(0).Enabled And Window.btnUnit.Enabled And Window.btnSum.Enabled And Window.btnTab.Enabled)
			Assert.False(Window.btnDoublepoint.Enabled Or Window.btnDecimalpoint.Enabled)
			' A later activation keeps the unit that is shown.
			Type("90")
			Window.btnUnit.PerformClick()
			' Activated is raised again by reflection; the next unit click still steps from
			' minutes to hours, so the activation did not reset the unit to seconds.
			GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window, New Object() {EventArgs.Empty})
			Window.btnUnit.PerformClick()
			Assert.True(Window.lblAhour.Visible)
			Assert.Equal("00:01:30", Window.lblHhmmss.Text)
		End Sub)
	End Sub

	<Fact>
	Public Sub Entry_PutsDigitsCommaAndColonIntoTheActiveField()
		Run(Sub()
			' Five tabs move from the decimal field through years, months, weeks and days to the
			' hh:mm:ss field.
			Press(Keys.Tab, Keys.Tab, Keys.Tab, Keys.Tab, Keys.Tab)
			Type("12")
			' Shift pressed alone, key code 16 with the Shift modifier, types the colon.
			Press(Keys.ShiftKey Or Keys.Shift)
			Assert.Equal("12:", Window.lblHhmmss.Text)
		End Sub)
		Run(Sub()
			Window.btnUnit.PerformClick()
			Type("1")
			' Once the unit is minutes the comma is accepted, and comma, number-pad and top-row
			' digit keys all reach the field.
			Press(Keys.Oemcomma, Keys.NumPad5, Keys.D0)
			Assert.Equal("1,50", Window.lblInputDecimal.Text)
		End Sub)
	End Sub

	<Fact>
	Public Sub Unit_ConvertsThroughEveryUnitAndBackToSeconds()
		Run(Sub()
			Type("90")
			Window.btnUnit.PerformClick()
			Assert.Equal("1,5", Window.lblInputDecimal.Text)
			Assert.True(Window.lblAminute.Visible)
			Assert.False(Window.lblASecond.Visible)
			Assert.Equal("00:01:30", Window.lblHhmmss.Text)
			' Six F2 presses step on to hours, days, weeks, months, years and then wrap to
			' seconds, and 90 comes back exactly.
			Press(Keys.F2, Keys.F2, Keys.F2, Keys.F2, Keys.F2, Keys.F2)
			Assert.Equal("90", Window.lblInputDecimal.Text)
			Assert.True(Window.lblASecond.Visible)
		End Sub)
	End Sub

	<Fact>
	Public Sub Tab_BringsTheTimeFieldsBackAsOneDecimal()
		Run(Sub()
			Window.btnTab.PerformClick()
			Type("1")
			Window.btnTab.PerformClick()
			Type("2")
			Press(Keys.Tab, Keys.Tab)
			Type("3")
			Window.btnTab.PerformClick()
			Type("04:05:06")
			Window.btnTab.PerformClick()
			' 1 year, 2 months, no weeks, 3 days and 04:05:06 give 31536000 + 5184000 + 259200 +
			' 14706 = 36993906 seconds.
			Assert.Equal("36993906", Window.lblInputDecimal.Text)
			Assert.Equal(System.Drawing.SystemColors.Window, Window.lblInputDecimal.BackColor)
		End Sub)
	End Sub

	<Fact>
	Public Sub Arithmetic_AddsARunningTotal()
		Run(Sub()
			Type("3600")
			Window.btnOperat(1).PerformClick()
			Type("1800")
			Window.btnSum.PerformClick()
			Assert.Equal("5400", Window.lblInputDecimal.Text)
			Assert.Equal("01:30:00", Window.lblHhmmss.Text)
			' The shown result goes on, and each sign applies to the entry after it.
			Window.btnOperat(1).PerformClick()
			Type("600")
			Window.btnOperat(2).PerformClick()
			Type("1000")
			Window.btnOperat(1).PerformClick()
			Type("100")
			Window.btnSum.PerformClick()
			' 5400 + 600 - 1000 + 100 = 5100.
			Assert.Equal("5100", Window.lblInputDecimal.Text)
		End Sub)
	End Sub

	<Fact>
	Public Sub Arithmetic_SumTakesAnEntryInHhmmss()
		Run(Sub()
			For tabs As Integer = 1 To 5
				Window.btnTab.PerformClick()
			Next
			Type("01:00:00")
			' Keys.Add acts as the plus button; 3600 + 1800 gives 5400 seconds.
			Press(Keys.Add)
			Type("00:30:00")
			Window.btnSum.PerformClick()
			Assert.Equal("5400", Window.lblInputDecimal.Text)
			Assert.Equal("01:30:00", Window.lblHhmmss.Text)
		End Sub)
	End Sub

	<Fact>
	Public Sub Arithmetic_NegativeTimeLocksTheKeypadUntilCE()
		Run(Sub()
			Type("5")
			Press(Keys.Subtract)
			Type("9")
			Window.btnSum.PerformClick()
			' 5 - 9 falls below zero, so the result shows this text and the keypad stays locked
			' until CE resets the entry to 0.
			Assert.Equal("Negative Zeit", Window.lblInputDecimal.Text)
			Assert.False(Window.btnLetter(1).Enabled Or Window.btnSum.Enabled Or Window.btnUnit.Enabled)
			Window.btnClearext.PerformClick()
			Assert.True(Window.btnLetter(1).Enabled And Window.btnSum.Enabled)
			Assert.Equal("0", Window.lblInputDecimal.Text)
		End Sub)
	End Sub

	<Fact>
	Public Sub Editing_BackClearAndClearEntry()
		Run(Sub()
			Type("123")
			Window.btnBack.PerformClick()
			Assert.Equal("12", Window.lblInputDecimal.Text)
			Press(Keys.Back, Keys.Back)
			Assert.Equal("0", Window.lblInputDecimal.Text)
			Type("7")
			Press(Keys.Delete)
			Assert.Equal("0", Window.lblInputDecimal.Text)
			Type("7")
			Window.btnOperat(1).PerformClick()
			Press(Keys.Escape)
			' Escape after a pending plus clears both the stored first operand and the operator.
			Assert.Equal(0, Window.dblSeconds1)
			Assert.Equal("", Window.strOperator)
		End Sub)
	End Sub

	<Fact>
	Public Sub CopyAndPaste_OfTheActiveField()
		Run(Sub()
			Type("42")
			Window.mnueditcopy.PerformClick()
			Window.btnClear.PerformClick()
			Window.mnueditpaste.PerformClick()
			Assert.Equal("42", Window.lblInputDecimal.Text)
			Clipboard.SetDataObject("vier", True)
			Window.mnueditpaste.PerformClick()
			' Text that is no number is not pasted and the field keeps 42.
			Assert.Equal("42", Window.lblInputDecimal.Text)
			For tabs As Integer = 1 To 5
				Window.btnTab.PerformClick()
			Next
			Clipboard.SetDataObject("12:34", True)
			Window.mnueditpaste.PerformClick()
			' In the hh:mm:ss field a paste without all three parts is ignored, and the earlier 42
			' seconds still show as 00:00:42.
			Assert.Equal("00:00:42", Window.lblHhmmss.Text)
			Clipboard.SetDataObject("12:34:56", True)
			Window.mnueditpaste.PerformClick()
			Assert.Equal("12:34:56", Window.lblHhmmss.Text)
		End Sub)
	End Sub

	<Fact>
	Public Sub Help_ReachesTheHelpViewer()
		Run(Sub()
			Window.mnuhelphelp.PerformClick()
			' Nothing is asserted; the test passes as long as neither the menu nor F1 throws.
			Press(Keys.F1)
		End Sub)
	End Sub

	<Fact>
	Public Sub Info_ShowsTheDialogAndClosesOnOK()
		' BeginInvoke posts the menu click without waiting, so this thread can poll for the dialog
		' while the click is handled; EndInvoke below waits for that handling to finish.
		Dim menu As IAsyncResult = Window.BeginInvoke(New MethodInvoker(AddressOf Window.mnuinfo.PerformClick))
		Dim dialog As frminfo = Nothing
		Dim until As Date = Now.AddSeconds(10)
		Do While dialog Is Nothing And Now < until
			Threading.Thread.Sleep(100)
			' fromCE is False so the polling does not click CE on the main window while the dialog
			' is up; the loop gives up after 10 seconds.
			Run(Sub() If frminfo.DefInstance.Visible Then dialog = frminfo.DefInstance, fromCE:=False)
		Loop
		Assert.NotNull(dialog)
		Run(Sub()
			Assert.Equal("Info", dialog.Text)
			Assert.Equal("Zeitrechner", dialog.lblProgram.Text)
			dialog.btnOK.PerformClick()
		End Sub, fromCE:=False)
		Window.EndInvoke(menu)
		' Once OK is clicked and the menu handling has returned, the dialog must be hidden.
		Assert.False(dialog.Visible)
	End Sub
End Class

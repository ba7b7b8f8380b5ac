Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as a user does, through frmMain.Main on a thread of its own with a
''' German culture, and runs each test's steps on that window's thread.
''' </summary>
Friend Module Gui
	Private ReadOnly started As New Lazy(Of frmMain)(AddressOf Start)

	Private Function Start() As frmMain
		Dim program As New Thread(Sub()
			Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
			frmMain.Main()
		End Sub)
		program.SetApartmentState(ApartmentState.STA)
		program.IsBackground = True
		program.Start()
		Dim until As Date = Now.AddSeconds(30)
		' frmMain_Activated unlocks the digits once the window manager activates the window.
		Do While Now < until
			If Application.OpenForms.Count > 0 Then
				Dim form As frmMain = DirectCast(Application.OpenForms(0), frmMain)
				If CBool(form.Invoke(New Func(Of Boolean)(Function() form.btnLetter(0).Enabled))) Then Return form
			End If
			Thread.Sleep(100)
		Loop
		Throw New TimeoutException("frmMain was not started and activated")
	End Function

	Public ReadOnly Property Window() As frmMain
		Get
			Return started.Value
		End Get
	End Property

	''' <summary>Runs the steps on the window's thread, by default from CE as a user starts over.</summary>
	Public Sub Run(ByVal steps As Action, Optional ByVal fromCE As Boolean = True)
		Window.Invoke(New MethodInvoker(Sub()
			If fromCE Then Window.btnClearext.PerformClick()
			steps()
		End Sub))
	End Sub

	''' <summary>Keys pressed on the window, through its KeyDown handling.</summary>
	Public Sub Press(ByVal ParamArray keys() As Keys)
		For Each key As Keys In keys
			GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window, New Object() {New KeyEventArgs(key)})
		Next
	End Sub

	''' <summary>Clicks the buttons for the digits, "," and ":" of the text.</summary>
	Public Sub Type(ByVal text As String)
		For Each character As Char In text
			If character = ","c Then
				Window.btnDecimalpoint.PerformClick()
			ElseIf character = ":"c Then
				Window.btnDoublepoint.PerformClick()
			Else
				Window.btnLetter(CShort(Val(character))).PerformClick()
			End If
		Next
	End Sub
End Module

Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Friend Class help
	
	Private Declare Function HtmlHelp Lib "hhctrl.ocx"  Alias "HtmlHelpA"(ByVal hwndCaller As Integer, ByVal pszFile As String, ByVal uCommand As Integer, ByVal dwData As Integer) As Integer
	''' <summary>
	''' Same HtmlHelpA entry point as above, declared with a String dwData so a topic name can be
	''' passed instead of zero.
	''' </summary>
	Private Declare Function HtmlHelpTopic Lib "hhctrl.ocx"  Alias "HtmlHelpA"(ByVal hWnd As Integer, ByVal lpHelpFile As String, ByVal wCommand As Integer, ByVal dwData As String) As Integer
	Private Const HH_DISPLAY_TOPIC As Short = &H0S
	
	Public Sub HTMLHelp_ShowTopic(Optional ByVal sTopicFile As String = "")
		Dim sHelp As String
		
		sHelp = Support.GetPath & "\Zeitrechner.chm"
		
		' Als Parameter muß man, je nachdem, ob ein spezielles Hilfethema
		' gesucht wird, einen Pfad inkl. Dateinamen und ggf. HTML-Topic
		' angeben. In das Feld lpSTR_1 wird immer '0& eingetragen: Der Wert
		' muß 0 sein, sonst kann der Help Viewer nicht geöffnet werden!
		If sTopicFile = "" Then
			' Zero dwData shows the start page; caller handle 0 means no owner window.
			HtmlHelp(0, sHelp, HH_DISPLAY_TOPIC, 0)
		Else
			HtmlHelpTopic(0, sHelp, HH_DISPLAY_TOPIC, sTopicFile)
		End If
	End Sub
End Class

' Stand-in for Support of the VB6 compatibility library: GetPath, the folder of the running program.
Public Class Support
	Public Shared Function GetPath() As String
		Return Application.StartupPath
	End Function
End Class

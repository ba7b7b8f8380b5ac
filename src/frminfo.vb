Option Strict Off
Option Explicit On
Friend Class frminfo
	Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frminfo

    Public Shared ReadOnly Property DefInstance() As frminfo
        Get
            ' A new form is built when none exists or the old one was disposed.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_vb6FormDefInstance = New frminfo
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
    End Property
#End Region 

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class

' Greets the user by copying the typed name into the same "Hi ...!" text, shown in both a label
' and a text box.
Option Strict Off
Option Explicit On

Friend Class frmStringTextIn
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As frmStringTextIn
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As frmStringTextIn
		Get
			' Builds a new form when none exists or the previous one has been closed and disposed.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmStringTextIn
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmStringTextIn)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	<System.STAThread()> Public Shared Sub Main()
		' Runs a fresh form, not the DefInstance copy.
		System.Windows.Forms.Application.Run(New frmStringTextIn())
	End Sub
	
	'String Expression Program
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		'Greets the user
		lblGreeting.Text = "Hi " & txtNameIn.Text & "!"
		' An empty name still yields "Hi !".
		txtGreeting.Text = "Hi " & txtNameIn.Text & "!"
	End Sub
End Class

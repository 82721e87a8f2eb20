<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmStringTextIn
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmStringTextIn))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me.txtGreeting = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.txtNameIn = New System.Windows.Forms.TextBox
		Me.lblGreeting = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Text = "String expression with text input"
		Me.ClientSize = New System.Drawing.Size(424, 208)
		Me.Location = New System.Drawing.Point(4, 24)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmStringTextIn"
		Me.txtGreeting.AutoSize = False
		Me.txtGreeting.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGreeting.Size = New System.Drawing.Size(257, 33)
		Me.txtGreeting.Location = New System.Drawing.Point(16, 152)
		Me.txtGreeting.ReadOnly = True
		Me.txtGreeting.TabIndex = 4
		Me.txtGreeting.AcceptsReturn = True
		Me.txtGreeting.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtGreeting.BackColor = System.Drawing.SystemColors.Window
		Me.txtGreeting.CausesValidation = True
		Me.txtGreeting.Enabled = True
		Me.txtGreeting.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGreeting.HideSelection = True
		Me.txtGreeting.MaxLength = 0
		Me.txtGreeting.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGreeting.MultiLine = False
		Me.txtGreeting.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGreeting.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtGreeting.TabStop = True
		Me.txtGreeting.Visible = True
		Me.txtGreeting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtGreeting.Name = "txtGreeting"
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command1.Text = "Greet"
		Me.Command1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.Size = New System.Drawing.Size(73, 25)
		Me.Command1.Location = New System.Drawing.Point(336, 104)
		Me.Command1.TabIndex = 3
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.txtNameIn.AutoSize = False
		Me.txtNameIn.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtNameIn.Size = New System.Drawing.Size(201, 32)
		Me.txtNameIn.Location = New System.Drawing.Point(208, 24)
		Me.txtNameIn.TabIndex = 1
		Me.txtNameIn.AcceptsReturn = True
		Me.txtNameIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.txtNameIn.BackColor = System.Drawing.SystemColors.Window
		Me.txtNameIn.CausesValidation = True
		Me.txtNameIn.Enabled = True
		Me.txtNameIn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNameIn.HideSelection = True
		Me.txtNameIn.ReadOnly = False
		Me.txtNameIn.MaxLength = 0
		Me.txtNameIn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNameIn.MultiLine = False
		Me.txtNameIn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNameIn.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.txtNameIn.TabStop = True
		Me.txtNameIn.Visible = True
		Me.txtNameIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtNameIn.Name = "txtNameIn"
		Me.lblGreeting.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGreeting.Size = New System.Drawing.Size(249, 25)
		Me.lblGreeting.Location = New System.Drawing.Point(16, 96)
		Me.lblGreeting.TabIndex = 2
		Me.lblGreeting.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.lblGreeting.BackColor = System.Drawing.SystemColors.Control
		Me.lblGreeting.Enabled = True
		Me.lblGreeting.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGreeting.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGreeting.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGreeting.UseMnemonic = True
		Me.lblGreeting.Visible = True
		Me.lblGreeting.AutoSize = False
		Me.lblGreeting.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lblGreeting.Name = "lblGreeting"
		Me.Label1.Text = "What is your name?"
		Me.Label1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Size = New System.Drawing.Size(185, 25)
		Me.Label1.Location = New System.Drawing.Point(16, 24)
		Me.Label1.TabIndex = 0
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(txtGreeting)
		Me.Controls.Add(Command1)
		Me.Controls.Add(txtNameIn)
		Me.Controls.Add(lblGreeting)
		Me.Controls.Add(Label1)
	End Sub
	Public WithEvents txtGreeting As System.Windows.Forms.TextBox
	Public WithEvents txtNameIn As System.Windows.Forms.TextBox
	Public WithEvents lblGreeting As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Command1 As System.Windows.Forms.Button
#End Region 
End Class

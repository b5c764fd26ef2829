Partial Class Form1
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents lbxSingers As System.Windows.Forms.ListBox
	Friend WithEvents txtOut As System.Windows.Forms.TextBox
	Friend WithEvents btnDisplay As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents btnClear As System.Windows.Forms.Button
	Friend WithEvents btnVote As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.btnDisplay = New System.Windows.Forms.Button
		Me.btnClear = New System.Windows.Forms.Button
		Me.btnVote = New System.Windows.Forms.Button
		Me.lbxSingers = New System.Windows.Forms.ListBox
		Me.txtOut = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'btnDisplay
		'
		Me.btnDisplay.Location = New System.Drawing.Point(28, 241)
		Me.btnDisplay.Name = "btnDisplay"
		Me.btnDisplay.Size = New System.Drawing.Size(88, 64)
		Me.btnDisplay.TabIndex = 0
		Me.btnDisplay.Text = "Display Totals"
		'
		'btnClear
		'
		Me.btnClear.Location = New System.Drawing.Point(212, 241)
		Me.btnClear.Name = "btnClear"
		Me.btnClear.Size = New System.Drawing.Size(88, 64)
		Me.btnClear.TabIndex = 1
		Me.btnClear.Text = "Clear Totals"
		'
		'btnVote
		'
		Me.btnVote.Location = New System.Drawing.Point(212, 147)
		Me.btnVote.Name = "btnVote"
		Me.btnVote.Size = New System.Drawing.Size(88, 32)
		Me.btnVote.TabIndex = 2
		Me.btnVote.Text = "Vote"
		'
		'lbxSingers
		'
		Me.lbxSingers.AllowDrop = True
		Me.lbxSingers.ItemHeight = 24
		Me.lbxSingers.Items.AddRange(New Object() {"Dolly Parton", "Elvis Presley", "Joan Baez", "John Lennon"})
		Me.lbxSingers.Location = New System.Drawing.Point(28, 81)
		Me.lbxSingers.Name = "lbxSingers"
		Me.lbxSingers.Size = New System.Drawing.Size(152, 100)
		Me.lbxSingers.Sorted = True
		Me.lbxSingers.TabIndex = 3
		'
		'txtOut
		'
		Me.txtOut.Location = New System.Drawing.Point(28, 331)
		Me.txtOut.Multiline = True
		Me.txtOut.Name = "txtOut"
		Me.txtOut.Size = New System.Drawing.Size(272, 128)
		Me.txtOut.TabIndex = 4
		Me.txtOut.Text = ""
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(28, 33)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(196, 23)
		Me.Label1.TabIndex = 5
		Me.Label1.Text = "My favorite singer is:"
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
		Me.ClientSize = New System.Drawing.Size(328, 493)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtOut, Me.lbxSingers, Me.btnVote, Me.btnClear, Me.btnDisplay})
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "Form1"
		Me.Text = "Arrays, favorite singer poll"
		Me.ResumeLayout(False)

	End Sub

End Class

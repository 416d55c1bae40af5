Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.TextBox5 = New System.Windows.Forms.TextBox
		Me.TextBox6 = New System.Windows.Forms.TextBox
		Me.TextBox7 = New System.Windows.Forms.TextBox
		Me.TextBox8 = New System.Windows.Forms.TextBox
		Me.TextBox9 = New System.Windows.Forms.TextBox
		Me.TextBox10 = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'TextBox1
		'
		Me.TextBox1.Location = New System.Drawing.Point(16, 32)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.TabIndex = 0
		Me.TextBox1.Text = ""
		'
		'TextBox2
		'
		Me.TextBox2.Location = New System.Drawing.Point(116, 32)
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.TabIndex = 1
		Me.TextBox2.Text = ""
		'
		'TextBox3
		'
		Me.TextBox3.Location = New System.Drawing.Point(224, 32)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.TabIndex = 2
		Me.TextBox3.Text = ""
		'
		'TextBox4
		'
		Me.TextBox4.Location = New System.Drawing.Point(16, 60)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.TabIndex = 3
		Me.TextBox4.Text = ""
		'
		'TextBox5
		'
		Me.TextBox5.Location = New System.Drawing.Point(116, 60)
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.TabIndex = 4
		Me.TextBox5.Text = ""
		'
		'TextBox6
		'
		Me.TextBox6.Location = New System.Drawing.Point(224, 60)
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.TabIndex = 5
		Me.TextBox6.Text = ""
		'
		'TextBox7
		'
		Me.TextBox7.Location = New System.Drawing.Point(16, 88)
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.TabIndex = 6
		Me.TextBox7.Text = ""
		'
		'TextBox8
		'
		Me.TextBox8.Location = New System.Drawing.Point(116, 88)
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.TabIndex = 7
		Me.TextBox8.Text = ""
		'
		'TextBox9
		'
		Me.TextBox9.Location = New System.Drawing.Point(224, 88)
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.TabIndex = 8
		Me.TextBox9.Text = ""
		'
		'TextBox10
		'
		Me.TextBox10.Location = New System.Drawing.Point(16, 128)
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.TabIndex = 9
		Me.TextBox10.Text = ""
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(504, 366)
		Me.Controls.Add(Me.TextBox10)
		Me.Controls.Add(Me.TextBox9)
		Me.Controls.Add(Me.TextBox8)
		Me.Controls.Add(Me.TextBox7)
		Me.Controls.Add(Me.TextBox6)
		Me.Controls.Add(Me.TextBox5)
		Me.Controls.Add(Me.TextBox4)
		Me.Controls.Add(Me.TextBox3)
		Me.Controls.Add(Me.TextBox2)
		Me.Controls.Add(Me.TextBox1)
		Me.Name = "Form1"
		Me.Text = "Form1"
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class

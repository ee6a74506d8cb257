Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	
	' Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	' Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
	' NOTE: The following procedure is required by the Windows Form Designer
	' It can be modified using the Windows Form Designer.  
	' Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		'
		'Timer1
		'
		Me.Timer1.Interval = 200
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(144, 38)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form1"
		Me.Opacity = 0
		Me.ShowInTaskbar = False
		Me.Text = "MC75 Disable"
		
	End Sub
	
End Class

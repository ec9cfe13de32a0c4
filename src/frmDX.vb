Partial Class frmDX
	''' <summary>
	''' Pic is Nothing until this constructor has run InitializeComponent.
	''' </summary>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
End Class

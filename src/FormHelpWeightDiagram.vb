''' <summary>
''' Shows a fixed image of example pairwise weights; it holds no logic.
''' </summary>
Public Class FormHelpWeightDiagram
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
End Class

' Stand-in for TextBoxArray of the VB6 compatibility library, which can't be had here:
' it keeps the text boxes that the form sets under an index and hands each back by that index.
Namespace Microsoft.VisualBasic.Compatibility.VB6
	Public Class TextBoxArray
		Inherits System.ComponentModel.Component
		Implements System.ComponentModel.ISupportInitialize
		
		Private ReadOnly boxes As New System.Collections.Generic.Dictionary(Of Short, System.Windows.Forms.TextBox)
		
		Public Sub New(ByVal container As System.ComponentModel.IContainer)
			container.Add(Me)
		End Sub
		
		Public Sub SetIndex(ByVal box As System.Windows.Forms.TextBox, ByVal index As Short)
			boxes(index) = box
		End Sub
		
		Default Public ReadOnly Property Item(ByVal index As Short) As System.Windows.Forms.TextBox
			Get
				Return boxes(index)
			End Get
		End Property
		
		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub
		
		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
	End Class
End Namespace

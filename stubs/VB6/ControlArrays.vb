''' <summary>
''' Stand-in for the control arrays of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
''' which no registry serves: only the members that the form DemoVB uses.
''' </summary>
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

	''' <summary>
	''' Holds the controls of one VB6 control array by index; each event of a control is raised again
	''' by the array, with that control as sender.
	''' </summary>
	Public MustInherit Class BaseControlArray(Of T As Control)
		Inherits Component
		Implements ISupportInitialize

		Private ReadOnly Controls As New Dictionary(Of Short, T)

		Protected Sub New(ByVal Container As IContainer)
			Container.Add(Me)
		End Sub

		Default Public ReadOnly Property Item(ByVal Index As Short) As T
			Get
				Return Controls(Index)
			End Get
		End Property

		Public Sub SetIndex(ByVal Control As T, ByVal Index As Short)
			Controls(Index) = Control
			HookUpEvents(Control)
		End Sub

		Protected Overridable Sub HookUpEvents(ByVal Control As T)
		End Sub

		Public Sub BeginInit() Implements ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements ISupportInitialize.EndInit
		End Sub
	End Class

	Public Class ButtonArray
		Inherits BaseControlArray(Of Button)

		Public Event Click As EventHandler

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub

		Protected Overrides Sub HookUpEvents(ByVal Control As Button)
			AddHandler Control.Click, Sub(sender, e) RaiseEvent Click(sender, e)
		End Sub
	End Class

	Public Class RadioButtonArray
		Inherits BaseControlArray(Of RadioButton)

		Public Event CheckedChanged As EventHandler

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub

		Protected Overrides Sub HookUpEvents(ByVal Control As RadioButton)
			AddHandler Control.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
		End Sub
	End Class

	Public Class GroupBoxArray
		Inherits BaseControlArray(Of GroupBox)

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub
	End Class

	Public Class PanelArray
		Inherits BaseControlArray(Of Panel)

		Public Sub New(ByVal Container As IContainer)
			MyBase.New(Container)
		End Sub
	End Class

End Namespace

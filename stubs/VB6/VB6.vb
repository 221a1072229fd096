' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which
' neither Mono nor NuGet has: only the control arrays and SetDefault that the forms use.
Namespace VB6

    ''' <summary>Maps each index to the control that the designer gave it with SetIndex.</summary>
    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return controls(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal control As T, ByVal index As Short)
            controls(index) = control
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Module Support
        ''' <summary>SetDefault(button, True) makes the button its form's default (Enter) button.</summary>
        Public Sub SetDefault(ByVal button As Button, ByVal value As Boolean)
            If value Then button.FindForm().AcceptButton = button
        End Sub
    End Module
End Namespace

' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which can't
' be had here: only the members that Form1 uses.

Namespace VB6

    ''' <summary>A string that always holds exactly the length it was made with.</summary>
    Public Class FixedLengthString
        Private ReadOnly length As Integer
        Private text As String

        Public Sub New(length As Integer)
            Me.length = length
            Value = ""
        End Sub

        ''' <summary>Shorter text is padded with spaces, longer text is cut.</summary>
        Public Property Value As String
            Get
                Return text
            End Get
            Set(value As String)
                text = (value & New String(" "c, length)).Substring(0, length)
            End Set
        End Property
    End Class

    ''' <summary>Buttons known by index, whose clicks all raise the array's one Click event.</summary>
    Public Class ButtonArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly buttons As New Dictionary(Of Short, Button)

        Public Event Click As EventHandler

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(index As Short) As Button
            Get
                Return buttons(index)
            End Get
        End Property

        Public Sub SetIndex(button As Button, index As Short)
            buttons(index) = button
            AddHandler button.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub

        Public Function GetIndex(button As Button) As Short
            Return buttons.First(Function(pair) pair.Value Is button).Key
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

' Stands in for the width of System.Windows.Forms.ToolStripTextBox as .NET has it. Mono 6.8 asks the
' hosted TextBox for its preferred size, which is 0 wide, so an auto-sized ToolStripTextBox (the
' search boxes in the forms' tool strips) is laid out 0 pixels wide and cannot be seen or clicked.
' .NET keeps the width that was set through Size (100 by default) and takes the height the box needs.
Imports System.Drawing

Namespace MonoWinForms
    Public Class ToolStripTextBoxBase
        Inherits System.Windows.Forms.ToolStripTextBox

        Private specifiedWidth As Integer = 100

        Public Overrides Property Size As Size
            Get
                Return MyBase.Size
            End Get
            Set(value As Size)
                specifiedWidth = value.Width
                MyBase.Size = value
            End Set
        End Property

        Public Overrides Function GetPreferredSize(constrainingSize As Size) As Size
            Return New Size(specifiedWidth, MyBase.GetPreferredSize(constrainingSize).Height)
        End Function
    End Class
End Namespace

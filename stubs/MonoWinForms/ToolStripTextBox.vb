' Stands in for System.Windows.Forms.ToolStripTextBox in the program: compiled into it (the compiler
' takes this type before the framework's, so the forms' designers need no change). It is Mono's
' ToolStripTextBox with the width of .NET (see ToolStripTextBoxBase.vb).
Namespace Global.System.Windows.Forms
    Public Class ToolStripTextBox
        Inherits MonoWinForms.ToolStripTextBoxBase
    End Class
End Namespace

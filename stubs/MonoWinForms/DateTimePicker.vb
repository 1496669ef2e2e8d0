' Stands in for System.Windows.Forms.DateTimePicker in the program: compiled into it (the compiler
' takes this type before the framework's, so the forms' designers need no change). It is Mono's
' DateTimePicker with the Text setter of .NET (see DateTimePickerBase.vb).
Namespace Global.System.Windows.Forms
    Public Class DateTimePicker
        Inherits MonoWinForms.DateTimePickerBase
    End Class
End Namespace

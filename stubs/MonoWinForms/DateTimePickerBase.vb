' Stands in for the Text property of System.Windows.Forms.DateTimePicker as .NET has it. Mono's
' DateTimePicker parses a Text it is given only in its own display format (ParseExact with the long
' date pattern), so a form that binds a date column to Text ("12/15/2026 00:33:00") throws in the
' binding, and the bindings after it on the form are left empty. .NET reads any date the current
' culture reads, and an empty text sets the current time.
Imports System.Globalization

Namespace MonoWinForms
    Public Class DateTimePickerBase
        Inherits System.Windows.Forms.DateTimePicker

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    Me.Value = DateTime.Now
                Else
                    Me.Value = DateTime.Parse(value, CultureInfo.CurrentCulture)
                End If
            End Set
        End Property
    End Class
End Namespace

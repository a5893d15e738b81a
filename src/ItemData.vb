' Pairs any value with a text description, and ToString returns that description so the object
' shows as text while still carrying its value.
Option Infer Off
Module ItemData
    Public Class ValueDescriptionPair
        Public Value As Object
        Public Description As String

        Public Sub New(ByVal NewValue As Object, ByVal NewDescription As String)
            Value = NewValue
            Description = NewDescription
        End Sub

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class
End Module

' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library is not on this
' machine): only FixedLengthString and Support.Format, which F_data and F_time call.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>A string that always holds exactly its declared number of characters.</summary>
    Public Class FixedLengthString
        Private ReadOnly length As Integer
        Private text As String

        Public Sub New(ByVal MaxChars As Integer)
            length = MaxChars
            Value = ""
        End Sub

        ''' <summary>Longer values are cut and shorter ones padded with spaces.</summary>
        Public Property Value() As String
            Get
                Return text
            End Get
            Set(ByVal v As String)
                text = Left(v & Space(length), length)
            End Set
        End Property
    End Class

    Public Module Support
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Return Strings.Format(Expression, Style)
        End Function
    End Module

End Namespace

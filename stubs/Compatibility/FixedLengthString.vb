' Stand-in for VB6.FixedLengthString of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here: a string that always holds exactly its length, padded with spaces or cut.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class FixedLengthString
        Private ReadOnly m_Length As Integer
        Private m_Value As String

        Public Sub New(ByVal length As Integer)
            m_Length = length
            Value = ""
        End Sub

        Public Property Value() As String
            Get
                Return m_Value
            End Get
            Set(ByVal newValue As String)
                m_Value = Left(newValue & Space(m_Length), m_Length)
            End Set
        End Property
    End Class
End Namespace

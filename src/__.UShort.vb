Partial Public Class B9273DAC

    Partial Private NotInheritable Class ao
        Inherits o

        Private qo As UShort

        ''' <summary>
        ''' This follows the byte rule with limits 65535 (flag 32 set) or 32767. Only the low 16 bits
        ''' are kept, so 70000 gives 4464.
        ''' </summary>
        Public Shared Function qp(ByVal 源 As o) As o
            Dim 数值 As ULong = 源.__na6e1d63570154f479446b76a()
            Dim 溢出标志 As Integer = 0
            If (源.__n66a68d82bff97a9f2a867614() And 32) <> 0 Then
                If 数值 > UShort.MaxValue Then 溢出标志 = 2
            Else
                If 数值 > CULng(Short.MaxValue) Then 溢出标志 = 2
            End If
            源 = New bw(CUShort(数值 And &HFFFFUL))
            源.EEA4DEBC(溢出标志)
            Return 源
        End Function
        Public Overrides Function __n0c6fc9555d96f96ce8e046b0() As Byte
            ' Keeps only the low byte, so &H1234 reads as &H34.
            Return CByte(qo And &HFF)
        End Function
        Public Sub New(ByVal 初值 As UShort)
            qo = 初值
        End Sub
    End Class

End Class

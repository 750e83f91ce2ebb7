Partial Public Class B9273DAC

    ''' <summary>
    ''' Holds one Byte. Every numeric read widens it, so no read can overflow.
    ''' </summary>
    Private NotInheritable Class ax
        Inherits o

        Private 字节值 As Byte
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            字节值 = Convert.ToByte(新值)
        End Sub
        Public Sub New(ByVal 初值 As Byte)
            Me.字节值 = 初值
        End Sub
        Public Overrides Function __n0c6fc9555d96f96ce8e046b0() As Byte
            Return 字节值
        End Function
        Public Overrides Function B8B2FF22() As Integer
            Return 字节值
        End Function
        ''' <summary>
        ''' Narrows the source's 64-bit value to a byte. If flag 32 of the source's flags is set the
        ''' limit is 255, otherwise 127, and a larger value sets overflow flag 2. Only the low byte
        ''' is kept, so 300 gives 44.
        ''' </summary>
        Public Shared Function C89EF792(ByVal 源 As o) As o
            Dim 数值 As ULong = 源.__na6e1d63570154f479446b76a()
            Dim 溢出标志 As Integer = 0
            If (源.__n66a68d82bff97a9f2a867614() And 32) <> 0 Then
                If 数值 > Byte.MaxValue Then 溢出标志 = 2
            Else
                If 数值 > CULng(SByte.MaxValue) Then 溢出标志 = 2
            End If
            源 = New bw(CByte(数值 And 255UL))
            源.EEA4DEBC(溢出标志)
            Return 源
        End Function
        Public Overrides Function __n5261a2c397b15bb835f43880() As o
            Return New ax(字节值)
        End Function
        Public Overrides Function __n991da4e6999d946b4a69ab58() As Short
            Return 字节值
        End Function
        Public Overrides Function __ne7fccbe1456678dad6625c41() As SByte
            ' Shifting the byte to the top of an Int32 and back sign-extends it, so 200 reads as
            ' -56.
            Return CSByte(CInt(字节值) << 24 >> 24)
        End Function
        Public Overrides Function __nec45306961f94ad95b8a33d3() As UInteger
            Return 字节值
        End Function
        Public Overrides Function __n5b17539591e94c5b313add49() As db
            Return New bw(B8B2FF22())
        End Function
        Public Overrides Function B523A59A() As UShort
            Return 字节值
        End Function
        Public Overrides Function A70EDB00() As Type
            Return GetType(Byte)
        End Function
#Region " 其它 "
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return Me.字节值
        End Function
#End Region
    End Class

End Class

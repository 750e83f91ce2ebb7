Partial Public Class B9273DAC

    Partial Private NotInheritable Class AEA08914
        Inherits db

        Private 数值 As Double
        Public Sub New(ByVal 初值 As Double)
            数值 = 初值
        End Sub
        ''' <summary>
        ''' Negation reads the operand as Double, so an integer operand comes back in a Double
        ''' holder.
        ''' </summary>
        Public Shared Function D9AD4B83(ByVal 操作数 As o) As o
            Return New AEA08914(-操作数.B806D6AB())
        End Function
        Public Overrides Function A70EDB00() As Type
            Return GetType(Double)
        End Function
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return 数值
        End Function
        Public Overrides Function B7250387() As UIntPtr
            If IntPtr.Size = 4 Then
                ' Fix truncates toward zero before the conversion. Negative or out-of-range values
                ' throw OverflowException.
                Return New UIntPtr(CUInt(Fix(数值)))
            Else
                Return New UIntPtr(CULng(Fix(数值)))
            End If
        End Function

        ''' <summary>
        ''' Both operands are read as Double. Division by zero gives infinity or NaN instead of an
        ''' exception.
        ''' </summary>
        Public Shared Function C686292C(ByVal 左 As o, ByVal 右 As o) As o
            Return New AEA08914(左.B806D6AB() + 右.B806D6AB())
        End Function
        Public Shared Function E291E412(ByVal 左 As o, ByVal 右 As o) As o
            Return New AEA08914(左.B806D6AB() * 右.B806D6AB())
        End Function
        ''' <summary>
        ''' Only a boxed Double is accepted. A boxed Integer throws InvalidCastException.
        ''' </summary>
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            数值 = DirectCast(新值, Double)
        End Sub
        ''' <summary>
        ''' Fix truncates first, so 2.7 gives 2 and -2.7 gives -2. Without it, CInt would round half
        ''' to even.
        ''' </summary>
        Public Overrides Function B8B2FF22() As Integer
            Return CInt(Fix(数值))
        End Function
        Public Shared Function uy(ByVal 左 As o, ByVal 右 As o) As o
            Return New AEA08914(左.B806D6AB() / 右.B806D6AB())
        End Function

        Public Overrides Function B523A59A() As UShort
            Return CUShort(Fix(数值))
        End Function

        Public Overrides Function __n0c6fc9555d96f96ce8e046b0() As Byte
            Return CByte(Fix(数值))
        End Function
    End Class

End Class

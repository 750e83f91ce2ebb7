Imports System.Reflection

Partial Public Class B9273DAC

    ''' <summary>
    ''' Base of every value holder. Each holder keeps its own status flags. A read that a holder
    ''' does not override converts the held value, so a narrow value widens and True reads as 1.
    ''' </summary>
    Private MustInherit Class o

        Private 标志 As Integer

        Public Sub EEA4DEBC(ByVal 新标志 As Integer)
            标志 = 新标志
        End Sub
        Public Function __n66a68d82bff97a9f2a867614() As Integer
            Return 标志
        End Function
        Public Overridable Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            Throw New NotSupportedException()
        End Sub
        Public Overridable Function __n9477ce8e3dd3936619fd8bc8() As Object
            Throw New NotSupportedException()
        End Function
        ''' <summary>
        ''' The copy keeps the value and the status flags.
        ''' </summary>
        Public Overridable Function __n5261a2c397b15bb835f43880() As o
            Return DirectCast(MemberwiseClone(), o)
        End Function
        Public Overridable Function A70EDB00() As Type
            Return __n9477ce8e3dd3936619fd8bc8().GetType()
        End Function
        ''' <summary>
        ''' A holder that is already of the db family is its own db value.
        ''' </summary>
        Public Overridable Function __n5b17539591e94c5b313add49() As db
            Return DirectCast(Me, db)
        End Function

        ''' <summary>
        ''' Field access on the held object. Passed on as Object, a boxed value type would be copied
        ''' first, so it is changed as a ValueType and then stored back in the holder.
        ''' </summary>
        Public Function F7080D9E(ByVal 字段 As FieldInfo) As Object
            Return 字段.GetValue(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Sub __n8f28a19e110379b158c85703(ByVal 字段 As FieldInfo, ByVal 新值 As Object)
            Dim 对象 As Object = __n9477ce8e3dd3936619fd8bc8()
            If TypeOf 对象 Is ValueType Then
                Dim 值 As ValueType = 对象
                字段.SetValue(值, 新值)
                __n308b72ccbca55c8f1dbd6e2b(值)
            Else
                字段.SetValue(对象, 新值)
            End If
        End Sub

#Region " 读数 "
        Public Overridable Function __n9949d491964f39461b68e6e2() As Long
            Return Convert.ToInt64(__n9477ce8e3dd3936619fd8bc8())
        End Function
        ''' <summary>
        ''' The 64 bits of the Long read, unchanged, so a negative value never overflows here.
        ''' </summary>
        Public Overridable Function __na6e1d63570154f479446b76a() As ULong
            Return BitConverter.ToUInt64(BitConverter.GetBytes(__n9949d491964f39461b68e6e2()), 0)
        End Function
        Public Overridable Function B8B2FF22() As Integer
            Return Convert.ToInt32(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function __nec45306961f94ad95b8a33d3() As UInteger
            Return Convert.ToUInt32(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function __n991da4e6999d946b4a69ab58() As Short
            Return Convert.ToInt16(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function B523A59A() As UShort
            Return Convert.ToUInt16(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function __ne7fccbe1456678dad6625c41() As SByte
            Return Convert.ToSByte(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function __n0c6fc9555d96f96ce8e046b0() As Byte
            Return Convert.ToByte(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function __n5f23be6b11958659294abfaf() As Char
            Return Convert.ToChar(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function E59CFD8A() As Boolean
            Return Convert.ToBoolean(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function D1AFD6A7() As Single
            Return Convert.ToSingle(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function B806D6AB() As Double
            Return Convert.ToDouble(__n9477ce8e3dd3936619fd8bc8())
        End Function
        Public Overridable Function __n44e25ecae2014bef204d66f3() As IntPtr
            Return New IntPtr(__n9949d491964f39461b68e6e2())
        End Function
        Public Overridable Function B7250387() As UIntPtr
            Return New UIntPtr(__na6e1d63570154f479446b76a())
        End Function
#End Region
    End Class

    ''' <summary>
    ''' Holders of plain values: numbers, boxed value types and methods.
    ''' </summary>
    Private MustInherit Class db
        Inherits o
    End Class

    ''' <summary>
    ''' Holders that refer to a place: a field, an address or an array element.
    ''' </summary>
    Private MustInherit Class D23FAAA4
        Inherits o
    End Class

    ''' <summary>
    ''' Holds one Int32. Byte and UShort values widen into it.
    ''' </summary>
    Private NotInheritable Class bw
        Inherits db

        Private 整数值 As Integer
        Public Sub New(ByVal 初值 As Integer)
            Me.整数值 = 初值
        End Sub
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return 整数值
        End Function
    End Class

    Private NotInheritable Class ji
        Inherits db

        Private 指针 As IntPtr
        Public Sub New(ByVal 初值 As IntPtr)
            Me.指针 = 初值
        End Sub
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return 指针
        End Function
        Public Overrides Function __n9949d491964f39461b68e6e2() As Long
            Return 指针.ToInt64()
        End Function
    End Class

End Class

Imports System.Reflection
Imports System.Runtime.Serialization

Partial Public Class B9273DAC

    Partial Private NotInheritable Class aw
        Inherits o

        Private 类型 As Type, 对象 As Object
        Public Sub New(ByVal 对象 As Object, ByVal 类型 As Type)
            Me.对象 = 对象
            Me.类型 = 类型
        End Sub

        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            对象 = 新值
        End Sub
        ''' <summary>
        ''' A null object gives address zero. Any other value must be a boxed
        ''' System.Reflection.Pointer, or ArgumentException is thrown. Its address is taken from the
        ''' "_ptr" entry of its serialization data.
        ''' </summary>
        Public Overrides Function __n5b17539591e94c5b313add49() As db
            Dim 地址 As IntPtr
            If 对象 IsNot Nothing Then
                If Not TypeOf 对象 Is Pointer Then Throw New ArgumentException()
                Dim 信息 As New SerializationInfo(GetType(Pointer), New FormatterConverter())
                DirectCast(对象, ISerializable).GetObjectData(信息, New StreamingContext())
                地址 = DirectCast(信息.GetValue("_ptr", GetType(IntPtr)), IntPtr)
            Else
                地址 = IntPtr.Zero
            End If
            Return New ji(地址)
        End Function
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return 对象
        End Function
        Public Overrides Function __n5261a2c397b15bb835f43880() As o
            Return New aw(对象, 类型)
        End Function
        Public Overrides Function A70EDB00() As Type
            Return 类型
        End Function
    End Class

End Class

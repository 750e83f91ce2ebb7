Imports System.Reflection

Partial Public Class B9273DAC

    Partial Private NotInheritable Class bm
        Inherits db

        Private 方法 As MethodBase
        Public Sub New(ByVal 初值 As MethodBase)
            方法 = 初值
        End Sub

        ''' <summary>
        ''' A value that is not a MethodBase throws InvalidCastException. Null is stored as is.
        ''' </summary>
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            方法 = DirectCast(新值, MethodBase)
        End Sub
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return 方法
        End Function
        Public Overrides Function __n5261a2c397b15bb835f43880() As o
            Return New bm(方法)
        End Function
        ''' <summary>
        ''' Gives the native entry address from the method's runtime handle. A null 方法 throws
        ''' NullReferenceException here.
        ''' </summary>
        Public Overrides Function __n44e25ecae2014bef204d66f3() As IntPtr
            Return 方法.MethodHandle.GetFunctionPointer
        End Function
    End Class

End Class

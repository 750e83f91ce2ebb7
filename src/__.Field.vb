Imports System.Reflection

Partial Public Class B9273DAC

    Partial Private NotInheritable Class bo
        Inherits D23FAAA4

        ''' <summary>
        ''' Holds no value of its own. Reads and writes both go through the owning holder with the
        ''' stored FieldInfo.
        ''' </summary>
        Private 所属对象 As o, 字段 As FieldInfo
        Public Sub New(ByVal 字段 As FieldInfo, ByVal 所属对象 As o)
            Me.字段 = 字段
            Me.所属对象 = 所属对象
        End Sub
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            所属对象.__n8f28a19e110379b158c85703(字段, 新值)
        End Sub
        Public Overrides Function __n5261a2c397b15bb835f43880() As o
            Return New bo(字段, 所属对象)
        End Function

        ''' <summary>
        ''' The declared field type, not the type of the value held.
        ''' </summary>
        Public Overrides Function A70EDB00() As Type
            Return 字段.FieldType
        End Function
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return 所属对象.F7080D9E(字段)
        End Function
    End Class

End Class

Partial Public Class B9273DAC

    ''' <summary>
    ''' Holds one Boolean. As an integer, False is 0 and True is 1, never the -1 that CInt(True)
    ''' gives in Visual Basic.
    ''' </summary>
    Private NotInheritable Class A6B77024
        Inherits o

        Private 布尔值 As Boolean
        ''' <summary>
        ''' Numbers convert as nonzero is True. Strings must be "True" or "False", and others throw
        ''' FormatException.
        ''' </summary>
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            Me.布尔值 = Convert.ToBoolean(新值)
        End Sub
        Public Sub New(ByVal 初值 As Boolean)
            Me.布尔值 = 初值
        End Sub
#Region " 其它 "
        Public Overrides Function A70EDB00() As Type
            Return GetType(Boolean)
        End Function
        Public Overrides Function B8B2FF22() As Integer
            If Not 布尔值 Then Return 0
            Return 1
        End Function
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return 布尔值
        End Function
        Public Overrides Function __n5261a2c397b15bb835f43880() As o
            Return New A6B77024(布尔值)
        End Function
        Public Overrides Function __n5b17539591e94c5b313add49() As db
            Return New bw(B8B2FF22())
        End Function

#End Region
    End Class

End Class

Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Xunit

''' <summary>
''' The nested classes of B9273DAC are Private: they are made by reflection and their Public
''' members are called late-bound.
''' </summary>
Public Class HolderTests

    Public Structure Pair
        Public First As Integer
    End Structure

    Private Shared Function Make(ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(B9273DAC).GetNestedType(name, BindingFlags.NonPublic), args)
    End Function

    Private Shared Function Op(ByVal name As String, ByVal method As String, ByVal ParamArray args() As Object) As Object
        Return GetType(B9273DAC).GetNestedType(name, BindingFlags.NonPublic).GetMethod(method).Invoke(Nothing, args)
    End Function

    Private Shared Function Du(ByVal value As Long, Optional ByVal flags As Integer = 0) As Object
        Dim holder = Make("du", value)
        holder.EEA4DEBC(flags)
        Return holder
    End Function

    <Fact>
    Public Sub AddFlagsSignedOverflowAndWrapsAround()
        Dim sum = Op("du", "zp", Du(Long.MaxValue), Du(1))
        Assert.Equal(Long.MinValue, sum.__n9949d491964f39461b68e6e2())
        Assert.Equal(2, sum.__n66a68d82bff97a9f2a867614())
        ' A carry out of bit 31 alone is no overflow or carry of the 64-bit sum.
        Assert.Equal(0, Op("du", "zp", Du(&HFFFFFFFFL), Du(1)).__n66a68d82bff97a9f2a867614())
        ' ULong.MaxValue + 2 wraps to 1 without an overflow exception, with carry flag 64 only.
        Dim wrapped = Op("du", "zp", Du(-1), Du(2))
        Assert.Equal(1L, wrapped.__n9949d491964f39461b68e6e2())
        Assert.Equal(64, wrapped.__n66a68d82bff97a9f2a867614())
    End Sub

    <Fact>
    Public Sub NandAndNorFlagZeroWith8AndSignWith4()
        Assert.Equal(8, Op("du", "zq", Du(-1), Du(-1)).__n66a68d82bff97a9f2a867614())
        Assert.Equal(4, Op("du", "zq", Du(0), Du(5)).__n66a68d82bff97a9f2a867614())
        Assert.Equal(8, Op("du", "zs", Du(-1), Du(0)).__n66a68d82bff97a9f2a867614())
        Assert.Equal(4, Op("du", "zs", Du(0), Du(0)).__n66a68d82bff97a9f2a867614())
    End Sub

    <Fact>
    Public Sub CompareIsUnsignedOnlyWithFlag32OnTheRight()
        ' The result holds the flags as its Int32 value.
        Assert.Equal(4, Op("du", "zn", Du(-1), Du(1)).B8B2FF22())
        Assert.Equal(0, Op("du", "zn", Du(-1), Du(1, 32)).B8B2FF22())
        Assert.Equal(8, Op("du", "zn", Du(-1), Du(-1, 32)).B8B2FF22())
    End Sub

    <Fact>
    Public Sub NarrowingKeepsTheLowBitsAndFlagsOverflow()
        Dim narrowed = Op("ax", "C89EF792", Du(300))
        Assert.Equal(44, narrowed.B8B2FF22())
        Assert.Equal(2, narrowed.__n66a68d82bff97a9f2a867614())
        narrowed = Op("ax", "C89EF792", Du(200, 32))
        Assert.Equal(200, narrowed.B8B2FF22())
        Assert.Equal(0, narrowed.__n66a68d82bff97a9f2a867614())
        narrowed = Op("ao", "qp", Du(70000))
        Assert.Equal(4464L, narrowed.__n9949d491964f39461b68e6e2())
        Assert.Equal(2, narrowed.__n66a68d82bff97a9f2a867614())
    End Sub

    <Fact>
    Public Sub ByteHolderWidensIntoAddition()
        Dim sum = Op("du", "zp", Make("ax", CByte(200)), Make("A6B77024", True))
        Assert.Equal(201L, sum.__n9949d491964f39461b68e6e2())
    End Sub

    <Fact>
    Public Sub DoubleResultFeedsTheNextDoubleOperation()
        Dim sum = Op("AEA08914", "C686292C", Make("AEA08914", 1.5), Du(2))
        Assert.Equal(-3.5, Op("AEA08914", "D9AD4B83", sum).B806D6AB())
    End Sub

    <Fact>
    Public Sub ValueTypeCloneDoesNotShareTheBox()
        Dim original = Make("BD04E79B", New Pair With {.First = 1})
        Dim box = original.__n9477ce8e3dd3936619fd8bc8()
        Dim copy = original.__n5261a2c397b15bb835f43880().__n9477ce8e3dd3936619fd8bc8()
        Assert.NotSame(box, copy)
        Assert.Equal(box, copy)
    End Sub

    <Fact>
    Public Sub FieldReferenceReadsAndWritesThroughItsOwner()
        Dim owner = Make("BD04E79B", New Pair With {.First = 1})
        Dim reference = Make("bo", GetType(Pair).GetField("First"), owner)
        Assert.Equal(1, reference.__n9477ce8e3dd3936619fd8bc8())
        reference.__n308b72ccbca55c8f1dbd6e2b(7)
        Assert.Equal(7, owner.__n9477ce8e3dd3936619fd8bc8().First)
    End Sub

    <Fact>
    Public Sub PointerHolderWritesByTheValueAndReadsItBack()
        Dim memory As IntPtr = Marshal.AllocHGlobal(8)
        Try
            Dim pointer = Make("bg", memory, GetType(UShort))
            pointer.__n308b72ccbca55c8f1dbd6e2b(CUShort(65535))
            Assert.Equal(CUShort(65535), pointer.__n9477ce8e3dd3936619fd8bc8())
            Assert.Equal(-1S, pointer.__n991da4e6999d946b4a69ab58())
        Finally
            Marshal.FreeHGlobal(memory)
        End Try
    End Sub

    <Fact>
    Public Sub ExceptionBlocksSharingAStartPopInnermostFirst()
        Dim table = Make("D91BB9A4")
        table.DD244091(0, 5, CByte(0), 1, 2)
        table.DD244091(2, 4, CByte(0), 1, 2)
        table.DD244091(0, 10, CByte(1), 1, 2)
        table.__n675d52d9ab1247bcad98daa5(0)
        Assert.Equal(2, table.adt())
        Assert.Equal(5, table.adu().pp())
        Assert.Equal(5, table.D017EEB5().pp())
        Assert.Equal(10, table.D017EEB5().pp())
        Assert.Equal(0, table.adt())
        Assert.Throws(Of InvalidOperationException)(Function() table.D017EEB5())
    End Sub

End Class

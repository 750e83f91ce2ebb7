' Holds nested helpers of B9273DAC. du wraps a 64-bit integer and implements shifts, comparison,
' addition, NAND, NOR and division on operands read through their signed, unsigned and Integer
' views. Bit 32 of the right-hand operand's flag word selects unsigned behaviour, and results
' carry flags for equal or zero (8), less or negative (4), signed overflow (2) and carry (64).
' BD04E79B wraps a boxed value type and clones it field by field through reflection. D91BB9A4
' keeps A6AB3C30 exception blocks sorted and a stack of indices into that list, so every block
' must be registered through DD244091 before __n675d52d9ab1247bcad98daa5 pushes the blocks that
' start at a position.
#Region "Imports"

Imports System.Reflection

#End Region

Partial Public Class B9273DAC

#Region "Nested Types"

    Partial Private NotInheritable Class du
        Inherits B9273DAC.db

#Region "Methods"

        Public Sub New(ByVal value As Long)
            Me.BA0EB701 = value
        End Sub

        ''' <summary>
        ''' Shifts by the low six bits of shift's Integer view, so a count of 65 shifts by 1. If bit
        ''' 32 of shift's flag word is set, the unsigned view is shifted with zero fill; otherwise
        ''' the signed view is shifted with sign fill. Example: -8 shifted by 1 gives -4 signed, but
        ''' 0x7FFFFFFFFFFFFFFC unsigned.
        ''' </summary>
        Public Shared Function zm(ByVal value As B9273DAC.o, ByVal shift As B9273DAC.o) As B9273DAC.o
            If (shift.__n66a68d82bff97a9f2a867614() And 32) <> 0 Then
                Return New B9273DAC.du(ToInt64Bits(value.__na6e1d63570154f479446b76a() >> (shift.B8B2FF22() And 63)))
            End If
            Return New B9273DAC.du(value.__n9949d491964f39461b68e6e2() >> (shift.B8B2FF22() And 63))
        End Function

        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return Me.BA0EB701
        End Function

        ''' <summary>
        ''' Compares rather than subtracts: the bw result holds only flags, 8 for equal and 4 when
        ''' left is below right, and neither when left is greater. Bit 32 of right's flag word picks
        ''' unsigned comparison, so -1 against 1 sets 4 when signed but nothing when unsigned,
        ''' because -1 then reads as ULong.MaxValue.
        ''' </summary>
        Public Shared Function zn(ByVal left As B9273DAC.o, ByVal right As B9273DAC.o) As B9273DAC.o
            Dim flags As Integer = 0
            If (right.__n66a68d82bff97a9f2a867614() And 32) <> 0 Then
                Dim leftValue As ULong = left.__na6e1d63570154f479446b76a()
                Dim rightValue As ULong = right.__na6e1d63570154f479446b76a()
                If leftValue = rightValue Then
                    flags = flags Or 8
                ElseIf leftValue < rightValue Then
                    flags = flags Or 4
                End If
            Else
                Dim leftValue As Long = left.__n9949d491964f39461b68e6e2()
                Dim rightValue As Long = right.__n9949d491964f39461b68e6e2()
                If leftValue = rightValue Then
                    flags = flags Or 8
                ElseIf leftValue < rightValue Then
                    flags = flags Or 4
                End If
            End If
            Return New B9273DAC.bw(flags)
        End Function

        ''' <summary>
        ''' Copies the flag word as well as the value, so a clone keeps the bit 32 that zm, zn and
        ''' zr read.
        ''' </summary>
        Public Overrides Function __n5261a2c397b15bb835f43880() As B9273DAC.o
            Dim copy As New B9273DAC.du(Me.BA0EB701)
            copy.EEA4DEBC(Me.__n66a68d82bff97a9f2a867614())
            Return copy
        End Function

        ''' <summary>
        ''' Convert.ToInt64 rounds fractional values to the nearest integer, ties to even, and
        ''' throws OverflowException outside the Long range.
        ''' </summary>
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal value As Object)
            Me.BA0EB701 = Convert.ToInt64(value)
        End Sub

        ''' <summary>
        ''' Keeps only the low 32 bits, so -1 becomes UInteger.MaxValue instead of throwing.
        ''' </summary>
        Public Overrides Function __nec45306961f94ad95b8a33d3() As UInteger
            Return CUInt(Me.BA0EB701 And &HFFFFFFFFL)
        End Function

        Public Shared Function zo(ByVal value As B9273DAC.o) As B9273DAC.o
            Return New B9273DAC.du(ToInt64Bits(value.__na6e1d63570154f479446b76a()))
        End Function

        Public Shared Function zp(ByVal left As B9273DAC.o, ByVal right As B9273DAC.o) As B9273DAC.o
            Dim leftValue As ULong = left.__na6e1d63570154f479446b76a()
            Dim rightValue As ULong = right.__na6e1d63570154f479446b76a()
            ' VB integer addition is overflow-checked, so the sum wraps by hand. When right
            ' exceeds the headroom MaxValue - left, the result is right minus that headroom minus
            ' one. Example: left = MaxValue and right = 2 give headroom 0 and sum 1.
            Dim sum As ULong = If(rightValue > ULong.MaxValue - leftValue, rightValue - (ULong.MaxValue - leftValue) - 1UL, leftValue + rightValue)
            Dim result As New B9273DAC.du(ToInt64Bits(sum))
            Dim flags As Integer = 0
            Dim signMask As ULong = &H8000000000000000UL
            ' Flag 2 is set when left and right both differ from the sum in the sign bit, bit 63.
            If ((leftValue Xor sum) And (rightValue Xor sum) And signMask) <> 0UL Then
                flags = flags Or 2
            End If
            ' Flag 64 is the carry out of bit 63 and is set exactly when the unsigned addition
            ' wrapped. With left = MaxValue and right = 2 it is set, while flag 2 is not, because
            ' the signed values -1 and 2 give 1.
            If ((leftValue Xor ((leftValue Xor rightValue) And (rightValue Xor sum))) And signMask) <> 0UL Then
                flags = flags Or 64
            End If
            result.EEA4DEBC(flags)
            Return result
        End Function

        ''' <summary>
        ''' Truncates to the low 16 bits, so 0x10041 yields the character with code 0x41.
        ''' </summary>
        Public Overrides Function __n5f23be6b11958659294abfaf() As Char
            Return ChrW(CInt(Me.BA0EB701 And &HFFFFL))
        End Function

        Public Overrides Function __n0c6fc9555d96f96ce8e046b0() As Byte
            Return CByte(Me.BA0EB701 And &HFFL)
        End Function

        ''' <summary>
        ''' A 32-bit UIntPtr keeps only the low 32 bits. On 64-bit the whole pattern is
        ''' reinterpreted, so -1 becomes the all-ones pointer.
        ''' </summary>
        Public Overrides Function B7250387() As UIntPtr
            If UIntPtr.Size = 4 Then
                Return New UIntPtr(CULng(Me.BA0EB701 And &HFFFFFFFFL))
            End If
            Return New UIntPtr(ToUInt64Bits(Me.BA0EB701))
        End Function

        Public Overrides Function E59CFD8A() As Boolean
            Return Me.BA0EB701 <> 0
        End Function

        ''' <summary>
        ''' Computes NAND and reads both operands unsigned whatever their flags. Flag 8 marks a zero
        ''' result and flag 4 a set bit 63. Example: two all-ones operands give 0 and flag 8; two
        ''' zero operands give all ones and flag 4.
        ''' </summary>
        Public Shared Function zq(ByVal left As B9273DAC.o, ByVal right As B9273DAC.o) As B9273DAC.o
            Dim value As ULong = (Not left.__na6e1d63570154f479446b76a()) Or (Not right.__na6e1d63570154f479446b76a())
            Dim result As New B9273DAC.du(ToInt64Bits(value))
            Dim flags As Integer = 0
            If value = 0UL Then
                flags = flags Or 8
            ElseIf (value >> 63) <> 0UL Then
                flags = flags Or 4
            End If
            result.EEA4DEBC(flags)
            Return result
        End Function

        Public Overrides Function __na6e1d63570154f479446b76a() As ULong
            Return ToUInt64Bits(Me.BA0EB701)
        End Function

        Public Overrides Function D1AFD6A7() As Single
            Return CSng(Me.BA0EB701)
        End Function

        ''' <summary>
        ''' Returns the low 32 bits sign-extended rather than a range-checked conversion; the shift
        ''' helpers mask this value to a count.
        ''' </summary>
        Public Overrides Function B8B2FF22() As Integer
            Return ToInt32Bits(Me.BA0EB701)
        End Function

        ''' <summary>
        ''' The count is masked to six bits as in zm, and bits moved past bit 63 are lost. The
        ''' signed view serves both cases because a left shift is the same for signed and unsigned
        ''' values.
        ''' </summary>
        Public Shared Function F3248FA4(ByVal value As B9273DAC.o, ByVal shift As B9273DAC.o) As B9273DAC.o
            Return New B9273DAC.du(value.__n9949d491964f39461b68e6e2() << (shift.B8B2FF22() And 63))
        End Function

        ''' <summary>
        ''' Truncating division, unsigned when bit 32 of the divisor's flag word is set. A zero
        ''' divisor raises DivideByZeroException, and signed Long.MinValue \ -1 raises
        ''' OverflowException. Unsigned, -7 \ 2 reads -7 as 2^64 - 7 and gives 9223372036854775804
        ''' instead of -3.
        ''' </summary>
        Public Shared Function zr(ByVal dividend As B9273DAC.o, ByVal divisor As B9273DAC.o) As B9273DAC.o
            Dim quotient As Long
            If (divisor.__n66a68d82bff97a9f2a867614() And 32) <> 0 Then
                quotient = ToInt64Bits(dividend.__na6e1d63570154f479446b76a() \ divisor.__na6e1d63570154f479446b76a())
            Else
                quotient = dividend.__n9949d491964f39461b68e6e2() \ divisor.__n9949d491964f39461b68e6e2()
            End If
            Return New B9273DAC.du(quotient)
        End Function

        ''' <summary>
        ''' A 32-bit IntPtr gets the low 32 bits sign-extended, so 0x1FFFFFFFF becomes -1; on 64-bit
        ''' the Long is used directly.
        ''' </summary>
        Public Overrides Function __n44e25ecae2014bef204d66f3() As IntPtr
            If IntPtr.Size <> 4 Then
                Return New IntPtr(Me.BA0EB701)
            End If
            Return New IntPtr(ToInt32Bits(Me.BA0EB701))
        End Function

        Public Overrides Function B806D6AB() As Double
            Return CDbl(Me.BA0EB701)
        End Function

        ''' <summary>
        ''' Sign-extends the low byte by flipping its top bit and subtracting 0x80. Example: 0xFF
        ''' gives 0x7F - 0x80 = -1, while 0x7F gives 0xFF - 0x80 = 127.
        ''' </summary>
        Public Overrides Function __ne7fccbe1456678dad6625c41() As SByte
            Return CSByte(((Me.BA0EB701 And &HFFL) Xor &H80L) - &H80L)
        End Function

        ''' <summary>
        ''' NOR, flagged like zq: the result is all ones, setting flag 4, only when both operands
        ''' are zero. It is zero, setting flag 8, when the two operands together cover all 64 bits.
        ''' </summary>
        Public Shared Function zs(ByVal left As B9273DAC.o, ByVal right As B9273DAC.o) As B9273DAC.o
            Dim value As ULong = (Not left.__na6e1d63570154f479446b76a()) And (Not right.__na6e1d63570154f479446b76a())
            Dim result As New B9273DAC.du(ToInt64Bits(value))
            Dim flags As Integer = 0
            If value = 0UL Then
                flags = flags Or 8
            ElseIf (value >> 63) <> 0UL Then
                flags = flags Or 4
            End If
            result.EEA4DEBC(flags)
            Return result
        End Function

        Public Overrides Function __n9949d491964f39461b68e6e2() As Long
            Return Me.BA0EB701
        End Function

        ''' <summary>
        ''' Reinterprets the bits through a byte round trip. Both conversions use the same machine
        ''' byte order, so the pattern survives and ULong.MaxValue becomes -1 without an overflow
        ''' check.
        ''' </summary>
        Private Shared Function ToInt64Bits(ByVal value As ULong) As Long
            Return BitConverter.ToInt64(BitConverter.GetBytes(value), 0)
        End Function

        Private Shared Function ToUInt64Bits(ByVal value As Long) As ULong
            Return BitConverter.ToUInt64(BitConverter.GetBytes(value), 0)
        End Function

        ''' <summary>
        ''' Keeps the low 32 bits and sign-extends them: 0xFFFFFFFF xor 0x80000000 is 0x7FFFFFFF,
        ''' and subtracting 0x80000000 gives -1.
        ''' </summary>
        Private Shared Function ToInt32Bits(ByVal value As Long) As Integer
            Return CInt(((value And &HFFFFFFFFL) Xor &H80000000L) - &H80000000L)
        End Function

#End Region

#Region "Fields"

        ''' <summary>
        ''' The only stored state; every typed view above is derived from this pattern on each call.
        ''' </summary>
        Private BA0EB701 As Long

#End Region

    End Class

    Partial Private NotInheritable Class BD04E79B
        Inherits B9273DAC.db

#Region "Methods"

        Public Sub New(ByVal value As Object)
            Me.acn = value
        End Sub

        ''' <summary>
        ''' Creates a default instance of the same type and copies every instance field, public or
        ''' not, into it. SetValue changes the boxed copy in place, which is why copy stays boxed as
        ''' ValueType. The copy is shallow, so reference fields still point at the same objects, and
        ''' a null value clones to a wrapper holding null.
        ''' </summary>
        Public Overrides Function __n5261a2c397b15bb835f43880() As B9273DAC.o
            Dim copy As ValueType = Nothing
            If Me.acn IsNot Nothing Then
                Dim valueType As Type = Me.acn.GetType()
                Dim fields As FieldInfo() = valueType.GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                copy = Activator.CreateInstance(valueType)
                For index As Integer = 0 To fields.Length - 1
                    Dim field As FieldInfo = fields(index)
                    field.SetValue(copy, field.GetValue(Me.acn))
                Next
            End If
            Return New B9273DAC.BD04E79B(copy)
        End Function

        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            Return Me.acn
        End Function

        ''' <summary>
        ''' Only null or a boxed value type is accepted; any other object raises ArgumentException
        ''' before the stored value changes.
        ''' </summary>
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal value As Object)
            If value IsNot Nothing AndAlso Not TypeOf value Is ValueType Then
                Throw New ArgumentException()
            End If
            Me.acn = value
        End Sub

#End Region

#Region "Fields"

        Private acn As Object

#End Region

    End Class

    ''' <summary>
    ''' Declares an Integer-taking Sub and an Integer-returning Function; in D91BB9A4 the Sub pushes
    ''' the blocks that start at a position and the Function returns 0.
    ''' </summary>
    Private MustInherit Class gf

#Region "Methods"

        Public MustOverride Sub __n675d52d9ab1247bcad98daa5(ByVal value As Integer)

        Public MustOverride Function __ne028b04065d3807c7a36f59b() As Integer

#End Region

    End Class

    ''' <summary>
    ''' One exception block: the range it covers and its entries.
    ''' </summary>
    Private NotInheritable Class A6AB3C30

#Region "Methods"

        Public Sub New(ByVal rangeStart As Integer, ByVal rangeEnd As Integer)
            Me.rangeStart = rangeStart
            Me.rangeEnd = rangeEnd
        End Sub

        Public Function po() As Integer
            Return Me.rangeStart
        End Function

        Public Function pp() As Integer
            Return Me.rangeEnd
        End Function

        ''' <summary>
        ''' Orders by start, then the longer range first, so of the blocks that share a start the
        ''' innermost comes last and is popped first.
        ''' </summary>
        Public Function ED0614B9(ByVal other As B9273DAC.A6AB3C30) As Integer
            If Me.rangeStart <> other.rangeStart Then
                Return Me.rangeStart.CompareTo(other.rangeStart)
            End If
            ' Example: (10,50) sorts before (10,20), because 20.CompareTo(50) is negative when the
            ' ends are reversed.
            Return other.rangeEnd.CompareTo(Me.rangeEnd)
        End Function

        ''' <summary>
        ''' Entries are kept in insertion order, and duplicate triples are kept as well.
        ''' </summary>
        Public Sub pn(ByVal kind As Byte, ByVal firstValue As Integer, ByVal secondValue As Integer)
            Me.entries.Add(Tuple.Create(kind, firstValue, secondValue))
        End Sub

#End Region

#Region "Fields"

        Private rangeStart As Integer
        Private rangeEnd As Integer
        Private entries As New List(Of Tuple(Of Byte, Integer, Integer))

#End Region

    End Class

    ''' <summary>
    ''' Keeps exception blocks in a list ordered by ED0614B9 and tracks the entered blocks as a
    ''' stack of positions in that list.
    ''' </summary>
    Private NotInheritable Class D91BB9A4
        Inherits B9273DAC.gf

#Region "Methods"

        ''' <summary>
        ''' Pushes, in list order, the index of each block that starts at value. Blocks sharing a
        ''' start are ordered outermost first, so the innermost ends up on top. The indices are list
        ''' positions, so a later DD244091 insertion ahead of them would make them point at other
        ''' blocks.
        ''' </summary>
        Public Overrides Sub __n675d52d9ab1247bcad98daa5(ByVal value As Integer)
            Dim index As Integer = 0
            Do While index < Me.blocks.Count
                Dim block As B9273DAC.A6AB3C30 = Me.blocks(index)
                If block.po() = value Then
                    Me.activeIndices.Push(index)
                End If
                index += 1
            Loop
        End Sub

        ''' <summary>
        ''' Pop here and Peek in adu throw InvalidOperationException when the stack is empty; adt
        ''' gives the count to check first.
        ''' </summary>
        Public Function D017EEB5() As B9273DAC.A6AB3C30
            Return Me.blocks(Me.activeIndices.Pop())
        End Function

        Public Function adu() As B9273DAC.A6AB3C30
            Return Me.blocks(Me.activeIndices.Peek())
        End Function

        Public Function adt() As Integer
            Return Me.activeIndices.Count
        End Function

        Public Overrides Function __ne028b04065d3807c7a36f59b() As Integer
            Return 0
        End Function

        ''' <summary>
        ''' Reuses the block whose start and end both match, so several entries for one range share
        ''' a block. Otherwise the new block goes before the first block that sorts after it.
        ''' Example: with (0,30) and (10,20) present, adding (0,10) passes (0,30) and is inserted
        ''' ahead of (10,20).
        ''' </summary>
        Public Sub DD244091(ByVal rangeStart As Integer, ByVal rangeEnd As Integer, ByVal kind As Byte, ByVal firstValue As Integer, ByVal secondValue As Integer)
            Dim block As B9273DAC.A6AB3C30 = Nothing
            Dim index As Integer = 0
            Do While index < Me.blocks.Count
                Dim candidate As B9273DAC.A6AB3C30 = Me.blocks(index)
                If candidate.po() = rangeStart AndAlso candidate.pp() = rangeEnd Then
                    block = candidate
                    Exit Do
                End If
                index += 1
            Loop
            If block Is Nothing Then
                Dim inserted As Boolean = False
                block = New B9273DAC.A6AB3C30(rangeStart, rangeEnd)
                Dim position As Integer = 0
                Do While position < Me.blocks.Count
                    If block.ED0614B9(Me.blocks(position)) < 0 Then
                        Me.blocks.Insert(position, block)
                        inserted = True
                        Exit Do
                    End If
                    position += 1
                Loop
                If Not inserted Then
                    Me.blocks.Add(block)
                End If
            End If
            block.pn(kind, firstValue, secondValue)
        End Sub

#End Region

#Region "Fields"

        Private activeIndices As New Stack(Of Integer)
        Private blocks As New List(Of B9273DAC.A6AB3C30)

#End Region

    End Class

    Partial Private NotInheritable Class fr
        Inherits B9273DAC.D23FAAA4

#Region "Fields"

        Private AE1CC82A As Integer
        Private A6839029 As Array

#End Region

    End Class

#End Region

End Class

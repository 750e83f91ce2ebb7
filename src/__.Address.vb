Imports System.Reflection
Imports System.Runtime.InteropServices

Partial Public Class B9273DAC

    Partial Private NotInheritable Class bg
        Inherits D23FAAA4

        ''' <summary>
        ''' Every read and write goes straight to unmanaged memory at 地址. The caller must keep that
        ''' address valid and large enough for the widest access, up to 8 bytes.
        ''' </summary>
        Private 类型 As Type, 地址 As IntPtr
        Public Sub New(ByVal 地址 As IntPtr, ByVal 类型 As Type)
            Me.地址 = 地址
            Me.类型 = 类型
        End Sub

        ''' <summary>
        ''' Always reports Pointer, whatever 类型 holds.
        ''' </summary>
        Public Overrides Function A70EDB00() As Type
            Return GetType(Pointer)
        End Function

        ''' <summary>
        ''' Value types are marshaled whole by their layout. Other values are written by the type
        ''' code of the value itself, not of 类型, so the width follows the value: a Byte writes 1
        ''' byte, a Double 8. Null and unlisted types throw ArgumentException.
        ''' </summary>
        Public Overrides Sub __n308b72ccbca55c8f1dbd6e2b(ByVal 新值 As Object)
            If (新值 Is Nothing) Then Throw New ArgumentException()
            If (类型.IsValueType) Then
                Marshal.StructureToPtr(新值, 地址, False)
            Else
                Select Case Type.GetTypeCode(新值.GetType())
                    Case TypeCode.Byte : Marshal.WriteByte(地址, Convert.ToByte(新值))
                    Case TypeCode.SByte : Marshal.WriteByte(地址, CByte(Convert.ToSByte(新值) And &HFF))
                    Case TypeCode.Char : Marshal.WriteInt16(地址, Convert.ToChar(新值))
                    Case TypeCode.Int16 : Marshal.WriteInt16(地址, Convert.ToInt16(新值))
                    ' BitConverter moves the exact bits into the signed type that the Write call
                    ' takes, so 65535 is stored as -1 and still reads back as 65535.
                    Case TypeCode.UInt16 : Marshal.WriteInt16(地址, BitConverter.ToInt16(BitConverter.GetBytes(Convert.ToUInt16(新值)), 0))
                    Case TypeCode.Int32 : Marshal.WriteInt32(地址, Convert.ToInt32(新值))
                    Case TypeCode.UInt32 : Marshal.WriteInt32(地址, BitConverter.ToInt32(BitConverter.GetBytes(Convert.ToUInt32(新值)), 0))
                    Case TypeCode.Int64 : Marshal.WriteInt64(地址, Convert.ToInt64(新值))
                    Case TypeCode.UInt64 : Marshal.WriteInt64(地址, BitConverter.ToInt64(BitConverter.GetBytes(Convert.ToUInt64(新值)), 0))
                    Case TypeCode.Single : Marshal.WriteInt32(地址, BitConverter.ToInt32(BitConverter.GetBytes(Convert.ToSingle(新值)), 0))
                    Case TypeCode.Double : Marshal.WriteInt64(地址, BitConverter.ToInt64(BitConverter.GetBytes(Convert.ToDouble(新值)), 0))
                    Case Else
                        Throw New ArgumentException()
                End Select
            End If
        End Sub
        Public Overrides Function B806D6AB() As Double
            Return BitConverter.ToDouble(BitConverter.GetBytes(Marshal.ReadInt64(地址)), 0)
        End Function
        ''' <summary>
        ''' A 32-bit process reads 4 bytes and zero-extends them. A 64-bit process reads 8 bytes.
        ''' </summary>
        Public Overrides Function B7250387() As UIntPtr
            If IntPtr.Size <> 4 Then
                Return New UIntPtr(BitConverter.ToUInt64(BitConverter.GetBytes(Marshal.ReadInt64(地址)), 0))
            Else
                Return New UIntPtr(CUInt(Marshal.ReadInt32(地址) And &HFFFFFFFFL))
            End If
        End Function
        ''' <summary>
        ''' Same width rule, but the 4-byte value is sign-extended, so &amp;HFFFFFFFF gives -1.
        ''' </summary>
        Public Overrides Function __n44e25ecae2014bef204d66f3() As IntPtr
            Dim 数值 As Long
            If IntPtr.Size <> 4 Then
                数值 = Marshal.ReadInt64(地址)
            Else
                数值 = Marshal.ReadInt32(地址)
            End If
            Return New IntPtr(数值)
        End Function
        Public Overrides Function __n5f23be6b11958659294abfaf() As Char
            Return ChrW(Marshal.ReadInt16(地址))
        End Function
        Public Overrides Function __na6e1d63570154f479446b76a() As ULong
            Return BitConverter.ToUInt64(BitConverter.GetBytes(Marshal.ReadInt64(地址)), 0)
        End Function
        ''' <summary>
        ''' The width of a read comes from 类型, not from the last write. A read wider than the last
        ''' write also picks up the bytes after it.
        ''' </summary>
        Public Overrides Function __n9477ce8e3dd3936619fd8bc8() As Object
            If 类型.IsValueType Then
                Return Marshal.PtrToStructure(地址, 类型)
            Else
                Select Case Type.GetTypeCode(类型)
                    Case TypeCode.Byte : Return Marshal.ReadByte(地址)
                    ' Sign-extends the byte, so 200 reads as -56.
                    Case TypeCode.SByte : Return CSByte(CInt(Marshal.ReadByte(地址)) << 24 >> 24)
                    Case TypeCode.Char : Return ChrW(Marshal.ReadInt16(地址))
                    Case TypeCode.Int16 : Return Marshal.ReadInt16(地址)
                    Case TypeCode.UInt16 : Return CUShort(Marshal.ReadInt16(地址) And &HFFFF)
                    Case TypeCode.Int32 : Return Marshal.ReadInt32(地址)
                    Case TypeCode.UInt32 : Return CUInt(Marshal.ReadInt32(地址) And &HFFFFFFFFL)
                    Case TypeCode.Int64 : Return Marshal.ReadInt64(地址)
                    Case TypeCode.UInt64 : Return BitConverter.ToUInt64(BitConverter.GetBytes(Marshal.ReadInt64(地址)), 0)
                    Case TypeCode.Single : Return BitConverter.ToSingle(BitConverter.GetBytes(Marshal.ReadInt32(地址)), 0)
                    Case TypeCode.Double : Return BitConverter.ToDouble(BitConverter.GetBytes(Marshal.ReadInt64(地址)), 0)
                    Case Else
                        Throw New ArgumentException()
                End Select
            End If
        End Function
        Public Overrides Function D1AFD6A7() As Single
            Return BitConverter.ToSingle(BitConverter.GetBytes(Marshal.ReadInt32(地址)), 0)
        End Function
        Public Overrides Function __n991da4e6999d946b4a69ab58() As Short
            Return Marshal.ReadInt16(地址)
        End Function
        Public Overrides Function __ne7fccbe1456678dad6625c41() As SByte
            Return CSByte(CInt(Marshal.ReadByte(地址)) << 24 >> 24)
        End Function
        Public Overrides Function B8B2FF22() As Integer
            Return Marshal.ReadInt32(地址)
        End Function
        Public Overrides Function B523A59A() As UShort
            Return CUShort(Marshal.ReadInt16(地址) And &HFFFF)
        End Function
        Public Overrides Function __n5261a2c397b15bb835f43880() As o
            Return New bg(地址, 类型)
        End Function
        Public Overrides Function __n0c6fc9555d96f96ce8e046b0() As Byte
            Return Marshal.ReadByte(地址)
        End Function
        Public Overrides Function __nec45306961f94ad95b8a33d3() As UInteger
            Return CUInt(Marshal.ReadInt32(地址) And &HFFFFFFFFL)
        End Function
        Public Overrides Function __n9949d491964f39461b68e6e2() As Long
            Return Marshal.ReadInt64(地址)
        End Function
    End Class

End Class

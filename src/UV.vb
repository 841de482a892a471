''' <summary>
''' Holds two 16-bit coordinates and packs them into a four-byte array, U at offset 0 and V at
''' offset 2.
''' </summary>
Public Class UV
    Public U, V As Short
    Public Shared ReadOnly Property Size() As Integer
        Get
            Return 2 + 2
        End Get
    End Property
    Public Function GetBytes() As Byte()
        Dim Arr(Size - 1) As Byte
        ' BitConverter writes bytes in the machine's native order.
        BitConverter.GetBytes(U).CopyTo(Arr, 0)
        BitConverter.GetBytes(V).CopyTo(Arr, 2)
        Return Arr
    End Function
    Public Sub New(ByVal U As Short, ByVal V As Short)
        Me.U = U
        Me.V = V
    End Sub
End Class

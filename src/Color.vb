''' <summary>
''' Stores a color as four bytes, clamping each input to 0..255, and serializes it into a four-byte
''' array in B, G, R, A order; the three-argument constructor forwards with alpha 255.
''' </summary>
Public Class Color
    Public A, R, G, B As Byte
    Public Shared ReadOnly Property Size() As Integer
        Get
            Return 1 + 1 + 1 + 1
        End Get
    End Property
    Public Function GetBytes() As Byte()
        Dim Arr(Size - 1) As Byte
        Arr(0) = B
        Arr(1) = G
        Arr(2) = R
        Arr(3) = A
        Return Arr
    End Function
    Public Sub New(ByVal A As Integer, ByVal R As Integer, ByVal G As Integer, ByVal B As Integer)
        ' Clamping before CByte keeps the conversion from overflowing: 300 becomes 255 and -5
        ' becomes 0.
        Me.A = CByte(Math.Max(Math.Min(A, 255), 0))
        Me.R = CByte(Math.Max(Math.Min(R, 255), 0))
        Me.G = CByte(Math.Max(Math.Min(G, 255), 0))
        Me.B = CByte(Math.Max(Math.Min(B, 255), 0))
    End Sub
    Public Sub New(ByVal R As Integer, ByVal G As Integer, ByVal B As Integer)
        Me.New(255, R, G, B)
    End Sub
End Class

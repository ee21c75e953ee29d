''' <summary>
''' An unsigned whole number read from and written to big-endian bytes, as RSAParameters holds them
''' </summary>
Public Class BigInteger
    Private ReadOnly oValue As System.Numerics.BigInteger

    ''' <summary>
    ''' Reads an unsigned big-endian number
    ''' </summary>
    ''' <param name="bBytes">Most significant byte first</param>
    Public Sub New(bBytes() As Byte)
        ' System.Numerics wants little-endian with a trailing zero byte to stay positive
        Dim bLittleEndian(bBytes.Length) As Byte
        Array.Copy(bBytes, bLittleEndian, bBytes.Length)
        Array.Reverse(bLittleEndian, 0, bBytes.Length)
        oValue = New System.Numerics.BigInteger(bLittleEndian)
    End Sub

    Private Sub New(oNumber As System.Numerics.BigInteger)
        oValue = oNumber
    End Sub

    ''' <summary>
    ''' Raises this number to a power modulo another number
    ''' </summary>
    ''' <param name="oExponent">The power</param>
    ''' <param name="oModulus">The modulus</param>
    ''' <returns>(this ^ exponent) mod modulus</returns>
    Public Function modPow(oExponent As BigInteger, oModulus As BigInteger) As BigInteger
        Return New BigInteger(System.Numerics.BigInteger.ModPow(oValue, oExponent.oValue, oModulus.oValue))
    End Function

    ''' <summary>
    ''' Compares this number with another
    ''' </summary>
    ''' <param name="oOther">The other number</param>
    ''' <returns>Less than zero, zero or more than zero when this number is smaller, equal or larger</returns>
    Public Function compareTo(oOther As BigInteger) As Integer
        Return oValue.CompareTo(oOther.oValue)
    End Function

    ''' <summary>
    ''' Writes this number as unsigned big-endian bytes
    ''' </summary>
    ''' <returns>Most significant byte first, without leading zero bytes</returns>
    Public Function getBytes() As Byte()
        Dim bBytes() As Byte = oValue.ToByteArray()
        Dim iLength As Integer = bBytes.Length
        While iLength > 0 AndAlso bBytes(iLength - 1) = 0
            iLength -= 1
        End While
        Array.Resize(bBytes, iLength)
        Array.Reverse(bBytes)
        Return bBytes
    End Function
End Class

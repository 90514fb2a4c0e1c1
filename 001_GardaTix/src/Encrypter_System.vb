Imports System.Text.RegularExpressions
Imports System.Text
Public Class Encrypter_System
    ''' <summary>
    ''' Turns the text into UTF-8 bytes, then into Base64, then writes each Base64 character's ASCII
    ''' code as 8 binary digits followed by a space. For example, "A" becomes Base64 "QQ==" and then
    ''' "01010001 01010001 00111101 00111101 ". Null input throws inside the Try, so Nothing is
    ''' returned.
    ''' </summary>
    Public Function Encrypt(ByVal Input As String)
        Dim result As String = Nothing
        Try
            Dim Seven As Byte() = Encoding.UTF8.GetBytes(Input)
            Dim Eight As String = Convert.ToBase64String(Seven)
            Dim Nine As String = Nothing

            Dim builder As StringBuilder = New StringBuilder()

            For Each i As Byte In Encoding.ASCII.GetBytes(Eight)
                builder.Append(Convert.ToString(i, 2).PadLeft(8, "0"c))
                builder.Append(" ")
            Next
            ' The substring spans the whole length, so the trailing space is kept.
            Nine = builder.ToString().Substring(0, builder.ToString().Length)
            result = Nine

        Catch : End Try
        Return result
    End Function
    Public Function Dncrypt(ByVal Input As String)
        Dim result As String = Nothing
        Try
            Dim Ten As String = Nothing
            ' Removes the spaces and any other non-binary characters, leaving a continuous run of
            ' digits.
            Dim Eleven As String = Regex.Replace(Input, "[^01]", "")
            ' Sizes the byte array from the digit count: 32 digits give upper bound 3, which is
            ' four bytes.
            Dim Twelve As Byte() = New Byte((Eleven.Length() / 8) - 1) {}
            Dim increment As Integer = 0
            While increment <= (Twelve.Length() - 1)
                Twelve(increment) = Convert.ToByte(Eleven.Substring((increment * 8), 8), 2)
                increment += 1
            End While
            Ten = Encoding.ASCII.GetString(Twelve)

            ' The recovered ASCII text must be valid Base64. Otherwise FromBase64String throws,
            ' and the result stays Nothing.
            Dim Column As Byte() = Convert.FromBase64String(Ten)
            result = Encoding.UTF8.GetString(Column)
        Catch : End Try
        Return result
    End Function
End Class

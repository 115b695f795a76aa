' Button1 writes TextBox1's ASCII bytes to TextBox2 as space-separated 8-bit binary groups, and
' Button2 moves that binary into TextBox1 and decodes it back to text.
Imports System.Text.RegularExpressions
Imports System.Text


Public Class Form1
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim sbBinary As New StringBuilder
        Dim iByte As Integer
        Dim bytText() As Byte = Encoding.ASCII.GetBytes(TextBox1.Text)
        For iByte = 0 To bytText.Length - 1
            ' Padding keeps every byte at eight digits, so 65 ("A") gives "01000001".
            sbBinary.Append(Convert.ToString(bytText(iByte), 2).PadLeft(8, "0"c))
            sbBinary.Append(" ")
        Next

        TextBox2.Text = sbBinary.ToString


    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        TextBox1.Text = TextBox2.Text
        Dim dByte As Byte()
        Dim strDigits As String
        ' Stripping every non-0/1 character lets spaced input decode.
        strDigits = Regex.Replace(TextBox1.Text, "[^01]", "")
        ' Only whole groups of eight count, so leftover digits are dropped and empty input gives
        ' an empty array.
        ReDim dByte((strDigits.Length \ 8) - 1)
        For iByte As Integer = 0 To dByte.Length - 1
            dByte(iByte) = Convert.ToByte(strDigits.Substring((iByte * 8), 8), 2)
        Next
        TextBox2.Text = Encoding.ASCII.GetString(dByte)
    End Sub
End Class

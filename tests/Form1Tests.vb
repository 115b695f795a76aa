Imports System.Windows.Forms
Imports Binary_Converter
Imports Xunit

Public Class Form1Tests
    ' Fills both text boxes of a shown Form1, clicks the named button and returns (TextBox1, TextBox2).
    Private Shared Function ClickButton(buttonName As String, text1 As String, text2 As String) As String()
        Using form As New Form1()
            ' Show comes first because PerformClick raises Click only when the button can be
            ' selected, which needs a visible form.
            form.Show()
            form.Controls("TextBox1").Text = text1
            form.Controls("TextBox2").Text = text2
            CType(form.Controls(buttonName), Button).PerformClick()
            Return {form.Controls("TextBox1").Text, form.Controls("TextBox2").Text}
        End Using
    End Function

    <Fact>
    Public Sub ConvertTextToBinaryGivesEightDigitGroups()
        ' Each character becomes an eight-digit group followed by a space, so the output ends with
        ' a space; H is 72, giving 01001000.
        Assert.Equal("01001000 01101001 00100001 ", ClickButton("Button1", "Hi!", "")(1))
    End Sub

    <Fact>
    Public Sub ConvertBinaryToTextGivesTextAndCopiesDigits()
        Dim boxes = ClickButton("Button2", "", "01001000 01101001")
        Assert.Equal("01001000 01101001", boxes(0))
        Assert.Equal("Hi", boxes(1))
    End Sub

    <Theory>
    <InlineData("Button1", "", "")>
    <InlineData("Button2", "", "")>
    <InlineData("Button2", "01001111,x01001011", "OK")>
    <InlineData("Button2", "0100111101", "O")>
    Public Sub EmptyFieldsOtherCharactersAndLeftoverDigits(buttonName As String, input As String, expected As String)
        ' The same input goes into both boxes, and only TextBox2 is checked.
        Assert.Equal(expected, ClickButton(buttonName, input, input)(1))
    End Sub
End Class

''' <summary>
''' Tests drive Form1 only through controls looked up by name: decimal text goes into TextBox1,
''' Button1 is clicked, and TextBox2 is read back. Each test creates and shows its own form inside
''' Using.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Returns whatever TextBox2 holds after the click, so stale output from an earlier conversion
    ''' would still be seen.
    ''' </summary>
    Private Shared Function Convert(form As Form1, text As String) As String
        form.Controls("TextBox1").Text = text
        CType(form.Controls("Button1"), Button).PerformClick()
        Return form.Controls("TextBox2").Text
    End Function

    <Theory>
    <InlineData("0", "0000 0000")>
    <InlineData("172", "1010 1100")>
    <InlineData("255", "1111 1111")>
    Public Sub ConvertShowsEightBinaryDigits(decimalText As String, expected As String)
        Using form As New Form1()
            form.Show()
            Assert.Equal(expected, Convert(form, decimalText))
        End Using
    End Sub

    <Fact>
    Public Sub TextWithNoEntryEmptiesBinaryAfterAConversion()
        Using form As New Form1()
            form.Show()
            Convert(form, "172")
            ' After 172 has filled TextBox2, the input 256 must leave it empty rather than keep
            ' "1010 1100".
            Assert.Equal("", Convert(form, "256"))
        End Using
    End Sub

    <Fact>
    Public Sub WindowOpensWithBannerAndIcon()
        Using form As New Form1(), plain As New Form()
            form.Show()
            Dim banner = CType(form.Controls("PictureBox1"), PictureBox).Image
            Assert.NotNull(banner)
            Assert.Equal(New System.Drawing.Size(379, 50), banner.Size)
            Assert.NotSame(plain.Icon, form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub InstructionsLinkOpensInstructionsWindow()
        Using form As New Form1()
            form.Show()
            ' The handler is private, so reflection calls it with the link label as sender and no
            ' event arguments.
            GetType(Form1).GetMethod("LinkLabel2_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(form, {form.Controls("LinkLabel2"), Nothing})
            ' Single throws unless exactly one Instructions window is open.
            Dim opened = Application.OpenForms.OfType(Of Instructions)().Single()
            Assert.True(opened.Visible)
            Assert.True(form.Visible)
            ' Using disposes only Form1, so the opened window is closed here.
            opened.Close()
        End Using
    End Sub
End Class

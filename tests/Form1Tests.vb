Imports System.Threading
Imports Xunit

Public Class Form1Tests

    ' "abc" checks the leading zeros that "x2" keeps (its hash holds the bytes 01, 03 and 00); the
    ' Japanese text checks code page 51932, since its UTF-8 bytes hash to d8b07614... instead.
    <Theory>
    <InlineData("abc", "ba7816bf8f01cfea414140de5dae2223b00361a396177a9cb410ff61f20015ad")>
    <InlineData("パスワード", "ac91b9afa0c9866c80d99e03b8bc9678d59c116edfb5aaac0f338475f249a71f")>
    Public Sub ClickShowsSha256OfEucJpBytes(text As String, expected As String)
        Using form As New sha256.Form1()
            form.Show()
            form.TextBox2.Text = text
            form.Button1.PerformClick()
            Assert.Equal(expected, form.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsUnderMonoAndKeepsRunning()
        Dim exe As String = GetType(sha256.Form1).Assembly.Location
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Thread.Sleep(5000)
            Dim running As Boolean = Not program.HasExited
            If running Then program.Kill()
            Assert.True(running, "the program ended on start")
        End Using
    End Sub
End Class

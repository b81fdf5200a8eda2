' Clicking Button1 hashes TextBox2's text with SHA-256 and writes the digest, as lowercase hex, to
' TextBox3.
Imports System
Imports System.Text
Imports System.Security.Cryptography


Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ''読み込み
        Dim str As String = Me.TextBox2.Text
        ' Code page 51932 is EUC-JP, and encoding the same text any other way would change the
        ' digest.
        Dim bytes As Byte() = System.Text.Encoding.GetEncoding(51932).GetBytes(str)
        Dim pass As Byte() = Nothing

        ''sha256クラスのインスタンスを生成
        Dim sha256 As New SHA256Managed
        ''ハッシュ値を計算
        pass = sha256.ComputeHash(bytes)

        ''出力する型をStringBuilder型にする
        Dim sb As StringBuilder = New StringBuilder()
        ''内容をバイトから16進数にする
        For Each b As Byte In pass
            ' "x2" pads each byte to two digits, so 10 becomes "0a" and the 32-byte digest gives
            ' 64 characters.
            sb.Append(b.ToString("x2"))
        Next

        ''パスワードのテキストボックスに出力
        TextBox3.Text = sb.ToString()
    End Sub
End Class

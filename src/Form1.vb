Public Class Form1
    Public Function GetSHA1Hash(ByVal Txt As String) As String

        ' chose SHA-1 as a starter for Hash
        Dim SHA1CryPro As New System.Security.Cryptography.SHA1Managed
        Dim UTF8 As New System.Text.UTF8Encoding
        ' converts text to numbers in a Byte Array
        Dim Converted() As Byte = SHA1CryPro.ComputeHash(UTF8.GetBytes(Txt))
        ' Builds a string from packets of 4 bits
        ' each Byte (8 bits) in Byte Array represents 2 Hex chars (4 bits each)
        Dim SB As New System.Text.StringBuilder(Converted.Length * 2)
        For i As Integer = 0 To Converted.Length - 1
            SB.Append(Converted(i).ToString("X2"))
        Next
        ' pack array back to text, return it to our function name
        GetSHA1Hash = SB.ToString
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TBprefix.Text = ""
        TBsufix.Text = ""
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'generate a 40 char length
        TextBox3.Text = TBprefix.Text & GetSHA1Hash(TextBox2.Text & TextBox1.Text) & TBsufix.Text
        If RadioButton2.Checked = True Then 'Last 20 char
            TextBox3.Text = TBprefix.Text & Mid(GetSHA1Hash(TextBox2.Text & TextBox1.Text), 21) & TBsufix.Text
        End If
        If RadioButton3.Checked = True Then 'Last 10 char
            TextBox3.Text = TBprefix.Text & Mid(GetSHA1Hash(TextBox2.Text & TextBox1.Text), 31) & TBsufix.Text
        End If
        ' And copy it to the clipboard...
        My.Computer.Clipboard.SetText(TextBox3.Text)
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            TextBox1.UseSystemPasswordChar = True
            TextBox2.UseSystemPasswordChar = True
            TBprefix.UseSystemPasswordChar = True
            TBsufix.UseSystemPasswordChar = True

        Else
            ' clear it so you dont type secure, then uncheck box and see...
            TextBox1.Text = ""
            TextBox2.Text = ""
            TBprefix.Text = ""
            TBsufix.Text = ""

            TextBox1.UseSystemPasswordChar = False
            TextBox2.UseSystemPasswordChar = False
            TBprefix.UseSystemPasswordChar = False
            TBsufix.UseSystemPasswordChar = False


        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim strHelp As String
        Dim iStyle As MsgBoxStyle
        Dim strTitle As String
        strHelp = "I use a constant phrase that never changes.  Then a service "
        strHelp = strHelp & "like 'facebook', I change the prefix to the year and the suffix just has"
        strHelp = strHelp & " one of each char type to satisfy huristic requirements... "
        strHelp = strHelp & "I leave the length 40 unless the system can't handle it. " & vbNewLine & vbNewLine
        strHelp = strHelp & "Hit 'Generate' and the result will be copied to the clipboard"
        iStyle = vbOKOnly
        strTitle = "MyPass Generator Help"
        MsgBox(strHelp, iStyle, strTitle)

    End Sub
End Class

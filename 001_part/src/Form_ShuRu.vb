''' <summary>
''' Reformats the digits in the text box as space-separated two-digit groups, then closes the form.
''' Keystrokes are filtered as they are typed, and the button does the regrouping.
''' </summary>
Public Class Form_ShuRu

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Rejects every key except digits, space, hyphen, comma and control keys such as
        ' Backspace.
        If Not IsNumeric(e.KeyChar.ToString) And " -,".IndexOf(e.KeyChar) < 0 And Not Char.IsControl(e.KeyChar) Then

            e.Handled = True
        End If
        ' A typed comma is turned into a space.
        If e.KeyChar = "," Then e.KeyChar = " "

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim result As New System.Text.StringBuilder

        If TextBox1.Text.Trim.IndexOfAny(" .-,") < 0 Then
            result.Append(TextBox1.Text.Trim)
            Dim i As Integer = 2
            ' For "123456" a space goes in at 2, 5 and 8, giving "12 34 56 ". The trailing space
            ' is trimmed before the text is written back.
            Do While i <= result.Length
                result.Insert(i, " ", 1)
                i += 3
            Loop
        Else
            Dim groups() As String
            groups = TextBox1.Text.Trim.Split(" .-,".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
            For i = 0 To groups.Length - 1
                ' Long groups are cut into pairs from the left, so an odd length leaves one digit
                ' at the end.
                If groups(i).Length > 2 Then
                    For j As Integer = 1 To groups(i).Length Step 2
                        result.Append(Mid(groups(i), j, 2) & " ")
                    Next
                Else
                    ' Groups of one or two digits are zero-padded, so "5" becomes "05".
                    result.Append(Format(CInt(groups(i)), "00") & " ")
                End If
            Next
        End If
        TextBox1.Text = result.ToString.Trim
        Me.Close()
    End Sub

    Private Sub Form_ShuRu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

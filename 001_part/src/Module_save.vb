' Saves a ListBox's items to a user-chosen .zjw file, one item per line, and loads such a file
' back, replacing the list's contents.
Imports System.IO
Module Module_save
    Sub save_zhushui(ByRef listbox1 As ListBox, ByVal file_name As String)
        Dim sfile As New SaveFileDialog
        Dim f As StreamWriter
        sfile.Filter = "*.zjw|*.zjw"
        sfile.FileName = file_name
        If (sfile.ShowDialog() = DialogResult.OK) Then
            ' False overwrites any existing file instead of appending.
            f = New StreamWriter(sfile.FileName, False)
            For Each line As String In listbox1.Items
                f.WriteLine(line)
            Next
            f.Close()
        End If
    End Sub

    Sub load_zhushui(ByRef listbox1 As ListBox, ByVal file_name As String)
        Dim ofile As New OpenFileDialog
        Dim sr As StreamReader
        ofile.Filter = "*.zjw|*.zjw"
        ofile.FileName = file_name
        If (ofile.ShowDialog() = DialogResult.OK) Then
            ' Clearing only after OK keeps the list intact when the dialog is cancelled.
            listbox1.Items.Clear()
            sr = New System.IO.StreamReader(ofile.FileName)
            While sr.EndOfStream = False
                listbox1.Items.Add(sr.ReadLine)
            End While
            sr.Close()
        End If
    End Sub
End Module

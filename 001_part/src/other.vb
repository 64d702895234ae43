' Groups unrelated stateless helpers: a code derived from a digit string, key/value lookups in XML
' files, an MD5 hash as Base64, a length-prefixed UTF-16 string stored in a binary file, and drive
' C:'s volume serial number through the Win32 API. The key-only XML methods share update.xml in
' the startup folder, and read2jz reads the format that white2jz writes.
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Xml
Public Class other : Implements IDisposable


    ''' <summary>
    ''' This is the ANSI Win32 entry point; SerialN receives the serial through the ByRef argument.
    ''' </summary>
    Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Long, ByVal lpMaximumComponentLength As Integer, ByVal lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
    Sub Dispose() Implements IDisposable.Dispose
        GC.SuppressFinalize(Me)
    End Sub
    Public Function zhuce(ByVal ld As String)
        Dim lev(0 To 9) As Integer, s1, s2, s3, s4 As String
        s1 = "" : s2 = "" : s3 = "" : s4 = ""
        For i2 = 0 To ld.Length - 1
            ' Non-digit characters make CInt throw; slots past the input's length stay 0 and add
            ' "0" below.
            lev(i2) = CInt(Mid(ld, i2 + 1, 1))
        Next
        For i = 1 To 9 Step 2
            ' Odd slots are squared first, then even ones: "1234567890" gives "41636640" and
            ' "19254981", which sum to "60891621".
            s1 = s1 & CStr(lev(i) ^ 2)
        Next
        For i = 0 To 9 Step 2
            s2 = s2 & CStr(lev(i) ^ 2)
        Next
        s3 = CStr(CLng(s1) + CLng(s2))
        s1 = ""
        s2 = ""
        For i = 1 To s3.Length
            ' Each digit is squared and its 1-based position added: "60891621" yields
            ' 37,2,67,85,6,42,11,9, so "3726785642119".
            s1 = s1 & CStr(CDbl(Mid(s3, i, 1)) ^ 2 + i)
        Next
        For i = 1 To s1.Length Step 2
            s2 = s2 & Mid(s1, i, 1)
        Next
        For i = 2 To s1.Length Step 2
            s4 = s4 & Mid(s1, i, 1)
        Next
        ' Odd-position characters are joined, then even ones, and the last ten are kept:
        ' "3275419"+"768621" gives "5419768621".
        s4 = Right(s2 & s4, 10)

        Return s4

    End Function

    ''' <summary>
    ''' Sets the value attribute of the first root element whose key matches, then saves; with no
    ''' match the file is saved with no value changed. Root elements checked before a match must
    ''' carry a key attribute, or this throws.
    ''' </summary>
    Overloads Sub SaveConfig(ByVal key As String, ByVal value As String)
        Dim xd As XmlDocument = New XmlDocument
        Dim xl As XmlNodeList
        Dim configfile As String = Application.StartupPath + "/update.xml"
        xd.Load(configfile)
        xl = xd.GetElementsByTagName("root")
        Dim xa As XmlAttribute
        Dim i As Integer
        For i = 0 To xl.Count - 1
            xa = xl.Item(i).Attributes("key")
            If xa.Value = key Then
                xa = xl.Item(i).Attributes("value")
                xa.Value = value
                Exit For
            End If
        Next
        xd.Save(configfile)
    End Sub
    Public Overloads Function ReadConfig(ByVal key As String) As String

        Dim result As String = ""

        ' A missing file, a missing attribute or no match all give an empty string.
        Try
            Dim xd As XmlDocument = New XmlDocument
            Dim configfile As String = Application.StartupPath + "/update.xml"
            xd.Load(configfile)
            Dim xl As XmlNodeList = xd.GetElementsByTagName("root")

            For i As Integer = 0 To xl.Count - 1
                Dim n As XmlAttribute = xl.Item(i).Attributes("key")
                If n.Value = key Then
                    n = xl.Item(i).Attributes("value")
                    result = n.Value
                    Exit For
                End If

            Next

        Catch e As Exception

            Return ""

        End Try

        Return result
    End Function
#Region "Xml操作函数3"
    '第一种，需要指定文件名，主节点名，关键字，返回节点的值，确定的节点取值，建议用法    
    Overloads Function ReadConfig(ByVal filename As String, ByVal mainstr As String, ByVal key As String) As String
        Dim mainnodestring As String
        Dim xdoc As XmlDocument = New XmlDocument
        xdoc.Load(filename)
        Dim xlis As XmlNodeList = xdoc.GetElementsByTagName(mainstr)
        Dim xattr As XmlAttribute
        Dim i As Integer
        ' Without a match this returns Nothing; errors are not caught.
        For i = 0 To xlis.Count - 1
            xattr = xlis.Item(i).Attributes("key")
            If xattr.Value = key Then
                xattr = xlis.Item(i).Attributes("value")
                mainnodestring = xattr.Value
                Exit For
            End If
        Next
        Return mainnodestring
    End Function
    '第二种,已知主节点来取其值，返回主节点的文本，当然也可以子节点取内部文本，文本上当然也可以为主节点的属性值，但一般建议取文本，建议用法
    Overloads Function ReadConfig(ByVal filename As String, ByVal mainstr As String) As String
        Dim mainnodestring As String
        Dim xdoc As XmlDocument = New XmlDocument
        xdoc.Load(filename)
        Dim xlis As XmlNodeList = xdoc.GetElementsByTagName(mainstr)
        ' Only direct children of the document's last top-level node are searched, and no match
        ' throws.
        mainnodestring = xdoc.LastChild.SelectSingleNode(mainstr).InnerText
        Return mainnodestring
    End Function
#End Region
    Public Function HashTextMD5(ByVal TextToHash As String)
        Dim Md5 As New Security.Cryptography.MD5CryptoServiceProvider()
        Dim Result() As Byte
        Dim Shares() As Byte
        Dim ResStr As String


        Shares = System.Text.Encoding.UTF8.GetBytes(TextToHash)
        Result = Md5.ComputeHash(Shares)
        ResStr = Convert.ToBase64String(Result)
        Md5.Clear()
        Return ResStr
    End Function

    Function read2jz(ByVal pathstr As String) As String
        ' A missing file is created empty, so ReadString throws end of stream; Finally still
        ' closes both streams.
        Dim fs As New FileStream(pathstr, FileMode.OpenOrCreate)
        Dim br As New BinaryReader(fs, Encoding.Unicode)
        Dim str As String

        Try
            str = br.ReadString
        Finally
            br.Close()
            fs.Close()
        End Try
        Return str

    End Function

    Sub white2jz(ByVal pathstr As String, ByVal savestr As String)
        ' OpenOrCreate does not truncate, so a shorter string leaves old bytes after it; read2jz
        ' ignores them because it reads only the prefixed length.
        Dim f1 As New FileStream(pathstr, FileMode.OpenOrCreate)
        Dim str As String = savestr
        Dim bw As New BinaryWriter(f1, Encoding.Unicode)
        bw.Write(str)
        bw.Close()
        f1.Close()
    End Sub

    Public Function SerialN() As String
        Dim SerialNumber As Long
        Dim x As Integer
        Dim VolumeName As String = New String(Chr(0), 255), FileSystemName As String = New String(Chr(0), 255)
        Call GetVolumeInformation("C:\", VolumeName, 256, SerialNumber, x, x, FileSystemName, 256)
        ' The Long serial is returned as decimal text through implicit conversion.
        Return SerialNumber
    End Function
End Class

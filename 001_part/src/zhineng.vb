' Fetches a suggested number set for code "12" and ticks the matching checkboxes in two panels the
' caller supplies. A SOAP call is tried first, with an HTTP GET as fallback. An empty reply means
' both failed. The reply's first two parts drive the red and blue panels, and then the form
' reports the picks and closes.
Imports System.IO
Imports System.Net
Public Class zhineng
    ''' <summary>
    ''' The opener must assign this before the button is clicked, and every control in it is cast to
    ''' CheckBox.
    ''' </summary>
    Public p_red As Panel
    Public p_blue As Panel

    Private Sub Button_ZNXH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZNXH.Click
        If redblue.yanzheng = False Then
            Exit Sub
        End If

        Dim xml As String
        Try

            ' If the SOAP call throws, the same data is requested over HTTP, and if that also
            ' fails, xml becomes empty so the check below reports the error.
            Try
                Dim soapclient1 As New MSSOAPLib.SoapClient
                soapclient1.mssoapinit("http://www.lottery-service.example/onlinebuylottery/zntj/downtj.asmx?WSDL", "", "", "")
                xml = soapclient1.zntj("12")
            Catch ex As Exception
                Try
                    Dim url As String = "http://www.lottery-service.example/onlinebuylottery/zntj/donwtj.aspx?cpcode=" & "12"

                    Dim httpRequest As System.Net.HttpWebRequest = HttpWebRequest.Create(url)

                    httpRequest.Method = "GET"

                    Dim httpResponse As System.Net.HttpWebResponse = httpRequest.GetResponse

                    ' The body is decoded with the system default encoding, not the charset the
                    ' response declares.
                    Dim ioStr As New IO.StreamReader(httpResponse.GetResponseStream, System.Text.Encoding.Default)

                    xml = ioStr.ReadToEnd
                    ioStr.Close()
                    httpResponse.Close()

                    Application.DoEvents()
                    Application.DoEvents()
                    Application.DoEvents()
                Catch
                    xml = ""
                End Try


            End Try



            Application.DoEvents()
            Application.DoEvents()

            If xml = "" Then
                MessageBox.Show("本次智能投注过程中出现了错误，请您稍后再试！！", "系统提示", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Splitting on any of '|', '+' or '-' turns "a|b" into "a" for red and "b" for blue. A
            ' reply with no separator has no index 1, so the outer Catch shows the error.
            Dim zhineng_array As Array = xml.Split("|+-".ToCharArray)

            Dim ckbox As CheckBox
            For Each ckbox In p_red.Controls
                ' A box is ticked when its text occurs anywhere in the part. Unmatched boxes are
                ' unticked but keep their Enabled state.
                If zhineng_array(0).ToString.IndexOf(ckbox.Text) <> -1 Then
                    ckbox.Checked = True
                    ckbox.Enabled = True
                Else
                    ckbox.Checked = False
                End If

            Next
            For Each ckbox In p_blue.Controls
                If zhineng_array(1).ToString.IndexOf(ckbox.Text) <> -1 Then
                    ckbox.Checked = True
                    ckbox.Enabled = True
                Else
                    ckbox.Checked = False
                End If
            Next




            MessageBox.Show("本次智能投注完成！" & vbCrLf & "前区智能选号为：" & zhineng_array(0) & vbCrLf & "后区智能选号为：" & zhineng_array(1), "系统提示", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)


            Me.Close()


        Catch ex As Exception
            MessageBox.Show("本次智能投注过程中出现了错误，请您稍后再试！！", "系统提示", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub zhineng_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

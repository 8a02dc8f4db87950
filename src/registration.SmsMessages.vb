' Builds and sends SMS notices from the registration form, one method for a new registration and
' one for a receipt. Each method reads an on/off flag from blocksms and a message template plus
' template id from smssetting over the shared connection cnt. It then fills bracketed placeholders
' from the form's fields and sends the text as an HTTP GET built from the shared apistr pattern.
' Both methods close the shared reader before reusing it with the shared cmd. The remaining
' handlers only turn Enter into Tab or do nothing.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.IO
Imports System.Net
Partial Public Class registration
    Inherits System.Windows.Forms.Form

    Sub smsregistration()
        ' The shared reader is closed first so that cnt is free for the new command executed just
        ' below.
        reader.Close()
        Dim s1, smstext, responseText As String
        Dim response As System.Net.HttpWebResponse
        Dim tempid As Integer
        Dim mobileno As String = ""
        smstext = ""
        s1 = smstext
        cmd = New OleDbCommand("select id from blocksms where type='reg'", cnt)
        reader = cmd.ExecuteReader
        ' If several rows match, the last one wins. If no row matches, tempid stays 0 and no SMS
        ' is sent.
        While reader.Read
            tempid = reader(0)
        End While
        reader.Close()

        Dim s, tempidapp As String
        tempidapp = ""
        cmd = New OleDbCommand("select sms,tempid from smssetting where id='reg'", cnt)
        reader = cmd.ExecuteReader
        ' The last matching row wins. If no row matches, smstext and tempidapp stay empty strings.
        While reader.Read
            smstext = reader(0)
            tempidapp = reader(1)
        End While
        reader.Close()
        ' Replace substitutes every occurrence, and the Contains test only skips a call that would
        ' change nothing. For example, "Reg [regno] paid [tot]" with regno 105 and fee 500 becomes
        ' "Reg 105 paid 500".
        If smstext.Contains("[regno]") = True Then
            smstext = smstext.Replace("[regno]", txtregno.Text)
        End If
        If smstext.Contains("[tot]") = True Then
            smstext = smstext.Replace("[tot]", txtpaidfee.Text)
        End If
        If smstext.Contains("[user]") = True Then
            smstext = smstext.Replace("[user]", homepage.Label2user.Text)
        End If
        If smstext.Contains("[pname]") = True Then
            smstext = smstext.Replace("[pname]", txtname.Text)
        End If
        If smstext.Contains("[dt]") = True Then
            smstext = smstext.Replace("[dt]", DATETIMEPIKERreg.Text)
        End If
        If smstext.Contains("[rem]") = True Then
            smstext = smstext.Replace("[rem]", txtremarks.Text)
        End If
        If smstext.Contains("[padd]") = True Then
            smstext = smstext.Replace("[padd]", txtaddress1.Text)
        End If
        ' Only an entry of exactly 10 characters is taken as the mobile number. Otherwise mobileno
        ' stays empty and the length check below skips the send.
        If txtmob1.Text.Count = 10 Then
            mobileno = txtmob1.Text
        End If
        Dim messageStr, messageDLT As String
        messageStr = apistr
        If tempid = 1 Then
            If mobileno.Count = 10 Then
                messageDLT = apistr
                ' Every occurrence of the literal text tempid in apistr is replaced by the
                ' template id read from smssetting.
                messageDLT = apistr.Replace("tempid", tempidapp)

                ' apistr must contain at least two '*' marks, or arrmes(1) or arrmes(2) throws.
                ' For example, "A*B*C" yields A + number + B + escaped text + C, and any pieces
                ' after a third '*' are dropped.
                Dim arrmes As [String]() = messageDLT.Split("*"c)
                ' Only the message is percent-encoded, so spaces and symbols in the filled
                ' template cannot break the query. The number is inserted as typed.
                s = arrmes(0) & mobileno & arrmes(1) & System.Uri.EscapeDataString(smstext) & arrmes(2)
                request = System.Net.WebRequest.Create(s)

                ' GetResponse runs synchronously on the calling thread and throws a WebException
                ' for an error status. The body is read into responseText but not otherwise used.
                response = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Dim dataStream As System.IO.Stream = response.GetResponseStream()
                Dim enc = System.Text.Encoding.GetEncoding("utf-8")
                Dim reader_Renamed As New System.IO.StreamReader(dataStream, enc)
                responseText = reader_Renamed.ReadToEnd()
                reader_Renamed.Close()
                dataStream.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as smsregistration, but it is gated by the 'rec' flag and uses the
    ''' 'receipt' template with the same placeholders and the same apistr layout.
    ''' </summary>
    Sub smsreceiptsetup()
        reader.Close()
        Dim s1, smstext, responseText As String
        Dim response As System.Net.HttpWebResponse
        Dim tempid As Integer
        Dim mobileno As String = ""
        smstext = ""
        s1 = smstext
        cmd = New OleDbCommand("select id from blocksms where type='rec'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            tempid = reader(0)
        End While
        reader.Close()

        Dim s, tempidapp As String
        tempidapp = ""
        cmd = New OleDbCommand("select sms,tempid from smssetting where id='receipt'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            smstext = reader(0)
            tempidapp = reader(1)
        End While
        reader.Close()
        If smstext.Contains("[regno]") = True Then
            smstext = smstext.Replace("[regno]", txtregno.Text)
        End If
        If smstext.Contains("[tot]") = True Then
            smstext = smstext.Replace("[tot]", txtpaidfee.Text)
        End If
        If smstext.Contains("[user]") = True Then
            smstext = smstext.Replace("[user]", homepage.Label2user.Text)
        End If
        If smstext.Contains("[pname]") = True Then
            smstext = smstext.Replace("[pname]", txtname.Text)
        End If
        If smstext.Contains("[dt]") = True Then
            smstext = smstext.Replace("[dt]", DATETIMEPIKERreg.Text)
        End If
        If smstext.Contains("[rem]") = True Then
            smstext = smstext.Replace("[rem]", txtremarks.Text)
        End If
        If smstext.Contains("[padd]") = True Then
            smstext = smstext.Replace("[padd]", txtaddress1.Text)
        End If
        If txtmob1.Text.Count = 10 Then
            mobileno = txtmob1.Text
        End If
        Dim messageStr, messageDLT As String
        messageStr = apistr
        If tempid = 1 Then
            If mobileno.Count = 10 Then
                messageDLT = apistr
                messageDLT = apistr.Replace("tempid", tempidapp)

                Dim arrmes As [String]() = messageDLT.Split("*"c)
                s = arrmes(0) & mobileno & arrmes(1) & System.Uri.EscapeDataString(smstext) & arrmes(2)
                request = System.Net.WebRequest.Create(s)

                response = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                Dim dataStream As System.IO.Stream = response.GetResponseStream()
                Dim enc = System.Text.Encoding.GetEncoding("utf-8")
                Dim reader_Renamed As New System.IO.StreamReader(dataStream, enc)
                responseText = reader_Renamed.ReadToEnd()
                reader_Renamed.Close()
                dataStream.Close()
            End If
            mobileno = 0
        End If
    End Sub
    ''' <summary>
    ''' Converts Enter on Button1 into a Tab keystroke, so focus moves to the next control in the
    ''' tab order.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Return Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' These handlers have empty bodies and no Handles clause, so nothing in this class wires them
    ''' to events.
    ''' </summary>
    Private Sub Chkregistration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbsearchregnoedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub cmbsearchregnoedit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub cmbsearchregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

Imports System.IO
Imports System.Net
Imports System.Data.OleDb
''' <summary>
''' Announces one item: either opens a messaging link for a single number, or stores the picture and
''' text for the print screen to send.
''' </summary>
Public Class whatsappnewitem

    Dim g As Graphics
    Dim fnt As New Font("VERDANA", 8, FontStyle.Bold)
    Dim bcodefnt As New Font("Free 3 of 9 Extended", 30)
    Dim image As Bitmap
    Dim totalqty As Integer
    Dim maxdate As String
    Dim doctorqlf As String
    Dim doctortype As String
    Dim pathname As String
    Dim whatsappremarks As String
    Dim count As Integer
    Dim moneyrec As Decimal
    Dim opdwithregprint As Decimal
    Dim locksaledate As Decimal
    Dim request As WebRequest
    Dim request1 As WebRequest
    Public cam As Integer

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim remarks As String
        Try
            ' Example with item "Soap": "My New Product Launch : { Soap } ,Product Details :-"
            ' then the details, the second default remark and the company name.
            remarks = txtremarksdefult1.Text + "{ " + txtitemname.Text + " } ,Product Details :-" + RichTextBox1.Text + " , " + txtremarksdefult2.Text + accountwork.Labelcompany.Text
            ' Any failure to open the link is swallowed, so the user sees no error.
            System.Diagnostics.Process.Start("https://api.whatsapp.com/send?phone=91Hi%20%'" + txtmob1.Text + "'&text=Hi%20%20%20'" + remarks + "'%20%F0%9F%91%8B")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtitemname_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtitemname.KeyDown
        ' The product list opens only while the name box is empty; any key pressed in an empty box
        ' opens it.
        If txtitemname.Text = "" Then
            Dim frm As New inventoryproductlistpur
            Me.AddOwnedForm(frm)
            frm.Show()
            frm.TextBox2.Text = "SMS"
            frm.DataGridView1.DataSource = suggest.ds.Tables("stockentry")
            frm.DataGridView1.Columns(0).Width = 500
            suggest.sign = 0
        End If
    End Sub

    Private Sub txtitemname_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtitemname.MouseDoubleClick
    End Sub

    Private Sub txtitemname_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtitemname.TextChanged

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            picture1photo.Load(OpenFileDialog1.FileName)
            picture1photo.SizeMode = PictureBoxSizeMode.StretchImage
            ' Remembered so Button2 can copy this file under the item name.
            pathname = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' When cam is 1 the shown image is saved instead of copying a file; cam is cleared
        ' afterwards.
        If cam = 1 Then
            SaveImageCapture(picture1photo.Image)
        Else
            If pathname <> "" Then
                ' File.Copy without overwrite throws if the target exists, so the old copy is
                ' deleted first.
                File.Delete(Application.StartupPath + "\patientpic\" + txtitemname.Text + ".jpg")
                File.Copy(pathname, Application.StartupPath + "\patientpic\" + txtitemname.Text + ".jpg")
            End If
            picture1photo.Load(Application.StartupPath + "\patientpic\noregpic.jpg")
        End If
        cam = 0
        ' reporta is emptied so it holds only this item's row.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' Open throws if no picture is stored under this item name.
        Dim fs As New FileStream(System.AppDomain.CurrentDomain.BaseDirectory & "\patientpic\" & txtitemname.Text + ".Jpg", FileMode.Open)
        Dim br As New BinaryReader(fs)
        Dim imgbt As Byte() = New Byte(fs.Length) {}
        imgbt = br.ReadBytes(Convert.ToInt32(fs.Length))

        cmd = New OleDbCommand("insert into reporta(ro61,r1,r2,r3) values(@ro61,@r1,@r2,@r3)", cnt)
        cmd.Parameters.AddWithValue("@ro61", imgbt)
        cmd.Parameters.AddWithValue("@r1", txtremarksdefult2.Text)
        cmd.Parameters.AddWithValue("@r2", txtremarksdefult2.Text)
        cmd.Parameters.AddWithValue("@r3", txtitemname.Text)
        cmd.ExecuteNonQuery()
        br.Close()
        fs.Close()
        printshow.Label1printshow.Text = "newitemsms"
        printshow.txtmobno.Text = txtmob1.Text
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Try
            Dim webBrowser As New WebBrowser()
            ' Only spaces are encoded; "new soap" becomes "new+soap".
            webBrowser.Navigate("whatsapp://send?phone=" + txtmob1.Text + "&text=" + RichTextBox1.Text.Replace(" ", "+") + "")
            Timer1.Start()
        Catch ex As Exception
            Timer1.Stop()
        End Try
    End Sub

    Private Sub Timer1_Tick_1(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Try
            Dim webBrowser As New WebBrowser()
            ' Same action as Button5.
            webBrowser.Navigate("whatsapp://send?phone=" + txtmob1.Text + "&text=" + RichTextBox1.Text.Replace(" ", "+") + "")
            Timer1.Start()
        Catch ex As Exception
            Timer1.Stop()
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim count As Integer = 0
        count = count + 1
        If count = 10 Then
            SendKeys.Send("{ENTER}")
            Timer1.Stop()
            count = 0
        End If
    End Sub
End Class

' Lists patient registrations in a grid and prints a patient's QR code or photo through the
' printshow form. The grid first holds today's registrations; typing in txtregno reloads it with
' registration ids that end in the typed text. Clicking a row's QRCODE cell turns the row's fields
' into text, renders it as a QR JPEG under productpic\qrcode and calls qrcodeprint; the Print cell
' and Button2 take the photo route instead. Each print route empties reporta, inserts one row
' built from the current grid row plus image bytes, then shows printshow. The pathname field, set
' by picking a file through PictureBox1qr, makes the print routines first copy that file over the
' image they are about to read.
Imports QRCoder
Imports KeepAutomation.Barcode.Crystal
Imports KeepAutomation.Barcode
Imports System.Drawing.Printing
Imports System.IO

Public Class qrcodepatient
    ''' <summary>
    ''' Full path of the image last chosen through PictureBox1qr; it stays empty until the user
    ''' picks a file, and while empty the print routines use the existing image files unchanged.
    ''' </summary>
    Dim pathname As String
    Dim pathname1 As String
    Dim itemnamqt As Integer
    Private Sub qrcodeprintitem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DataGridView1.Rows.Clear()
            ' Both ends of the range are the same day from homepage's picker, so only
            ' registrations dated that day are listed; the date goes into Access-style #
            ' delimiters as MM-dd-yyyy.
            cmd = New OleDb.OleDbCommand("select regid,namepatient,sex,age,mob1,address1 from registration where regdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)

            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Grid column layout used by every other method: 0 "Print", 1 regid, 2 name, 3
                ' sex, 4 age, 5 mob1, 6 address1, 7 and 8 blank, 9 "QRCODE". Cells 0 and 9 work as
                ' clickable action cells.
                DataGridView1.Rows.Add("Print", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), "", "", "QRCODE")
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1qr.Click
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"


        OpenFileDialog1.FilterIndex = 0

        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' The chosen file is shown at once, and its path is kept so a later print copies it
            ' over the image stored for the current row.
            PictureBox1qr.Load(OpenFileDialog1.FileName)
            PictureBox1qr.SizeMode = PictureBoxSizeMode.StretchImage
            pathname = OpenFileDialog1.FileName

        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' On Enter, encodes TextBox1 as a QR code sized to PictureBox1qr in pixels, with the text
    ''' shown under it, and saves it as a JPEG named after txtregno. On Error Resume Next means a
    ''' failing step is skipped and the following steps still run.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(sender As Object, e As KeyEventArgs)
        If (e.KeyCode = Keys.Enter) Then
            On Error Resume Next
            Dim qrGenerator As BarCode = New BarCode()
            qrGenerator.Symbology = Symbology.QRCode
            qrGenerator.CodeToEncode = TextBox1.Text
            qrGenerator.X = PictureBox1qr.Width
            qrGenerator.Y = PictureBox1qr.Height
            qrGenerator.BottomMargin = 10
            qrGenerator.TopMargin = 10
            qrGenerator.LeftMargin = 10
            qrGenerator.RightMargin = 20
            qrGenerator.DisplayText = True
            qrGenerator.Orientation = KeepAutomation.Barcode.Orientation.Degree0
            qrGenerator.BarcodeUnit = BarcodeUnit.Pixel
            qrGenerator.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
            qrGenerator.TextFont = New System.Drawing.Font("Arial", 10, FontStyle.Bold)

            ' This overrides the Png format set above, so the saved file is always JPEG, matching
            ' the .jpg name.
            qrGenerator.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
            qrGenerator.generateBarcodeToImageFile(Application.StartupPath + "\productpic\qrcode\" + txtregno.Text + ".jpg")
            ' Image.FromFile keeps the file open while the image is in use, unlike the
            ' MemoryStream load in the cell click handler.
            PictureBox1qr.Image = Image.FromFile(Application.StartupPath + "\productpic\qrcode\" + txtregno.Text + ".jpg")

        End If

    End Sub


    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs)

        DataGridView1.Rows.Clear()
        ' cmd and reader are shared objects, so any earlier reader is closed before a new one runs
        ' on the same connection.
        reader.Close()
        cmd = New OleDb.OleDbCommand("select f.itemname,f.saleratefull from  itemnamefinish f  order by f.itemname asc", cnt)

        reader = cmd.ExecuteReader
        While reader.Read = True

            If IsDBNull(reader.Item(0)) Then
                DataGridView1.CurrentRow.Cells(2).Value = 0
                DataGridView1.CurrentRow.Cells(2).Value = "@" & reader.Item(0) & "-" & reader.Item(1) & " ,"
            Else

                ' Appends "name-rate ," for each item, in name order, without clearing the box
                ' first; items A at 10 and B at 20 turn an empty box into "A-10 ,B-20 ,", and a
                ' second run appends the same again.
                TextBox1.Text = TextBox1.Text & reader.Item(0) & "-" & reader.Item(1) & " ,"
            End If

        End While
        reader.Close()
    End Sub


    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2pic.Click

    End Sub
    ''' <summary>
    ''' Asks for confirmation, then loads the QR image named after TextBox2's text into reporta with
    ''' the current row's fields and opens printshow. It depends on the cell click handler having
    ''' just written that JPEG under the same name.
    ''' </summary>
    Sub qrcodeprint()

        If MsgBox("DO YOU WANT TO PRINT QR....", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
            Try
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            ' With no picked file, the QR just generated is used; otherwise the picked file
            ' replaces it under the same name, so that file is what gets printed.
            If (pathname = "") Then

            Else
                File.Delete(Application.StartupPath + "\productpic\qrcode\" + TextBox2.Text + ".jpeg")
                File.Copy(pathname, Application.StartupPath + "\productpic\qrcode\" + TextBox2.Text + ".jpeg")
            End If
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            ' Windows file names ignore case, so ".Jpeg" opens the same file that was written as
            ' ".jpeg".
            Dim fs As New FileStream(AppDomain.CurrentDomain.BaseDirectory + "\productpic\qrcode\" + TextBox2.Text + ".Jpeg", FileMode.Open, FileAccess.Read)
            Dim br As New BinaryReader(fs)
            Dim imgbytes(fs.Length) As Byte
            ' ReadBytes returns a new array of exactly the file length, which replaces the array
            ' declared on the line above.
            imgbytes = br.ReadBytes(Convert.ToInt32(fs.Length))

            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,ro61) values(@r1,@r2,@r3,@r4,@r5,@r6,@r7,@r8,@r9,@ro61)", cnt)
            ' r1 regid, r2 name, r3 mobile, r4 address, r5 sex, r6 age, then the company name and
            ' address from homepage, a fixed "0" and the QR bytes in ro61.
            cmd.Parameters.AddWithValue("@r1", Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value))
            cmd.Parameters.AddWithValue("@r2", Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value))
            cmd.Parameters.AddWithValue("@r3", Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value))
            cmd.Parameters.AddWithValue("@r4", Convert.ToString(DataGridView1.CurrentRow.Cells(6).Value))
            cmd.Parameters.AddWithValue("@r5", Convert.ToString(DataGridView1.CurrentRow.Cells(3).Value))
            cmd.Parameters.AddWithValue("@r6", Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value))
            cmd.Parameters.AddWithValue("@r7", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("@r8", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("@r9", "0")
            cmd.Parameters.AddWithValue("@ro61", imgbytes)
            cmd.ExecuteNonQuery()
            br.Close()
            fs.Close()

            printshow.Label1printshow.Text = "qrcode"
            Me.AddOwnedForm(printshow)
            printshow.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub



    ''' <summary>
    ''' Which action cell is selected picks the route: cell 9 makes and prints a QR, cell 0 prints
    ''' the photo. Either way the patient photo, or noregpic.jpg when none exists, is shown first.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If System.IO.File.Exists(Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg") Then
            PictureBox2pic.Load(Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg")
        Else
            PictureBox2pic.Load(Application.StartupPath + "\patientpic\noregpic.jpg")
        End If

        If (DataGridView1.CurrentRow.Cells(9).Selected = True) Then
            ' Builds the QR text from regid, name, age and mobile. For regid 17, name RAVI, age 40
            ' and mobile 12345 it yields "REG-17,RAVI,AGE-40M-12345". The same text also names the
            ' JPEG file.
            TextBox2.Text = "REG-" & DataGridView1.CurrentRow.Cells(1).Value & "," & DataGridView1.CurrentRow.Cells(2).Value & ",AGE-" & DataGridView1.CurrentRow.Cells(4).Value & "M-" & DataGridView1.CurrentRow.Cells(5).Value

            ' Once this runs it stays in effect for the rest of the handler, so errors in the
            ' Print branch below are skipped as well.
            On Error Resume Next
            Dim qrGenerator As BarCode = New BarCode()
            qrGenerator.Symbology = Symbology.QRCode
            qrGenerator.CodeToEncode = TextBox2.Text
            qrGenerator.X = PictureBox1qr.Width
            qrGenerator.Y = PictureBox1qr.Height
            qrGenerator.BottomMargin = 10
            qrGenerator.TopMargin = 10
            qrGenerator.LeftMargin = 10
            qrGenerator.RightMargin = 20
            qrGenerator.DisplayText = True
            qrGenerator.Orientation = KeepAutomation.Barcode.Orientation.Degree0
            qrGenerator.BarcodeUnit = BarcodeUnit.Pixel
            qrGenerator.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
            qrGenerator.TextFont = New System.Drawing.Font("Arial", 10, FontStyle.Bold)

            qrGenerator.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
            qrGenerator.generateBarcodeToImageFile(Application.StartupPath + "\productpic\qrcode\" + TextBox2.Text + ".jpeg")
            ' Reading the bytes into a MemoryStream leaves the file closed, so qrcodeprint can
            ' delete, copy over and reopen it right afterwards.
            PictureBox1qr.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(Application.StartupPath + "\productpic\qrcode\" + TextBox2.Text + ".jpeg")))
            qrcodeprint()
        End If

        If (DataGridView1.CurrentRow.Cells(0).Selected = True) Then

            If MsgBox("DO YOU WANT TO PRINT....", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then

                cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                If (pathname = "") Then
                Else
                    ' A picked file becomes the patient's stored photo, named by regid, before the
                    ' photo is read for printing.
                    File.Delete(Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg")
                    File.Copy(pathname, Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg")
                End If
                PictureBox2pic.Load(Application.StartupPath + "\patientpic\noregpic.jpg")
                cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                ' When no photo exists for this regno, noregpic.jpg is used, as in the display.
                Dim photopath As String = AppDomain.CurrentDomain.BaseDirectory + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".Jpg"
                If Not File.Exists(photopath) Then photopath = AppDomain.CurrentDomain.BaseDirectory + "\patientpic\noregpic.jpg"
                Dim fs As New FileStream(photopath, FileMode.Open, FileAccess.Read)
                Dim br As New BinaryReader(fs)
                Dim imgbytes(fs.Length) As Byte
                imgbytes = br.ReadBytes(Convert.ToInt32(fs.Length))

                ' Same field layout as the QR print, but the image goes into ro62 rather than
                ' ro61.
                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,ro62) values(@r1,@r2,@r3,@r4,@r5,@r6,@r7,@r8,@r9,@ro62)", cnt)
                cmd.Parameters.AddWithValue("@r1", Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@r2", Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value))
                cmd.Parameters.AddWithValue("@r3", Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value))
                cmd.Parameters.AddWithValue("@r4", Convert.ToString(DataGridView1.CurrentRow.Cells(6).Value))
                cmd.Parameters.AddWithValue("@r5", Convert.ToString(DataGridView1.CurrentRow.Cells(3).Value))
                cmd.Parameters.AddWithValue("@r6", Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value))
                cmd.Parameters.AddWithValue("@r7", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("@r8", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("@r9", "0")
                cmd.Parameters.AddWithValue("@ro62", imgbytes)
                cmd.ExecuteNonQuery()
                br.Close()
                fs.Close()

                printshow.Label1printshow.Text = "qrcode"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown

    End Sub

    ''' <summary>
    ''' Refreshes the photo after keyboard moves between rows, with the same noregpic.jpg fallback
    ''' as a click.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        If System.IO.File.Exists(Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg") Then
            PictureBox2pic.Load(Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg")
        Else
            PictureBox2pic.Load(Application.StartupPath + "\patientpic\noregpic.jpg")
        End If

    End Sub

    Private Sub txtregno_KeyDown(sender As Object, e As KeyEventArgs) Handles txtregno.KeyDown

    End Sub

    Private Sub txtregno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtregno.KeyPress

    End Sub

    Private Sub txtregno_TextChanged(sender As Object, e As EventArgs) Handles txtregno.TextChanged
        Try
            DataGridView1.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select regid,namepatient,sex,age,mob1,address1 from registration where regid like @regid", cnt)
            ' The pattern has a leading % only, so it matches regids ending in the typed text:
            ' typing 7 finds 7, 17 and 107, and an empty box gives "%", which lists every
            ' registration.
            cmd.Parameters.AddWithValue("@regid", "%" + txtregno.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add("Print", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), "", "", "QRCODE")
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click_2(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' Errors from print_1, such as a missing photo file, end in a message box instead of
            ' escaping the click handler.
            print_1()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the current row's photo without asking first: reporta is emptied and refilled with
    ''' regid, name, mobile, address and the photo bytes in ro61, then printshow opens.
    ''' </summary>
    Sub print_1()

        If (pathname = "") Then
        Else
            File.Delete(Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg")
            File.Copy(pathname, Application.StartupPath + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg")
        End If
        PictureBox2pic.Load(Application.StartupPath + "\patientpic\noregpic.jpg")
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        ' Opens the regid-named photo directly with no noregpic.jpg fallback, so a patient with no
        ' photo file raises an error that reaches Button2's handler.
        Dim fs As New FileStream(AppDomain.CurrentDomain.BaseDirectory + "\patientpic\" & DataGridView1.CurrentRow.Cells(1).Value & ".jpg", FileMode.Open)
        Dim br As New BinaryReader(fs)
        Dim imgbytes(fs.Length) As Byte
        imgbytes = br.ReadBytes(Convert.ToInt32(fs.Length))


        cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,ro61) values(@r1,@r2,@r3,@r4,@ro61)", cnt)
        cmd.Parameters.AddWithValue("@r1", Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value))
        cmd.Parameters.AddWithValue("@r2", Convert.ToString(DataGridView1.CurrentRow.Cells(2).Value))
        cmd.Parameters.AddWithValue("@r3", Convert.ToString(DataGridView1.CurrentRow.Cells(5).Value))
        cmd.Parameters.AddWithValue("@r4", Convert.ToString(DataGridView1.CurrentRow.Cells(6).Value))
        cmd.Parameters.AddWithValue("@ro61", imgbytes)
        cmd.ExecuteNonQuery()
        br.Close()
        fs.Close()
        printshow.Label1printshow.Text = "qrcode"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub
End Class

' Copies the GST report grid into the reporta table and opens a print preview addressed to the
' selected account's email. On load, the form takes its month and date range from gstr1hospital
' and shows Button5 or Button1 depending on the software type.
Imports System.Data.OleDb
Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
' RemoveAt shifts later rows up, but the For bound was fixed at entry, so the GoTo restarts the
' scan after each removal until no "TOTAL :" row is left.
mm:
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1
            If DataGridView1.Rows(i).Cells(4).Value = "TOTAL :" Then

                DataGridView1.Rows.RemoveAt(i)
                GoTo mm
            End If

        Next
        ' Emptying reporta first leaves the print source holding only the current grid.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For j = 0 To DataGridView1.Rows.Count - 1 Step +1


            ' OleDb placeholders are positional, so the parameters must be added in column-list
            ' order.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r6,r5) values(?,?,'gst',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", datefromgstr1.Text & "   TO   " & datetogstr1.Text)
            ' Grid columns 0 and 2–8 fill r7–r14, columns 9–17 fill r16–r24, and column 1 fills
            ' r6. Prefixing "" turns a Nothing cell into an empty string.
            For Each col In New Integer() {0, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 1}
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(j).Cells(col).Value)
            Next
            cmd.Parameters.AddWithValue("?", lblprintnamegst.Text)
            cmd.ExecuteNonQuery()

        Next
        gstr1.lblemailid.Text = ""
        cmd = New OleDbCommand("select emailno from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("?", gstr1.ComboBox1.Text)
        reader = cmd.ExecuteReader
        ' If several accounts match, the last row read wins; if none match, the label stays empty.
        While reader.Read
            gstr1.lblemailid.Text = "" & reader(0)
        End While
        reader.Close()
        printshow.txtmailidreceiver.Text = gstr1.lblemailid.Text
        printshow.Label1printshow.Text = "gstreportprint"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub gstr1allnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox2.Text = gstr1hospital.cmbmonthname2.Text
        datefromgstr1.Text = gstr1hospital.DateTimePicker1from.Text
        datetogstr1.Text = gstr1hospital.DateTimePicker1to.Text
        If gstr1hospital.lblsofwaretype.Text = "HOSPITALACC" Then
            Button5.Show()
            Button1.Hide()
        Else
            Button5.Hide()
            Button1.Show()
        End If

        DataGridView1saleentry.Hide()
        GroupBox4.Hide()
        PictureBox2.Hide()
        PictureBox1.Hide()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub
End Class

''' <summary>
''' Fills a grid with distinct sample entries, joined to their sample details, whose report date
''' falls in a date range. On load the range is the single day set on the homepage form's date
''' picker. Button1 reruns the same query using this form's from and to pickers. Both handlers share
''' the connection cnt, which must already be open, and the cmd and reader variables.
''' </summary>
Public Class testreportreminder

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Try
			' Clearing first stops rows from an earlier search from mixing with the new results.
			DataGridView1registrationrpt.Rows.Clear()
			cmd = New OleDb.OleDbCommand("select distinct s.receivedate,s.reportdate,s.idno,se.regno,s.paitentname,s.geneder,s.add1,s.phone1,s.person from sampleentry s,sampledetails se where s.idno=se.regno and s.reportdate between ? and ?", cnt)
			' OleDb binds "?" placeholders by position, so the from date must be added before the
			' to date.
			cmd.Parameters.AddWithValue("@fromdate", DateTimePicker1from.Value.Date)
			cmd.Parameters.AddWithValue("@todate", DateTimePicker1to.Value.Date)
			reader = cmd.ExecuteReader
			While reader.Read = True
				With DataGridView1registrationrpt.Rows
					' The nine values are added in select order, so the grid's columns must match
					' that order.
					.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))

				End With
			End While
			' The reader must be closed before cnt can run another command.
			reader.Close()
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub

	Private Sub testreportreminder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
			DataGridView1registrationrpt.Rows.Clear()
			cmd = New OleDb.OleDbCommand("select distinct s.receivedate,s.reportdate,s.idno,se.regno,s.paitentname,s.geneder,s.add1,s.phone1,s.person from sampleentry s,sampledetails se where s.idno=se.regno and s.reportdate between ? and ?", cnt)
			' Both bounds are the same day, so only reports dated that day are listed.
			cmd.Parameters.AddWithValue("@fromdate", My.Forms.homepage.DATETIMEPIKER1today.Value.Date)
			cmd.Parameters.AddWithValue("@todate", My.Forms.homepage.DATETIMEPIKER1today.Value.Date)
			reader = cmd.ExecuteReader
			While reader.Read = True
				With DataGridView1registrationrpt.Rows
					.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8))

				End With
			End While
			reader.Close()
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try
	End Sub

	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		Me.Close()
	End Sub
End Class

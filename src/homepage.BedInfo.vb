' Shows each room's name and booking state on the form's room buttons by reading the roomname
' table one room id at a time, from 1 up to 35. The single method runs a fixed series of
' near-identical blocks. Each block builds a select into the shared connection.cmd, opens
' connection.reader on connection.cnt and copies the row's name into the matching button's Text.
' It then sets the button's BackColor from the booked field and closes the reader before the next
' block starts. Nothing is returned, so the only result is the text and colour left on the
' buttons.
Imports System.Data.OleDb
Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the room buttons from the roomname table, and button btN shows the row whose
    ''' roomidno is N. connection.cnt must already be open, because ExecuteReader fails on a closed
    ''' connection. Each block replaces the shared connection.cmd and connection.reader, so no other
    ''' code may be using them while this runs. It sets control properties, so it must run on the
    ''' form's UI thread.
    ''' </summary>
    Public Sub bedinfo()
        ' The id is joined into the SQL as a literal, giving select roomname,booked from roomname
        ' where roomidno=1, and the trailing & "" adds nothing. Column order matters: Item(0)
        ' below is roomname and Item(1) is booked.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 1 & "", connection.cnt)
        ' Only one data reader may be open on a connection at a time, so this reader has to be
        ' closed before the next block calls ExecuteReader on the same connection.
        connection.reader = connection.cmd.ExecuteReader
        ' If no row has this id, the body never runs and the button keeps whatever text and colour
        ' it already had. If several rows share the id, each is applied in turn, so the last row
        ' read decides the label and colour.
        Do While connection.reader.Read()


            ' The field value is turned into the button text by implicit conversion. The name is
            ' copied before the test below, so that test compares the field with the text just
            ' taken from it.
            bt1.Text = connection.reader.Item(0)

            ' After the copy above, the name test matches for an ordinary text value, so the
            ' colour comes from booked alone. Green needs booked equal to 1, and 0 or any other
            ' value falls to the grey branch.
            If connection.reader.Item(0) = bt1.Text And connection.reader.Item(1) = 1 Then
                ' Green marks a booked room.
                bt1.BackColor = Color.LawnGreen
            Else
                ' Grey marks a free room, and also any booked value other than 1.
                bt1.BackColor = Color.LightGray


            End If


        Loop
        ' Closing here frees the connection for the next room's query. Moving or dropping this
        ' line makes the next ExecuteReader throw because a reader is still open.
        connection.reader.Close()

        ' The blocks that follow repeat the same steps, one button per room id. The code does not
        ' link a button name to its id literal, so when editing a block, change the bt name and
        ' the number in the query together. Otherwise one room's data lands on another room's
        ' button.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 2 & "", connection.cnt)
        ' ExecuteReader sends the query at this point. If connection.cnt were closed, or the
        ' previous reader still open, it would throw here. bedinfo has no handler around its
        ' blocks, so the exception would leave this button and every later one unrefreshed.
        connection.reader = connection.cmd.ExecuteReader
        ' The first Read moves onto the first matching row and each later call moves to the next.
        ' Once the rows run out it returns False, which ends the loop.
        Do While connection.reader.Read()


            ' The field comes back as Object and is converted to String for Text. A DBNull
            ' roomname cannot be converted that way, so a null name throws InvalidCastException
            ' here and the method stops at this room.
            bt2.Text = connection.reader.Item(0)

            ' VB's And evaluates both operands, so Item(1) is read and compared even when the name
            ' test is False. For a row with booked 1 the test is True And True and bt2 turns
            ' green. With booked 0 it is True And False and bt2 turns grey.
            If connection.reader.Item(0) = bt2.Text And connection.reader.Item(1) = 1 Then
                bt2.BackColor = Color.LawnGreen
            Else
                ' The grey branch also catches any non-1 booked value, so a room never stays
                ' uncoloured once a row for it has been read.
                bt2.BackColor = Color.LightGray


            End If


        Loop
        ' Every block follows the same create, execute, read, close order on the shared members,
        ' and a new room block must keep that order.
        connection.reader.Close()

        ' The & operator turns the integer literal into text, so the command ends in roomidno=3.
        ' For two-digit ids such as 10 it ends in roomidno=10, with no padding or quoting.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 3 & "", connection.cnt)
        ' Assigning here overwrites the reference in connection.reader. This call succeeds because
        ' the previous reader was closed just above.
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt3.Text = connection.reader.Item(0)

            ' Item(0) is read twice from the same current row, once for Text and once here, so
            ' both reads give the same value and the name test holds for any ordinary text.
            If connection.reader.Item(0) = bt3.Text And connection.reader.Item(1) = 1 Then
                bt3.BackColor = Color.LawnGreen
            Else
                bt3.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' The blocks run in ascending id order on one thread. A room whose query or conversion
        ' throws leaves that button and all higher-numbered ones showing their previous text and
        ' colour.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 4 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt4.Text = connection.reader.Item(0)

            ' The comparison with 1 is late-bound on Object, so a numeric booked value equal to 1
            ' in any numeric type, such as a Short 1 or a Double 1.0, counts as booked.
            If connection.reader.Item(0) = bt4.Text And connection.reader.Item(1) = 1 Then
                bt4.BackColor = Color.LawnGreen
            Else
                bt4.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 5 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt5.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt5.Text And connection.reader.Item(1) = 1 Then
                bt5.BackColor = Color.LawnGreen
            Else
                bt5.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' This block reads id 6 into bt6, and the block right after it repeats the same query
        ' against the same button.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 6 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt6.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt6.Text And connection.reader.Item(1) = 1 Then
                bt6.BackColor = Color.LawnGreen
            Else
                bt6.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' This second id 6 query runs against bt6 again. bt6 ends with whatever this read returns,
        ' which matches the earlier read unless the row changed between the two queries.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 6 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt6.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt6.Text And connection.reader.Item(1) = 1 Then
                bt6.BackColor = Color.LawnGreen
            Else
                bt6.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' From here each block's id matches its button number again, 7 for bt7 through 35 for
        ' bt35.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 7 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt7.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt7.Text And connection.reader.Item(1) = 1 Then
                bt7.BackColor = Color.LawnGreen
            Else
                bt7.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' Counting the repeated id 6 block, one call runs 36 queries, each a separate round trip
        ' on the same connection.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 8 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt8.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt8.Text And connection.reader.Item(1) = 1 Then
                ' LawnGreen and LightGray are the only colours this method sets. Every button
                ' whose id returned a row ends with one of the two.
                bt8.BackColor = Color.LawnGreen
            Else
                bt8.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' The command text is rebuilt from scratch in each block, so changing one block's query
        ' has no effect on the others.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 9 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt9.Text = connection.reader.Item(0)

            ' For a row with booked 2 the test is True And False, so bt9 turns grey, the same as
            ' an unbooked room.
            If connection.reader.Item(0) = bt9.Text And connection.reader.Item(1) = 1 Then
                bt9.BackColor = Color.LawnGreen
            Else
                bt9.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' connection.cmd now points at a new command, and the one built for id 9 is no longer
        ' referenced by this method.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 10 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt10.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt10.Text And connection.reader.Item(1) = 1 Then
                bt10.BackColor = Color.LawnGreen
            Else
                bt10.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' The id and the button are tied only by being written in the same block. The order of the
        ' blocks decides which button is refreshed first, not which room it shows.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 11 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt11.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt11.Text And connection.reader.Item(1) = 1 Then
                bt11.BackColor = Color.LawnGreen
            Else
                bt11.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 12 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        ' If no row has id 12 the loop body never runs, but the Close below still runs, so the
        ' next block can open its reader.
        Do While connection.reader.Read()


            bt12.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt12.Text And connection.reader.Item(1) = 1 Then
                bt12.BackColor = Color.LawnGreen
            Else
                bt12.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 13 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt13.Text = connection.reader.Item(0)

            ' Both sides of the And are Object values compared late-bound, so the test's outcome
            ' depends on the runtime types the reader returns, not on declared types.
            If connection.reader.Item(0) = bt13.Text And connection.reader.Item(1) = 1 Then
                bt13.BackColor = Color.LawnGreen
            Else
                bt13.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 14 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt14.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt14.Text And connection.reader.Item(1) = 1 Then
                bt14.BackColor = Color.LawnGreen
            Else
                bt14.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 15 & "", connection.cnt)
        ' ExecuteReader is called with no CommandBehavior, so closing the reader below leaves
        ' connection.cnt open for the next block and for callers after bedinfo.
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt15.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt15.Text And connection.reader.Item(1) = 1 Then
                bt15.BackColor = Color.LawnGreen
            Else
                bt15.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 16 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt16.Text = connection.reader.Item(0)

            ' Green needs both parts of the test to be True. Even a row with booked 1 would only
            ' reach green after its name had already been copied into bt16.Text.
            If connection.reader.Item(0) = bt16.Text And connection.reader.Item(1) = 1 Then
                bt16.BackColor = Color.LawnGreen
            Else
                bt16.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 17 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt17.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt17.Text And connection.reader.Item(1) = 1 Then
                bt17.BackColor = Color.LawnGreen
            Else
                bt17.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 18 & "", connection.cnt)
        ' Each block reads at most the rows that match one id. A table with ids spread wider than
        ' 1 to 35 still costs only these fixed queries.
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt18.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt18.Text And connection.reader.Item(1) = 1 Then
                bt18.BackColor = Color.LawnGreen
            Else
                bt18.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 19 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt19.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt19.Text And connection.reader.Item(1) = 1 Then
                bt19.BackColor = Color.LawnGreen
            Else
                bt19.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 20 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt20.Text = connection.reader.Item(0)

            ' Text and BackColor are set inside the loop rather than after it. With several rows
            ' for id 20, bt20 briefly takes each row's values and finishes with the last row's.
            If connection.reader.Item(0) = bt20.Text And connection.reader.Item(1) = 1 Then
                bt20.BackColor = Color.LawnGreen
            Else
                bt20.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 21 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt21.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt21.Text And connection.reader.Item(1) = 1 Then
                bt21.BackColor = Color.LawnGreen
            Else
                bt21.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 22 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt22.Text = connection.reader.Item(0)

            ' The text is assigned before the colour, so if the booked comparison throws, bt22
            ' keeps the new name but its old colour.
            If connection.reader.Item(0) = bt22.Text And connection.reader.Item(1) = 1 Then
                bt22.BackColor = Color.LawnGreen
            Else
                bt22.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 23 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt23.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt23.Text And connection.reader.Item(1) = 1 Then
                bt23.BackColor = Color.LawnGreen
            Else
                bt23.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 24 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt24.Text = connection.reader.Item(0)

            ' The select lists roomname before booked, matching the Item(0) and Item(1) ordinals
            ' used for bt24.
            If connection.reader.Item(0) = bt24.Text And connection.reader.Item(1) = 1 Then
                bt24.BackColor = Color.LawnGreen
            Else
                bt24.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 25 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt25.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt25.Text And connection.reader.Item(1) = 1 Then
                bt25.BackColor = Color.LawnGreen
            Else
                bt25.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 26 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt26.Text = connection.reader.Item(0)

            ' A booked value of 0 gives True And False, so bt26 is set to LightGray, overwriting a
            ' green left from an earlier refresh.
            If connection.reader.Item(0) = bt26.Text And connection.reader.Item(1) = 1 Then
                bt26.BackColor = Color.LawnGreen
            Else
                bt26.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 27 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt27.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt27.Text And connection.reader.Item(1) = 1 Then
                bt27.BackColor = Color.LawnGreen
            Else
                bt27.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 28 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt28.Text = connection.reader.Item(0)

            ' Calling bedinfo again after the table changes recolours each button from the current
            ' data, because both branches assign BackColor.
            If connection.reader.Item(0) = bt28.Text And connection.reader.Item(1) = 1 Then
                bt28.BackColor = Color.LawnGreen
            Else
                bt28.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 29 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt29.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt29.Text And connection.reader.Item(1) = 1 Then
                bt29.BackColor = Color.LawnGreen
            Else
                bt29.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()
        ' This block follows the previous Close with no blank line but runs the same create,
        ' execute, read, close sequence as the rest.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 30 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt30.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt30.Text And connection.reader.Item(1) = 1 Then
                bt30.BackColor = Color.LawnGreen
            Else
                bt30.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 31 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt31.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt31.Text And connection.reader.Item(1) = 1 Then
                bt31.BackColor = Color.LawnGreen
            Else
                bt31.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        ' Ids are hard-coded literals, so adding room 36 means adding a whole new block with both
        ' the query literal and a bt36 button.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 32 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt32.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt32.Text And connection.reader.Item(1) = 1 Then
                bt32.BackColor = Color.LawnGreen
            Else
                bt32.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()

        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 33 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt33.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt33.Text And connection.reader.Item(1) = 1 Then
                bt33.BackColor = Color.LawnGreen
            Else
                bt33.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()


        ' The same shared connection.cmd and connection.reader are reused here, so a handler that
        ' queried through them during this refresh would change what this block reads.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 34 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt34.Text = connection.reader.Item(0)

            If connection.reader.Item(0) = bt34.Text And connection.reader.Item(1) = 1 Then
                bt34.BackColor = Color.LawnGreen
            Else
                bt34.BackColor = Color.LightGray


            End If


        Loop
        connection.reader.Close()


        ' Id 35 is the last one queried. Rows with ids above 35, or 0 and below, are never read by
        ' this method and never reach a button.
        connection.cmd = New OleDbCommand("select roomname,booked from roomname where roomidno=" & 35 & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read()


            bt35.Text = connection.reader.Item(0)

            ' As in every block, a row with booked 1 turns bt35 green, and a booked 0 or any other
            ' value turns it grey.
            If connection.reader.Item(0) = bt35.Text And connection.reader.Item(1) = 1 Then
                bt35.BackColor = Color.LawnGreen
            Else
                bt35.BackColor = Color.LightGray


            End If


        Loop
        ' The last reader is closed so the shared connection is free for other code once the
        ' refresh ends.
        connection.reader.Close()


    End Sub

End Class

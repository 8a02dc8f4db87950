' Saves per-user permission flags into the userlock table for the username typed or chosen in
' ComboBox2. userlocksetting reads each checkbox on the form and writes its matching column as the
' text '1' when checked or '0' when not. It does this with one parameterized UPDATE per checkbox,
' run in a fixed sequence through the shared command variable cmd and the connection cnt. Because
' ExecuteNonQuery needs an open connection, cnt must already be open when the method is called.
' Pressing Enter in the username box moves focus on as Tab would.
Imports System.Data.OleDb


Partial Public Class Change_Password
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Text is the only value bound into every UPDATE, as the username key. If the text matches
    ''' no row, each statement changes zero rows, and the method ignores the count that
    ''' ExecuteNonQuery returns. If several rows share that username, all of them get the same
    ''' flags.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each checkbox field drives exactly one userlock column. Names do not always match: this one
    ''' writes regn, and several others below map to columns whose names differ from the checkbox's.
    ''' </summary>
    Friend WithEvents chkregentry As System.Windows.Forms.CheckBox
    Friend WithEvents chkdiaentry As System.Windows.Forms.CheckBox
    Friend WithEvents chkdiadel As System.Windows.Forms.CheckBox
    Friend WithEvents chkdiaupdate As System.Windows.Forms.CheckBox
    Friend WithEvents chkfeeentry As System.Windows.Forms.CheckBox
    Friend WithEvents chkfeedel As System.Windows.Forms.CheckBox
    Friend WithEvents chkfeeupdate As System.Windows.Forms.CheckBox
    Friend WithEvents chkfeereceiveamt As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Writes the hospitalinmedicinelock column.
    ''' </summary>
    Friend WithEvents chkmedicinehospital As System.Windows.Forms.CheckBox
    Friend WithEvents chksaleupdatemed As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Writes the regdatelock column, despite the reddatelock spelling.
    ''' </summary>
    Friend WithEvents chkreddatelock As System.Windows.Forms.CheckBox
    Friend WithEvents chkvoucherupdatemed As System.Windows.Forms.CheckBox
    Friend WithEvents chkreceiptupdatemed As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox3 writes purdelmed and CheckBox2 writes saledelmed. The delete flags for sale,
    ''' purchase, receipt and voucher use these generically named boxes, while their update partners
    ''' have descriptive names.
    ''' </summary>
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckBox5 writes voucherdelmed and CheckBox4 writes receiptdelmed.
    ''' </summary>
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Writes entrydatelock, not a column named after sale.
    ''' </summary>
    Friend WithEvents chksaledatelock As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Writes dailycollectionhos.
    ''' </summary>
    Friend WithEvents chkdailycollection As System.Windows.Forms.CheckBox
    Friend WithEvents chkopeninglock As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Writes lockdatesamplevourec.
    ''' </summary>
    Friend WithEvents chkalldatelock As System.Windows.Forms.CheckBox
    Friend WithEvents chkopticaldel As System.Windows.Forms.CheckBox
    Friend WithEvents chkopticalupdate As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Writes hosnamechangeold.
    ''' </summary>
    Friend WithEvents chkoldpatientname As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Writes every flag column for one user in a single pass, with no transaction. Every block
    ''' follows the same pattern: pick the SQL literal from the checkbox state, bind ComboBox2.Text,
    ''' execute. The result is that the row mirrors the whole form, not just the boxes that changed.
    ''' Example: with ComboBox2.Text set to reception and only chkregentry and chkfeeentry ticked,
    ''' that row ends with regn='1' and feeentry='1', and the other forty columns written here
    ''' become '0'.
    ''' </summary>
    Public Sub userlocksetting()

        Try


            ' The two branches differ only in the literal '1' or '0' inside the SQL text. Column
            ' names and values are fixed strings, and only the username travels as a parameter.
            If chkregentry.Checked = True Then

                ' cmd is reassigned on every block, so the command built here is replaced by the
                ' next one. Nothing later reads an earlier command.
                cmd = New OleDbCommand("update userlock set regn='1' where username=?", cnt)
                ' OleDb binds parameters by position to each ? placeholder, and the name "?" given
                ' here plays no part. Adding another placeholder would mean adding parameters in
                ' the same left-to-right order.
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set regn='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()

            End If

            ' chkregupdate writes regu. Together with regn and regd above and below, it forms the
            ' registration entry, update and delete triple.
            If chkregupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set regu='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set regu='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' Writes regd, the delete flag of the registration triple.
            If chkregdelete.Checked = True Then

                cmd = New OleDbCommand("update userlock set regd='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set regd='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' The money group uses the n, u and d suffixes for entry, update and delete, following
            ' the same scheme as the registration columns.
            If chkmoneyent.Checked = True Then

                cmd = New OleDbCommand("update userlock set moneyn='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set moneyn='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkmoneyupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set moneyu='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set moneyu='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            If chkmoneydel.Checked = True Then

                cmd = New OleDbCommand("update userlock set moneyd='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set moneyd='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' Writes regreceivefeeamt. It sits after the money group but is driven by a fee-named
            ' checkbox.
            If chkfeereceiveamt.Checked = True Then

                cmd = New OleDbCommand("update userlock set regreceivefeeamt='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set regreceivefeeamt='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' The checkbox name ckhdischargeentry is used as it stands. It writes the
            ' dischargeentry column.
            If ckhdischargeentry.Checked = True Then

                cmd = New OleDbCommand("update userlock set dischargeentry='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set dischargeentry='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            If chkdischargeupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set dischargeupdate='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set dischargeupdate='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' The column is dischargedel, shorter than the checkbox name chkdischargedelete.
            If chkdischargedelete.Checked = True Then

                cmd = New OleDbCommand("update userlock set dischargedel='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set dischargedel='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' The test-name group writes testnamenew, testnameupdate and testnamedel. Here "new"
            ' plays the role that "entry" plays in the checkbox names.
            If chktestnameentry.Checked = True Then

                cmd = New OleDbCommand("update userlock set testnamenew='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set testnamenew='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chktestupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set testnameupdate='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set testnameupdate='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chktestdelete.Checked = True Then

                cmd = New OleDbCommand("update userlock set testnamedel='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set testnamedel='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' The sample group follows the same new, update and del column suffixes as the
            ' test-name group.
            If chksampleentry.Checked = True Then

                cmd = New OleDbCommand("update userlock set samplenew='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set samplenew='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chksampleupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set sampleupdate='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set sampleupdate='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chksampledelete.Checked = True Then

                cmd = New OleDbCommand("update userlock set sampledel='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set sampledel='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' The ipd group writes ipdnew, ipdupdate and ipddel, again with "new" for entry.
            If chkipdentry.Checked = True Then

                cmd = New OleDbCommand("update userlock set ipdnew='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set ipdnew='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkipdupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set ipdupdate='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set ipdupdate='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkipddelete.Checked = True Then

                cmd = New OleDbCommand("update userlock set ipddel='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set ipddel='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' The fee group writes feeentry, feeupdate and feedelete. Unlike the groups above, the
            ' delete column is spelled out in full.
            If chkfeeentry.Checked = True Then

                cmd = New OleDbCommand("update userlock set feeentry='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set feeentry='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkfeeupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set feeupdate='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set feeupdate='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' chkfeedel maps to the column feedelete.
            If chkfeedel.Checked = True Then

                cmd = New OleDbCommand("update userlock set feedelete='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set feedelete='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' The diagnosis group writes diagnosisentry, diagnosisupdate and diagnosisdel from the
            ' chkdia-prefixed boxes.
            If chkdiaentry.Checked = True Then

                cmd = New OleDbCommand("update userlock set diagnosisentry='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set diagnosisentry='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkdiaupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set diagnosisupdate='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set diagnosisupdate='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkdiadel.Checked = True Then

                cmd = New OleDbCommand("update userlock set diagnosisdel='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set diagnosisdel='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' This is the first of the lock flags that follow the entry, update and delete groups.
            ' Each is still a plain '1' or '0' text value.
            If chkreddatelock.Checked = True Then

                cmd = New OleDbCommand("update userlock set regdatelock='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set regdatelock='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' Writes hospitalinmedicinelock.
            If chkmedicinehospital.Checked = True Then

                cmd = New OleDbCommand("update userlock set hospitalinmedicinelock='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set hospitalinmedicinelock='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' chksaledatelock writes entrydatelock.
            If chksaledatelock.Checked = True Then

                cmd = New OleDbCommand("update userlock set entrydatelock='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set entrydatelock='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' The medicine-side flags come in delete and update pairs, for sale, purchase, receipt
            ' and voucher. Each delete flag is driven by a numbered CheckBox.
            If CheckBox2.Checked = True Then

                cmd = New OleDbCommand("update userlock set saledelmed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set saledelmed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chksaleupdatemed.Checked = True Then

                cmd = New OleDbCommand("update userlock set saleupdatemed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set saleupdatemed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' CheckBox3 writes purdelmed. Its update partner, chkpurupdatemed, follows.
            If CheckBox3.Checked = True Then

                cmd = New OleDbCommand("update userlock set purdelmed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set purdelmed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkpurupdatemed.Checked = True Then

                cmd = New OleDbCommand("update userlock set purupdatemed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set purupdatemed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' CheckBox4 writes receiptdelmed. The matching update column is spelled recupdatemed.
            If CheckBox4.Checked = True Then

                cmd = New OleDbCommand("update userlock set receiptdelmed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set receiptdelmed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            If chkreceiptupdatemed.Checked = True Then

                cmd = New OleDbCommand("update userlock set recupdatemed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set recupdatemed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' CheckBox5 writes voucherdelmed. The matching update column is spelled vouupdatemed.
            If CheckBox5.Checked = True Then

                cmd = New OleDbCommand("update userlock set voucherdelmed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set voucherdelmed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            If chkvoucherupdatemed.Checked = True Then

                cmd = New OleDbCommand("update userlock set vouupdatemed='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set vouupdatemed='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If


            ' Writes dailycollectionhos.
            If chkdailycollection.Checked = True Then

                cmd = New OleDbCommand("update userlock set dailycollectionhos='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set dailycollectionhos='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            If chkopeninglock.Checked = True Then

                cmd = New OleDbCommand("update userlock set openinglock='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set openinglock='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' chkalldatelock drives the single column lockdatesamplevourec.
            If chkalldatelock.Checked = True Then

                cmd = New OleDbCommand("update userlock set lockdatesamplevourec='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set lockdatesamplevourec='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' The optical pair writes opticalbillupdate here and opticalbilldelete next.
            If chkopticalupdate.Checked = True Then

                cmd = New OleDbCommand("update userlock set opticalbillupdate='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set opticalbillupdate='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            If chkopticaldel.Checked = True Then

                cmd = New OleDbCommand("update userlock set opticalbilldelete='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set opticalbilldelete='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

            ' This is the last update in the sequence, so it runs only if all earlier statements
            ' succeed.
            If chkoldpatientname.Checked = True Then

                cmd = New OleDbCommand("update userlock set hosnamechangeold='1' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            Else

                cmd = New OleDbCommand("update userlock set hosnamechangeold='0' where username=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.ExecuteNonQuery()
            End If

        Catch ex As Exception
            ' An exception from any statement, such as a closed connection or an unknown column,
            ' ends the method at that point. Columns already written keep their new values and
            ' later columns keep their old ones, because nothing is rolled back. The user sees
            ' only the exception text.
            MsgBox(ex.Message)
        End Try

    End Sub



    ''' <summary>
    ''' Lets the username box be confirmed with Enter. The key press turns into a Tab so focus moves
    ''' to the next control in tab order.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Return Then
            ' SendKeys.Send sends the keystroke to the active application. This works here because
            ' the form has focus while the KeyDown handler runs.
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class

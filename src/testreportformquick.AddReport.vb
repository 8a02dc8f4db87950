' Handles a button click on a partial form that loads result rows for the test typed into a text
' box. It picks a fixed sequence of fill methods based on the gender text on the
' testreportquicknew form. The handler reads its inputs from that other form and runs the fill
' methods in order. It then gives preset values and aqua highlighting to certain result boxes for
' a few named tests. Last, it closes the reader held by connection and calls testnamelink; all of
' this sits in one Try block.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Partial Public Class testreportformquick
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The order inside this handler matters: the test name goes to Label23 first, the fills run
    ''' next, the per-test overrides after them, and the shared reader is closed only once every
    ''' fill has finished.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Label23 holds the test name for the rest of the handler, and the override checks further
        ' down compare against it, so its text must be set before them.
        Label23.Text = TextBox3.Text
        Label23.Show()
        ' Both grids are hidden before anything loads, so only the label and result controls stay
        ' visible while the fills run.
        DataGridView1.Hide()
        DataGridView1group.Hide()
        ' If any step in the block throws, the steps after it are skipped, including the reader
        ' Close and testnamelink, and only the message box appears.
        Try
            ' The row count of the selected-test grid on testreportquicknew is an Integer; it is
            ' converted to text implicitly for the label, so 5 selected rows show as "5".
            Label3.Text = testreportquicknew.DataGridView1selecttest.RowCount
            ' The four gender checks are separate If blocks, not an ElseIf chain, so the text is
            ' tested four times. A value matching none of the listed texts runs no fill methods,
            ' but the overrides and the closing steps still run.
            If testreportquicknew.txtgender.Text = "Male" Or testreportquicknew.txtgender.Text = "MALE" Then
                datashow1()
                datashow2()
                datashow3()
                datashow4()
                datashow5()
                datashow6()
                datashow7()
                datashow8()
                datashow9()
                datashow10()
                datashow11()
                datashow12()
                datashow13()
                datashow14()
                datashow15()
                datashow16()
                datashow17()
                datashow18()
                datashow19()
                datashow20()
                datashow21()
                datashow22()
                datashow23()
                datashow24()
                datashow25()
                datashow26()
                datashow27()
                datashow28()
                datashow29()
                datashow30()
                datashow31()
                datashow32()
                datashow33()
                datashow33()
                datashow35()
                datashow34()
                datashow36()
                datashow37()
                datashow38()
                datashow39()
                datashow40()
                datashow41()
                datashow42()
                datashow43()
                datashow44()
                datashow45()
                datashow46()
                datashow47()
                datashow48()
            End If


            ' This branch calls the fe-suffixed variants for steps 1 to 24. Steps 25 to 48 are the
            ' same calls, in the same order, as in the other branches.
            If testreportquicknew.txtgender.Text = "Female" Or testreportquicknew.txtgender.Text = "FEMALE" Then
                datashow1fe()
                datashow2fe()
                datashow3fe()
                datashow4fe()
                datashow5fe()
                datashow6fe()
                datashow7fe()
                datashow8fe()
                datashow9fe()
                datashow10fe()
                datashow11fe()
                datashow12fe()
                datashow13fe()
                datashow14fe()
                datashow15fe()
                datashow16fe()
                datashow17fe()
                datashow18fe()
                datashow19fe()
                datashow20fe()
                datashow21fe()
                datashow22fe()
                datashow23fe()
                datashow24fe()
                datashow25()
                datashow26()
                datashow27()
                datashow28()
                datashow29()
                datashow30()
                datashow31()
                datashow32()
                datashow33()
                datashow33()
                datashow35()
                datashow34()
                datashow36()
                datashow37()
                datashow38()
                datashow39()
                datashow40()
                datashow41()
                datashow42()
                datashow43()
                datashow44()
                datashow45()
                datashow46()
                datashow47()
                datashow48()
            End If

            ' This branch makes the same calls as the Male/MALE branch; only the gender text that
            ' selects it is different.
            If testreportquicknew.txtgender.Text = "Child Male" Then
                datashow1()
                datashow2()
                datashow3()
                datashow4()
                datashow5()
                datashow6()
                datashow7()
                datashow8()
                datashow9()
                datashow10()
                datashow11()
                datashow12()
                datashow13()
                datashow14()
                datashow15()
                datashow16()
                datashow17()
                datashow18()
                datashow19()
                datashow20()
                datashow21()
                datashow22()
                datashow23()
                datashow24()
                datashow25()
                datashow26()
                datashow27()
                datashow28()
                datashow29()
                datashow30()
                datashow31()
                datashow32()
                datashow33()
                datashow33()
                datashow35()
                datashow34()
                datashow36()
                datashow37()
                datashow38()
                datashow39()
                datashow40()
                datashow41()
                datashow42()
                datashow43()
                datashow44()
                datashow45()
                datashow46()
                datashow47()
                datashow48()
            End If

            ' These calls are also identical to the Male/MALE sequence, including datashow33
            ' appearing twice and datashow35 running before datashow34.
            If testreportquicknew.txtgender.Text = "Child Female" Then
                datashow1()
                datashow2()
                datashow3()
                datashow4()
                datashow5()
                datashow6()
                datashow7()
                datashow8()
                datashow9()
                datashow10()
                datashow11()
                datashow12()
                datashow13()
                datashow14()
                datashow15()
                datashow16()
                datashow17()
                datashow18()
                datashow19()
                datashow20()
                datashow21()
                datashow22()
                datashow23()
                datashow24()
                datashow25()
                datashow26()
                datashow27()
                datashow28()
                datashow29()
                datashow30()
                datashow31()
                datashow32()
                datashow33()
                datashow33()
                datashow35()
                datashow34()
                datashow36()
                datashow37()
                datashow38()
                datashow39()
                datashow40()
                datashow41()
                datashow42()
                datashow43()
                datashow44()
                datashow45()
                datashow46()
                datashow47()
                datashow48()
            End If

            ' These checks run after every fill call, so for the boxes named here they are the
            ' last write in this handler and replace anything a fill put there.
            If Label23.Text = "HAEMOGRAM (CBC)" Then
                ' The Integer 100 is converted implicitly to the text "100" when assigned to Text.
                cmbrst9.Text = 100

                cmbrst13.Text = 100
                cmbrst14.Text = 100
                cmbrst15.Text = 100

                ' Aqua marks exactly the boxes that were given the preset value above: 9, 13, 14
                ' and 15.
                cmbrst9.BackColor = Color.Aqua

                cmbrst13.BackColor = Color.Aqua
                cmbrst14.BackColor = Color.Aqua
                cmbrst15.BackColor = Color.Aqua
            End If

            ' The test names are matched as whole strings against Label23, so "HB TC DC"
            ' highlights only box 8 and sets no value.
            If Label23.Text = "HB TC DC" Then
                cmbrst8.BackColor = Color.Aqua
            End If

            If Label23.Text = "ESR" Then
                cmbrst4.BackColor = Color.Aqua
            End If

            ' For this test, only boxes 3 and 4 get highlighted; neither gets a value.
            If Label23.Text = "KFTfull" Then

                cmbrst3.BackColor = Color.Aqua
                cmbrst4.BackColor = Color.Aqua

            End If
            ' The reader is closed only after all the fills and overrides, so every fill call has
            ' already finished with the reader held by connection.
            connection.reader.Close()
            ' testnamelink runs last, after the reader is closed, and only when nothing earlier in
            ' the block threw.
            testnamelink()
        Catch ex As Exception
            ' Only the exception message is shown; the handler then ends, leaving any controls
            ' filled so far as they are.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class

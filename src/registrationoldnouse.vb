' Declares the controls and working fields of a Windows Forms form class, registrationoldnouse,
' which inherits Form and is marked Partial, so the compiler merges it with every other Partial
' declaration of the same name into one class. The Imports bring OLE DB, SQL Server client, Office
' interop, webcam capture, QR and barcode, imaging and printing types into scope, so code anywhere
' in the class can name them unqualified. The Friend WithEvents fields hold the form's controls.
' The plain Dim fields, the public cam field and the controls form the state that every member of
' the merged class shares.
Imports System.Linq.Enumerable
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports WebCam_Capture
Imports System.ComponentModel
Imports Microsoft.Office.Interop
Imports QRCoder
Imports KeepAutomation.Barcode.Crystal
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a handler subscribe with a Handles clause; when a new control is assigned to
    ''' one of these fields, VB moves those handlers from the old control to the new one. Friend
    ''' makes each control reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    ''' <summary>
    ''' The edit-suffixed text boxes and check box are ordinary Friend controls like the rest; only
    ''' their names set them apart from the numbered ones.
    ''' </summary>
    Friend WithEvents txtdayedit As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtmonthedit As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblmaxregno As System.Windows.Forms.Label
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents chkregfee As System.Windows.Forms.CheckBox
    Friend WithEvents chkregfeeedit As System.Windows.Forms.CheckBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents lblpatientname As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share a parent container clear each other automatically, so whether these
    ''' two are exclusive depends on which control contains them.
    ''' </summary>
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker4regdefulttoday As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Declaring column fields here sets no display order; a grid shows its columns in the order
    ''' they are added to its Columns collection.
    ''' </summary>
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2showregdetails As System.Windows.Forms.DataGridView
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim fields are Private, and these reference types stay Nothing until assigned.
    ''' Graphics and Font objects hold GDI handles, so the code that creates one owns disposing it.
    ''' </summary>
    Dim g As Graphics
    Dim fnt As Font
    Dim bcodefnt As Font
    ''' <summary>
    ''' VB is case-insensitive, so inside this class the bare name Image resolves to this field, and
    ''' the System.Drawing.Image type must be written fully qualified.
    ''' </summary>
    Dim image As Bitmap
    ''' <summary>
    ''' Integer fields start at 0 and Decimal fields at 0D, so a read before any assignment yields
    ''' zero rather than an error.
    ''' </summary>
    Dim totalqty As Integer
    ''' <summary>
    ''' The String fields start as Nothing, so calling a String method on one before it is assigned
    ''' throws NullReferenceException.
    ''' </summary>
    Dim maxdate As String
    Dim doctorqlf As String
    Dim doctortype As String
    Dim pathname As String
    Dim whatsappremarks As String
    ''' <summary>
    ''' Imports System.Linq.Enumerable puts its shared methods, Count among them, in scope
    ''' unqualified. Inside this class the bare name count binds to this field instead, so the LINQ
    ''' method has to be called as an extension or fully qualified.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' These five fields are Decimal despite their names and share no arithmetic or conversion in
    ''' the declarations themselves.
    ''' </summary>
    Dim moneyrec As Decimal
    Dim opdwithregprint As Decimal
    Dim locksaledate As Decimal
    Dim generalon As Decimal
    Dim namechangeold As Decimal
    ''' <summary>
    ''' A WebRequest instance serves one request, so each call needs a fresh object from
    ''' WebRequest.Create assigned to these fields.
    ''' </summary>
    Dim request As System.Net.WebRequest
    Dim request1 As System.Net.WebRequest
    ''' <summary>
    ''' cam is the only Public field, so code outside the class can read or set it through a form
    ''' instance; it starts at 0.
    ''' </summary>
    Public cam As Integer

End Class

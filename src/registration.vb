' Declares the state of a Windows Forms form: labels, text and rich-text boxes, combo boxes, check
' boxes, a date picker and a picture box as WithEvents fields, plus private drawing objects,
' counters, string and decimal values, two web-request slots and one public integer. The imports
' put SQL Server client, printing, Excel interop, imaging, QR-code, networking and
' XML-serialization types in scope by short name. No field here has an initializer, so each starts
' at its type's default: Nothing for objects and strings, zero for Integer and Decimal.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports QRCoder
Imports System.Net
Imports System.Xml.Serialization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class registration
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any Sub whose Handles clause names one of these fields receive that
    ''' control's events. Assigning a different control to the field moves those handlers to the new
    ''' control, and setting it to Nothing detaches them. Friend makes each field reachable from any
    ''' code in the same assembly.
    ''' </summary>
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
    ''' These two text boxes and lblmaxregno below are WithEvents fields like the numbered controls,
    ''' so the same Handles and reassignment rules apply to them.
    ''' </summary>
    Friend WithEvents txtdayedit As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtmonthedit As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblmaxregno As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label136 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares Private fields. g, fnt, bcodefnt and image stay Nothing until
    ''' assigned, so any member access on them before that raises a NullReferenceException.
    ''' </summary>
    Dim g As Graphics
    Dim fnt As Font
    Dim bcodefnt As Font
    Dim image As Bitmap
    ''' <summary>
    ''' totalqty starts at 0 and, as an Integer, overflows with an OverflowException past
    ''' 2,147,483,647 when integer overflow checks are on, which is the Visual Basic default.
    ''' </summary>
    Dim totalqty As Integer
    ''' <summary>
    ''' One Dim declares four String fields, and each starts as Nothing.
    ''' </summary>
    Dim maxdate, doctorqlf, doctortype, pathname As String
    Dim whatsappremarks As String

    ''' <summary>
    ''' Each of these Decimal fields starts at 0D. Decimal stores base-10 values exactly, so a
    ''' comparison such as = 1 holds only for exactly 1.
    ''' </summary>
    Dim count As Integer
    Dim moneyrec As Decimal
    Dim opdwithregprint As Decimal
    Dim locksaledate As Decimal
    Dim generalon As Decimal
    Dim namechangeold As Decimal


    ''' <summary>
    ''' WebRequest is abstract. Instances come from WebRequest.Create, which chooses a
    ''' protocol-specific subclass from the URI scheme. Each object serves one request and response,
    ''' so sending again needs a fresh Create.
    ''' </summary>
    Dim request As WebRequest
    Dim request1 As WebRequest

    ''' <summary>
    ''' Unlike the Dim fields, cam is Public, so any code holding a reference to this form can read
    ''' or set it. It starts at 0.
    ''' </summary>
    Public cam As Integer

End Class

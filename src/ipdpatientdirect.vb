' Declares controls and per-instance fields for a Windows Forms form. The class is Partial, so
' these members join its other parts when it is compiled. The controls are Friend WithEvents
' fields, so methods in any part of the class can handle their events with a Handles clause. The
' Dim fields are private to the class and keep their values between calls, so any method of the
' form can read what another method stored there.
Imports System.Data.OleDb
Imports System.Windows.Forms.ComboBox
Imports System.Windows.Forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ipdpatientdirect
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Nothing until something creates and assigns it, so reading a property
    ''' of one before that throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents lblstate As System.Windows.Forms.Label
    Friend WithEvents lblprbpm As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents grouppatientprevies As System.Windows.Forms.GroupBox
    Friend WithEvents txtpreviesyear As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents lblmaxregno As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2pre As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents txttotaldays As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents lblipdpatientmode As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid and the three column fields are separate references, and a column appears in the
    ''' grid only once it is added to the grid's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Decimal fields start at 0 and String fields start as Nothing until they are assigned, so
    ''' code that reads them early must allow for those defaults.
    ''' </summary>
    Dim regamt As Decimal
    Dim ipdamt As Decimal
    Dim roombookamt As Decimal
    Dim sampleamt As Decimal
    Dim recamttest As Decimal
    Dim recamtmoney As Decimal
    Dim recamtser As Decimal
    Dim ipdreceamt As Decimal
    Dim roombook As Decimal
    Dim ipdrecamt As Decimal
    Dim opbbillno As Decimal
    Dim regfee As Decimal
    Dim drfee As Decimal
    Dim disperreg As Decimal
    Dim doctorqlf As String
    Dim Doctortype As String
    ''' <summary>
    ''' Integer arithmetic in Visual Basic checks for overflow by default, so adding past
    ''' Integer.MaxValue raises an OverflowException instead of wrapping.
    ''' </summary>
    Dim totalqty As Integer
    ''' <summary>
    ''' This is a String and not a Date, so nothing checks its format, and comparing two such values
    ''' compares their text.
    ''' </summary>
    Dim maxdate As String
    Dim pathname As String
    Dim whatsappremarks As String
    Dim count As Integer
    Dim moneyrec As Decimal
    Dim opdwithregprint As Decimal
    Dim locksaledate As Decimal
    Dim generalon As Decimal
    Dim namechangeold As Decimal
    Dim patientregyear As String
    Dim patientname As String
    Dim patientyer As String
    Dim patientgender As String
    Dim patientdob As String
    Dim nameofrelation As String
    Dim paidfee As String
    Dim consltantby As String
    Dim regnodublicate As String
    Dim patientregdate As String
    Dim refbydrname As String
    Dim righteye As String
    Dim lefteye As String
    Dim titlename As String
    Dim diagnosisname As String
    Dim patientagemonth As String
    Dim patientagedays As String
    Dim patientaddress1 As String
    Dim regnoextra As String
    Dim patientbarcode As String
    Dim patientremarksreg As String
    ''' <summary>
    ''' Number-like values such as this one are Strings, so leading zeros are kept exactly as they
    ''' are entered.
    ''' </summary>
    Dim patientno As String
    Dim patientprbpm As String
    Dim manualregno As String
    Dim patientmob1 As String
    Dim patientmob2 As String
    Dim patientweight As String
    Dim patientbillno As String
    Dim patientheight As String
    Dim patientvalidupto As String
    Dim selectrelation As String
    Dim patientspo2 As String
End Class

' Declares a public class with no members, fields or behavior.
Imports System.Windows.Forms
Imports System.Data.OleDb

Public Class saleretailtaxandnetrateupdate

End Class

Imports System.Management
Imports System.IO.Ports
Imports Hugin.POS.CompactPrinter.FP300
Imports Hugin.Common
Imports Newtonsoft.Json


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DiscountForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is WithEvents, so any handler that names it in a Handles clause moves to
    ''' whatever instance is assigned here. Renaming or removing a field breaks those Handles
    ''' clauses at compile time, and Friend exposes the field to the whole assembly, not just this
    ''' form.
    ''' </summary>
    Friend WithEvents txt_okcserino As TextBox
    Friend WithEvents cmb_port As ComboBox
    Friend WithEvents txt_tutarodeme As TextBox
    Friend WithEvents txt_tutardepartman As TextBox
    Friend WithEvents txt_sira As TextBox
    Friend WithEvents txt_seri As TextBox
    Friend WithEvents txt_musteri_plaka As TextBox
    Friend WithEvents txt_tcvdno As TextBox
    Friend WithEvents Button14 As Button
    Friend WithEvents cmb_kasiyerkod As ComboBox
    Friend WithEvents txt_kasiyersifre As TextBox
    Friend WithEvents txt_tutarindirim As TextBox

    ''' <summary>
    ''' A plain Dim at class level is Private to the form and lives as long as the form instance. As
    ''' Object it can hold a value of any type and stays Nothing until something assigns it.
    ''' </summary>
    Dim cevap As Object
    ''' <summary>
    ''' Starts at 0 for every new form instance and is shared by all handlers on the form. As a
    ''' Double, decimal amounts are held as binary approximations; for example, 0.1 + 0.2 gives
    ''' 0.30000000000000004, so exact equality checks on sums can fail.
    ''' </summary>
    Dim tutar As Double
    ''' <summary>
    ''' Starts as Nothing, not an empty string. The VB = operator treats the two as equal, but
    ''' calling a member such as Length before assignment throws a NullReferenceException.
    ''' </summary>
    Dim anlikdoviz As String
End Class

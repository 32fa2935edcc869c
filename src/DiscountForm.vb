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
    ''' WithEvents lets methods of this partial class bind to these controls' events with Handles
    ''' clauses, and assigning a new control to any of these fields moves those bindings to it.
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
    ''' These three form-level fields start as Nothing, 0.0 and Nothing, so any code reading them
    ''' must cope with those values until they are assigned.
    ''' </summary>
    Dim cevap As Object
    Dim tutar As Double
    Dim anlikdoviz As String
End Class

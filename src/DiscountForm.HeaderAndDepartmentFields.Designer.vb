Partial Class DiscountForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_fislimit As TextBox
    Friend WithEvents txt_web As TextBox
    Friend WithEvents txt_vno As TextBox
    Friend WithEvents txt_vdaire As TextBox
    Friend WithEvents txt_baslik5 As TextBox
    Friend WithEvents txt_baslik4 As TextBox
    Friend WithEvents txt_baslik3 As TextBox
    Friend WithEvents txt_baslik2 As TextBox
    Friend WithEvents txt_baslik1 As TextBox
    Friend WithEvents txt_mersis As TextBox
    Friend WithEvents txt_sicilno As TextBox
    Friend WithEvents btn_depkaydet As Button
    Friend WithEvents txt_dep8 As TextBox
    Friend WithEvents cmb_dep8 As ComboBox
    Friend WithEvents txt_dep7 As TextBox
    Friend WithEvents cmb_dep7 As ComboBox
    Friend WithEvents txt_dep6 As TextBox
    Friend WithEvents cmb_dep6 As ComboBox
    Friend WithEvents txt_dep5 As TextBox
    Friend WithEvents cmb_dep5 As ComboBox
    Friend WithEvents txt_dep4 As TextBox
    Friend WithEvents cmb_dep4 As ComboBox
    Friend WithEvents txt_dep3 As TextBox
    Friend WithEvents cmb_dep3 As ComboBox
    Friend WithEvents txt_dep2 As TextBox
    Friend WithEvents cmb_dep2 As ComboBox
    Friend WithEvents cmb_dep1 As ComboBox
    Friend WithEvents txt_dep1 As TextBox
    Friend WithEvents chk_dep8 As CheckBox
    Friend WithEvents chk_dep7 As CheckBox
End Class

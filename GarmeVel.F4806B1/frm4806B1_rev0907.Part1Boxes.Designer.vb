Partial Class frm4806B1_rev0907
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents F4806B1_C1_L09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C1_L01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C7_L01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C6_L01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L08NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L07NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L06NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L05NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L04NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L03NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L02NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C5_L01NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C4_L09NumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4806B1_C4_L08NumericTextBox As VALRENO.Forms.NumericTextBox
End Class

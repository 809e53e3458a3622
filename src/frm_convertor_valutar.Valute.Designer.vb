Partial Class frm_convertor_valutar
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_nok_nok As System.Windows.Forms.Label
    Friend WithEvents lbl_pln As System.Windows.Forms.Label
    Friend WithEvents lbl_pln_pln As System.Windows.Forms.Label
    Friend WithEvents lbl_rub As System.Windows.Forms.Label
    Friend WithEvents lbl_rub_rub As System.Windows.Forms.Label
    Friend WithEvents lbl_sek As System.Windows.Forms.Label
    Friend WithEvents lbl_sek_sek As System.Windows.Forms.Label
    Friend WithEvents lbl_try As System.Windows.Forms.Label
    Friend WithEvents lbl_try_try As System.Windows.Forms.Label
    Friend WithEvents lbl_zar As System.Windows.Forms.Label
    Friend WithEvents lbl_zar_zar As System.Windows.Forms.Label
    Friend WithEvents lbl_brl As System.Windows.Forms.Label
    Friend WithEvents lbl_brl_brl As System.Windows.Forms.Label
    Friend WithEvents lbl_inr As System.Windows.Forms.Label
    Friend WithEvents lbl_inr_inr As System.Windows.Forms.Label
    Friend WithEvents lbl_cny As System.Windows.Forms.Label
    Friend WithEvents lbl_cny_cny As System.Windows.Forms.Label
    Friend WithEvents lbl_krw As System.Windows.Forms.Label
    Friend WithEvents lbl_krw_krw As System.Windows.Forms.Label
    Friend WithEvents lbl_mxn_mxn As System.Windows.Forms.Label
    Friend WithEvents lbl_mxn As System.Windows.Forms.Label
    Friend WithEvents lbl_rsd As System.Windows.Forms.Label
    Friend WithEvents lbl_rsd_rsd As System.Windows.Forms.Label
    Friend WithEvents lbl_nzd As System.Windows.Forms.Label
    Friend WithEvents lbl_nzd_nzd As System.Windows.Forms.Label
    Friend WithEvents lbl_aed As System.Windows.Forms.Label
    Friend WithEvents lbl_aed_aed As System.Windows.Forms.Label

End Class

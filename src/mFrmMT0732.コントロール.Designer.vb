Imports cntHaedPanel
Imports cntFkeyPanel
Imports NnsTextBox

Partial Class mFrmMT0732
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナ形式を使用します。 "

    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lbl店舗 As System.Windows.Forms.Label
    Private WithEvents txt店舗From As NnsTextBox.NnsTextBox
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Private WithEvents txt店舗To As NnsTextBox.NnsTextBox
    Friend WithEvents lbl店舗から As System.Windows.Forms.Label
    Friend WithEvents lbl店舗NmFrom As System.Windows.Forms.Label
    Friend WithEvents lbl店舗NmTo As System.Windows.Forms.Label
    Friend WithEvents lbl店舗Note As System.Windows.Forms.Label
    Friend WithEvents cbo店舗To As System.Windows.Forms.ComboBox
    Friend WithEvents cbo店舗From As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtTENPO_01 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_01 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_01 As System.Windows.Forms.Label
    Friend WithEvents txtKOSU_30 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_30 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_30 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_29 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_29 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_29 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_28 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_28 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_28 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_27 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_27 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_27 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_26 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_26 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_26 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_25 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_25 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_25 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_24 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_24 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_24 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_23 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_23 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_23 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_22 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_22 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_22 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_21 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_21 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_21 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_20 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_20 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_20 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_19 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_19 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_19 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_18 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_18 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_18 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_17 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_17 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_17 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_16 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_16 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_16 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_15 As System.Windows.Forms.TextBox
    Friend WithEvents lblNAME_15 As System.Windows.Forms.Label
    Friend WithEvents txtTENPO_15 As System.Windows.Forms.TextBox
    Friend WithEvents txtKOSU_14 As System.Windows.Forms.TextBox

#End Region

End Class

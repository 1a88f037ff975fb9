Partial Class FrmSupervisor
    Inherits System.Windows.Forms.Form

    Friend WithEvents MTB09 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB08 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB07 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB18 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB17 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB16 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB15 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB14 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB13 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB22 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB20 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB19 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MTB44 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB43 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB42 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB41 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB40 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB39 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB38 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB37 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB36 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB35 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB34 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB33 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB32 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB31 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB30 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB29 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB28 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB27 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB26 As System.Windows.Forms.MaskedTextBox
End Class

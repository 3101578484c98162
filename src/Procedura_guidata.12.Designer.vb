Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label_versione As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTipo2_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo1_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo4_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo3_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo6_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo5_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo8_mV As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipo7_mV As System.Windows.Forms.ComboBox

End Class

Namespace Football_Game
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxTirLointain As CheckBox
    Friend WithEvents CheckBoxAppel As CheckBox
    Friend WithEvents CheckBoxPlacement As CheckBox
    Friend WithEvents CheckBoxSangFroid As CheckBox
    Friend WithEvents CheckBoxVision As CheckBox
    Friend WithEvents CheckBoxAcceleration As CheckBox
    Friend WithEvents CheckBoxDetente As CheckBox
    Friend WithEvents CheckBoxEndurance As CheckBox
    Friend WithEvents CheckBoxEquilibre As CheckBox
    Friend WithEvents CheckBoxControle As CheckBox
    Friend WithEvents CheckBoxCentre As CheckBox
    Friend WithEvents LabelEtape1Total As Label
    Friend WithEvents LabelEtape1 As Label
    Friend WithEvents LabelEtape2 As Label
    Friend WithEvents NumericEtape2 As NumericUpDown
    Friend WithEvents LabelEtape3 As Label
    Friend WithEvents ResultDéActions As TextBox
    Friend WithEvents ButtonDéActions As Button
    Friend WithEvents LabelDoubleDé As Label
    Friend WithEvents ResultDéDoubleActions1 As TextBox
    Friend WithEvents ButtonDéDoubleActions As Button
    Friend WithEvents ResultDéDoubleActions2 As TextBox
    Friend WithEvents LabelVerdictDoubleDé As Label
    Friend WithEvents VerdictDoubleDé As TextBox
    Friend WithEvents ResultActions As TextBox
    Friend WithEvents LabelResultActions As Label
    Friend WithEvents ButtonValidActions As Button
    Friend WithEvents LabelMalus As Label
    Friend WithEvents CheckBoxMalusMental As CheckBox
    Friend WithEvents CheckBoxMalusPhysique As CheckBox
    Friend WithEvents TextBoxEtape1 As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FichierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NouvellePartieToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonNewAction As Button
    Friend WithEvents ButtonMalusMoinsUn As Button
    Friend WithEvents ButtonFois2 As Button
    Friend WithEvents ButtonResetEtape1 As Button
    Friend WithEvents Verdict As TextBox
    Friend WithEvents LabelVerdict As Label
    Friend WithEvents LabelNotAdverse As Label
    Friend WithEvents ButtonBonus As Button
    Friend WithEvents LabelPassage121 As Label
    Friend WithEvents CheckBoxPassage121 As CheckBox
End Class
End Namespace

Partial Class SystemDefaults
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Friend WithEvents SwLabel60 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbSubluxationFontSize As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwCheckBox61 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox62 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwRadioButton26 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel61 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel12 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton27 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton28 As Melralin.Solutions.swWindowControls.swRadioButton
End Class

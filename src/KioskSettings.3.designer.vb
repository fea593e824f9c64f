Partial Class KioskSettings
	Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

	Friend WithEvents pnlComplaints As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwRadioButton12 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton13 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton14 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwLabel36 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwLabel35 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents cbKioskOnly As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents cbCaptureIntensity As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents cbCCaptureSeverity As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents cbCaptureFrequency As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents cbCatureDoing As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents cbCaptureSubjective As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents SwLabel34 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwLabel33 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwLabel29 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwTextBox12 As Melralin.Solutions.swWindowControls.swTextBox
	Friend WithEvents SwLabel30 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents cbIncludeOutcomeAssesments As Melralin.Solutions.swWindowControls.swCheckBox
	Friend WithEvents pbLang As Melralin.Solutions.swWindowControls.swButtonGeneric
	Friend WithEvents txtLanguageId As Melralin.Solutions.swWindowControls.swTextBox
End Class

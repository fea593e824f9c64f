Imports Melralin.Solutions.swWindowControls


Partial Public Class ImportExportSettings
	Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

End Class

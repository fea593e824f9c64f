Partial Class ImportExportSettings
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

End Class

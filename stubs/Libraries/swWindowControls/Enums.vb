' Stand-in for the maker's window controls library (melralin.solutions.swWindowControls): the
' colour and panel enums that the designers set.
Namespace melralin.solutions.swWindowControls

    Public Enum GlobalColors
        Black
        Red
        Blue
    End Enum

    Public Class swColor
        Public Enum enumColor
            eBlack
            eRed
            eBlue
        End Enum
    End Class

    Public Enum FamilyPanelType
        VERTICAL
        HORIZONTAL
    End Enum

End Namespace
